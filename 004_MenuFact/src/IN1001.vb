''' <summary>
''' Form that lists type records from clInv10 in a grid and lets the user pick one by number for
''' editing. MantInv10Tip puts the session user's name and level in the caption, fills the grid and
''' shows the form modally. A valid nonzero number is stored in the shared clInv10 object, which is
''' passed to IN1001a while this form is hidden; afterwards the grid is reloaded.
''' </summary>
Public Class IN1001
    Private ww10t As clInv10 = Nothing
    Private PrgIN1001a As New IN1001a
    Private Programa As String = "IN1001"
    Private PrgTitulo As String = " IN1001 - Mantenimiento Tipos de Producto "
    Private TxtError As String = ""
    Private HayError As Boolean = False
    Private SiExiste As Boolean = False
    Public Function MantInv10Tip() As String
        Text = Name + ", Usuario: " + LanmedexFact.SegLanmedex.Wp03a.P03aNombre.Trim + ",  Nivel: " + CStr(LanmedexFact.SegLanmedex.Wp03a.P03aNIV)
        Call Cargar_Dg()
        ShowDialog()
        Return "Ok"
    End Function


    Private Sub Cargar_Dg()
        ' Each load builds a new clInv10, so every edit after a reload works on a freshly read
        ' table.
        ww10t = New clInv10
        ww10t.LeeReg_Tip()
        Dg10Tip.AutoGenerateColumns = False
        Dg10Tip.DataSource = ww10t.DT10
    End Sub
    Private Sub ValidaTipo()
        ' The value is reset first so empty or unparsable input stays 0 and is rejected, e.g.
        ' "99999999999" overflows Integer and TryParse fails.
        ww10t.I10Tip = 0
        Dim Tip As Integer = 0
        If TxtI10TIP.Text.Length > 0 AndAlso Integer.TryParse(TxtI10TIP.Text, Tip) Then ww10t.I10Tip = Tip
        If ww10t.I10Tip = 0 Then
            TxtError = "El TIPO de Producto No puede ser Ceros "
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            TxtI10TIP.Focus()
            HayError = True
            Return
        End If

        ww10t.Ubicar_En_Dt(ww10t.I10Tip)
        If ww10t.Existe = True Then
            SiExiste = True
        Else
            SiExiste = False
        End If

        Return
    End Sub

    Private Sub BtnValidar_Click(sender As Object, e As EventArgs) Handles BtnValidar.Click
        ' The flag is cleared here because ValidaTipo only ever sets it to True.
        HayError = False
        Call ValidaTipo()
        If HayError = False Then
            Visible = False
            PrgIN1001a.MantInv10Tipa(ww10t)
            TxtI10TIP.Text = ""
            Call Cargar_Dg()
            Visible = True
        End If
    End Sub

    Private Sub BtnSalida_Click(sender As Object, e As EventArgs) Handles BtnSalida.Click
        Close()
    End Sub


    Private Sub TxtI10TIP_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtI10TIP.KeyPress
        Dim Car As Char = e.KeyChar

        ' Only the digits 0 to 9 and Backspace reach the box; setting Handled discards every other
        ' key.
        If (Car >= "0"c AndAlso Car <= "9"c) Or Car = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
End Class

Public Class RetornoIN0506b
    Public I05Trn As Integer
    Public I05Nom As String
End Class
