Imports SaguFact

''' <summary>
''' Product lines maintenance (Inv11Lin): add, change, delete a line with no products, and its
''' sub-lines through IN1201a.
''' </summary>
Public Class IN1101
    Dim ww11 As clInv11 = Nothing
    '--- Variables Globales
    Dim PrgTitulo As String = "Lineas para Productos "
    Dim TxtError As String = ""
    Dim HayError As Boolean

    Public Sub MantInv11()
        Text = Text & "   Operador: " & SegSagu.Wp03a.P03aNombre.Trim & ", Nivel:" & SegSagu.Wp03a.P03aNIV
        ArmaDg11()
        ShowDialog()
    End Sub
    Private Sub Limpia_Valores()
        TxtI11Lin.Text = ""
        TxtI11Lin.ReadOnly = False
        TxtI11Nam.Text = ""
        TxtI11Cmt.Text = "0"
        BtnAgregar.Text = "AGREGAR"
    End Sub
    Private Sub Mostrar_Error()
        If TxtError.Length > 0 Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        TxtError = ""
    End Sub
    Private Sub ArmaDg11()
        Me.Cursor = Cursors.WaitCursor
        ww11 = New clInv11
        ww11.Lee_Reg11_Can()
        LblCanReg.Text = "Registros: " & ww11.Dt11.Rows.Count
        Dg11.AutoGenerateColumns = False
        Dg11.DataSource = ww11.Dt11
        Me.Cursor = Cursors.Default
        Limpia_Valores()
    End Sub
    Private Sub Valida_Lin()
        ww11.I11Lin = 0
        If IsNumeric(TxtI11Lin.Text) Then ww11.I11Lin = CInt(TxtI11Lin.Text)
        If ww11.I11Lin = 0 Then
            TxtError = " El Código de la Linea No puede ser Ceros "
            HayError = True
            Exit Sub
        End If
        Dim wNam As String = ""
        ww11.Ubica_Linea_EnDt(ww11.I11Lin, wNam)
        If ww11.Existe Then
            TxtError = "La Linea ya Existe. Error al Incorporar "
            HayError = True
        End If
    End Sub
    Private Sub Valida_Resto()
        TxtI11Nam.Text = TxtI11Nam.Text.Trim.ToUpper
        If TxtI11Nam.Text.Length < 1 Then
            TxtError = " Debe Escribir el Nombre de la Linea "
            HayError = True
            Exit Sub
        End If
        If Not IsNumeric(TxtI11Cmt.Text) Then TxtI11Cmt.Text = "0"
    End Sub
    Private Sub BtnAgregar_Click(sender As Object, e As EventArgs) Handles BtnAgregar.Click
        HayError = False
        TxtError = ""
        ' As in IN1201a the caption is the mode: "AGREGAR" inserts, anything else modifies the
        ' line picked with Mod.
        Dim wLin As Integer = ww11.I11Lin
        If BtnAgregar.Text = "AGREGAR" Then Valida_Lin()
        If Not HayError Then Valida_Resto()
        If HayError Then
            Mostrar_Error()
            Exit Sub
        End If
        If BtnAgregar.Text <> "AGREGAR" Then ww11.I11Lin = wLin
        ww11.I11Nam = TxtI11Nam.Text
        ww11.I11Cmt = CInt(TxtI11Cmt.Text)
        If BtnAgregar.Text = "AGREGAR" Then
            ww11.GrabaReg()
        Else
            ww11.ModificaReg()
        End If
        If ww11.IOerror Then
            TxtError = "No se pudo Grabar la Linea " & ww11.I11Lin
            Mostrar_Error()
        End If
        ArmaDg11()
    End Sub
    Private Sub Eliminar_Reg(ByVal pLin As Integer, pPrd As Integer)
        If pPrd > 0 Then
            TxtError = "No puede Eliminar Linea:" & pLin.ToString & vbCrLf & ", Tiene:" & pPrd.ToString & " Productos Asociados"
            Mostrar_Error()
            Exit Sub
        End If
        TxtError = "Esta seguro que quiere ELIMINAR la Linea: " & pLin.ToString & " y sus Sub-Lineas"
        Dim ResMsgBox As DialogResult = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        TxtError = ""
        If ResMsgBox = DialogResult.No Then Exit Sub
        ww11.I11Lin = pLin
        ww11.EliminaReg()
        ArmaDg11()
    End Sub
    Private Sub Dg11_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles Dg11.CellClick
        If e.RowIndex < 0 Or e.ColumnIndex < 0 Then Exit Sub
        Dim NameCol As String = Dg11.Columns(e.ColumnIndex).Name.Trim.ToUpper
        Dim vLin As Integer = CInt(Dg11.CurrentRow.Cells.Item("I11Lin").Value)
        Dim vNam As String = Dg11.CurrentRow.Cells.Item("I11Nam").Value.ToString.Trim
        Dim vPrd As Integer = CInt(Dg11.CurrentRow.Cells.Item("CanPrd").Value)
        If NameCol = "BTNELI" Then
            Eliminar_Reg(vLin, vPrd)
            Exit Sub
        End If
        If NameCol = "BTNSUB" Then
            Me.Visible = False
            Dim wIN1201a As New IN1201a
            wIN1201a.MantInv12(vLin, vNam)
            Me.Visible = True
            ArmaDg11()
            Exit Sub
        End If
        If NameCol = "BTNMOD" Then
            TxtI11Lin.Text = vLin
            ww11.I11Lin = vLin
            TxtI11Nam.Text = vNam
            TxtI11Cmt.Text = Dg11.CurrentRow.Cells.Item("I11Cmt").Value.ToString
            TxtI11Lin.ReadOnly = True
            BtnAgregar.Text = "MODIFICAR"
            TxtError = "Ya puede MODIFICAR y luego Presionar el Boton MODIFICAR"
            Mostrar_Error()
        End If
    End Sub
    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtI11Lin.KeyPress, TxtI11Cmt.KeyPress
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) Or e.KeyChar = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub BtnEnter_Click(sender As Object, e As EventArgs) Handles BtnEnter.Click
        ' BtnEnter is the AcceptButton, so Enter clears the fields and cancels a pending modify.
        HayError = False
        Limpia_Valores()
    End Sub
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Close()
    End Sub
End Class
