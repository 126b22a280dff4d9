''' <summary>
''' Dialog that lists rows of the shared in-memory table SaguComun.ClinDTMem.wg18T1, filtered either
''' by a text or by a three-level numeric key, and lets the operator pick a row or drill into it.
''' CliGe1806a fills the key boxes and runs ValidaFiltro. ValidaFiltro clears the shared filter
''' fields, copies each valid level into them in order while SigueNextLevel allows, then rebuilds
''' and binds the grid from those fields. TextChanged handlers clear the lower levels whenever a
''' higher one changes. A BtnSel click fills RetornoGe1806a and closes the dialog; otherwise
''' RetornoGe1806a stays Nothing after ShowDialog returns.
''' </summary>
Public Class Ge1806a

    'RETORNO PARA MOVIMIENTO DE LLENADO O DUPLICA
    Public RetornoGe1806a As RetornoGe1806a = Nothing

    Private PrgTitulo As String = "Therapies Documents"
    Private TxtError As String
    Private HayError As Boolean                                         'Validacion de Error Return Sub
    ''' <summary>
    ''' Each Valida step sets this flag, and ValidaFiltro reads it to decide whether the next key
    ''' level is checked.
    ''' </summary>
    Private SigueNextLevel As Boolean = False                           'SIGUE COMPLETAR NIVELES

    Public Sub CliGe1806a(ByRef pCt1 As Integer, ByRef pCt2 As Integer, ByRef pCt3 As Integer)
        Me.Text = Me.Name & ",  Operator: " & SaguComun.SegSagu.Wp03a.P03aNombre.Trim & ", Level: " & SaguComun.SegSagu.Wp03a.P03aNIV

        ' The table is loaded on first use because Dt1Ct1 is read from it just below.
        If SaguComun.ClinDTMem.wg18T1 Is Nothing Then SaguComun.ClinDTMem.CargarGes18h()
        ' pCt1 is ByRef, so the caller's variable also receives the default first level taken from
        ' the table.
        If pCt1 = 0 Then
            pCt1 = SaguComun.ClinDTMem.wg18T1.Dt1Ct1
        End If

        ' The boxes are filled from the highest level down because each assignment fires
        ' TextChanged, which clears the lower boxes; the reverse order would wipe Ct2 and Ct3
        ' again.
        If pCt1 > 0 Then TxtCt1.Text = pCt1
        If pCt2 > 0 Then TxtCt2.Text = pCt2
        If pCt3 > 0 Then TxtCt3.Text = pCt3

        ValidaFiltro()

        ' This blocks until the form closes, so the caller can read RetornoGe1806a right after
        ' this method returns.
        ShowDialog()
    End Sub

    ''' <summary>
    ''' Builds the view from whatever key fields the last ValidaFiltro or BtnVer click left in
    ''' wg18T1, then shows its DVi table.
    ''' </summary>
    Private Sub Armar_Vista_De_Datos()
        SaguComun.ClinDTMem.wg18T1.CrearDataView_PorNro(SaguComun.ClinDTMem.wg18T1.G181Ct1, SaguComun.ClinDTMem.wg18T1.G181Ct2,
                                                        SaguComun.ClinDTMem.wg18T1.G182Ct3)
        MostrarDataGrid(SaguComun.ClinDTMem.wg18T1.DVi)
    End Sub
    Private Sub MostrarDataGrid(ByRef pDt As DataTable)
        Cursor = Cursors.WaitCursor
        ' Operators whose level is above 1 get the delete button column hidden, when the grid has
        ' that column.
        If SaguComun.SegSagu.Wp03a.P03aNIV > 1 AndAlso DgGes18.Columns.Contains("BtnDel") Then DgGes18.Columns("BtnDel").Visible = False
        ' Only the columns defined on the grid are shown, so a table column with no matching grid
        ' column stays hidden.
        DgGes18.AutoGenerateColumns = False
        DgGes18.DataSource = pDt
        LblLeidos.Text = "Lines: " & pDt.Rows.Count
        Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' Every filter pass starts from zeroed key fields, so any level not reached later stays 0 in
    ''' the view query.
    ''' </summary>
    Private Sub Limpia_Registro()
        SaguComun.ClinDTMem.wg18T1.G181Ct1 = 0
        SaguComun.ClinDTMem.wg18T1.G181Ct2 = 0
        SaguComun.ClinDTMem.wg18T1.G182Ct3 = 0
        SaguComun.ClinDTMem.wg18T1.G181Tex = ""
        SaguComun.ClinDTMem.wg18T1.G182Tex = ""
        SaguComun.ClinDTMem.wg18T1.Existe = False
    End Sub

    ''' <summary>
    ''' The text filter is checked first and overrides the numbers. Example: boxes 5 / empty / 7
    ''' give fields (5,0,0), because ValidaCt2 finds no second level and the cascade stops before
    ''' Ct3 is read.
    ''' </summary>
    Private Sub ValidaFiltro()
        Limpia_Registro()
        ValidaNom()
        If SigueNextLevel Then ValidaCt1()
        If SigueNextLevel Then ValidaCt2()
        If SigueNextLevel Then ValidaCt3()
        Armar_Vista_De_Datos()
    End Sub
    Private Sub ValidaNom()
        SigueNextLevel = True
        SaguComun.ClinDTMem.wg18T1.G181Tex = TxtG181Tex.Text.Trim
        ' The text was already copied into wg18T1 on the line above, so clearing boxes here, and
        ' any handler effects that follow, do not change this pass.
        If SaguComun.ClinDTMem.wg18T1.G181Tex.Length > 0 Then
            TxtCt1.Text = ""
            TxtCt2.Text = ""
            TxtCt3.Text = ""
            SigueNextLevel = False
        End If
    End Sub
    Private Sub ValidaCt1()
        SigueNextLevel = False
        TxtCt1.TabIndex = 1
        SaguComun.ClinDTMem.wg18T1.G181Ct1 = 0
        ' TryParse guards CInt. An empty, non-numeric or out-of-range entry such as "99999999999"
        ' leaves the level at 0.
        If TxtCt1.Text.Length > 0 AndAlso Integer.TryParse(TxtCt1.Text, Nothing) Then SaguComun.ClinDTMem.wg18T1.G181Ct1 = CInt(TxtCt1.Text)
        ' A value below 1 stops the cascade and clears the lower boxes, so a stale Ct2 or Ct3 is
        ' not kept under a missing Ct1.
        If SaguComun.ClinDTMem.wg18T1.G181Ct1 < 1 Then
            TxtCt1.TabIndex = 0
            TxtCt2.Text = ""
            TxtCt3.Text = ""
            Exit Sub
        End If
        SigueNextLevel = True
    End Sub

    Private Sub ValidaCt2()
        SigueNextLevel = False
        SaguComun.ClinDTMem.wg18T1.G181Ct2 = 0
        If TxtCt2.Text.Length > 0 AndAlso Integer.TryParse(TxtCt2.Text, Nothing) Then SaguComun.ClinDTMem.wg18T1.G181Ct2 = CInt(TxtCt2.Text)
        ' When the second level is missing, only Ct3 is cleared and the cascade ends with
        ' (Ct1,0,0).
        If SaguComun.ClinDTMem.wg18T1.G181Ct2 < 1 Then
            TxtCt3.Text = ""
        Else
            SigueNextLevel = True
        End If
    End Sub
    ''' <summary>
    ''' SigueNextLevel is left False here; a valid third level only triggers the lookup that sets
    ''' Existe.
    ''' </summary>
    Private Sub ValidaCt3()
        SigueNextLevel = False
        SaguComun.ClinDTMem.wg18T1.G182Ct3 = 0
        If TxtCt3.Text.Length > 0 AndAlso Integer.TryParse(TxtCt3.Text, Nothing) Then SaguComun.ClinDTMem.wg18T1.G182Ct3 = CInt(TxtCt3.Text)
        If SaguComun.ClinDTMem.wg18T1.G182Ct3 < 1 Then
            Exit Sub
        End If
        Busca_Registro()
        If SaguComun.ClinDTMem.wg18T1.Existe = False Then
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Looks up the full three-part key in the shared table; BtnRefresh later reads the Existe
    ''' result.
    ''' </summary>
    Private Sub Busca_Registro()
        SaguComun.ClinDTMem.wg18T1.Ubicar_EnDt(SaguComun.ClinDTMem.wg18T1.G181Ct1, SaguComun.ClinDTMem.wg18T1.G181Ct2,
                                               SaguComun.ClinDTMem.wg18T1.G182Ct3)
        If SaguComun.ClinDTMem.wg18T1.Existe = False Then
            Exit Sub
        End If
    End Sub

    Private Sub VerDetalle()
        ' The detail form receives the shared wg18T1 object, whose key fields were just set by the
        ' BtnVer branch.
        Dim mGe1805a As New Ge1805a
        mGe1805a.CliGe1805a(SaguComun.ClinDTMem.wg18T1)
    End Sub

    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCt1.KeyPress, TxtCt2.KeyPress, TxtCt3.KeyPress
        Dim Key As Char = e.KeyChar
        ' Only digits and Backspace reach the key boxes; every other key is swallowed by setting
        ' Handled.
        If (Key >= "0"c AndAlso Key <= "9"c) Or Key = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Changing a higher level clears every lower one, and changing Ct2 or Ct3 also drops the text
    ''' filter.
    ''' </summary>
    Private Sub TxtCt1_TextChanged(sender As Object, e As EventArgs) Handles TxtCt1.TextChanged
        TxtCt2.Text = ""
        TxtCt3.Text = ""
    End Sub

    Private Sub TxtCt2_TextChanged(sender As Object, e As EventArgs) Handles TxtCt2.TextChanged
        TxtCt3.Text = ""
        TxtG181Tex.Text = ""
    End Sub

    Private Sub TxtCt3_TextChanged(sender As Object, e As EventArgs) Handles TxtCt3.TextChanged
        TxtG181Tex.Text = ""
    End Sub

    Private Sub TxtG181Tex_TextChanged(sender As Object, e As EventArgs) Handles TxtG181Tex.TextChanged
        ' An empty text exits early, so clearing the text box from another handler does not clear
        ' Ct2 or Ct3.
        If TxtG181Tex.Text.Length = 0 Then Exit Sub
        TxtCt2.Text = ""
        TxtCt3.Text = ""
    End Sub

    ''' <summary>
    ''' Copies the shared key back into the boxes and stops at the first zero level. Example:
    ''' (5,3,0) shows "5", "3" and an empty third box.
    ''' </summary>
    Private Sub Mover_A_Buscador()
        TxtCt1.Text = ""
        TxtCt2.Text = ""
        TxtCt3.Text = ""
        If SaguComun.ClinDTMem.wg18T1.G181Ct1 = 0 Then Exit Sub
        TxtCt1.Text = SaguComun.ClinDTMem.wg18T1.G181Ct1
        If SaguComun.ClinDTMem.wg18T1.G181Ct2 = 0 Then Exit Sub
        TxtCt2.Text = SaguComun.ClinDTMem.wg18T1.G181Ct2
        If SaguComun.ClinDTMem.wg18T1.G182Ct3 = 0 Then Exit Sub
        TxtCt3.Text = SaguComun.ClinDTMem.wg18T1.G182Ct3
    End Sub

    Private Sub DgGes18_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgGes18.CellClick
        If DgGes18.RowCount <= 0 Then Exit Sub
        Dim ColIndex As Integer = e.ColumnIndex
        ' Header clicks (row -1) and clicks in the first column are ignored.
        If ColIndex <= 0 OrElse e.RowIndex < 0 Then Exit Sub
        Dim ColName As String = DgGes18.Columns(ColIndex).Name.Trim.ToUpper
        If ColName = "BTNSEL" Then
            RetornoGe1806a = New RetornoGe1806a
            RetornoGe1806a.G181Ct1 = DgGes18.CurrentRow.Cells("G181Ct1").Value
            RetornoGe1806a.G181Ct2 = DgGes18.CurrentRow.Cells("G181Ct2").Value
            RetornoGe1806a.G181Tex = DgGes18.CurrentRow.Cells("G181Tex").Value
            ' Val turns a blank or non-numeric third-level cell into 0 instead of failing.
            RetornoGe1806a.G182Ct3 = Val(DgGes18.CurrentRow.Cells("G182Ct3").Value)
            RetornoGe1806a.G182Tex = DgGes18.CurrentRow.Cells("G182Tex").Value
            ' For a third-level row, the lookup with Ct3 = 0 locates the parent entry, and its
            ' G181Tex from the shared record replaces the grid value.
            If RetornoGe1806a.G182Ct3 > 0 Then
                SaguComun.ClinDTMem.wg18T1.Ubicar_EnDt(RetornoGe1806a.G181Ct1, RetornoGe1806a.G181Ct2, 0)
                RetornoGe1806a.G181Tex = SaguComun.ClinDTMem.wg18T1.G181Tex
            End If
            Me.Close()
            Exit Sub
        End If

        If ColName = "BTNVER" Then
            SaguComun.ClinDTMem.wg18T1.G181Ct1 = DgGes18.CurrentRow.Cells("G181Ct1").Value
            SaguComun.ClinDTMem.wg18T1.G181Ct2 = DgGes18.CurrentRow.Cells("G181Ct2").Value
            SaguComun.ClinDTMem.wg18T1.G182Ct3 = Val(DgGes18.CurrentRow.Cells("G182Ct3").Value)
            ' A row without a third level is drilled into: its key is copied to the boxes and the
            ' view is rebuilt for that key, without running ValidaFiltro.
            If SaguComun.ClinDTMem.wg18T1.G182Ct3 = 0 Then
                Mover_A_Buscador()
                Armar_Vista_De_Datos()
                Exit Sub
            End If
            If SaguComun.ClinDTMem.wg18T1.G182Ct3 > 0 Then VerDetalle()
            Exit Sub
        End If

    End Sub

    Private Sub BtnBack_Click(sender As Object, e As EventArgs) Handles BtnBack.Click
        ' Removes the deepest filled level and refilters; nothing happens once Ct1 is empty.
        ' Example: 5/3/7 becomes 5/3/empty and shows (5,3,0).
        If TxtCt1.Text.Length < 1 Then Exit Sub
        If TxtCt3.Text.Length > 0 Then
            TxtCt3.Text = ""
            ValidaFiltro()
            Exit Sub
        End If
        If TxtCt2.Text.Length > 0 Then
            TxtCt2.Text = ""
            ValidaFiltro()
            Exit Sub
        End If
        If TxtCt1.Text.Length > 0 Then
            TxtCt1.Text = ""
            ValidaFiltro()
            Exit Sub
        End If
    End Sub

    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        ValidaFiltro()
        ' Existe can only be True here when ValidaCt3 found a full three-level key, so only then
        ' is the view built again.
        If SaguComun.ClinDTMem.wg18T1.Existe Then Armar_Vista_De_Datos()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        ' Closing here leaves RetornoGe1806a as it was, which is Nothing unless a row was
        ' selected.
        Close()
    End Sub

End Class
