' Shows one branch's record in a read-only form. PrgIn0205b loads the shared inventory tables if
' they are not already cached in FacDTMem. It then positions ww02a on the given company and
' branch. If that record is found, Mostrar_Datos copies its fields into the controls,
' AnalizarValores turns the status, use and type codes into readable labels, and the form opens as
' a modal dialog.
Imports SaguFact

Public Class IN0205b
    ''' <summary>
    ''' Set only on the not-found path, from ww02a's own error text.
    ''' </summary>
    Dim TxtError As String = ""

    Sub PrgIn0205b(ByVal CodCia As Integer, ByVal CodAge As Integer)
        Text = Name & " Operador: " & SegSagu.Wp03a.P03aNIV & ", Nivel: " & SegSagu.Wp03a.P03aNIV

        ' The tables are loaded once and kept in FacDTMem, so later calls reuse ww02a without
        ' reloading.
        If FacDTMem.ww02a Is Nothing Then FacDTMem.CargarInv02() 'CARGA TABLAS DE CONSULTAS

        ' Every field read in Mostrar_Datos comes from the record located here, so this lookup
        ' must come first.
        Call FacDTMem.ww02a.Ubicar_En_Dt(CodCia, CodAge)

        ' When the branch is missing, the lookup's error text is kept and shown in a message, and
        ' the form closes before ShowDialog.
        If Not FacDTMem.ww02a.Existe Then
            TxtError = FacDTMem.ww02a.TxtError
            MessageBox.Show(TxtError)
            Close()
            Exit Sub
        End If

        Call Mostrar_Datos()
        ' Blocks until the form is closed, normally through BtnSalir.
        ShowDialog()
    End Sub

    Private Sub Mostrar_Datos()
        TxtCodCia.Text = FacDTMem.ww02a.I02Cia
        ' The company name comes from ww01a, which this form does not locate itself.
        LblNamCia.Text = FacDTMem.ww01a.I01Nom
        TxtCodAge.Text = FacDTMem.ww02a.I02Age
        LblNamAge.Text = FacDTMem.ww02a.I02Nam
        ' Both address lines are joined with ", ", so two blank lines display as just the
        ' separator.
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
        ' Reads the codes back from the controls just filled, so it has to run after them.
        Call AnalizarValores()
    End Sub
    Private Sub AnalizarValores()
        ' Only "A" hides the withdrawal-date label and box. The other codes leave both visible.
        Select Case TxtSit.Text
            Case "A"
                LblSit.Text = "Activo"
                LblFechaRet.Visible = False
                TxtFehEgr.Visible = False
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

        ' There is no case for "3", so it shows "Valor no Reconocido" like any other unknown code.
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

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Close()
    End Sub
End Class
