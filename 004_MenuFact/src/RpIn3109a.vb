' Prints or previews the entry/exit inventory document for one clInv31 record through the In3109Pr
' Crystal report. Prg_In3109a first has Arma_Doc turn the record's codes into display strings.
' Arma_Doc looks up agency names and, when a client code is set, the client through Ubica_Clt.
' Those strings then fill named text objects in the report's second section. The detail rows come
' from the record's Dt32m table, and the user's choice in the print options dialog sends the
' report either to the selected printer or to an on-screen viewer.
Option Strict Off
Option Explicit On

Imports HsUtil.OpcionesImpresion
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions
Imports SaguFact

Public Class RpIn3109a

    'Facturar ENTRADA/SALIDA al inventario

    Dim ww01c As clClt01
    Dim ww31h As clInv31
    ''' <summary>
    ''' Header strings start as a single space, so a report field shows blank when Arma_Doc gives it
    ''' no value.
    ''' </summary>
    Dim StrDoc As String = " ", StrAge As String = " ", StrClt As String = " "
    Dim StrAut As String = " ", StrEmi As String = " ", StrAg3 As String = " "
    Dim wDate As Date

    Public Sub New()
        ww01c = Nothing
        ww31h = Nothing
    End Sub


    Public Sub Prg_In3109a(ByRef pw31h As clInv31)

        ww31h = pw31h
        ' Arma_Doc must run before the report is filled, because it sets I02Nam1 and the Str
        ' fields read below.
        Arma_Doc()

        Dim op As New HsUtil.OpcionesImpresion
        Dim myTitu As TextObject

        ' Cancelling disposes the dialog and prints nothing; otherwise Finally disposes both the
        ' dialog and the report whatever the outcome.
        If op.ShowDialog = DialogResult.Cancel Then
            op.Dispose()
        Else
            Dim cryRpt As New In3109Pr

            Try
                myTitu = cryRpt.Section2.ReportObjects.Item("pCiaNam")
                myTitu.Text = FacDTMem.ww01a.I01Nom.Trim
                myTitu = cryRpt.Section2.ReportObjects.Item("pAgeNam")
                myTitu.Text = "Agencia: " & ww31h.I31Age.ToString & "-" & ww31h.I02Nam1.Trim
                myTitu = cryRpt.Section2.ReportObjects.Item("pTrnNam")
                myTitu.Text = "Concepto: " & ww31h.I05TNom.Trim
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
                myTitu.Text = "Operador: " & ww31h.I31Cla.Trim
                ' The report's detail rows bind to the record's Dt32m table.
                cryRpt.SetDataSource(ww31h.ww32m.Dt32m)
                If op.OpcionesImpresion.PorImpresora Then
                    cryRpt.PrintOptions.PrinterName = op.OpcionesImpresion.PrinterSetting.PrinterName
                    ' Prints one uncollated copy; start and end pages of 0 request all pages.
                    cryRpt.PrintToPrinter(1, False, 0, 0)
                Else 'Crystal
                    ' The viewer is modal, so the report stays alive while it is shown and is
                    ' disposed only after the form closes.
                    Dim f As New HsUtil.ImpresionPantalla()
                    f.CRViewer.ReportSource = cryRpt
                    f.ShowDialog()
                    f.Dispose()
                    f = Nothing
                End If
            Catch ex As Exception
                Throw ex
            Finally
                op.Dispose()
                cryRpt.Dispose()
            End Try
        End If

    End Sub


    ''' <summary>
    ''' Loads the client record by code into ww01c; Arma_Doc reads C01Nam from it right after.
    ''' </summary>
    Private Sub Ubica_Clt(ByVal pClt As Integer)
        ww01c = New clClt01
        ww01c.C01Cod = pClt
        ww01c.LeeReg()
    End Sub


    Private Sub Arma_Doc()
        ww31h.I02Nam1 = FacDTMem.ww02a.UbicarNombreAge(ww31h.I31Cia, ww31h.I31Age)
        ww31h.I02Nam2 = " "
        ' An alternate agency is shown only when I31Ag3 is positive; for example, 5 with the name
        ' NORTE gives "Age.Alt.: 5-NORTE". Otherwise StrAg3 is left unchanged.
        If ww31h.I31Ag3 > 0 Then
            StrAg3 = "Age.Alt.: " & ww31h.I31Ag3
            ww31h.I02Nam2 = FacDTMem.ww02a.UbicarNombreAge(ww31h.I31Cia, ww31h.I31Ag3)
            StrAg3 += "-" & ww31h.I02Nam2
        End If
        StrDoc = ww31h.I31Doc.ToString
        ' Joins I31Que and I31Aut with a hyphen; for example, 2 and 145 give "2-145".
        StrAut = ww31h.I31Que.ToString & "-" & ww31h.I31Aut.ToString
        wDate = ww31h.I31Feh
        StrEmi = String.Format("{0:dd-MMM-yyyy}", wDate)
        ' The client lookup runs only for a positive code.
        If ww31h.I31Clt > 0 Then
            Ubica_Clt(ww31h.I31Clt)
            StrClt = ww31h.I31Clt & "-" & ww01c.C01Nam.Trim
        End If
    End Sub

End Class
