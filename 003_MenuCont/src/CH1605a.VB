Imports SaguClasses
Imports SaguClasses.DAT
Public Class CH1605a
  Private ww16 As clCon16
  Private ww17 As clCon17
  Private Titulo As String = Me.Name & ": Consulta Comprobantes de Contabilidad "
  Private TxtError As String
  Private IN49 As Boolean
  Private w16Cpb As String = " " 'texto del Comprobante
  Private w16st1 As String = " " 'Status 1: 1:Pendiente 2:Anulado
  Private w16st2 As String = " " 'Status 2: Origen:1.Modificado 2.Automatico 3.Por Mayor 4.Aut.Fijo 5.Transf
  Private w16Sys As String = " " 'Sistema, área o modulo desde el cual se origino el posible Default="GL" --> General
  Private w16User As String = " " 'Operador o Usuario que genero el movimiento Default=SAGU
  Private wDebe As Decimal 'Suma de Movs por el DEBE
  Private wHabe As Decimal 'Suma de Movs por el HABER
  Private wDate As Date 'Fecha para Preparar string-date
  Private w08Nom As String
  '
  Dim strTabla As String
  Dim strCampos As String
  Dim strValores As String
  Dim strFiltro As String
  Dim strOrden As String

  Public Function ConCH1605a(ByVal pIde As Object) As String
    Me.Text = Me.Name &
     ",  Operador: " & SaguComun.SegSagu.Wp03a.P03aNombre.Trim &
     ", Nivel: " & SaguComun.SegSagu.Wp03a.P03aNIV
    '
    ww16 = New clCon16
    ww16.C16IdeCpb = pIde
    ww16.LeeReg()
    If ww16.Existe Then
      Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
      ArmaDatos16() 'para el Frm de Consulta (sin BD)
      BuscarCon17()
      Me.Cursor = System.Windows.Forms.Cursors.Default
      Me.ShowDialog()
    Else
      TxtError = " El I.D. del Comprobante solicitado, NO EXISTE "
      MessageBox.Show(TxtError, Titulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
      Me.Close()
    End If
    Return "Ok"
  End Function
  Private Sub ArmaDatos16()
    LblCia.Text = ww16.C16Cia.ToString
    If SaguComun.ConDTMem.wCon01c.C01Cia = ww16.C16Cia Then
      LblCia.Text &= ":  " & SaguComun.ConDTMem.wCon01c.C01Nom.Trim
    End If
    Select Case ww16.C16St1
      Case "1" : w16st1 = "Pdte."
      Case "2" : w16st1 = "Anulado"
      Case Else : w16st1 = ""
    End Select
    Select Case ww16.C16St2
      Case "1" : w16st2 = "Modificado"
      Case "2" : w16st2 = "Automatico"
      Case "4" : w16st2 = "Autom.Fijo"
      Case Else : w16st2 = ww16.C16St2 & ":Error"
    End Select
    wDate = ww16.C16Feh
    LblFecha.Text = Format(wDate, "MMM-dd-yyyy") &
     ", Ejercicio: " & ww16.C16Ejr.ToString &
     ", Periodo: " & ww16.C16Pdo.ToString
    w16Cpb = "000000" & ww16.C16CPB.ToString
    If w16Cpb.Length > 7 Then w16Cpb = w16Cpb.Substring(w16Cpb.Length - 7, 7)
    LblCpb.Text = ww16.C16Tip & "-" & w16Cpb & ",  Tipo: " & ww16.C08Nom.Trim
    LblIde16.Text = "ID: " & ww16.C16IdeCpb
    w16Sys = ww16.C16Sys.Trim
    If w16Sys.Length < 1 Then w16Sys = "Contabilidad"
    w16User = ww16.C16User.Trim
    If w16User.Length < 1 Then w16User = "Automatico"
    LblMemo.Text = ww16.C16Cod.ToString & "-" & ww16.C16Cpt.Trim & vbCrLf
    LblMemo.Text &= "Sistema:" & w16Sys &
     ",  Operador: " & w16User &
     ", el:" & ww16.C16FehM
    LblBs.Text = "*** " & Format(ww16.C16Mon, "##,##0.00")
    LblUs.Text = "Us. " & Format(ww16.C16MonD, "##,##0.000000")
    LblStatus.Text = ""
    If w16st1.Length > 0 Then LblStatus.Text &= "(" & w16st1 & ") "
    LblStatus.Text &= "(" & w16st2 & ")"
  End Sub
  Private Sub BuscarCon17()
    ww17 = New clCon17(Nothing)
    ww17.C17IdeCpb = ww16.C16IdeCpb
    ww17.LeeReg()
    ArmaDatos17()
  End Sub
  Private Sub ArmaDatos17()
    Dim txt As String
    Dim monto As Decimal
    wDebe = 0 : wHabe = 0
    For Each row In ww17.Dt17.Rows
      txt = row("C17AuxL")
      If txt.Substring(0, 2) = "00" Then
        txt = " "
      Else
        txt = txt.Insert(2, "-")
      End If
      row("C17AuxL") = txt
      txt = row("C17CdcL")
      If txt.Substring(0, 2) = "  " Then
        txt = " "
      Else
        txt = txt.Insert(2, "-")
      End If
      row("C17CdcL") = txt
      monto = row("C17Mon")
      txt = Format(monto, "##,##0.00")
      If row("C17DoH") = "D" Then
        row("C17MDeb") = txt
        row("C17MHab") = " "
        wDebe += monto
      Else
        row("C17MHab") = txt
        row("C17MDeb") = " "
        wHabe += monto
      End If
    Next
    DGCon17.AutoGenerateColumns = False
    DGCon17.DataSource = ww17.Dt17
    LblCanReg.Text = "Asientos: " & ww17.Dt17.Rows.Count
    LblDebe.Text = Format(wDebe, "N2")
    LblHaber.Text = Format(wHabe, "N2")
  End Sub
  Private Sub BtnImprimir_Click(sender As Object, e As EventArgs) Handles BtnImprimir.Click
    Dim wfrm As New Ch1610
    wfrm.PrgCh1610Con(ww16, Nothing, Nothing)
  End Sub
  Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
    Me.Close()
  End Sub
End Class
