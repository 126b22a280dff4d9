''' <summary>
''' Groups the bank's lines (Con32Bco origin 2) whose memo starts with the text given, on one side,
''' into one line (clCon32.Agrupar_Banco_Por_Concepto).
''' </summary>
Public Class Ch3207c
    Dim ww32 As clCon32 = Nothing

    Public Sub ContCh3207c(ByRef pww32 As clCon32)
        Me.Text = Me.Name & ",  Operador: " & SaguComun.SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SaguComun.SegSagu.Wp03a.P03aNIV
        ww32 = pww32
        LblCta.Text = "Banco: " & ww32.C32Bco & "  Cuenta: " & ww32.C32Cta
        CmbDoH.Items.AddRange(New String() {"D", "H"})
        CmbDoH.SelectedIndex = 0
        Me.ShowDialog()
    End Sub

    Private Sub BtnAgrupar_Click(sender As Object, e As EventArgs) Handles BtnAgrupar.Click
        Dim wMemo As String = TxtMemo.Text.Trim
        Dim wDoH As String = CmbDoH.Text
        If wMemo.Length < 1 Then
            LblMsg.Text = "Coloque el comienzo del MEMO de los movimientos a agrupar"
            LblMsg.BackColor = Color.Maroon
            Exit Sub
        End If
        ww32.Agrupar_Banco_Por_Concepto(wMemo, wDoH)
        If ww32.Dt32.Rows.Count < 2 Then
            LblMsg.Text = "No hay dos o mas movimientos con ese MEMO para agrupar"
            LblMsg.BackColor = Color.Maroon
            Exit Sub
        End If
        Me.Close()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
