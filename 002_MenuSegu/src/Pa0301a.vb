' Maintains users per system: a modal screen lists the users of the chosen system and opens the
' Pa0301b form to add or modify one. SeguPa0301a fills the system combo from clPar02a, then
' Valida_Todo validates the system and user filter and reloads the grid from clPar03a. The fields
' wSys, wNam and wUsr carry the current selection between handlers. HayError and TxtError carry
' the first failure to Mostrar_Error.
Imports MenuSegu.SaguComun
Public Class Pa0301a
    Dim ww02 As clPar02a = Nothing
    Dim ww03 As clPar03a = Nothing
    Dim TxtError As String = Nothing
    Dim PrgTitulo As String
    Dim HayError As Boolean = False
    Dim ModSyst As Boolean = False
    Dim FechaHoy As DateTime = DateTime.Now
    Dim MatrizRetorno() As String
    Dim wSys As String = Nothing
    Dim wNam As String = Nothing
    Dim wUsr As String = Nothing
    Sub SeguPa0301a()
        PrgTitulo = Name + " - Usuarios. Mantenimiento"
        Text = Text + ",  Operador: " + SegSagu.Wp03a.P03aNombre.Trim + ", Nivel: " + SegSagu.Wp03a.P03aNiv.ToString
        Arma_Sistemas()
        ' ModSyst turns True only after the combo is bound and preselected, so the
        ' SelectedIndexChanged events raised by binding do not query users early.
        ModSyst = True
        If HayError Then
            Close()
        Else
            Valida_Todo()
            ShowDialog()
        End If
    End Sub
    Private Sub Arma_Sistemas()
        ww02 = New clPar02a
        ww02.SoloSys = True
        ww02.LeeReg()
        If ww02.Dt02a.Rows.Count < 1 Then
            TxtError = "Esta VACIA la tabla Par02a. No hay Sistemas."
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
            Return
        End If

        BoxSist.DisplayMember = "P02SYSNAM"
        BoxSist.ValueMember = "P02ASYS"
        BoxSist.DataSource = ww02.Dt02a
        ' The operator's default system is matched with FindString, a prefix search on the
        ' displayed text. With no match the index is -1, and ValSys later asks for a system.
        wSys = SegSagu.Wp01a.P01aSYS.Trim.ToUpper
        If wSys.Length > 0 Then
            BoxSist.SelectedIndex = BoxSist.FindString(wSys)
        End If
    End Sub
    Private Sub Ubicar_Usuarios_Por_Sistema()
        ww03 = New clPar03a
        ww03.P03aSYS = wSys.Trim
        ' wUsr is Nothing until ValUsr runs, so it becomes an empty filter.
        ww03.P03aUser = If(wUsr, "").Trim
        ww03.Lee_Par03a()
        Mostrar_Tabla()
    End Sub
    Private Sub Mostrar_Tabla()
        DGPar03a.AutoGenerateColumns = False
        DGPar03a.DataSource = ww03.Dt03a
    End Sub
    Private Sub Valida_Todo()
        ' Each step runs only if the previous one passed, so only the first failure is shown.
        HayError = False
        If Not HayError Then ValSys()
        If Not HayError Then ValUsr()
        If Not HayError Then Ubicar_Usuarios_Por_Sistema()
        If HayError Then Mostrar_Error()
    End Sub
    Private Sub Mostrar_Error()
        MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        TxtError = ""
    End Sub
    Private Sub ValSys()
        If BoxSist.SelectedIndex = -1 Then
            TxtError = "Seleccione el SISTEMA a utilizar (Pregunta 1)"
            HayError = True
            Exit Sub
        End If
        Dim ROWView As DataRowView = DirectCast(BoxSist.SelectedItem, DataRowView)
        wSys = CStr(ROWView.Item("P02ASYS"))
        wNam = CStr(ROWView.Item("P02ANAM"))
    End Sub
    Private Sub ValUsr()
        wUsr = TxtAUser.Text.Trim.ToUpper
        ' Inner spaces are dropped: " ab c " becomes "AB C" after Trim and ToUpper, then "ABC".
        ' The cleaned value is written back to the box.
        If wUsr.Length > 1 Then  'Borrar espacios por error.
            wUsr = wUsr.Replace(" ", "")
        End If
        TxtAUser.Text = wUsr
    End Sub
    Private Sub Prg_Add()
        If wUsr.Length < 4 Then
            TxtError = "El USUARIO debe tener un  Minimo 4 caracteres"
            HayError = True
            Mostrar_Error()
            Exit Sub
        End If

        ww03 = New clPar03a
        ww03.P03aSYS = wSys
        ww03.P03aUser = wUsr
        ww03.LeeReg()
        ' Any row found for this exact system and user is a duplicate. It is shown in the grid
        ' before the error.
        If ww03.Dt03a.Rows.Count > 0 Then
            Mostrar_Tabla()
            TxtError = "El USUARIO ya EXISTE. Use el Boton de MODIFICAR"
            HayError = True
            Mostrar_Error()
            Exit Sub
        End If
        Call_0301b(ww03)
    End Sub
    Private Sub Prg_Mod()
        ww03.Ubicar_En_Dt(wSys, wUsr)
        If Not ww03.Existe Then Exit Sub
        ' Clearing the filter makes the Valida_Todo that follows the edit list every user of the
        ' system.
        TxtAUser.Text = ""
        Call_0301b(ww03)
    End Sub
    Private Sub Call_0301b(ByRef pwp03 As clPar03a)
        ' The list is hidden while Pa0301b is open. Valida_Todo then reloads the grid so added or
        ' changed users appear.
        Visible = False
        Dim Wpa0301b As New Pa0301b
        Wpa0301b.SeguPa0301b(pwp03)
        Visible = True
        Valida_Todo()

    End Sub

    Private Sub BoxSist_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BoxSist.SelectedIndexChanged
        If Not ModSyst Then Exit Sub
        ValSys()
        Ubicar_Usuarios_Por_Sistema()
    End Sub

    Private Sub DgPar03a_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGPar03a.CellClick
        Dim I As Integer
        Dim wColName As String
        I = e.RowIndex
        ' Header clicks give negative indexes. Only the BTNMOD column acts, reading system and
        ' user from the current row.
        If I < 0 Then Return
        I = e.ColumnIndex
        If I < 0 Then Return
        If DGPar03a.RowCount < 1 Then Return
        I = e.ColumnIndex
        wColName = DGPar03a.Columns.Item(I).Name.Trim.ToUpper
        If wColName = "BTNMOD" Then
            wSys = DGPar03a.CurrentRow.Cells("P03ASYS").Value.ToString
            wUsr = DGPar03a.CurrentRow.Cells("P03AUSER").Value.ToString
            Prg_Mod()
        Else
            Return

        End If
    End Sub

    Private Sub BtnAgregar_Click(sender As Object, e As EventArgs) Handles BtnAgregar.Click
        Valida_Todo()
        If HayError Then Exit Sub
        Prg_Add()
    End Sub

    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        Valida_Todo()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Close()
    End Sub
End Class
