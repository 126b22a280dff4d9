''' <summary>
''' Shows one company's record in a modal dialog. PrgCh0105b takes a company code, stores it in
''' SavCia on the object from ConDTMem.wCon01c, and has UbicaCia find that row. If the row exists,
''' the fields are copied into text boxes and descriptive labels are set, and only then is the form
''' shown. AnalizarValores reads the text boxes that VincularTabla has just filled, so binding must
''' come first. The form title adds the operator name and level from SegSagu.Wp03a.
''' </summary>
Public Class Ch0105b
    Dim wCon01 As clCon01 = Nothing
    Dim PrgTitulo As String = " CH0105a - Datos de Compañías "
    Sub PrgCh0105b(ByVal pCia As Integer)

        Me.Text = Me.Name & ",  Operador:" & SegSagu.Wp03a.P03aNombre.Trim() & ", Nivel: " & SegSagu.Wp03a.P03aNIV
        wCon01 = ConDTMem.wCon01c
        ' UbicaCia reads SavCia to find the row, so it must be set before the call.
        wCon01.SavCia = pCia
        UbicaCia()
        ' If the company is not found, the method returns without showing the form.
        If wCon01.Existe Then
            ShowDialog()
        End If
    End Sub

    Private Sub UbicaCia()
        ' UbicarEnDt sets Existe, which is checked on the next line.
        wCon01.UbicarEnDt(wCon01.SavCia)
        If Not wCon01.Existe Then
            Me.Close()
        Else
            VincularTabla()
            AnalizarValores()
        End If
    End Sub


    Private Sub VincularTabla()

        TxtC01CIA.Text = wCon01.C01Cia
        TxtC01NOM.Text = wCon01.C01Nom
        TxtC01NomL.Text = wCon01.C01NomL
        TxtC01DI1.Text = wCon01.C01Di1
        TxtC01DI2.Text = wCon01.C01Di2
        TxtC01TF1.Text = wCon01.C01Tf1
        TxtC01TF2.Text = wCon01.C01Tf2
        TxtC01RIFC.Text = wCon01.C01RifC
        TxtC01NITc.Text = wCon01.C01NitC

        TxtC01USO.Text = wCon01.C01Uso
        TxtC01CTA.Text = wCon01.C01Cta
        TxtC01SAV.Text = wCon01.C01Sav
        TxtC01CAN.Text = wCon01.C01Can
        TxtC01EJR.Text = wCon01.C01Ejr
        TxtC01PDO.Text = wCon01.C01Pdo

        TxtC01AX1.Text = wCon01.C01Ax1
        TxtC01AX2.Text = wCon01.C01Ax2
        TxtC01AX3.Text = wCon01.C01Ax3
        TxtC01AX4.Text = wCon01.C01Ax4
        TxtC01AX5.Text = wCon01.C01Ax5
        TxtC01AX6.Text = wCon01.C01Ax6
        TxtC01CdC.Text = wCon01.C01CdC

        TxtC01NPP.Text = wCon01.C01Npp
        TxtC01MNY1.Text = wCon01.C01Mny1
        TxtC01MNY2.Text = wCon01.C01Mny2


    End Sub

    Private Sub AnalizarValores()
        ' The match is on text, so "1" shows "Fin de Día en Proceso", while "4" or " 1" clears the
        ' label.
        Select Case TxtC01USO.Text
            Case "0"
                LblC01USO.Text = "No Está en Uso"
            Case "1"
                LblC01USO.Text = "Fin de Día en Proceso"
            Case "2"
                LblC01USO.Text = "Fin de mes en Proceso"
            Case "3"
                LblC01USO.Text = "Otros Procesos Especiales"
            Case Else
                LblC01USO.Text = ""
        End Select

        ' Only 12, 24 or 52 periods per year get a description.
        Select Case TxtC01CAN.Text
            Case "12"
                LblC01CAN.Text = "Períodos (Uno por Mes)"
            Case "24"
                LblC01CAN.Text = "Períodos  (Dos por Mes)"
            Case "52"
                LblC01CAN.Text = "Períodos (Uno Semanal)"
            Case Else
                LblC01CAN.Text = ""
        End Select

        ' Codes 1 and 2 have no entry and leave the label blank.
        Select Case TxtC01NPP.Text
            Case "0"
                LblC01NPP.Text = "No Usa El Presupuesto"
            Case "3"
                LblC01NPP.Text = "Lo Usa a Nivel de Cuenta"
            Case "4"
                LblC01NPP.Text = "Lo Usa a Nivel de Sub Cuenta"
            Case "5"
                LblC01NPP.Text = "Lo Usa a Nivel de Centros de Costo"
            Case "6"
                LblC01NPP.Text = "Lo Usa a Nivel de Auxiliares"
            Case Else
                LblC01NPP.Text = ""
        End Select

    End Sub

    Private Sub BtnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalir.Click

        ' Closing the form returns control from ShowDialog in PrgCh0105b.
        Me.Close()

    End Sub

End Class
