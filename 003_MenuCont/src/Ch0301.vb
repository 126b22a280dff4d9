''' <summary>
''' Chart of accounts of the company that owns the chart (C01Cta). Each account is kept in Ch0301a.
''' </summary>
Public Class Ch0301
    ''' <summary>
    ''' Holds the whole chart, reloaded by Leer_Plan; Buscar only filters what it already holds.
    ''' </summary>
    Dim wC03 As clCon03 = Nothing
    Dim TxtError As String
    Dim HayError As Boolean

    Public Sub ContCH0301()
        Me.Text = Me.Text & " Operador: " & SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SegSagu.Wp03a.P03aNIV
        LblCia.Text = ConDTMem.wCon01c.C01Cia & " - " & ConDTMem.wCon01c.C01Nom.Trim & "   (Plan de Cuentas de la Cia.: " & ConDTMem.wCon01c.C01Cta & ")"
        Leer_Plan()
        Buscar()
        Me.ShowDialog()
    End Sub

    Private Sub Leer_Plan()
        wC03 = New clCon03(ConDTMem)
        ' The chart is read under C01Cta, the company that owns the chart, rather than under
        ' C01Cia.
        wC03.C03Cia = ConDTMem.wCon01c.C01Cta
        wC03.LeeRegxCia()
    End Sub

    Private Sub Buscar()
        HayError = False
        ' The name filter wins over the account code. When both are empty, the " " view is used.
        If TxtNom.Text.Trim.Length > 0 Then
            wC03.C03Nom = TxtNom.Text
            wC03.CrearDataView("N")
        ElseIf TxtCta.Text.Trim.Length > 0 Then
            wC03.Buscar_Cta_Lineal(TxtCta.Text)
        Else
            wC03.CrearDataView(" ")
        End If
        DgCon03.AutoGenerateColumns = False
        DgCon03.DataSource = wC03.Dw03
        LblCanReg.Text = "Cantidad de Registros: " & wC03.Dw03.Rows.Count
        MostrarError()
    End Sub

    Private Sub MostrarError()
        LblMsg.Text = TxtError
        TxtError = ""
        LblMsg.BackColor = LblTit.BackColor
        If HayError And LblMsg.Text.Length > 0 Then LblMsg.BackColor = Color.Maroon
    End Sub

    ''' <summary>
    ''' A fresh account object positioned on the seven levels of pCtaL (dots allowed).
    ''' </summary>
    Private Function Ubicar(pCtaL As String) As clCon03
        ' Reads the chart again instead of reusing wC03, so the returned object is separate from
        ' the grid's.
        Dim w As New clCon03(ConDTMem)
        w.C03Cia = ConDTMem.wCon01c.C01Cta
        w.LeeRegxCia()
        w.Buscar_Cta_Lineal(pCtaL)
        w.Ubicar_EnDt()
        Return w
    End Function

    Private Sub Refrescar()
        ' Shown again here because the handlers hide the form while the child dialog is open.
        Me.Visible = True
        Leer_Plan()
        ' The shared cache is read again, so the other screens see the change.
        ConDTMem.CargarCon03()
        Buscar()
    End Sub

    Private Sub BtnNuevo_Click(sender As Object, e As EventArgs) Handles BtnNuevo.Click
        HayError = False
        ' Dots are ignored in the length check, so a code made only of dots, such as "...", is
        ' rejected.
        If TxtCta.Text.Replace(".", "").Trim.Length < 1 Then
            HayError = True
            TxtError = "Coloque el Codigo de la CUENTA que quiere AGREGAR"
            MostrarError()
            TxtCta.Focus()
            Exit Sub
        End If
        Dim w As clCon03 = Ubicar(TxtCta.Text)
        Me.Visible = False
        Dim wFrm As New Ch0301a
        ' An existing account opens for modifying; a new code opens for adding with an empty name.
        If w.Existe Then
            wFrm.ContCh0301Mod(w)
        Else
            w.C03Nom = ""
            wFrm.ContCH0301Add(w)
        End If
        Refrescar()
    End Sub

    Private Sub DgCon03_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgCon03.CellClick
        If DgCon03.RowCount < 1 Then Exit Sub
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
        Dim NomCol As String = DgCon03.Columns(e.ColumnIndex).Name.Trim.ToUpper
        ' Only the modify and delete button columns act on a click.
        If NomCol <> "BTNMOD" And NomCol <> "BTNDEL" Then Exit Sub
        ' The row's C03CtaL locates a fresh object, so the child form works on a fresh read.
        Dim w As clCon03 = Ubicar(CStr(DgCon03.CurrentRow.DataBoundItem("C03CtaL")))
        If Not w.Existe Then Exit Sub
        Me.Visible = False
        Dim wFrm As New Ch0301a
        If NomCol = "BTNMOD" Then
            wFrm.ContCh0301Mod(w)
        Else
            wFrm.ContCH0301Del(w)
        End If
        Refrescar()
    End Sub

    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        Buscar()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
