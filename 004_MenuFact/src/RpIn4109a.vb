Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports SaguFact

''' <summary>
''' Prints the day's internal inventory document (Inv41 header, Inv42 lines) with the internal
''' movement document layout In3109Pr, as RpIn3109a does for the posted documents (Inv31).
''' </summary>
Public Class RpIn4109a

    Dim ww01c As clClt01
    Dim ww41h As clInv41
    Dim StrDoc As String = " ", StrClt As String = " "
    Dim StrAut As String = " ", StrEmi As String = " ", StrAg3 As String = " "

    ''' <summary>
    ''' Entry point from In4105a. The lines are those already read into pw41h.ww42m; they are
    ''' read here when the caller has not done it.
    ''' </summary>
    Public Sub l(ByRef pw41h As clInv41)

        ww41h = pw41h
        If ww41h.ww42m Is Nothing OrElse ww41h.ww42m.Dt42m Is Nothing Then
            ww41h.ww42m = New clInv42
            ww41h.ww42m.I42IdeR = ww41h.I41IdeR
            ww41h.ww42m.I42Cia = ww41h.I41Cia
            ww41h.ww42m.I42Age = ww41h.I41Age
            ww41h.ww42m.I42Que = ww41h.I41Que
            ww41h.ww42m.I42Aut = ww41h.I41Aut
            ww41h.ww42m.I42Doc = ww41h.I41Doc
            ww41h.ww42m.Lee_Reg42()
        End If
        Arma_Doc()

        Dim op As New HsUtil.OpcionesImpresion
        Dim myTitu As TextObject

        ' On cancel only the dialog is disposed and nothing is printed.
        If op.ShowDialog = DialogResult.Cancel Then
            op.Dispose()
        Else
            Dim cryRpt As New In3109Pr
            Try
                myTitu = cryRpt.Section2.ReportObjects.Item("pCiaNam")
                myTitu.Text = FacDTMem.ww01a.I01Nom.Trim
                myTitu = cryRpt.Section2.ReportObjects.Item("pAgeNam")
                myTitu.Text = "Agencia: " & ww41h.I41Age.ToString & "-" & ww41h.I02Nam1.Trim
                myTitu = cryRpt.Section2.ReportObjects.Item("pTrnNam")
                myTitu.Text = "Concepto: " & ww41h.I05TNom.Trim
                myTitu = cryRpt.Section2.ReportObjects.Item("pAge2")
                myTitu.Text = StrAg3
                myTitu = cryRpt.Section2.ReportObjects.Item("pDoc")
                myTitu.Text = StrDoc
                myTitu = cryRpt.Section2.ReportObjects.Item("pAut")
                myTitu.Text = StrAut
                myTitu = cryRpt.Section2.ReportObjects.Item("pFeh")
                myTitu.Text = StrEmi
                myTitu = cryRpt.Section2.ReportObjects.Item("pClt")
                myTitu.Text = StrClt
                myTitu = cryRpt.Section2.ReportObjects.Item("pOperador")
                myTitu.Text = "Operador: " & ww41h.I41Cla.Trim
                cryRpt.SetDataSource(ww41h.ww42m.Dt42m)
                If op.OpcionesImpresion.PorImpresora Then
                    cryRpt.PrintOptions.PrinterName = op.OpcionesImpresion.PrinterSetting.PrinterName
                    cryRpt.PrintToPrinter(1, False, 0, 0)
                Else 'Crystal
                    Dim f As New HsUtil.ImpresionPantalla()
                    f.CRViewer.ReportSource = cryRpt
                    f.ShowDialog()
                    f.Dispose()
                    f = Nothing
                End If
            Finally
                op.Dispose()
                cryRpt.Dispose()
            End Try
        End If

    End Sub

    Private Sub Arma_Doc()
        ww41h.I02Nam1 = NombreAge(ww41h.I41Cia, ww41h.I41Age)
        ww41h.I02Nam2 = " "
        ' The alternate agency is shown only for a positive code.
        If ww41h.I41Ag3 > 0 Then
            ww41h.I02Nam2 = NombreAge(ww41h.I41Cia, ww41h.I41Ag3)
            StrAg3 = "Age.Alt.: " & ww41h.I41Ag3 & "-" & ww41h.I02Nam2
        End If
        StrDoc = ww41h.I41Doc.ToString
        StrAut = ww41h.I41Que.ToString & "-" & ww41h.I41Aut.ToString
        StrEmi = String.Format("{0:dd-MMM-yyyy}", CDate(ww41h.I41Feh))
        If ww41h.I41Clt > 0 Then
            ww01c = New clClt01
            ww01c.C01Cod = ww41h.I41Clt
            ww01c.LeeReg()
            StrClt = ww41h.I41Clt & "-" & ww01c.C01Nam.Trim
        End If
    End Sub

    ''' <summary>
    ''' Agency name looked up on a copy of the session's agency list, so the session's own
    ''' agency (FacDTMem.ww02a) is left as it is.
    ''' </summary>
    Private Function NombreAge(pCia As Integer, pAge As Integer) As String
        Dim w02 As New clInv02
        w02.DtCB = FacDTMem.ww02a.DtCB
        Return w02.UbicarNombreAge(pCia, pAge)
    End Function

End Class
