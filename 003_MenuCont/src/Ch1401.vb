''' <summary>
''' Vouchers of the company not yet posted (Con14 status other than 1). New ones and changes go
''' through the header screen Ch1401a and its line editor Ch1401b.
''' </summary>
Public Class Ch1401
    ''' <summary>
    ''' Replaced on every reload; its Dt14 is the grid's data source.
    ''' </summary>
    Private ww14 As clCon14 = Nothing

    ''' <summary>
    ''' Loads the list before opening modally and returns "Ok" once the form is closed, whatever was
    ''' done in it.
    ''' </summary>
    Public Function ContCh1401() As String
        Me.Text = Me.Name + ",  Operador: " + SaguComun.SegSagu.Wp03a.P03aNombre.Trim + ", Nivel: " & SaguComun.SegSagu.Wp03a.P03aNIV
        LblCia.Text = SaguComun.ConDTMem.wCon01c.C01Nom.Trim & "   Ejercicio: " & SaguComun.ConDTMem.wCon01c.C01Ejr & "  Periodo: " & SaguComun.ConDTMem.wCon01c.C01Pdo
        Buscar_Con14Cpb()
        Me.ShowDialog()
        Return "Ok"
    End Function

    ''' <summary>
    ''' A new object is read each time, so the grid reflects what Ch1401a and Ch1401b saved.
    ''' </summary>
    Private Sub Buscar_Con14Cpb()
        ww14 = New clCon14
        ww14.C14Cia = SaguComun.ConDTMem.wCon01c.C01Cia
        ww14.C14St1 = 99
        ' The company and C14St1 set above are the read's selection; Colocar_Status then runs over
        ' the rows read.
        ww14.LeeReg()
        ww14.Colocar_Status()
        DgCon14.AutoGenerateColumns = False
        DgCon14.DataSource = ww14.Dt14
        LblCanReg.Text = "Reg.: " & ww14.Dt14.Rows.Count
    End Sub

    ''' <summary>
    ''' The list is hidden while the header screen runs modally, then shown again and reloaded,
    ''' because the voucher may have been numbered, changed or posted.
    ''' </summary>
    Private Sub Ejecutar_1401a(ByRef pww14 As clCon14)
        Me.Visible = False
        Dim OpcXX As New Ch1401a
        OpcXX.ConCh1401a14(pww14)
        Me.Visible = True
        Buscar_Con14Cpb()
    End Sub

    ''' <summary>
    ''' A new voucher starts in the current year and period, dated today, with system "CON". C07Nom
    ''' is set to an empty string because Ch1401a trims it when it opens.
    ''' </summary>
    Private Sub BtnNuevo_Click(sender As Object, e As EventArgs) Handles BtnNuevo.Click
        Dim wNuevo As New clCon14
        wNuevo.C14Cia = SaguComun.ConDTMem.wCon01c.C01Cia
        wNuevo.C14Ejr = SaguComun.ConDTMem.wCon01c.C01Ejr
        wNuevo.C14Pdo = SaguComun.ConDTMem.wCon01c.C01Pdo
        wNuevo.C14Feh = SaguComun.ConDTMem.wCon00a.C00Hoy
        wNuevo.C14Sys = "CON"
        wNuevo.C14St2 = 1
        wNuevo.C07Nom = ""
        Ejecutar_1401a(wNuevo)
    End Sub

    ''' <summary>
    ''' Ignores clicks on the header row (index -1) and on the first column, and reacts only to the
    ''' BTNMOD button column.
    ''' </summary>
    Private Sub DgCon14_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgCon14.CellClick
        If DgCon14.RowCount < 1 Then Exit Sub
        If e.RowIndex < 0 OrElse e.ColumnIndex < 1 Then Exit Sub
        If DgCon14.Columns(e.ColumnIndex).Name.Trim.ToUpper <> "BTNMOD" Then Exit Sub
        Dim wUno As New clCon14
        ' The voucher is read again by its id instead of trusting the grid row; if it no longer
        ' exists, nothing opens.
        wUno.C14IdeCpb = CInt(DgCon14.CurrentRow.Cells("C14IdeCpb").Value)
        wUno.LeeReg()
        If Not wUno.Existe Then Exit Sub
        Ejecutar_1401a(wUno)
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
