' Code-behind for a data-entry form that builds a record from a set of related parts: one set of
' classification rows, one master, and address, phone and mail rows. Each part is held in its own
' wgNN object. The event handlers move text box values into that object, validate them, and add
' the row to the object's data table, which is then bound to a grid. Errors are not shown where
' they are found: validators set TxtError and HayError, and each button handler then calls
' MostrarError. BtnIns11 saves everything, writing the master before the child rows because the
' children are saved with wg11.G11Cod.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared


Partial Public Class Ge1101a
    Inherits System.Windows.Forms.Form

    Private Sub ValidaG13()
        MoverTxtAG13()
        ' If both area and number are empty, the phone part counts as left blank and is skipped
        ' without an error. If only one of them is filled, the user gets a message asking for the
        ' other.
        If wg13.G13Area.Length < 1 And wg13.G13Numb.Length < 1 Then Exit Sub
        ' An empty country code falls back to "+1" before the row is added, so stored phone rows
        ' never have a blank country.
        If wg13.G13Coun.Length < 1 Then wg13.G13Coun = "+1"
        If wg13.G13Area.Length < 1 Then
            TxtError = "Write the Area Code (Only numbers).  Or Erase the rest of the Phone Information"
            HayError = True
            TxtG13Area.Focus()
            Exit Sub
        End If
        If wg13.G13Numb.Length < 1 Then
            TxtError = "Write the Phone Number (Only numbers).  Or Erase the rest of the Phone Information"
            HayError = True
            TxtG13Numb.Focus()
            Exit Sub
        End If
        ' The row is appended to wg13.Dt13, and the grid is then rebound to that table. With
        ' AutoGenerateColumns off, only the columns defined in the designer are shown.
        wg13.AgregarAlDt()
        DGPhones.AutoGenerateColumns = False
        DGPhones.DataSource = wg13.Dt13
        LimpiaG13()
    End Sub

    Private Sub MoverTxtAG13()
        wg13.G13Cod = wg11.G11Cod
        ' SelectedItem is read late-bound, and only its first character is kept as the type code.
        ' An item beginning with "W" stores "W". The combo must have a selection, or SelectedItem
        ' is Nothing.
        wg13.G13QUE = BoxG13Que.SelectedItem.substring(0, 1)
        wg13.G13Coun = TxtG13Coun.Text.Trim
        wg13.G13Area = TxtG13Area.Text.Trim
        wg13.G13Numb = TxtG13Numb.Text.Trim
        wg13.G13Extc = TxtG13Extc.Text.Trim
    End Sub

    Private Sub LimpiaG13()
        ' Index 0 is selected again rather than clearing the box, because MoverTxtAG13 needs a
        ' selected item. The country box is not cleared, so its value carries over to the next
        ' phone.
        BoxG13Que.SelectedIndex = 0
        TxtG13Area.Text = ""
        TxtG13Numb.Text = ""
        TxtG13Extc.Text = ""
    End Sub

    Private Sub ValidaG14()
        MoverTxtAG14()
        ' An empty mail name means no mail entry was wanted, so validation stops with no error.
        If wg14.G14Mail.Length < 1 Then
            Exit Sub
        End If
        If wg14.G14Doma.Length < 1 Then
            TxtError = "Write the Domain. Or Erase the Mail Information"
            HayError = True
            TxtG14Doma.Focus()
            Exit Sub
        End If
        wg14.AgregarAlDt()
        DGMail.AutoGenerateColumns = False
        DGMail.DataSource = wg14.Dt14
        LimpiaG14()
    End Sub

    Private Sub MoverTxtAG14()
        wg14.G14Cod = wg11.G11Cod
        wg14.G14QUE = BoxG14Que.SelectedItem.substring(0, 1)
        wg14.G14Mail = TxtG14Mail.Text.Trim
        ' Any "@" typed in the domain box is removed and then exactly one is put in front. For
        ' example, "@@mail.com" or "mail.com" both end up stored as "@mail.com".
        If TxtG14Doma.Text.Length > 0 Then TxtG14Doma.Text = TxtG14Doma.Text.Replace("@", "")
        wg14.G14Doma = "@" & TxtG14Doma.Text.Trim
    End Sub

    Private Sub LimpiaG14()
        BoxG14Que.SelectedIndex = 0
        TxtG14Mail.Text = ""
        TxtG14Doma.Text = ""
    End Sub

    ''' <summary>
    ''' Only the digits 0 to 9 and Backspace reach these boxes.
    ''' </summary>
    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtG11SSN.KeyPress,
            TxtG13Numb.KeyPress, TxtG13Area.KeyPress
        Dim c As Char = e.KeyChar
        ' Setting Handled to True stops the key from reaching the box. Only typed keys are
        ' filtered here.
        If (c >= "0"c AndAlso c <= "9"c) Or c = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub BoxG11Sex_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BoxG11Sex.SelectedIndexChanged
        ' The hidden text box receives the first character of the chosen item. That is the value
        ' that gets stored, not the full item text.
        TxtG11Sex.Text = BoxG11Sex.SelectedItem.substring(0, 1)
    End Sub

    Private Sub BoxG11Edc_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BoxG11Edc.SelectedIndexChanged
        TxtG11Edc.Text = BoxG11Edc.SelectedItem.substring(0, 1)
    End Sub

    Private Sub CBG03Que_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBG03Que.SelectedIndexChanged
        ' wg10 may still be Nothing while the form is loading and the combos are being filled, so
        ' changes made before then are ignored.
        If Not wg10 Is Nothing Then
            ' The first two characters of the value are read as an integer. For example, "07 ..."
            ' gives 7. A value whose first two characters are not numeric will make CInt throw.
            wg10.G10Que = CInt(CBG03Que.SelectedValue.substring(0, 2))
        End If
    End Sub

    Private Sub CbG03Dpt_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CbG03Dpt.SelectedIndexChanged
        If Not wg10 Is Nothing Then
            Dim wpos As String
            wpos = CStr(CbG03Dpt.SelectedValue)
            ' Only the text before the first colon is kept. For example, "12 : North" gives "12".
            ' A value with no colon is kept whole.
            Dim words As String() = wpos.Split(New Char() {":"c})
            wg10.G10Dpt = words(0).Trim
        End If
    End Sub

    Private Sub BtnVerSSN_CheckedChanged(sender As Object, e As EventArgs) Handles BtnVerSSN.CheckedChanged
        If BtnVerSSN.Checked Then
            ' When the toggle is checked the SSN is shown in clear text. When it is unchecked, the
            ' system password mask is applied again.
            TxtG11SSN.UseSystemPasswordChar = False
        Else
            TxtG11SSN.UseSystemPasswordChar = True
        End If
    End Sub

    Private Sub BtnIns10_Click(sender As Object, e As EventArgs) Handles BtnIns10.Click
        ValidaG10()
        MostrarError()
    End Sub

    Private Sub BtnIns11_Click(sender As Object, e As EventArgs) Handles BtnIns11.Click
        ValidaTodo()
        ' ValidaTodo sets HayError. If it finds any error, nothing is written.
        If HayError Then Exit Sub
        ' A new record writes the classification rows, then the master, then the address, phone
        ' and mail rows, in that order. An existing record only calls ModificarReg on the master
        ' here.
        If Not wg11.Existe Then
            wg10.GrabarTodoElDt()
            wg11.GrabaReg(wg10.G10Cod)              'Master first, then child records G12,13,14
            wg12.GrabarTodoElDt(wg11.G11Cod)
            wg13.GrabarTodoElDt(wg11.G11Cod)
            wg14.GrabarTodoElDt(wg11.G11Cod)
        Else
            wg11.ModificarReg()
        End If
        ' The master is read again before the form closes.
        wg11.LeeMaster()
        Me.Close()
    End Sub

    Private Sub BtnIns12_Click(sender As Object, e As EventArgs) Handles BtnIns12.Click
        ValidaG12()
        MostrarError()
    End Sub

    Private Sub BtnIns13_Click(sender As Object, e As EventArgs) Handles BtnIns13.Click
        ValidaG13()
        MostrarError()
    End Sub

    Private Sub BtnIns14_Click(sender As Object, e As EventArgs) Handles BtnIns14.Click
        ValidaG14()
        MostrarError()
    End Sub

    Private Sub BtnDel11_Click(sender As Object, e As EventArgs) Handles BtnDel11.Click
        Dim TotalRelaciones As Integer

        ' A record whose wg10.G10Sit is "A" cannot be deleted until its status is changed on the
        ' classification tab.
        If wg10.G10Sit = "A" Then
            TxtError = "For DELETE this RECORD, first mark As 'RETIRED or INACTIVE' in tab: (5. Clasification..)"
            BtnIns10.Focus()
            HayError = True
            MostrarError()
            Exit Sub
        End If
        If Not wg11.Existe Then Exit Sub
        ' Deleting is refused when Ver_Relaciones reports any related data.
        TotalRelaciones = wg11.Ver_Relaciones
        If TotalRelaciones > 0 Then
            TxtError = "Is not possible DELETE this record, it has associated data"
            HayError = True
            MostrarError()
            Exit Sub
        End If
        TxtError = "Confirm that you want to delete the selected Data"
        wresp = MessageBox.Show(TxtError, "Personal Information", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If wresp = DialogResult.Yes Then
            wg11.EliminarReg()
            TxtError = "Record Deleted Ok"
            Me.Close()
        Else
            ' If the user says No, the message and error flag are cleared so later actions are not
            ' blocked.
            TxtError = ""
            HayError = False
        End If
    End Sub

    Private Sub BtnHistory_Click(sender As Object, e As EventArgs) Handles BtnHistory.Click
        ' This opens only for a saved record and only when no error is pending. The form is hidden
        ' while the other form's call runs and shown again when the call returns.
        If HayError = False Then
            If wg11.Existe Then
                Me.Visible = False
                Dim mFrmGen = New Ge1821a
                mFrmGen.CliGe1821a(wg11.G11Cod)
                Me.Visible = True
            End If
        End If
        MostrarError()
    End Sub

    Private Sub BtnTeam_Click(sender As Object, e As EventArgs) Handles BtnTeam.Click
        If HayError = False Then
            If wg11.Existe Then
                Me.Visible = False
                Dim mFrmGen = New Ge1002a
                mFrmGen.PrgGe1002a(wg11.G11Cod)
                Me.Visible = True
                ' The classification grid is redisplayed after the other form returns, since that
                ' form was given the record's code.
                MostrarG10()
            End If
        End If
        MostrarError()
    End Sub

    Private Sub BtnValidar_Click(sender As Object, e As EventArgs) Handles BtnValidar.Click
        ValidaTodo()
    End Sub

    Private Sub DGCiaRole_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGCiaRole.CellClick
        ' Clicks on the header row, or on an empty grid, are ignored.
        If Me.DGCiaRole.RowCount <= 0 OrElse Me.DGCiaRole.CurrentRow.Index < 0 OrElse e.RowIndex < 0 Then Exit Sub
        ' The action is chosen from the clicked column's DataPropertyName, so the delete and
        ' modify columns must keep those property names.
        Select Case Me.DGCiaRole.Columns(Me.DGCiaRole.CurrentCell.ColumnIndex).DataPropertyName
            Case "G10Delete"
                ' At least one classification row must always remain. With only one row, deleting
                ' it is refused.
                If wg10.Dt10.Rows.Count < 2 Then
                    TxtError = "You can't delete the last one. Add new one and delete the oldest."
                    HayError = True
                Else
                    ' The selected row's key values are copied into wg10 so that EliminarReg works
                    ' on that row.
                    wg10.G10Cia = Me.DGCiaRole.CurrentRow.Cells("G10Cia").Value
                    wg10.G10Cod = Me.DGCiaRole.CurrentRow.Cells("G10Cod").Value
                    wg10.G10Que = Me.DGCiaRole.CurrentRow.Cells("G10Que").Value
                    wg10.G03qNam = Me.DGCiaRole.CurrentRow.Cells("G03qNam").Value
                    TxtError = "Confirm that you want to delete the selected TYPE "
                    wresp = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If wresp = DialogResult.Yes Then
                        wg10.EliminarReg()
                        MostrarG10()
                        TxtError = "Record Deleted Ok"
                    End If
                End If
                MostrarError()
            Case "G10Modify"
                Dim mFrm = New Ge1003a
                ' wg10 is passed to the editing form, and the grid is refreshed once the call
                ' returns.
                mFrm.PrgGe1003a(wg10)   'Turn on form for Edit G10 reg.
                MostrarG10()
                MostrarError()
            Case Else
        End Select
    End Sub

    Private Sub DGAdress_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGAdress.CellClick
        If e.RowIndex < 0 Then Exit Sub
        If Me.DGAdress.RowCount <= 0 OrElse Me.DGAdress.CurrentRow.Index < 0 Then
            MostrarError()
            Exit Sub
        End If
        ' For both the modify and delete columns, the row is first copied into the address text
        ' boxes. Modify then changes the form into edit mode, while delete asks for confirmation.
        If Me.DGAdress.Columns(Me.DGAdress.CurrentCell.ColumnIndex).DataPropertyName = "G12Modify" Or
           Me.DGAdress.Columns(Me.DGAdress.CurrentCell.ColumnIndex).DataPropertyName = "G12Delete" Then
            TxtG12Que.Text = Me.DGAdress.CurrentRow.Cells("G12Que").Value
            TxtG12Dir.Text = Me.DGAdress.CurrentRow.Cells("G12Dir").Value
            TxtG12Apt.Text = Me.DGAdress.CurrentRow.Cells("G12Apt").Value
            TxtG12Ciu.Text = Me.DGAdress.CurrentRow.Cells("G12Ciu").Value
            TxtG12Edo.Text = Me.DGAdress.CurrentRow.Cells("G12Edo").Value
            TxtG12Zip.Text = Me.DGAdress.CurrentRow.Cells("G12Zip").Value
            TxtG12Pais.Text = Me.DGAdress.CurrentRow.Cells("G12Pais").Value
            If Me.DGAdress.Columns(Me.DGAdress.CurrentCell.ColumnIndex).DataPropertyName = "G12Modify" Then
                wMod12 = True
                PrendeWMod()
            End If
            If Me.DGAdress.Columns(Me.DGAdress.CurrentCell.ColumnIndex).DataPropertyName = "G12Delete" Then
                TxtError = "Confirm that you want to delete the selected address "
                wresp = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If wresp = DialogResult.Yes Then
                    'Mover Textos de la pantalla al G12Reg
                    MoverTxtAG12()
                    wg12.EliminarReg()
                    LimpiaG12()
                    ' G12QUE is cleared before LeeReg so that the reload fills Dt12 with the
                    ' record's addresses, not one filtered type. The grid is then bound to the new
                    ' table again.
                    wg12.G12QUE = ""
                    wg12.LeeReg()       'Carga dt
                    DGAdress.AutoGenerateColumns = False
                    DGAdress.DataSource = wg12.Dt12
                    TxtError = "Record Deleted Ok"
                End If
            End If
        End If
        MostrarError()
    End Sub

    Private Sub DGPhones_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGPhones.CellClick
        If e.RowIndex < 0 Then Exit Sub
        If Me.DGPhones.RowCount <= 0 OrElse Me.DGPhones.CurrentRow.Index < 0 Then
            MostrarError()
            Exit Sub
        End If
        ' Any click on the phone delete column deletes at once, with no confirmation.
        If Me.DGPhones.Columns(Me.DGPhones.CurrentCell.ColumnIndex).DataPropertyName = "G13Del" Then
            ' The type combo is set to the entry matching the row's type value, so that
            ' MoverTxtAG13 reads back the same first-character code.
            SaguComun.ClinDTMem.Buscar_EnComboBox_Str(BoxG13Que, Me.DGPhones.CurrentRow.Cells("G13Que").Value)
            TxtG13Coun.Text = Me.DGPhones.CurrentRow.Cells("G13Coun").Value
            TxtG13Area.Text = Me.DGPhones.CurrentRow.Cells("G13Area").Value
            TxtG13Numb.Text = Me.DGPhones.CurrentRow.Cells("G13Numb").Value
            TxtG13Extc.Text = Me.DGPhones.CurrentRow.Cells("G13Extc").Value
            TxtG13Coun.Text = TxtG13Coun.Text.Trim
            TxtG13Area.Text = TxtG13Area.Text.Trim
            TxtG13Numb.Text = TxtG13Numb.Text.Trim
            TxtG13Extc.Text = TxtG13Extc.Text.Trim
            ' The deleted row is identified by the values moved into wg13 here, along with
            ' wg11.G11Cod.
            MoverTxtAG13()
            wg13.EliminarReg()
            MostrarG13()
            TxtError = "Phone Record Deleted Ok"
        End If
        MostrarError()
    End Sub

    Private Sub DGMail_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGMail.CellClick
        If e.RowIndex < 0 Then Exit Sub
        If Me.DGMail.RowCount <= 0 OrElse Me.DGMail.CurrentRow.Index < 0 Then
            MostrarError()
            Exit Sub
        End If
        If Me.DGMail.Columns(Me.DGMail.CurrentCell.ColumnIndex).DataPropertyName = "G14Delete" Then
            ' As with phones, the mail row is put back into the combo and text boxes so that
            ' MoverTxtAG14 can rebuild the key for EliminarReg. The stored domain already starts
            ' with "@", which MoverTxtAG14 removes and adds back once.
            SaguComun.ClinDTMem.Buscar_EnComboBox_Str(BoxG14Que, Me.DGMail.CurrentRow.Cells("G14Que").Value)
            TxtG14Mail.Text = Me.DGMail.CurrentRow.Cells("G14Mail").Value
            TxtG14Doma.Text = Me.DGMail.CurrentRow.Cells("G14Doma").Value
            MoverTxtAG14()
            wg14.EliminarReg()
            MostrarG14()
            TxtError = "Record Deleted Ok"
        End If
        MostrarError()
    End Sub
    ''' <summary>
    ''' Edit mode enables only the panel of the part being edited, hides its type combo, and
    ''' relabels its insert button "MODIFY". All the other panels are disabled until ApagaWMod runs.
    ''' </summary>
    Private Sub PrendeWMod()
        TxtError = "Change the Information and Press the button 'MODIFY' when done"
        MostrarError()
        ' The three flags are checked one after another. If more than one were set, the panel
        ' enabling of the last one checked would win.
        If wMod12 Then
            BoxG12Que.Visible = False
            BtnIns12.Text = "MODIFY"
            PanelG10.Enabled = False
            PanelPersonal.Enabled = False
            PanelG12.Enabled = True
            PanelG13.Enabled = False
            PanelG14.Enabled = False
            TxtG12Dir.Focus()
        End If
        If wMod13 Then
            BoxG13Que.Visible = False
            BtnIns13.Text = "MODIFY"
            PanelG10.Enabled = False
            PanelPersonal.Enabled = False
            PanelG12.Enabled = False
            PanelG13.Enabled = True
            PanelG14.Enabled = False
            TxtG13Area.Focus()
        End If
        If wMod14 Then
            BoxG14Que.Visible = False
            BtnIns14.Text = "MODIFY"
            PanelG10.Enabled = False
            PanelPersonal.Enabled = False
            PanelG12.Enabled = False
            PanelG13.Enabled = False
            PanelG14.Enabled = True
            TxtG14Mail.Focus()
        End If
    End Sub
    ''' <summary>
    ''' This puts the form back to its normal state: all panels enabled, all type combos visible,
    ''' the original button captions, and the message cleared. The wModNN flags are left untouched
    ''' here.
    ''' </summary>
    Private Sub ApagaWMod()
        TxtError = ""
        MostrarError()
        BoxG12Que.Visible = True
        BoxG13Que.Visible = True
        BoxG14Que.Visible = True
        BtnIns12.Text = "ADD NEW"
        BtnIns13.Text = "ADD PHONE NUMBER"
        BtnIns14.Text = "ADD E-Mail"
        PanelG10.Enabled = True
        PanelPersonal.Enabled = True
        PanelG12.Enabled = True
        PanelG13.Enabled = True
        PanelG14.Enabled = True
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

End Class
