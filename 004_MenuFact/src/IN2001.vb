' Collects a product type and an optional product code for the company held in SaguFact.FacDTMem,
' validates them and hands the shared clInv20 record to IN2001a. FactIn2001 must run first: it
' creates ww20, sets its company, clears the inputs and shows the form modally. Validation checks
' the type, then the code, stops at the first error and shows it in a message box. On success the
' inputs are cleared and focus returns to the code box.
Imports System.Data.SqlClient
Imports System.Drawing.Color

Public Class IN2001

    ''' <summary>
    ''' One record is reused across every validation and passed to IN2001a, so its fields keep
    ''' values from earlier runs unless reset.
    ''' </summary>
    Dim ww20 As clInv20
    Dim PrgTitulo As String = ": Mantenimiento Maestro de Productos "
    Dim TxtError As String
    Dim HayError As Boolean

    Public Sub FactIn2001()
        Text = Me.Name & ", Operador: " + SaguFact.SegSagu.Wp03a.P03aNombre.Trim + ", Nivel: " & CStr(SaguFact.SegSagu.Wp03a.P03aNIV)
        ww20 = New clInv20
        ww20.I20Cia = SaguFact.FacDTMem.ww01a.I01Cia
        TxtI20Cia.Text = CStr(ww20.I20Cia)
        LblCiaNam.Text = SaguFact.FacDTMem.ww01a.I01Nom
        Limpia_Input()
        Me.ShowDialog()
    End Sub

    Private Sub Valida_Todo()
        TxtError = ""
        HayError = False
        ' ValidaPrd runs only if the type passed, so focus stays on whichever box failed first.
        If HayError = False Then ValidaTip()
        If HayError = False Then ValidaPrd()
        Mostrar_Error()
        If HayError = False Then
            Dim ClnvP22a As New IN2001a
            ClnvP22a.FactIn2001a(ww20)
            Limpia_Input()
            TxtI20Cod.Focus()
        End If
    End Sub
    Private Sub Mostrar_Error()
        If TxtError.Length > 0 Then
            MessageBox.Show(TxtError, Me.Name & PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        TxtError = ""
    End Sub
    Private Sub Limpia_Input()
        TxtI20Tip.Text = ""
        LblTipNam.Text = ""
        TxtI20Cod.Text = ""
        LblPrdNam.Text = ""
        TxtError = ""
        ' Nothing assigned to a Boolean gives False.
        HayError = Nothing
    End Sub
    Private Sub ValidaTip()
        TxtI20Tip.Focus()
        ww20.I20Tip = 0
        LblTipNam.Text = ""
        If TxtI20Tip.Text.Length < 1 Then
            TxtError = "Debe colocar el Tipo de Producto. "
            HayError = True
            Exit Sub
        End If
        Dim Tip As Integer
        ' A failed parse leaves Tip at 0, so text too long for Integer, such as "99999999999", is
        ' reported as zero.
        Integer.TryParse(TxtI20Tip.Text, Tip)
        ww20.I20Tip = Tip
        If ww20.I20Tip < 1 Then
            TxtError = "El Tipo de Producto NO puede ser Cero "
            HayError = True
            Exit Sub
        End If
        ' A non-empty returned string is treated as the error message.
        TxtError = SaguFact.FacDTMem.UbicarTip(TxtI20Tip.Text, LblTipNam.Text)
        If TxtError <> "" Then
            HayError = True
            Exit Sub
        End If
    End Sub
    Private Sub ValidaPrd()
        TxtI20Cod.Focus()
        ww20.I20Cod = 0
        ' A new product (code 0) must not keep Existe from the product saved or read before.
        ww20.Existe = False
        LblPrdNam.Text = ""
        Dim Cod As Integer
        ' An empty box leaves Cod at 0, which is accepted below as a new product; only unparsable
        ' text is rejected here.
        If TxtI20Cod.Text.Length > 0 AndAlso Not Integer.TryParse(TxtI20Cod.Text, Cod) Then
            TxtError = "El Producto codigo: " & TxtI20Cod.Text & " No Existe"
            HayError = True
            Exit Sub
        End If
        ww20.I20Cod = Cod
        If ww20.I20Cod <= 0 Then
            Exit Sub
        End If
        ' The check below relies on LeeReg setting Existe for the code now in ww20.
        ww20.LeeReg()
        If ww20.Existe = False Then
            TxtError = "El Producto codigo: " & TxtI20Cod.Text & " No Existe"
            HayError = True
            Exit Sub
        End If
    End Sub

    Private Sub TxtI20Tip_DoubleClick(sender As Object, e As EventArgs) Handles TxtI20Tip.DoubleClick
        Dim ClnvP10a As New IN1006a
        ClnvP10a.ConsultaInv10()
        If ClnvP10a.RetornoIN1006a Is Nothing Then Exit Sub
        TxtI20Tip.Text = CStr(ClnvP10a.RetornoIN1006a.I10TIP)
        LblTipNam.Text = ClnvP10a.RetornoIN1006a.I10NAM
    End Sub

    Private Sub TxtI20Cod_DoubleClick(sender As Object, e As EventArgs) Handles TxtI20Cod.DoubleClick
        Dim ClnvP20a As New IN2006a
        ' Type and I20Sit come from ww20 as last validated, not from the text now in TxtI20Tip.
        ClnvP20a.FactIn2006a(ww20.I20Tip, ww20.I20Sit, 0)
        If ClnvP20a.RetornoIN2006a Is Nothing Then Exit Sub
        TxtI20Tip.Text = CStr(ClnvP20a.RetornoIN2006a.I20Tip)
        TxtI20Cod.Text = CStr(ClnvP20a.RetornoIN2006a.I20Cod)
        LblPrdNam.Text = ClnvP20a.RetornoIN2006a.I20Nam
    End Sub

    Private Sub ValNro_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtI20Tip.KeyPress, TxtI20Cod.KeyPress
        ' Obtiene el caracter pulsado
        Dim key As Char = e.KeyChar
        ' Comprueba si el caracter pulsado es un número o la tecla de retroceso
        If (key >= "0"c AndAlso key <= "9"c) Or key = ChrW(System.Windows.Forms.Keys.Back) Then
            e.Handled = False ' Permite pulsar el caracter en el TextBox
        Else
            e.Handled = True  ' No permite pulsar el caracter en el TextBox
        End If
    End Sub

    Private Sub BtnValidar_Click(sender As Object, e As EventArgs) Handles BtnValidar.Click
        Valida_Todo()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        ' Closing ends the ShowDialog call started in FactIn2001.
        Me.Close()
    End Sub
End Class
