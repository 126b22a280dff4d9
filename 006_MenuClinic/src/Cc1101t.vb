' A modal dialog that loads one record by the id passed to PrgCc1101t and shows its stored text
' read-only beside an editable box. PrgCc1101t must run first, because both the save and the
' delete handlers read wc11a.C11Ide. Saving validates the new text and writes it through ClClt11b
' under the same id. Deleting moves the old text into the editable box and then removes the stored
' record.
Imports SaguComun

Public Class Cc1101t
    Dim wc11a As ClClt11a = Nothing
    Dim wc11b As ClClt11b = Nothing
    Dim PrgTitulo As String = " - ADD HERE IMPORTANT DATA AND COMMENTS ABOUT COLLECTION MANAGEMENT"
    Dim TxtError As String = "Error: You must write something here"
    Dim HayError As Boolean

    Sub PrgCc1101t(ByRef pIde As Integer)
        Text = Name & PrgTitulo
        wc11a = New ClClt11a
        wc11a.LeeUnaFactura(ClinDTMem.wg01.G01CIA, 0, pIde)
        ' If no record matches the id, the form is never shown.
        If wc11a.Existe = False Then Return
        LblIde.Text = "i.d.: " & wc11a.C11Ide & ", Payer: " & wc11a.G11NamClt
        TxtC11TexOld.Text = wc11a.C11Tex.Trim
        If TxtC11TexOld.Text.Length < 1 Then BtnDel.Visible = False
        ' The delete button stays hidden when there is no old text or when the user's level is
        ' above 1.
        If SegSagu.Wp03a.P03aNIV > 1 Then BtnDel.Visible = False
        ShowDialog()
    End Sub
    Private Sub ValidaTodo()
        ' HayError is reset on each call, so an earlier failure cannot block a later save.
        HayError = False
        If HayError = False Then Validar_Nom()
        If HayError = True Then MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
    End Sub
    Private Sub Validar_Nom()
        ' The trimmed text is written back, so the saved value has no surrounding spaces. For
        ' example, "  abcd  " becomes 4 characters and fails the check.
        TxtC11Tex.Text = TxtC11Tex.Text.Trim
        If TxtC11Tex.Text.Length < 5 Then TxtError = "The text must be at least 5 characters." : HayError = True
    End Sub
    Private Sub BtnAddMod_Click(sender As Object, e As EventArgs) Handles BtnMod.Click
        ValidaTodo()
        If HayError = True Then Return
        wc11b = New ClClt11b
        wc11b.Arma_y_Graba(wc11a.C11Ide, TxtC11Tex.Text)
        Me.Close()
    End Sub
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    Private Sub BtnDel_Click(sender As Object, e As EventArgs) Handles BtnDel.Click
        TxtError = "Le voy a colocar la informacion Historica en el " & vbCrLf _
                 & "PANEL SUPERIOR y BORRARLA del PANEL INFERIOR." & vbCrLf _
                 & "de esa forma usted podra modificar los datos o" & vbCrLf _
                 & "SALIR SIN GRABAR para que no deje rastro." & vbCrLf _
                 & "Esta usted de acuerdo ?"
        Dim dr As DialogResult = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If dr = DialogResult.No Then Return
        ' The old text is copied into the editable box before deletion, so the user can save it
        ' again or close the form without saving.
        TxtC11Tex.Text = TxtC11TexOld.Text
        TxtC11TexOld.Text = ""
        wc11b = New ClClt11b
        wc11b.EliminaReg(wc11a.C11Ide)
        wc11a.Existe = False
        BtnDel.Visible = False
    End Sub

    Private Sub Cc1101t_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub
End Class
