Imports SaguFact

Public Class In0201a
    Dim TxtError As String = ""

    Public Sub PrgIn0201a(ByVal CodCia As Integer, ByVal CodAge As Integer)
        Me.Text = Me.Name & " Operador: " & SegSagu.Wp03a.P03aNIV & ", Nivel: " & SegSagu.Wp03a.P03aNIV

        If FacDTMem.ww02a Is Nothing Then
            FacDTMem.CargarInv02()
        End If

        FacDTMem.ww02a.Ubicar_En_Dt(CodCia, CodAge)
        ' When the branch is not found, the error text is kept and the form is closed without ever
        ' being shown.
        If Not FacDTMem.ww02a.Existe Then
            TxtError = FacDTMem.ww02a.TxtError : Me.Close()
            Exit Sub
        End If

        Mostrar_Datos()
        Me.ShowDialog()
    End Sub

    Private Sub Mostrar_Datos()
        TxtCodCia.Text = FacDTMem.ww02a.I02Cia
        ' The company name comes from ww01a, not from the branch record.
        LblNamCia.Text = FacDTMem.ww01a.I01Nom
        TxtCodAge.Text = FacDTMem.ww02a.I02Age
        LblNamAge.Text = FacDTMem.ww02a.I02Nam
        TxtDir.Text = FacDTMem.ww02a.I02Di1 & ", " & FacDTMem.ww02a.I02Di2
        TxtEdo.Text = FacDTMem.ww02a.I02Edo
        LblEdo.Text = FacDTMem.ww02a.U53Nam
        TxtPob.Text = FacDTMem.ww02a.I02Pob
        LblPob.Text = FacDTMem.ww02a.U54Nam
        TxtReg.Text = FacDTMem.ww02a.I02Reg
        TxtZop.Text = FacDTMem.ww02a.I02Zpt
        TxtTlf1.Text = FacDTMem.ww02a.I02Tlf
        TxtSit.Text = FacDTMem.ww02a.I02Sit
        TxtFehIng.Text = FacDTMem.ww02a.I02Fehinc
        TxtFehEgr.Text = FacDTMem.ww02a.I02Fehegr
        TxtUso.Text = FacDTMem.ww02a.I02Uso
        TxtTip.Text = FacDTMem.ww02a.I02Tip
        ' This must run after the text boxes are filled, because it decodes their text rather than
        ' the record.
        AnalizarValores()
    End Sub

    Private Sub AnalizarValores()
        ' Codes must match exactly, so a padded value falls through to Case Else.
        Select Case TxtSit.Text
            Case "A"
                LblSit.Text = "Activo"
                ' Only an active branch hides the retirement date. Every other situation,
                ' including an unrecognized code, leaves it visible.
                LblFechaRet.Visible = False : TxtFehEgr.Visible = False
            Case "R"
                LblSit.Text = "Retirado"
            Case "S"
                LblSit.Text = "Solo Ref."
            Case Else
                LblSit.Text = "Valor no Reconocido"
        End Select

        Select Case TxtUso.Text
            Case "0"
                LblUso.Text = "Disponible"
            Case "1"
                LblUso.Text = "CIerre de Día"
            Case "2"
                LblUso.Text = "Cierre de Mes"
            Case "9"
                LblUso.Text = "Bloqueada"
            Case Else
                LblUso.Text = "Valor no Reconocido"
        End Select

        Select Case TxtTip.Text
            Case "0"
                LblTip.Text = "Normal"
            Case "1"
                LblTip.Text = "Virtual"
            Case "2"
                LblTip.Text = "Vendedor (Maletin)"
            Case "4"
                LblTip.Text = "Consignacion"
            Case Else
                LblTip.Text = "Valor no Reconocido"
        End Select
    End Sub

    Private Sub BtnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

End Class
