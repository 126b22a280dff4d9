' Edits one user's per-company parameter record (wp03a.Wp05f) in a modal dialog. SeguSysFac loads
' the record into text boxes and into three N/S/L combos, each with a panel of check boxes, and
' then shows the form. Each combo's current letter is kept in a label (LblInv0, LblFac0, LblCxc0),
' which the display code, the combo handlers and the validation steps all share. Valida_Todo
' copies every control back into the record; it runs at load and again before saving. Modificar
' then inserts or updates the record, and Eliminar deletes it after a confirmation.
Imports HsuLib.cAyuda
Imports HsuLib.cFecha

Public Class Pa0501f
    ''' <summary>
    ''' Record being edited. SeguSysFac must set it before anything else runs, because every method
    ''' reads its Wp05f member.
    ''' </summary>
    Private wp03a As clPar03a = Nothing
    Private TxtError As String
    Private PrgTitulo As String = " Usuarios. Cias."
    Private HayError As Boolean
    ''' <summary>
    ''' Starts True, so SelectedIndexChanged events raised before ApuntarCombo first runs are
    ''' ignored; afterwards it is True only while ApuntarCombo sets an index.
    ''' </summary>
    Private NoComboChg As Boolean = True
    Private MsgResp As DialogResult
    Private FechaHoy As DateTime = DateTime.Now()
    ''' <summary>
    ''' Copies taken in SeguSysFac for the header labels.
    ''' </summary>
    Private wSys As String = Nothing
    Private wUsr As String = Nothing
    Private wNombre As String = Nothing

    ''' <summary>
    ''' Opens the dialog for the user and company in pw03a and blocks until it closes. The title
    ''' shows the logged-in operator from SegLanmedex, not the user being edited.
    ''' </summary>
    Public Sub SeguSysFac(ByRef pw03a As clPar03a)
        Me.Text = Me.Name & ", Operador:" & LanmedexComun.SegLanmedex.Wp03a.P03aNombre.Trim & ", Nivel:" & LanmedexComun.SegLanmedex.Wp03a.P03aNIV
        wp03a = pw03a
        wSys = wp03a.P03aSYS
        wUsr = wp03a.P03aUser
        wNombre = wp03a.P03aNombre
        LblP05Sys.Text = wSys
        LblNivel.Text = "Nivel: " & wp03a.P03aNIV
        LblP05Usr.Text = "(" & wUsr & ")  " & wNombre
        LblP05Cia.Text = wp03a.Wp05f.P05Cia & " - " & wp03a.Wp05f.C01Nom

        ' A new record has nothing to delete, so the delete button is hidden; for an existing
        ' record the save button is relabelled as a modify action.
        If wp03a.Wp05f.Existe = False Then
            BtnEli.Visible = False
        Else
            BtnMod.Text = "Modificar"
        End If
        ' Loading must come before validating. Valida_Todo reads the controls back into the
        ' record, so running it first would overwrite the stored values with whatever the empty
        ' controls hold.
        Mostrar_Par05()
        ' Running validation at load reports a zero company at once and normalizes the record; for
        ' example, the sub-flags of a group whose combo is N are all forced to N.
        Valida_Todo()
        Me.ShowDialog()
    End Sub

    Private Sub Mostrar_Par05()
        TxtSuc.Text = wp03a.Wp05f.P05fSuc
        TxtDiv.Text = wp03a.Wp05f.P05fDiv
        TxtCaj.Text = wp03a.Wp05f.P05fCaj
        TxtNom.Text = wp03a.Wp05f.P05fNom
        TxtVen.Text = wp03a.Wp05f.P05fVen
        ' For each group, the combo is set from the main flag, every box is cleared, and then only
        ' boxes whose stored sub-flag is S are ticked. The Prende methods never untick, so the
        ' clear must come first.
        ApuntarCombo(CBInv, wp03a.Wp05f.P05fInv0, LblInv0.Text)
        ValidaInv_Apaga()
        ValidaInv_Prende()
        ApuntarCombo(CBFac, wp03a.Wp05f.P05fFac0, LblFac0.Text)
        ValidaFac_Apaga()
        ValidaFac_Prende()
        ApuntarCombo(CBCxC, wp03a.Wp05f.P05fCxC0, LblCxc0.Text)
        ValidaCxC_Apaga()
        ValidaCxC_Prende()
    End Sub

    ''' <summary>
    ''' Selects index 0, 1 or 2 for flag N, S or L and writes the flag into pTxt. Because the
    ''' arguments are ByRef, a property passed in, such as a label's Text, receives the value when
    ''' the call returns. Example: a stored "SS" has length 2, becomes "N" and selects index 0. A
    ''' one-letter value other than N, S or L leaves the selection unchanged.
    ''' </summary>
    Private Sub ApuntarCombo(ByRef pCombo As ComboBox, ByRef pVal As String, ByRef pTxt As String)


        ' Setting SelectedIndex raises SelectedIndexChanged; this flag makes the handlers return
        ' early, so loading does not run the select-all logic.
        NoComboChg = True
        If pVal.Length <> 1 Then
            pVal = "N"
        End If
        pTxt = pVal
        If pVal = "N" Then
            pCombo.SelectedIndex = 0
        End If
        If pVal = "S" Then
            pCombo.SelectedIndex = 1
        End If
        If pVal = "L" Then
            pCombo.SelectedIndex = 2
        End If
        NoComboChg = False
    End Sub

    ''' <summary>
    ''' Takes the first character of the combo's displayed text as the group flag, written back
    ''' through ByRef pVal. The group's panel is enabled unless that flag is N.
    ''' </summary>
    Private Sub CambioComboIndex(ByRef pCombo As ComboBox, ByRef pVal As String, ByRef pPanel As Panel)


        pVal = pCombo.Text.Substring(0, 1)
        If pVal = "N" Then
            pPanel.Enabled = False
        Else
            pPanel.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Runs the steps in order and stops at the first one that sets HayError. In this code only
    ''' ValidaCia can set it; the other steps copy control values into the record. When the company
    ''' is zero, no text box or flag is copied and the message is shown.
    ''' </summary>
    Private Sub Valida_Todo()
        HayError = False
        If Not HayError Then ValidaCia()
        If Not HayError Then ValidaSuc()
        If Not HayError Then ValidaDiv()
        If Not HayError Then ValidaCaj()
        If Not HayError Then ValidaNom()
        If Not HayError Then ValidaVen()
        If Not HayError Then ValidaInv()
        If Not HayError Then ValidaFac()
        If Not HayError Then ValidaCxC()
        If HayError = True Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub ValidaCia()
        If wp03a.Wp05f.P05Cia = 0 Then
            TxtError = "Cia. Errada, NO puede ser = Cero "
            HayError = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' An empty box stores 0; otherwise the text is assigned to the field through VB's implicit
    ''' string conversion, and the KeyPress filter limits typed input to digits. Each step moves
    ''' focus, so after a full pass focus rests on TxtVen.
    ''' </summary>
    Private Sub ValidaSuc()
        TxtSuc.Focus()
        wp03a.Wp05f.P05fSuc = 0
        If TxtSuc.Text.Length > 0 Then
            wp03a.Wp05f.P05fSuc = TxtSuc.Text
        End If
    End Sub

    Private Sub ValidaDiv()
        TxtDiv.Focus()
        wp03a.Wp05f.P05fDiv = 0
        If TxtDiv.Text.Length > 0 Then
            wp03a.Wp05f.P05fDiv = TxtDiv.Text
        End If
    End Sub

    ''' <summary>
    ''' TxtCaj has no digit filter, and an empty box stores a single space rather than 0.
    ''' </summary>
    Private Sub ValidaCaj()
        TxtCaj.Focus()
        wp03a.Wp05f.P05fCaj = " "
        If TxtCaj.Text.Length > 0 Then
            wp03a.Wp05f.P05fCaj = TxtCaj.Text
        End If
    End Sub

    Private Sub ValidaNom()
        TxtNom.Focus()
        wp03a.Wp05f.P05fNom = 0
        If TxtNom.Text.Length > 0 Then
            wp03a.Wp05f.P05fNom = TxtNom.Text
        End If
    End Sub

    Private Sub ValidaVen()
        TxtVen.Focus()
        wp03a.Wp05f.P05fVen = 0
        If TxtVen.Text.Length > 0 Then
            wp03a.Wp05f.P05fVen = TxtVen.Text
        End If
    End Sub

    ''' <summary>
    ''' Copies the combo letter from LblInv0 into the record. For N the boxes are cleared and the
    ''' panel is disabled, so ValidaInv_Cambio writes N to all five sub-flags. For S or L the
    ''' current ticks are kept.
    ''' </summary>
    Private Sub ValidaInv()
        wp03a.Wp05f.P05fInv0 = LblInv0.Text
        If wp03a.Wp05f.P05fInv0 = "N" Then
            ValidaInv_Apaga()
            PanINV.Enabled = False
        Else
            PanINV.Enabled = True
        End If
        ValidaInv_Cambio()
    End Sub

    Private Sub ValidaInv_Apaga()
        CkInv1.Checked = False
        CkInv2.Checked = False
        CkInv3.Checked = False
        CkInv4.Checked = False
        CkInv5.Checked = False
    End Sub

    ''' <summary>
    ''' Called when the combo switches to S, so that choice grants every item in the group.
    ''' </summary>
    Private Sub ValidaInv_Si_Todos()
        CkInv1.Checked = True
        CkInv2.Checked = True
        CkInv3.Checked = True
        CkInv4.Checked = True
        CkInv5.Checked = True
    End Sub

    Private Sub ValidaInv_Prende()
        If wp03a.Wp05f.P05fInv1 = "S" Then
            CkInv1.Checked = True
        End If
        If wp03a.Wp05f.P05fInv2 = "S" Then
            CkInv2.Checked = True
        End If
        If wp03a.Wp05f.P05fInv3 = "S" Then
            CkInv3.Checked = True
        End If
        If wp03a.Wp05f.P05fInv4 = "S" Then
            CkInv4.Checked = True
        End If
        If wp03a.Wp05f.P05fInv5 = "S" Then
            CkInv5.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the five sub-flags from the check boxes. Each is reset to N and becomes S only if
    ''' its box is ticked, so a stored flag holding any other letter is replaced.
    ''' </summary>
    Private Sub ValidaInv_Cambio()
        wp03a.Wp05f.P05fInv1 = "N"
        wp03a.Wp05f.P05fInv2 = "N"
        wp03a.Wp05f.P05fInv3 = "N"
        wp03a.Wp05f.P05fInv4 = "N"
        wp03a.Wp05f.P05fInv5 = "N"
        If CkInv1.Checked Then
            wp03a.Wp05f.P05fInv1 = "S"
        End If
        If CkInv2.Checked Then
            wp03a.Wp05f.P05fInv2 = "S"
        End If
        If CkInv3.Checked Then
            wp03a.Wp05f.P05fInv3 = "S"
        End If
        If CkInv4.Checked Then
            wp03a.Wp05f.P05fInv4 = "S"
        End If
        If CkInv5.Checked Then
            wp03a.Wp05f.P05fInv5 = "S"
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as ValidaInv, applied to the four Fac flags and PanFAC.
    ''' </summary>
    Private Sub ValidaFac()
        wp03a.Wp05f.P05fFac0 = LblFac0.Text
        If wp03a.Wp05f.P05fFac0 = "N" Then
            ValidaFac_Apaga()
            PanFAC.Enabled = False
        Else
            PanFAC.Enabled = True
        End If
        ValidaFac_Cambio()
    End Sub

    Private Sub ValidaFac_Apaga()
        CkFac1.Checked = False
        CkFac2.Checked = False
        CkFac3.Checked = False
        CkFac4.Checked = False
    End Sub

    Private Sub ValidaFac_Si_Todos()
        CkFac1.Checked = True
        CkFac2.Checked = True
        CkFac3.Checked = True
        CkFac4.Checked = True
    End Sub

    Private Sub ValidaFac_Prende()
        If wp03a.Wp05f.P05fFac1 = "S" Then
            CkFac1.Checked = True
        End If
        If wp03a.Wp05f.P05fFac2 = "S" Then
            CkFac2.Checked = True
        End If
        If wp03a.Wp05f.P05fFac3 = "S" Then
            CkFac3.Checked = True
        End If
        If wp03a.Wp05f.P05fFac4 = "S" Then
            CkFac4.Checked = True
        End If
    End Sub

    Private Sub ValidaFac_Cambio()
        wp03a.Wp05f.P05fFac1 = "N"
        wp03a.Wp05f.P05fFac2 = "N"
        wp03a.Wp05f.P05fFac3 = "N"
        wp03a.Wp05f.P05fFac4 = "N"
        If CkFac1.Checked Then
            wp03a.Wp05f.P05fFac1 = "S"
        End If
        If CkFac2.Checked Then
            wp03a.Wp05f.P05fFac2 = "S"
        End If
        If CkFac3.Checked Then
            wp03a.Wp05f.P05fFac3 = "S"
        End If
        If CkFac4.Checked Then
            wp03a.Wp05f.P05fFac4 = "S"
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as ValidaInv, applied to the four CxC flags and PanCXC.
    ''' </summary>
    Private Sub ValidaCxC()
        wp03a.Wp05f.P05fCxC0 = LblCxc0.Text
        If wp03a.Wp05f.P05fCxC0 = "N" Then
            ValidaCxC_Apaga()
            PanCXC.Enabled = False
        Else
            PanCXC.Enabled = True
        End If
        ValidaCxC_Cambio()
    End Sub

    Private Sub ValidaCxC_Apaga()
        CkCxc1.Checked = False
        CkCxc2.Checked = False
        CkCxc3.Checked = False
        CkCxc4.Checked = False
    End Sub

    Private Sub ValidaCxC_Si_Todos()
        CkCxc1.Checked = True
        CkCxc2.Checked = True
        CkCxc3.Checked = True
        CkCxc4.Checked = True
    End Sub

    Private Sub ValidaCxC_Prende()
        If wp03a.Wp05f.P05fCxC1 = "S" Then
            CkCxc1.Checked = True
        End If
        If wp03a.Wp05f.P05fCxC2 = "S" Then
            CkCxc2.Checked = True
        End If
        If wp03a.Wp05f.P05fCxC3 = "S" Then
            CkCxc3.Checked = True
        End If
        If wp03a.Wp05f.P05fCxC4 = "S" Then
            CkCxc4.Checked = True
        End If
    End Sub

    Private Sub ValidaCxC_Cambio()
        wp03a.Wp05f.P05fCxC1 = "N"
        wp03a.Wp05f.P05fCxC2 = "N"
        wp03a.Wp05f.P05fCxC3 = "N"
        wp03a.Wp05f.P05fCxC4 = "N"
        If CkCxc1.Checked Then
            wp03a.Wp05f.P05fCxC1 = "S"
        End If
        If CkCxc2.Checked Then
            wp03a.Wp05f.P05fCxC2 = "S"
        End If
        If CkCxc3.Checked Then
            wp03a.Wp05f.P05fCxC3 = "S"
        End If
        If CkCxc4.Checked Then
            wp03a.Wp05f.P05fCxC4 = "S"
        End If
    End Sub

    Private Sub AgregaReg()
        wp03a.Wp05f.GrabaReg()
    End Sub

    ''' <summary>
    ''' Accepts digits 0 to 9 and backspace (Chr(Keys.Back) is character 8). Any other key is marked
    ''' handled, so the box ignores it. TxtCaj is not in the handled list.
    ''' </summary>
    Private Sub SoloNumeros_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtNom.KeyPress, TxtDiv.KeyPress, TxtSuc.KeyPress, TxtVen.KeyPress

        Dim carcater As Char = e.KeyChar

        If (carcater >= "0"c AndAlso carcater <= "9"c) = True Or carcater = Chr(Keys.Back) Then

            e.Handled = False

        Else

            e.Handled = True

        End If

    End Sub

    ''' <summary>
    ''' Returns early during programmatic changes. Otherwise the new letter goes to LblInv0: S ticks
    ''' all five boxes, and L keeps the current ticks for individual choice. ValidaInv then clears
    ''' the boxes for N and writes the result into the record at once.
    ''' </summary>
    Private Sub CBInv_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBInv.SelectedIndexChanged
        If NoComboChg Then Exit Sub
        CambioComboIndex(CBInv, LblInv0.Text, PanINV)
        If LblInv0.Text = "S" Then
            ValidaInv_Si_Todos()
        End If
        ValidaInv()
    End Sub

    ''' <summary>
    ''' Same flow as CBInv_SelectedIndexChanged, for the Fac group.
    ''' </summary>
    Private Sub CBFac_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBFac.SelectedIndexChanged
        If NoComboChg Then Exit Sub
        CambioComboIndex(CBFac, LblFac0.Text, PanFAC)
        If LblFac0.Text = "S" Then
            ValidaFac_Si_Todos()
        End If
        ValidaFac()
    End Sub

    ''' <summary>
    ''' Same flow as CBInv_SelectedIndexChanged, for the CxC group.
    ''' </summary>
    Private Sub CBCxC_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBCxC.SelectedIndexChanged
        If NoComboChg Then Exit Sub
        CambioComboIndex(CBCxC, LblCxc0.Text, PanCXC)
        If LblCxc0.Text = "S" Then
            ValidaCxC_Si_Todos()
        End If
        ValidaCxC()
    End Sub

#Region " Botones"
    ''' <summary>
    ''' Validation copies every control into the record first, and on error the dialog stays open.
    ''' Existe chooses between inserting with GrabaReg and updating with UpdateReg.
    ''' </summary>
    Private Sub BtnMod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMod.Click
        Valida_Todo()
        If HayError Then Exit Sub
        If wp03a.Wp05f.Existe = False Then
            wp03a.Wp05f.GrabaReg()

        Else
            wp03a.Wp05f.UpdateReg()
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Answering No returns with nothing deleted; Yes deletes the record and closes the dialog.
    ''' </summary>
    Private Sub BtnEli_Click(sender As Object, e As EventArgs) Handles BtnEli.Click
        TxtError = "Esta seguro que desea eliminar el Parametro de la Compañia ?"
        MsgResp = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If MsgResp = DialogResult.No Then Exit Sub
        wp03a.Wp05f.EliminaReg()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes without calling any write method on the record. Values that Valida_Todo and the combo
    ''' handlers already copied into wp03a.Wp05f stay as they are.
    ''' </summary>
    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

#End Region
End Class
