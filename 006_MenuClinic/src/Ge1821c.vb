''' <summary>
''' Edits one text entry keyed by a customer code and three level numbers, loading and saving it
''' through ClGes18Hi3. CliGe1821c must run first: it fills the labels and returns without showing
''' the form if L1 or L2 is below 1 or the lookup finds nothing. Otherwise it either shows the
''' stored text or prepares a new entry. Saving validates the text, then updates an existing entry
''' or writes a new one.
''' </summary>
Public Class Retorno_Ge1821b
    Public G18H3Cus As Integer
    Public G18H3Ct1 As Integer
    Public G18H3Ct2 As Integer
    Public G18H3Ct3 As Integer
    Public G18H3Tex As String
End Class

Public Class Ge1821c
    Dim wG18H3 As ClGes18Hi3 = Nothing
    Dim PrgTitulo As String = "Basic Text for each session"
    Dim TxtError As String = "Error: You must write something here"
    Dim HayError As Boolean

    Dim NewNro As Integer = 0

    Public Sub CliGe1821c(ByRef pCod As Integer, ByRef pCt1 As Integer, ByRef pCt2 As Integer, ByRef pCt3 As Integer)
        Text = PrgTitulo
        LblCt1.Text = "L1: " & pCt1
        LblCt2.Text = "L2: " & pCt2
        LblCt3.Text = "L3: " & pCt3

        If pCt1 < 1 Then Exit Sub
        If pCt2 < 1 Then Exit Sub

        wG18H3 = New ClGes18Hi3
        wG18H3.G18H3Cus = pCod
        wG18H3.G18H3Ct1 = pCt1 : wG18H3.G18H3Ct2 = pCt2 : wG18H3.G18H3Ct3 = pCt3
        wG18H3.LeeReg()

        If Not wG18H3.Existe Then Exit Sub

        ' A zero L3 means a new entry is added under the same L1 and L2.
        If pCt3 > 0 Then
            TxtG18H3Tex.Text = wG18H3.G18H3Tex
        Else
            '' Get the next CT3 for the new reg
            NewNro = wG18H3.Dt3.Rows.Count
            If NewNro < 1 Then Exit Sub

            wG18H3.G18H3Ct3 = NewNro
            LblCt3.Text = "L3: " & wG18H3.G18H3Ct3
            TxtG18H3Tex.Text = ""
            ' Clearing Existe makes the save button write a new record instead of modifying one.
            wG18H3.Existe = False

        End If

        Me.ShowDialog()
    End Sub

    Private Sub ValidaTodo()
        HayError = False
        If Not HayError Then Validar_Nom()
    End Sub

    Private Sub Validar_Nom()
        wG18H3.G18H3Tex = TxtG18H3Tex.Text.Trim
        If wG18H3.G18H3Tex.Length < 1 Then
            TxtG18H3Tex.Text = TxtError
            HayError = True
        End If
        ' A second save press would otherwise accept the error message left in the box as real
        ' text.
        If TxtG18H3Tex.Text = TxtError Then HayError = True
    End Sub

    Private Sub BtnAddMod_Click(sender As Object, e As EventArgs) Handles BtnMod.Click

        ValidaTodo()
        If HayError Then Exit Sub

        If wG18H3.Existe Then
            wG18H3.Modificar3()
        Else
            wG18H3.GrabaReg()
        End If

        Me.Close()

    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub
End Class
