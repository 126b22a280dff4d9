''' <summary>
''' A modal dialog for editing the text of one record held in a ClGes18Hi4 object. CliGe1830b_Add
''' fills the labels from that object and then blocks in ShowDialog. The buttons then write the
''' object's text, delete it, or just close.
''' </summary>
Public Class Ge1830b
    Dim wG18h4 As ClGes18Hi4 = Nothing
    Dim PrgTitulo As String = "Customers: Appointment's Evaluation"
    Dim TxtError As String
    Dim HayError As Boolean = False
    Dim wCus As Integer = 0
    Dim wApp As Integer = 0
    Dim w19Ide As Integer = 0

    Public Sub CliGe1830b_Add(ByRef p18H4 As ClGes18Hi4)
        Me.Text = Me.Name & ",  Operator: " & LanmedexComun.SegLanmedex.Wp03a.P03aNombre.Trim & ", Level: " & LanmedexComun.SegLanmedex.Wp03a.P03aNIV
        wG18h4 = p18H4
        LblApp.Text = wG18h4.G18H4App
        LblCt1.Text = wG18h4.G18H4Ct1
        LblCt2.Text = wG18h4.G18H4Ct2
        LblCt3.Text = wG18h4.G18H4Ct3
        LblTex.Text = wG18h4.G18H3Tex
        RTH4Tex.Text = wG18h4.G18H4Tex
        ' Delete is offered only when the record already exists.
        If wG18h4.Existe = False Then BtnDel.Visible = False
        ShowDialog()

    End Sub


    Private Sub BtnAdd_Click(sender As Object, e As EventArgs) Handles BtnAdd.Click
        RTH4Tex.Text = RTH4Tex.Text.Trim
        ' After trimming, text shorter than five characters is ignored and the dialog stays open.
        If RTH4Tex.Text.Length < 5 Then Exit Sub
        wG18h4.G18H4Tex = RTH4Tex.Text.Trim
        ' Existe picks between inserting with GrabaReg and updating with Modificar4.
        If wG18h4.Existe = False Then
            wG18h4.GrabaReg()
        Else
            wG18h4.Modificar4()
        End If
        Me.Close()

    End Sub

    Private Sub BtnDel_Click(sender As Object, e As EventArgs) Handles BtnDel.Click
        wG18h4.EliminaReg()
        Me.Close()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()

    End Sub


End Class
