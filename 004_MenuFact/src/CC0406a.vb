' A Windows Forms dialog that searches clients by agency, code, name and type, lists them in a
' grid and returns the chosen row to the caller. ConsultaClt04 fills the header and the type
' combo, then opens the form modally. The search button runs Valida_Todo, which builds a fresh
' clClt04 filter from the text boxes and passes it to Leer_Clt04 to read and bind. A double-click
' fills RetornoCC0406a and closes, so the caller reads that field after ShowDialog returns; the
' exit button leaves it Nothing.
Imports LanmedexFact

Public Class CC0406a
    Public RetornoCC0406a As RetornoCC0406a = Nothing

    Dim ww04c As clClt04 = Nothing
    Dim ww10t As ClClt10t = Nothing
    Dim PrgTitulo As String = " CC0406 - Consulta Clientes "
    Dim SavCia As Integer = 0
    Dim SavAge As Integer = 0
    Dim SavSit As String = ""
    Dim SavTip As Integer = 0
    Dim SavFeh As String = ""
    Dim FechaHoy As Date
    Dim TxtError As String
    Dim HayError As Boolean = False

    Public Sub ConsultaClt04()
        Text = Me.Name + ", Operador: " & SegLanmedex.Wp03a.P03aNombre.Trim & ",  Nivel: " & SegLanmedex.Wp03a.P03aNIV
        PrgTitulo = Me.Name + PrgTitulo
        LblCia.Text = FacDTMem.ww01a.I01Nom.Trim()
        TxtAge.Text = FacDTMem.ww02a.I02Age
        FechaHoy = FacDTMem.ww00a.I00Hoy
        FechaHoy.AddHours(18)
        UbicaTipo()
        ' Setting the index raises ComboSit_SelectedIndexChanged, which copies the item's first
        ' character into TxtSit.
        ComboSit.SelectedIndex = 1
        ShowDialog()
    End Sub

    Private Sub UbicaTipo()
        If ww10t Is Nothing Then
            ww10t = New ClClt10t
            ww10t.LeeReg_Tip()
        End If
        ' The leading "000" entry puts "000" in TxtTip; Valida_Tip turns that into 0 and blanks
        ' the box.
        Dim Cl_TipCod As String = "000"
        Dim Cl_TipNom As String = "Todos los Tipos "
        Me.ComboTipo.Items.Add(Cl_TipCod & " - " & Cl_TipNom)
        For Each W_Tip In ww10t.DT10.Rows
            Cl_TipCod = W_Tip("C10TIP").ToString()
            Cl_TipNom = W_Tip("C10NAM").trim()
            ' Pads codes to three digits so the combo handler's three-character prefix holds the
            ' whole code, e.g. 7 becomes "007".
            While Cl_TipCod.Length < 3
                Cl_TipCod = "0" + Cl_TipCod
            End While
            Me.ComboTipo.Items.Add(Cl_TipCod + " - " + Cl_TipNom)
        Next
        ' Fires ComboTipo_SelectedIndexChanged, so TxtTip starts at "000".
        Me.ComboTipo.SelectedIndex = 0
    End Sub
    Private Sub Valida_Todo()
        HayError = False
        TxtError = ""
        ' A new filter object per search, so no values carry over from the previous search; the
        ' company always comes from FacDTMem.
        ww04c = New clClt04
        ww04c.C04Cia = FacDTMem.ww01a.I01Cia
        If Not HayError Then Valida_Age()
        If Not HayError Then Valida_Clt()
        If Not HayError Then Valida_Nam()
        If Not HayError Then Valida_Tip()
        If Not HayError Then Leer_Clt04()
    End Sub

    Private Sub Valida_Age()
        ww04c.C04Age = 0
        If TxtAge.Text.Length > 0 Then
            ' Relies on implicit string-to-integer conversion. The KeyPress handler lets only
            ' digits and backspace be typed into this box.
            ww04c.C04Age = TxtAge.Text
        End If
        If ww04c.C04Age = 0 Then
            TxtAge.Text = ""
        End If
    End Sub

    Private Sub Valida_Clt()
        ww04c.C04Cod = 0
        If txtClt.Text.Length > 0 Then
            ww04c.C04Cod = txtClt.Text
        End If
        ' A nonzero code clears the name box. Since Valida_Nam runs after this, a code entry takes
        ' precedence over a name entry.
        If ww04c.C04Cod = 0 Then
            txtClt.Text = ""
        Else
            txtNAM.Text = ""
        End If
    End Sub
    Private Sub Valida_Nam()
        ww04c.C01Nam = ""
        If txtNAM.Text.Length > 0 Then
            ww04c.C01Nam = txtNAM.Text.Trim.ToUpper
        End If
    End Sub
    Private Sub Valida_Tip()
        ww04c.C04Tip = 0
        If TxtTip.Text.Length > 0 Then
            ww04c.C04Tip = TxtTip.Text
        End If
        If ww04c.C04Tip = 0 Then
            TxtTip.Text = ""
        End If
    End Sub

    Private Sub Leer_Clt04()
        Me.Cursor = Cursors.WaitCursor

        ' When a name is given, agency, code and type are reset to 0 before reading. The company
        ' value is kept.
        If ww04c.C01Nam.Length > 0 Then
            ww04c.C04Age = 0
            ww04c.C04Cod = 0
            ww04c.C04Tip = 0
        End If
        ww04c.LeeReg()
        LblTotClt.Text = "Total Clientes: " & ww04c.Dt04.Rows.Count
        ' Only the designer's columns are shown, each bound through its DataPropertyName.
        DGClt04.AutoGenerateColumns = False
        DGClt04.DataSource = ww04c.Dt04
        If ww04c.Dt04.Rows.Count < 1 Then
            TxtError = " No se encontraron Registros para mostrar "
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub VerDetalle(pClt As Integer)
        Me.Cursor = Cursors.WaitCursor
        Dim Ficha As CC0105b = New CC0105b
        ' A code of 0 or less opens no detail, though the CC0105b instance is still created.
        If pClt > 0 Then
            Ficha.FactCC0105b(pClt)
        End If
        Me.Cursor = Cursors.Default
    End Sub

#Region " TextBox Inputs "
    Private Sub SoloNros_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtClt.KeyPress, TxtAge.KeyPress, TxtTip.KeyPress
        Dim KeyPress As Char
        KeyPress = CChar(e.KeyChar)
        ' Leaving e.Handled False lets digits and backspace through. Every other key is swallowed.
        If (KeyPress >= "0"c AndAlso KeyPress <= "9"c) Or KeyPress = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
#End Region

    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Dim NomHoja As String = Me.Name + FacDTMem.ww00a.I00Hoy + "DirCltes_" + "Cia" + CStr(SavCia) + "_" + "Age" + CStr(SavAge) + "¬Directorio de Clientes Asociados a la Empresa"
        HsUtil.DgToExcel.HojaDeExcel(Conex.parSistema, Me.DGClt04, NomHoja)
    End Sub

    Private Sub DgClt04_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DGClt04.CellClick
        ' Header clicks arrive with RowIndex -1 and are ignored.
        If DGClt04.RowCount < 1 OrElse e.RowIndex < 0 Then Exit Sub
        If Not DGClt04.CurrentRow.Index < 0 Then
            ' Only the column bound to "BtnVer" opens the detail. Clicks in any other column do
            ' nothing.
            If DGClt04.Columns(DGClt04.CurrentCell.ColumnIndex).DataPropertyName = "BtnVer" Then
                VerDetalle(DGClt04.CurrentRow.Cells("C04COD").Value)
            End If
        End If
    End Sub

    Private Sub DGClt04_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGClt04.DoubleClick
        If DGClt04.RowCount > 0 Then
            ' The grid's cell values are converted to strings when copied into the return object.
            If Not DGClt04.CurrentRow.Index < 0 Then
                RetornoCC0406a = New RetornoCC0406a
                RetornoCC0406a.C04Cia = DGClt04.CurrentRow.Cells("C04Cia").Value.ToString()
                RetornoCC0406a.C04Age = DGClt04.CurrentRow.Cells("C04Age").Value.ToString()
                RetornoCC0406a.C04COD = DGClt04.CurrentRow.Cells("C04Cod").Value.ToString()
                RetornoCC0406a.C01NAM = DGClt04.CurrentRow.Cells("C01Nam").Value.ToString()
            End If
        End If
        ' Closes even when no row was taken, leaving RetornoCC0406a as it was.
        Me.Close()
    End Sub

    Private Sub ComboSit_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboSit.SelectedIndexChanged
        TxtSit.Text = ComboSit.SelectedItem.substring(0, 1)
    End Sub

    Private Sub ComboTipo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboTipo.SelectedIndexChanged
        ' The first three characters are the padded type code, e.g. "007 - ..." gives "007".
        TxtTip.Text = ComboTipo.SelectedItem.substring(0, 3)
    End Sub
    Private Sub CMDBuscar_Click(sender As Object, e As EventArgs) Handles CMDBuscar.Click
        Valida_Todo()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
