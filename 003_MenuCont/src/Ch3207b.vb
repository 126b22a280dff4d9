''' <summary>
''' One movement of the reconciliation work file (Con32Bco), opened from Ch3207a on the row's
''' number: its reference and memo can be changed, or the movement deleted.
''' </summary>
Public Class Ch3207b
    Dim ww32 As clCon32 = Nothing
    Dim PrgTitulo As String
    Dim TxtError As String = ""

    Public Sub ContCh3207b(ByRef pww32 As clCon32)
        PrgTitulo = Me.Name & ": Movimiento a Conciliar"
        Me.Text = Me.Name & ",  Operador: " & SaguComun.SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SaguComun.SegSagu.Wp03a.P03aNIV
        ww32 = pww32
        Dim wr() As DataRow = ww32.Dt32.Select("C32Nro = " & ww32.C32Nro)
        If wr.Length < 1 Then Exit Sub
        ww32.CargarRegistro(wr(0))
        LblCta.Text = "Banco: " & ww32.C32Bco & "  Cuenta: " & ww32.C32Cta & "  Nro.: " & ww32.C32Nro
        LblC32FehR.Text = ww32.C32FehR
        LblC32Org.Text = If(ww32.C32Org = 1, "Contabilidad", "Banco")
        TxtC32Cpb.Text = ww32.C32Cpb
        LblC32Mon.Text = Format(ww32.C32Mon, "N2")
        LblC32DoH.Text = ww32.C32DoH
        TxtC32Memo.Text = ww32.C32Memo.Trim
        Me.ShowDialog()
    End Sub

    Private Sub BtnGrabar_Click(sender As Object, e As EventArgs) Handles BtnGrabar.Click
        Dim wRef As Integer = 0
        If TxtC32Cpb.Text.Trim.Length > 0 Then wRef = CInt(TxtC32Cpb.Text)
        Dim wMemo As String = TxtC32Memo.Text.Trim
        If wMemo.Length > 40 Then wMemo = wMemo.Substring(0, 40)
        ww32.strFiltro = "C32CIA=" & ww32.C32Cia & " AND C32Bco=" & ww32.C32Bco & " AND C32Cta=" & ww32.C32Cta &
                         " AND C32Org=" & ww32.C32Org & " AND C32Nro=" & ww32.C32Nro
        ww32.strValores = "C32Cpb = " & wRef & "; C32Memo = '" & Replace(wMemo, "'", "''") & "'"
        If Not ww32.ModificarReg() Then
            LblMsg.Text = "No se pudo MODIFICAR el Movimiento"
            LblMsg.BackColor = Color.Maroon
            Exit Sub
        End If
        Me.Close()
    End Sub

    Private Sub BtnEliminar_Click(sender As Object, e As EventArgs) Handles BtnEliminar.Click
        TxtError = "Esta seguro que quiere ELIMINAR este Movimiento ?"
        If MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then Exit Sub
        ww32.EliminaUno()
        Me.Close()
    End Sub

    Private Sub TxtC32Cpb_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtC32Cpb.KeyPress
        e.Handled = Not ((e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) Or e.KeyChar = ChrW(Keys.Back))
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
