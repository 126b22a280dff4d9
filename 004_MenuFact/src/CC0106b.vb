''' <summary>
''' A modal client-lookup form with two entry points. FactCC0106b takes a name filter and searches
''' before showing when that name has two or more characters; FactCC0106c takes a ready DataTable
''' and hides the modify and view buttons. Both end in Entrada_Comun, which resets the return value
''' and shows the dialog. Each search builds its filters from the text boxes and the status combo
''' into the shared wwC01 object, then LeeReg fills Dt01 for the grid. A select cell stores the code
''' and name in RetornoCC0106b and closes the form, while the other cells open detail or edit forms
''' with this form hidden.
''' </summary>
Public Class CC0106b
    Public Sub FactCC0106b(pNam As String)
        BtnMod.Visible = True
        BtnVer.Visible = True
        txtNAM.Text = pNam.Trim.ToUpper
        txtNAM.Focus()
        ' A one-letter name such as "A" skips the search here, so the user must search manually.
        If txtNAM.Text.Length > 1 Then Valida_Todo()
        Entrada_Comun()
    End Sub
    Public Sub FactCC0106c(pDt As DataTable)
        txtNAM.Text = ""
        ' wwC01 must exist before Mostrar_Datos binds its Dt01 to the grid.
        If wwC01 Is Nothing Then wwC01 = New clClt01
        If pDt IsNot Nothing Then
            BtnMod.Visible = False
            BtnVer.Visible = False
            wwC01.Dt01 = pDt
            Mostrar_Datos()
        End If
        Entrada_Comun()
    End Sub
    Dim wwC01 As clClt01 = Nothing
    Dim PrgTitulo As String

    ''' <summary>
    ''' Holds the first letter of the status combo item; an empty value means no status filter.
    ''' </summary>
    Dim SavSit As String = "A"
    Dim TxtError As String

    Dim HayError As Boolean = False
    Dim Resp As DialogResult
    Dim BuscarAhora As Boolean = False

    Public RetornoCC0106b As RetornoCC0106b = Nothing
    Private Sub Entrada_Comun()
        PrgTitulo = Me.Name + " - Consulta Clientes "
        Me.Text = Me.Name + ",  Operador:" & LanmedexFact.SegLanmedex.Wp03a.P03aNombre.Trim & ", Nivel:" & LanmedexFact.SegLanmedex.Wp03a.P03aNIV
        ' Cleared so a caller reading RetornoCC0106b after the dialog closes gets Nothing unless a
        ' row was selected.
        RetornoCC0106b = Nothing
        CBSit.SelectedIndex = 0
        ' Set only after the combo reset, so a change event raised by that reset records SavSit
        ' without searching; later combo changes search at once.
        BuscarAhora = True
        Me.ShowDialog()
    End Sub

    Sub Valida_Todo()
        HayError = False
        If wwC01 Is Nothing Then wwC01 = New clClt01
        ' Every filter is cleared before each search so values from an earlier search are not
        ' reused.
        wwC01.C01Cod = 0
        wwC01.C01NamL = ""
        wwC01.C01Sit = ""
        wwC01.C01Rif = ""
        wwC01.C01Rf2 = 0
        Valida_Clt()
        Valida_Rif()
        If txtNAM.Text.Length > 0 Then wwC01.C01NamL = txtNAM.Text.Trim
        If SavSit.Length = 1 Then wwC01.C01Sit = SavSit.Trim.ToUpper
        BuscarClt01()
    End Sub

    Private Sub Valida_Clt()
        wwC01.wRango = 0
        wwC01.C01Cod = 0
        ' A nonzero code takes priority: the RIF box value moves into wRango, and RIF, name and
        ' status are cleared. For example, code 120 with RIF 5 gives wRango 5 and C01Rf2 0, since
        ' Valida_Rif then sees an empty box.
        If txtClt.Text.Length > 0 Then wwC01.C01Cod = CInt(txtClt.Text)
        If wwC01.C01Cod = 0 Then
            txtClt.Text = ""
        Else
            If txtRif.Text.Length > 0 Then wwC01.wRango = CInt(txtRif.Text.Trim)
            txtRif.Text = ""
            txtNAM.Text = ""
            SavSit = ""
        End If
    End Sub
    Private Sub Valida_Rif()
        wwC01.C01Rf1 = ""
        wwC01.C01Rf2 = 0
        If txtRif.Text.Length > 0 Then wwC01.C01Rf2 = CInt(txtRif.Text)
        ' A nonzero RIF number clears the name and status, so it is the only filter besides the
        ' code.
        If wwC01.C01Rf2 = 0 Then
            txtRif.Text = ""
        Else
            txtNAM.Text = ""
            SavSit = ""
        End If
    End Sub
    Private Sub BuscarClt01()

        ' The status filter does not count here, so choosing only a status still prompts before
        ' loading every client.
        If wwC01.C01Cod = 0 And wwC01.C01NamL = "" And wwC01.C01Rif = "" And wwC01.C01Rf2 = 0 Then
            TxtError = "Usted NO ha colocado ningun filtro de Busqueda de Clientes " & vbCrLf &
                        "El sistema le traera TODOS los CLIENTES de la Base de Datos " & vbCrLf &
                        "y eso puede tardar mucho. Seguro que quiere Continuar ?"
            Resp = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If Resp = DialogResult.No Then
                Exit Sub
            End If
        End If
        Me.Cursor = Cursors.WaitCursor

        ' Re-shown because FactCC0106c may have hidden them for a preloaded table.
        BtnMod.Visible = True
        BtnVer.Visible = True
        wwC01.LeeReg()
        Mostrar_Datos()

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Mostrar_Datos()
        DgClt01.AutoGenerateColumns = False
        DgClt01.DataSource = wwC01.Dt01
        TxtTotClt.Text = "Clientes: " & wwC01.Dt01.Rows.Count
    End Sub
    Private Sub VerDetalle(pClt As Integer)
        Me.Cursor = Cursors.WaitCursor
        Me.Visible = False
        Dim wwF As New CC0105b
        ' This form stays hidden while the detail form is open and reappears when that call
        ' returns.
        If pClt > 0 Then wwF.FactCC0105b(pClt)
        Me.Visible = True
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub Agregar_Cliente()
        Me.Visible = False
        Dim wwC As New CC0101
        wwC.FactCc0101(" ", 0, 0)
        Me.Visible = True
    End Sub

    Private Sub Modificar_Cliente(pClt As Integer)
        wwC01.UbicarEnDt(pClt)
        ' UbicarEnDt looks the code up in the loaded table; an unknown code does nothing.
        If Not wwC01.Existe Then Exit Sub
        Me.Visible = False
        Dim wwF As New CC0101a
        wwF.MantClt01A(wwC01)
        Me.Visible = True
    End Sub
#Region "Eventos de Pantalla bd"

    Private Sub TxtRif_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtRif.KeyPress
        'para que solo permita numeros
        Dim keyascii As Char = e.KeyChar
        If (keyascii >= "0"c AndAlso keyascii <= "9"c) Or keyascii = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        ' Any keypress, even a rejected one, clears the name, so the RIF and name filters are not
        ' mixed.
        If txtNAM.Text.Length > 0 Then txtNAM.Text = ""
    End Sub

    Private Sub TxtClt_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtClt.KeyPress
        'para que solo permita numeros
        Dim keyascii As Char = e.KeyChar
        If (keyascii >= "0"c AndAlso keyascii <= "9"c) Or keyascii = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        If txtNAM.Text.Length > 0 Then txtNAM.Text = ""
        If txtRif.Text.Length > 0 Then txtRif.Text = ""
    End Sub


    Private Sub DgClt01_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgClt01.CellClick
        If DgClt01.RowCount < 1 Then Exit Sub
        If e.RowIndex < 0 Then Exit Sub
        If DgClt01.CurrentRow.Index >= 0 Then
            ' Grid action columns are told apart by their DataPropertyName, not by their position.
            If DgClt01.Columns(DgClt01.CurrentCell.ColumnIndex).DataPropertyName = "BtnSel" Then
                RetornoCC0106b = New RetornoCC0106b
                RetornoCC0106b.C01COD = CInt(DgClt01.CurrentRow.Cells("C01COD").Value.ToString)
                RetornoCC0106b.C01NAML = DgClt01.CurrentRow.Cells("C01NAML").Value.ToString
                Me.Close()
                Exit Sub
            End If
            If DgClt01.Columns(DgClt01.CurrentCell.ColumnIndex).DataPropertyName = "BtnVer" Then
                VerDetalle(CInt(DgClt01.CurrentRow.Cells("C01COD").Value))
                Exit Sub
            End If
            If DgClt01.Columns(DgClt01.CurrentCell.ColumnIndex).DataPropertyName = "BtnMod" Then
                Modificar_Cliente(CInt(DgClt01.CurrentRow.Cells("C01COD").Value))
                Exit Sub
            End If
        End If
    End Sub

    Private Sub CBSit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBSit.SelectedIndexChanged
        SavSit = CBSit.SelectedItem.substring(0, 1)
        ' An item starting with "T" means all statuses, so no status filter is sent.
        If SavSit = "T" Then SavSit = ""
        If BuscarAhora Then Valida_Todo()
    End Sub

    Private Sub BtnNuevo_Click(sender As Object, e As EventArgs) Handles BtnNuevo.Click
        Agregar_Cliente()
    End Sub

    Private Sub CMDBuscar_Click(sender As Object, e As EventArgs) Handles CMDBuscar.Click
        Valida_Todo()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub


#End Region


End Class
