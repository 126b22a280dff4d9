''' <summary>
''' A company list dialog that binds grid DgCon01 to the shared in-memory table
''' SaguComun.ConDTMem.wCon01c.Dt01 and runs in two modes. PrgCh0106a hides the modify column and
''' makes BtnPrint print the grid, while PrgModCia sets EsModificar so BtnPrint adds a company. Grid
''' button columns view, modify or select a row. Selecting fills RetornoCh0106a and closes, so
''' callers read that field after ShowDialog returns, where Nothing means no row was chosen.
''' </summary>
Public Class Ch0106a
    Public RetornoCh0106a As RetornoCh0106a = Nothing
    Private EsModificar As Boolean = False
    Sub PrgCh0106a(Optional pConex As HsUtil.LanmedexConex = Nothing)
        ' The connection argument is used only when no shared connection exists yet, so an
        ' existing one is never replaced.
        If SaguComun.Conex Is Nothing Then
            SaguComun.Conex = pConex
        End If
        Me.Text = Me.Name + ",  Operador:" + SaguComun.SegSagu.Wp03a.P03aNombre + ", Nivel:" & SaguComun.SegSagu.Wp03a.P03aNIV
        DgCon01.Columns("BtnMod").Visible = False
        Mostrar_Datos()
        ShowDialog()
    End Sub

    Sub PrgModCia()
        Me.Text = Me.Name + ",  Operador:" + SaguComun.SegSagu.Wp03a.P03aNombre + ", Nivel:" & SaguComun.SegSagu.Wp03a.P03aNIV
        LblTit.Text = "Contabilidad: Modificar/Agregar Compañias"
        EsModificar = True
        BtnPrint.BackgroundImage = Nothing
        BtnPrint.Text = "Add Cia."
        DgCon01.AutoGenerateColumns = False
        DgCon01.DataSource = SaguComun.ConDTMem.wCon01c.Dt01
        ShowDialog()
    End Sub

    Private Sub Mostrar_Datos()
        DgCon01.AutoGenerateColumns = False
        DgCon01.DataSource = SaguComun.ConDTMem.wCon01c.Dt01
    End Sub

    Private Sub Ver_Cia(pCia As Integer)
        Dim Frm As Ch0105b = New Ch0105b
        Frm.PrgCh0105b(pCia)
    End Sub

    Private Sub Modificar_Cia(pCia As Integer)
        ' UbicarEnDt moves the shared current company, so the original code is saved here and
        ' relocated after the reload for the rest of the program.
        Dim wCia As Integer = SaguComun.ConDTMem.wCon01c.C01Cia
        SaguComun.ConDTMem.wCon01c.UbicarEnDt(pCia)
        If SaguComun.ConDTMem.wCon01c.Existe Then
            Dim Frm As Ch0101b = New Ch0101b
            Frm.PrgModCia(SaguComun.ConDTMem.wCon01c)
            ' The table is reloaded after the edit form returns, then rebound so the grid shows
            ' the changes.
            SaguComun.ConDTMem.CargarCon01()
            SaguComun.ConDTMem.wCon01c.UbicarEnDt(wCia) : SaguComun.ConDTMem.wCon01c.CargarFecha_Por_Cierre()
            Mostrar_Datos()
        End If
    End Sub

    Private Sub Agregar_Cia()
        Dim wCia As Integer = SaguComun.ConDTMem.wCon01c.C01Cia
        Dim Frm As Ch0101b = New Ch0101b
        Frm.PrgNewCia(SaguComun.ConDTMem.wCon01c)
        SaguComun.ConDTMem.CargarCon01()
        SaguComun.ConDTMem.wCon01c.UbicarEnDt(wCia) : SaguComun.ConDTMem.wCon01c.CargarFecha_Por_Cierre()
        Mostrar_Datos()
    End Sub

    Private Sub DgCon01_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgCon01.CellClick
        If DgCon01.RowCount > 0 Then
            Dim ColIdx As Integer = e.ColumnIndex
            ' Column 0 and the header row (RowIndex -1) are ignored.
            If ColIdx > 0 AndAlso e.RowIndex >= 0 Then
                Dim ColName As String = DgCon01.Columns(ColIdx).Name.Trim.ToUpper
                Select Case ColName
                    Case "BTNMOD"
                        ' CurrentRow has already moved to the clicked row when CellClick fires, so
                        ' its cells belong to that row.
                        Modificar_Cia(DgCon01.CurrentRow.Cells("C01Cia").Value)
                    Case "BTNVER"
                        Ver_Cia(DgCon01.CurrentRow.Cells("C01Cia").Value)
                    Case "BTNSEL"
                        RetornoCh0106a = New RetornoCh0106a
                        RetornoCh0106a.C01Cia = DgCon01.CurrentRow.Cells("C01Cia").Value
                        RetornoCh0106a.C01Nom = DgCon01.CurrentRow.Cells("C01Nom").Value
                        RetornoCh0106a.C01Cta = DgCon01.CurrentRow.Cells("C01Cta").Value
                        Me.Close()
                    Case Else
                End Select
            Else
                ' Fila Generica
            End If
        Else
            ' no hay filas en el datagrid
        End If
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Close()
    End Sub

    Private Sub BtnPrint_Click(sender As Object, e As EventArgs) Handles BtnPrint.Click
        If EsModificar Then
            Agregar_Cia()
        Else
            ' With an empty grid nothing is printed.
            If DgCon01.RowCount > 0 Then
                Dim frm As PrintDGV = New PrintDGV
                frm.Print_DataGridView(DgCon01, LblTit.Text)
            End If
        End If
    End Sub

End Class

''' <summary>
''' Carries the chosen row's C01Cia, C01Nom and C01Cta back to the caller.
''' </summary>
Public Class RetornoCh0106a
    Public C01Cia As Integer
    Public C01Nom As String
    Public C01Cta As Integer
End Class
