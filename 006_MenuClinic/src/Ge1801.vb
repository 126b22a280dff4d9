''' <summary>
''' Browses and maintains a three-level numbered hierarchy of records held in the shared in-memory
''' table wg18T1, as a modal dialog. The user types level codes into TxtCt1, TxtCt2 and TxtCt3, and
''' ValidaCuenta checks them top-down: a lower level is checked only when the level above was found.
''' Each found level refilters the grid through CrearDataView_PorNro, and a missing code offers Add.
''' Grid Modify/Delete buttons load a row's codes into the shared key fields, echo them into the
''' text boxes and pass the record to Ge1801a. After that the table is reloaded and validation
''' reruns, so the key fields must always be set before Ubicar_EnDt or CrearDataView_PorNro is
''' called.
''' </summary>
Public Class Ge1801
    ' 22-ENE-2020  Consultar/Administrar las lineas y sub-lineas de Servicios 

    Dim PrgTitulo As String = "Therapies Documents"

    Dim TxtError As String                             '22-ENE-2020
    Dim HayError As Boolean                            '23-ENE-2020
    ''' <summary>
    ''' Set True by ValidaCt1 and ValidaCt2 only when their level's code was found; ValidaCuenta
    ''' reads it to decide whether to check the next level.
    ''' </summary>
    Dim SigueNextLevel As Boolean = False              '26-ENE-2020

    ''' <summary>
    ''' Entry point: loads the shared table only on first use, resets the key fields, and prefills
    ''' TxtCt1 with the first row's top-level code so the grid opens filtered; ShowDialog blocks
    ''' until the form closes.
    ''' </summary>
    Public Sub CliGe1801()
        Me.Text = Me.Name & ",  Operator: " & SaguComun.SegSagu.Wp03a.P03aNombre.Trim() & ", Level: " & SaguComun.SegSagu.Wp03a.P03aNIV

        If SaguComun.ClinDTMem.wg18T1 Is Nothing Then
            SaguComun.ClinDTMem.CargarGes18h()
        End If
        Call Limpia_Registro()

        If SaguComun.ClinDTMem.wg18T1.Dt1.Rows.Count > 0 Then

            ' Assigning TxtCt1 fires TxtCt1_TextChanged, which blanks and disables the two lower
            ' boxes before validation runs.
            TxtCt1.Text = SaguComun.ClinDTMem.wg18T1.Dt1.Rows(0)("G181Ct1")
            Call ValidaCuenta()
            Call Armar_Vista_De_Datos()
        End If

        Me.ShowDialog()
    End Sub

    Private Sub Armar_Vista_De_Datos()
        ' The view is built from whatever the three key fields hold at this moment, so each caller
        ' sets or clears them first.
        SaguComun.ClinDTMem.wg18T1.CrearDataView_PorNro(SaguComun.ClinDTMem.wg18T1.G181Ct1, SaguComun.ClinDTMem.wg18T1.G181Ct2, SaguComun.ClinDTMem.wg18T1.G182Ct3)
        MostrarDataGrid(SaguComun.ClinDTMem.wg18T1.DVi)
    End Sub


    Private Sub MostrarDataGrid(ByRef pDt As DataTable)
        Me.Cursor = Cursors.WaitCursor
        ' Hiding the delete column for operators above level 1 lasts for the rest of this form's
        ' life, since nothing makes it visible again.
        If SaguComun.SegSagu.Wp03a.P03aNIV > 1 Then DgGes18.Columns("BtnDel").Visible = False
        DgGes18.AutoGenerateColumns = False
        DgGes18.DataSource = pDt
        LblLeidos.Text = "Lines: " & pDt.Rows.Count
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Resets only the shared record; the text boxes keep their contents.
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
    ''' Reparses every box from scratch. Example: Ct1 = 5 found and Ct2 empty: ValidaCt2 leaves Ct2
    ''' at 0 and exits with SigueNextLevel False, so ValidaCt3 is skipped.
    ''' </summary>
    Private Sub ValidaCuenta()
        Call Limpia_Registro()
        LblTex.Text = ""

        Call ValidaCt1()
        If SigueNextLevel Then
            Call ValidaCt2()
        End If
        If SigueNextLevel Then
            Call ValidaCt3()
        End If
    End Sub

    Private Sub ValidaCt1()
        SigueNextLevel = False
        TxtCt1.Focus()
        'la CT1 si admite 0(cero)
        SaguComun.ClinDTMem.wg18T1.G181Ct1 = 0
        Dim nCt1 As Integer
        ' Empty or unparsable text keeps the code at 0; any code below 1 rebuilds the grid from
        ' zeroed keys, hides Add and stops the chain.
        If TxtCt1.Text.Length > 0 AndAlso Integer.TryParse(TxtCt1.Text, nCt1) Then SaguComun.ClinDTMem.wg18T1.G181Ct1 = nCt1
        If SaguComun.ClinDTMem.wg18T1.G181Ct1 < 1 Then
            BtnAdd.Visible = False
            Call Armar_Vista_De_Datos()
            Exit Sub
        End If

        Call Busca_Registro()
        If SaguComun.ClinDTMem.wg18T1.Existe Then
            Call Armar_Vista_De_Datos()
            TxtCt2.Enabled = True
            SigueNextLevel = True
        End If
    End Sub

    Private Sub ValidaCt2()
        SigueNextLevel = False
        TxtCt2.Focus()

        'la CT2 si admite 0(cero)
        SaguComun.ClinDTMem.wg18T1.G181Ct2 = 0
        Dim nCt2 As Integer
        If TxtCt2.Text.Length > 0 AndAlso Integer.TryParse(TxtCt2.Text, nCt2) Then SaguComun.ClinDTMem.wg18T1.G181Ct2 = nCt2
        ' A zero second level is accepted silently; the grid stays as filtered by level 1 and
        ' level 3 is not checked.
        If SaguComun.ClinDTMem.wg18T1.G181Ct2 < 1 Then
            'pasó sin error porque el nro 0 es valido.
            Exit Sub
        End If

        Call Busca_Registro()
        If SaguComun.ClinDTMem.wg18T1.Existe Then
            Call Armar_Vista_De_Datos()
            TxtCt3.Enabled = True
            SigueNextLevel = True
            ' The third-level column is revealed only once a second-level code has been found.
            DgGes18.Columns("G182Ct3").Visible = True
        End If

    End Sub
    Private Sub ValidaCt3()
        SigueNextLevel = False
        TxtCt3.Focus()

        'la CT3 si admite 0(cero)
        SaguComun.ClinDTMem.wg18T1.G182Ct3 = 0
        Dim nCt3 As Integer
        If TxtCt3.Text.Length > 0 AndAlso Integer.TryParse(TxtCt3.Text, nCt3) Then SaguComun.ClinDTMem.wg18T1.G182Ct3 = nCt3
        If SaguComun.ClinDTMem.wg18T1.G182Ct3 < 1 Then
            'pasó sin error porque el nro 0 es valido.
            Exit Sub
        End If

        ' Level 3 only toggles Add and LblTex through Busca_Registro; the grid is not refiltered
        ' here.
        Call Busca_Registro()
        If SaguComun.ClinDTMem.wg18T1.Existe Then
        Else
        End If
    End Sub

    ''' <summary>
    ''' Ubicar_EnDt sets Existe from the current keys; Add is shown only when the combination is not
    ''' found.
    ''' </summary>
    Private Sub Busca_Registro()
        BtnAdd.Visible = False

        SaguComun.ClinDTMem.wg18T1.Ubicar_EnDt(SaguComun.ClinDTMem.wg18T1.G181Ct1, SaguComun.ClinDTMem.wg18T1.G181Ct2, SaguComun.ClinDTMem.wg18T1.G182Ct3)

        If SaguComun.ClinDTMem.wg18T1.Existe Then

        Else
            LblTex.Text = "Now you can ADD this Line"
            BtnAdd.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' After any action the table is reloaded, TxtCt3 cleared and ValidaCuenta rerun, so the form
    ''' reflects the saved data. Add blanks both texts so the new record starts empty; Delete also
    ''' clears TxtCt2, so revalidation stops at level 1.
    ''' </summary>
    Private Sub ModAddDel(ByVal pQue As String)  ' Que: "A"=ADD , "M"=MOD, "D"=DEL
        Dim x18a As New Ge1801a

        If pQue = "A" Then
            SaguComun.ClinDTMem.wg18T1.G181Tex = ""
            SaguComun.ClinDTMem.wg18T1.G182Tex = ""

            x18a.CliGe1801_Add(SaguComun.ClinDTMem.wg18T1)
        ElseIf pQue = "M" Then
            x18a.CliGe1801_Mod(SaguComun.ClinDTMem.wg18T1)
        ElseIf pQue = "D" Then
            x18a.CliGe1801_Del(SaguComun.ClinDTMem.wg18T1)
            TxtCt2.Text = ""
            TxtCt3.Text = ""
        End If

        SaguComun.ClinDTMem.CargarGes18h()
        TxtCt3.Text = ""
        Call ValidaCuenta()
    End Sub

    ''' <summary>
    ''' Only digits and Backspace are accepted; any other text reaching a box is still handled by
    ''' TryParse in the ValidaCt routines, which keep 0.
    ''' </summary>
    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCt2.KeyPress, TxtCt1.KeyPress, TxtCt3.KeyPress
        Dim lChar = e.KeyChar
        If (lChar >= "0"c AndAlso lChar <= "9"c) Or lChar = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Changing a higher level invalidates the lower ones, so they must be re-entered in order.
    ''' </summary>
    Private Sub TxtCt1_TextChanged(sender As Object, e As EventArgs) Handles TxtCt1.TextChanged
        TxtCt2.Text = ""
        TxtCt3.Text = ""
        TxtCt2.Enabled = False
        TxtCt3.Enabled = False
    End Sub

    Private Sub TxtCt2_TextChanged(sender As Object, e As EventArgs) Handles TxtCt2.TextChanged
        TxtCt3.Text = ""
        TxtCt3.Enabled = False
    End Sub

    ''' <summary>
    ''' Copies the shared keys into the boxes, stopping at the first zero level. Example: keys 3, 0,
    ''' 7 show only "3" in TxtCt1. Ct1 is filled before Ct2 is enabled because its TextChanged
    ''' handler disables the lower boxes.
    ''' </summary>
    Private Sub Mover_A_Buscador()
        TxtCt1.Text = ""
        TxtCt2.Text = ""
        TxtCt3.Text = ""

        TxtCt1.Enabled = True
        TxtCt2.Enabled = False
        TxtCt3.Enabled = False

        If SaguComun.ClinDTMem.wg18T1.G181Ct1 = 0 Then Exit Sub
        TxtCt1.Text = SaguComun.ClinDTMem.wg18T1.G181Ct1

        If SaguComun.ClinDTMem.wg18T1.G181Ct2 = 0 Then Exit Sub
        TxtCt2.Enabled = True
        TxtCt2.Text = SaguComun.ClinDTMem.wg18T1.G181Ct2

        If SaguComun.ClinDTMem.wg18T1.G182Ct3 = 0 Then Exit Sub
        TxtCt3.Enabled = True
        TxtCt3.Text = SaguComun.ClinDTMem.wg18T1.G182Ct3
    End Sub

    '26-ENE-2020  Evento que captura el click en Modificar o en Borrar de la Linea correspondiente.
    Private Sub DgGes18_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgGes18.CellClick
        If DgGes18.RowCount <= 0 Then Exit Sub
        ' A negative RowIndex means a header click, which carries no record.
        If DgGes18.CurrentRow.Index < 0 OrElse e.RowIndex < 0 Then Exit Sub

        ' The Modify and Delete button columns are recognised by their DataPropertyName.
        If DgGes18.Columns(DgGes18.CurrentCell.ColumnIndex).DataPropertyName = "BtnMod" Then
            SaguComun.ClinDTMem.wg18T1.G181Ct1 = DgGes18.CurrentRow.Cells("G181Ct1").Value
            SaguComun.ClinDTMem.wg18T1.G181Ct2 = DgGes18.CurrentRow.Cells("G181Ct2").Value

            Try
                ' If the third-level cell cannot be read or converted, the catch uses 0, treating
                ' the row as having no third level.
                SaguComun.ClinDTMem.wg18T1.G182Ct3 = DgGes18.CurrentRow.Cells("G182Ct3").Value
            Catch ex As Exception
                SaguComun.ClinDTMem.wg18T1.G182Ct3 = 0
            End Try

            SaguComun.ClinDTMem.wg18T1.Ubicar_EnDt(SaguComun.ClinDTMem.wg18T1.G181Ct1, SaguComun.ClinDTMem.wg18T1.G181Ct2, SaguComun.ClinDTMem.wg18T1.G182Ct3)

            If SaguComun.ClinDTMem.wg18T1.Existe Then
                Call Mover_A_Buscador()
                Call ModAddDel("M")
            Else

            End If

        ElseIf DgGes18.Columns(DgGes18.CurrentCell.ColumnIndex).DataPropertyName = "BtnDel" Then
            SaguComun.ClinDTMem.wg18T1.G181Ct1 = DgGes18.CurrentRow.Cells("G181Ct1").Value
            SaguComun.ClinDTMem.wg18T1.G181Ct2 = DgGes18.CurrentRow.Cells("G181Ct2").Value

            Try
                SaguComun.ClinDTMem.wg18T1.G182Ct3 = DgGes18.CurrentRow.Cells("G182Ct3").Value
            Catch ex As Exception
                SaguComun.ClinDTMem.wg18T1.G182Ct3 = 0
            End Try

            SaguComun.ClinDTMem.wg18T1.Ubicar_EnDt(SaguComun.ClinDTMem.wg18T1.G181Ct1, SaguComun.ClinDTMem.wg18T1.G181Ct2, SaguComun.ClinDTMem.wg18T1.G182Ct3)

            If SaguComun.ClinDTMem.wg18T1.Existe Then
                Call Mover_A_Buscador()
                Call Armar_Vista_De_Datos()

                ' The count comes from the view refiltered by the clicked row's keys. For example,
                ' a view showing 4 rows produces a confirmation for 4 records.
                Dim nl As Integer = SaguComun.ClinDTMem.wg18T1.DVi.Rows.Count

                If nl > 0 Then
                    If nl = 1 Then
                        TxtError = "Esta seguro que quiere ELIMINAR este registro ?"
                    Else
                        TxtError = "Esta seguro que quiere ELIMINAR estos: (" + nl.ToString + ") registros ?"
                    End If

                    Dim dr As DialogResult = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)

                    ' Answering No leaves the boxes and grid already refiltered to the clicked
                    ' row.
                    If dr = Windows.Forms.DialogResult.No Then
                        Exit Sub
                    End If

                    Call ModAddDel("D")
                End If
            Else

            End If
        Else


        End If
    End Sub
    ''' <summary>
    ''' Revalidates from the boxes; the view is rebuilt again only when the last lookup found a
    ''' record.
    ''' </summary>
    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        Call ValidaCuenta()
        If SaguComun.ClinDTMem.wg18T1.Existe Then Call Armar_Vista_De_Datos()
    End Sub

    Private Sub BtnAdd_Click(sender As Object, e As EventArgs) Handles BtnAdd.Click
        Call ModAddDel("A")

        ' ModAddDel has already reloaded and revalidated. This reload then zeroes the third-level
        ' key, so the rebuilt view is filtered by the first two levels only.
        SaguComun.ClinDTMem.CargarGes18h()
        SaguComun.ClinDTMem.wg18T1.G182Ct3 = 0
        Call Armar_Vista_De_Datos()
    End Sub

    ''' <summary>
    ''' Closing lets the ShowDialog call in CliGe1801 return.
    ''' </summary>
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
