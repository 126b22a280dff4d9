Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports SaguFact

''' <summary>
''' Reprint of a sale document of the history (Inv33 header, Inv34 lines) with the report
''' IN3309p: company, agency, transaction, document and control numbers, date, customer and
''' operator in the heading, the lines as data.
''' </summary>
Public Class RpIn3309a

    Dim ww33 As clInv33
    Dim StrDoc As String = " ", StrClt As String = " ", StrAut As String = " ", StrEmi As String = " "

    ''' <summary>
    ''' Entry point from IN3305a. The lines are read here when the caller has not read them.
    ''' </summary>
    Public Sub PrgRpIn3309a(ByRef pww33 As clInv33)

        ww33 = pww33
        If ww33.ww34 Is Nothing OrElse ww33.ww34.Dt34 Is Nothing Then ww33.Lee_Inv34()
        Arma_Doc()

        Dim op As New HsUtil.OpcionesImpresion
        Dim myTitu As TextObject

        ' On cancel only the dialog is disposed and nothing is printed.
        If op.ShowDialog = DialogResult.Cancel Then
            op.Dispose()
        Else
            Dim cryRpt As New IN3309p
            Try
                myTitu = cryRpt.Section2.ReportObjects.Item("pCiaNam")
                myTitu.Text = FacDTMem.ww01a.I01Nom.Trim
                myTitu = cryRpt.Section2.ReportObjects.Item("pAgeNam")
                myTitu.Text = "Agencia: " & ww33.I33Age.ToString & "-" & ww33.I02Nam.Trim
                myTitu = cryRpt.Section2.ReportObjects.Item("pTrnNam")
                myTitu.Text = "Concepto: " & ww33.I05Nom.Trim
                myTitu = cryRpt.Section2.ReportObjects.Item("pDoc")
                myTitu.Text = StrDoc
                myTitu = cryRpt.Section2.ReportObjects.Item("pAut")
                myTitu.Text = StrAut
                myTitu = cryRpt.Section2.ReportObjects.Item("pFeh")
                myTitu.Text = StrEmi
                myTitu = cryRpt.Section2.ReportObjects.Item("pClt")
                myTitu.Text = StrClt
                myTitu = cryRpt.Section2.ReportObjects.Item("pOperador")
                myTitu.Text = "Operador: " & ww33.I33Cla.Trim
                cryRpt.SetDataSource(ww33.ww34.Dt34)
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
        If ww33.I02Nam Is Nothing OrElse ww33.I02Nam.Trim = "" Then ww33.I02Nam = NombreAge(ww33.I33Cia, ww33.I33Age)
        If ww33.I05Nom Is Nothing Then ww33.I05Nom = " "
        If ww33.I33Cla Is Nothing Then ww33.I33Cla = " "
        StrDoc = ww33.I33Doc.ToString
        StrAut = ww33.I33Que.ToString & "-" & ww33.I33Aut.ToString
        StrEmi = String.Format("{0:dd-MMM-yyyy}", CDate(ww33.I33Feh))
        If ww33.I33Clt > 0 Then StrClt = ww33.I33Clt & "-" & ww33.C01NamL.Trim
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
