' Shows a modal inventory menu and opens each child screen only if the operator may use it.
' MenuBtnProductos sets the captions, loads FacDTMem data once, then blocks in ShowDialog.
' Operators above level 2 must pass permission flags; a failed check shows a message and stops. An
' allowed screen runs while the menu is hidden, and MenuRegreso then shows the menu again.
Imports SaguFact

Public Class MBtnProductos

  Dim PrgTitulo As String
  Dim TxtError As String = ""
  Dim HayError As Boolean = False

  Public Sub MenuBtnProductos()
    PrgTitulo = Me.Name + "Control de Inventario"
    Me.Text = Me.Name + ", Operador: " + SegSagu.Wp03a.P03aNombre.Trim + ", Nivel:" + CStr(SegSagu.Wp03a.P03aNIV)

    ' CargarDiv runs only while wwD01 is Nothing, so reopening this menu reuses the loaded data.
    If FacDTMem.wwD01 Is Nothing Then FacDTMem.CargarDiv() 'Lee si no ha sido leida y la carga

    ' Blocks until the form closes, for example through BtnSalir.
    Me.ShowDialog()

  End Sub

  Private Sub MenuRegreso()
    ' Runs after a child screen returns, so the hidden menu reappears centered and on top.
    Me.Visible = True
    Me.CenterToScreen() 'Centra la ventana
    Me.TopMost = True
  End Sub

#Region "BOTONES"

  Private Sub BtnIn4501c_Click(sender As Object, e As EventArgs) Handles BtnIn4501c.Click
    ' Levels 2 and below skip every check. A level 3 operator needs both flags not equal to "N".
    ' With P05fInv4 "S" and P05fFac0 "N", the operator gets the second message.
    If SegSagu.Wp03a.P03aNIV > 2 Then
      If SegSagu.Wp03a.Wp05f.P05fInv4 = "N" Then
        TxtError = "No Tiene Permiso para Hacer Transferencias "
        Call Mostrar_Error()
        Exit Sub
      Else
        If SegSagu.Wp03a.Wp05f.P05fFac0 = "N" Then
          TxtError = "Transferencia para Clientes Especiales: " & vbCrLf &
                  "Si No Tiene Acceso al modulo de FACTURACION, NO puede Hacer Transferencias Especiales."
          Call Mostrar_Error()
          Exit Sub
        End If
      End If
    End If

    Dim frm As New In4501c1
    If Not HayError Then
      Me.Visible = False
      frm.Prg_In4501c1_a()
      Call MenuRegreso()
    End If
  End Sub

  Private Sub BtnPrdTrf_Click(sender As Object, e As EventArgs) Handles BtnPrdTrf.Click
    If SegSagu.Wp03a.P03aNIV > 2 Then
      ' Only the inventory flag P05fInv4 is checked here.
      If SegSagu.Wp03a.Wp05f.P05fInv4 = "N" Then
        TxtError = "No Tiene Permiso para Hacer Transferencia de Productos Entre Almacenes "
        Call Mostrar_Error()
        Exit Sub
      End If
    End If

    Dim frm As New In4606a
    Me.Visible = False
    frm.c()

    Call MenuRegreso()
  End Sub

  Private Sub BtnPrdCom_Click(sender As Object, e As EventArgs) Handles BtnPrdCom.Click
    If SegSagu.Wp03a.P03aNIV > 2 Then
      If SegSagu.Wp03a.Wp05f.P05fInv1 = "N" Then
        TxtError = "No Tiene Acceso al Modulo de Compras "
        Call Mostrar_Error()
        Exit Sub
      End If
    End If

    Me.Visible = False
    Dim frm As New OcMenu1
    frm.OcMenu_1()
    Call MenuRegreso()
  End Sub

#End Region

#Region "RUTINAS"

  Private Sub Mostrar_Error()
    MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
    ' Clears the text so the next error starts empty.
    TxtError = ""
    HayError = False
  End Sub

  Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
    Me.Close()
  End Sub

#End Region

End Class
