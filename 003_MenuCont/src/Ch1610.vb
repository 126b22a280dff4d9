' Finds one comprobante record (clCon16) either by its ID or by the combined C16Tip, C16Ejr,
' C16Pdo and C16CPB fields, loads its detail lines (clCon17) and prints them through a Crystal
' report, to a printer or a preview window. PrgCh1610Sin can pre-fill the fields and print at
' once, otherwise it shows the form modally. PrgCh1610Con prints an already loaded clCon16 without
' showing the form. Both first seed the shared SaguComun connection and table cache if still
' empty, then reset the form through Comun. The print path is always a filled ww16, then Leer17,
' then ImprimirComprobante.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Public Class Ch1610
    '---------------------------------------------------------------
    '10. Imprimir Comprobante Contable,  6.669 (vb6)   19-02-2010
    '---------------------------------------------------------------
    Dim ww16 As clCon16
    Dim ww17 As clCon17
    '---
    Dim PrgTitulo$ = Me.Name & ": Comprobantes"
    '--- Errores
    Dim TxtError$ = "", HayError As Boolean = False
    '---
    Dim YaImprimio As Boolean = False
    '---------------
    Public Function PrgCh1610Sin(ByVal pTip As Integer,
                                 ByVal pCpb As Integer,
                                 ByVal pIde As Integer,
                                 Optional ByVal pConex As HsUtil.LanmedexConex = Nothing,
                                 Optional ByRef pDtMem As LanmedexDt = Nothing) As String
        ' The shared connection and cache are filled only when no earlier caller set them, so
        ' arguments passed later are ignored.
        If SaguComun.Conex Is Nothing Then SaguComun.Conex = pConex
        If SaguComun.ConDTMem Is Nothing Then SaguComun.ConDTMem = pDtMem
        ' Comun blanks the text boxes, so it must run before they are filled from the parameters.
        Call Comun()

        ww16 = New clCon16
        ww16.C16Cia = SaguComun.ConDTMem.wCon01c.C01Cia
        '---
        If pTip > 0 Then TxtC16TIP.Text = pTip
        If pCpb > 0 Then TxtC16CPB.Text = pCpb
        If pIde > 0 Then TxtC16IdeCpb.Text = pIde
        '---
        If pCpb > 0 Or pIde > 0 Then
            Call ValidaTodo()
            ' ValidaTodo replaces ww16 with a fresh record, so Existe reflects the lookup just
            ' made.
            If ww16.Existe Then
                Call Leer17()
                Call ImprimirComprobante()
            End If
        End If
        '--- 
        If Me.YaImprimio = False Then
            Me.ShowDialog()
        End If
        '---
        PrgCh1610Sin = "Ok"
    End Function
    ''' <summary>
    ''' No lookup or validation runs here: pww16 must already hold C16IdeCpb and the header fields
    ''' used by the report.
    ''' </summary>
    Public Function PrgCh1610Con(ByRef pww16 As clCon16,
                                 Optional ByVal pConex As HsUtil.LanmedexConex = Nothing,
                                 Optional ByRef pDtMem As LanmedexDt = Nothing) As String
        If SaguComun.Conex Is Nothing Then SaguComun.Conex = pConex
        If SaguComun.ConDTMem Is Nothing Then SaguComun.ConDTMem = pDtMem
        Call Comun()

        ww16 = pww16
        '---
        Call Leer17()
        ' LblTipNam was blanked by Comun and is not refilled on this path, so the report's type
        ' name text comes out empty.
        Call ImprimirComprobante()
        '---
        PrgCh1610Con = "Ok"
    End Function
    Private Sub Comun()
        Me.Text = Me.Name & ",  Operador: " &
                  SaguComun.SegSagu.Wp03a.P03aNombre.Trim &
                  ", Nivel: " & SaguComun.SegSagu.Wp03a.P03aNIV
        Me.PrgTitulo = Me.Name & Me.PrgTitulo
        '***
        Me.TxtCiaNro.Text = SaguComun.ConDTMem.wCon01c.C01Cia
        Me.LblCiaNam.Text = SaguComun.ConDTMem.wCon01c.C01Nom
        '***
        Me.TxtC16TIP.Text = ""
        Me.LblTipNam.Text = ""
        Me.TxtC16Ejr.Text = ""
        Me.TxtC16Pdo.Text = ""
        Me.TxtC16CPB.Text = ""
        Me.TxtC16IdeCpb.Text = ""
        '---
        Me.BtnImprimir.Visible = False
    End Sub
    Private Sub ValidaTodo()
        Me.Cursor = Cursors.WaitCursor
        Me.BtnImprimir.Visible = False
        '---
        Me.HayError = False
        ' A fresh record keeps values from an earlier search out of this one.
        ww16 = New clCon16
        ww16.C16Cia = SaguComun.ConDTMem.wCon01c.C01Cia

        '***
        If Me.HayError = False Then Call ValidaIdeCpb()
        ' The ID path takes precedence: while C16IdeCpb is non-zero after ValidaIdeCpb, found or
        ' not, the combined-field path is skipped.
        If Me.ww16.C16IdeCpb = 0 Then
            If Me.HayError = False Then Call ValidaTip()
            If Me.HayError = False Then Call ValidaEjr()
            If Me.HayError = False Then Call ValidaPdo()
            If Me.HayError = False Then Call ValidaCpb()
            '---
            If Me.HayError = False Then
                ' On success the boxes are rewritten from the record, including TxtC16IdeCpb, so
                ' the later Leer17 has the ID.
                Me.ww16.LeeReg()
                If Me.ww16.Existe = False Then
                    Me.TxtError = "No Existe un Comprobante con ese Numero"
                    Me.HayError = True
                    Me.TxtC16TIP.Focus()
                Else
                    Me.BtnImprimir.Visible = True
                    '---
                    Me.TxtC16TIP.Text = Me.ww16.C16Tip
                    Me.TxtC16Ejr.Text = Me.ww16.C16Ejr
                    Me.TxtC16Pdo.Text = Me.ww16.C16Pdo
                    Me.TxtC16CPB.Text = Me.ww16.C16CPB
                    Me.TxtC16IdeCpb.Text = Me.ww16.C16IdeCpb
                End If
            End If
        End If
        '---
        Call MostrarError()
        Me.Cursor = Cursors.Default
        Me.Refresh()
    End Sub
    Private Sub MostrarError()
        Me.TxtMsg.Text = Me.TxtError
        If Me.HayError Then
            Me.TxtMsg.BackColor = Color.Maroon
        Else
            Me.TxtMsg.BackColor = Color.Lavender
        End If
        Me.TxtError = ""
    End Sub
    Private Sub ValidaIdeCpb()
        ' An empty box maps to 0, which sends ValidaTodo down the combined-field path.
        If Me.TxtC16IdeCpb.Text.Length < 1 Then
            Me.ww16.C16IdeCpb = 0
        Else
            Me.ww16.C16IdeCpb = Me.TxtC16IdeCpb.Text
        End If
        '--- Valida C16IDECPB 
        If Me.ww16.C16IdeCpb > 0 Then
            Me.ww16.LeeReg()
            If Me.ww16.Existe = False Then
                Me.TxtError = "No Existe un Comprobante con ese Nro. de I.D."
                Me.HayError = True
                Me.TxtC16IdeCpb.Focus()
            Else
                Me.BtnImprimir.Visible = True
                '---
                Me.TxtC16TIP.Text = Me.ww16.C16Tip
                ' Fills LblTipNam for the found record and may raise HayError if the type lookup
                ' fails.
                Call ValidaTip()
                Me.TxtC16Ejr.Text = Me.ww16.C16Ejr
                Me.TxtC16Pdo.Text = Me.ww16.C16Pdo
                Me.TxtC16CPB.Text = Me.ww16.C16CPB
            End If
        End If
    End Sub
    Private Sub ValidaTip()
        Me.LblTipNam.Text = ""
        '---
        If Me.TxtC16TIP.Text.Length < 1 Then
            Me.ww16.C16Tip = 0
        Else
            Me.ww16.C16Tip = CInt(Me.TxtC16TIP.Text)
        End If
        ' A zero C16Tip, including an empty box, is reported as a missing type.
        If Me.ww16.C16Tip = 0 Then
            Me.TxtError = "No Existe el Tipo de Comprobante"
            Me.HayError = True
            Me.TxtC16TIP.Focus()
        Else
            ' The label text is passed as the target for the type name; failures come back through
            ' ConDTMem.HayError and TxtError.
            Call SaguComun.ConDTMem.DameTipCpb(Me.ww16.C16Tip, Me.LblTipNam.Text)
            '---
            If SaguComun.ConDTMem.HayError Then
                Me.TxtError = SaguComun.ConDTMem.TxtError
                Me.HayError = True
                Me.TxtC16TIP.Focus()
            End If
        End If
    End Sub
    Private Sub ValidaEjr()
        ' No range check is made; an empty box becomes 0.
        If Me.TxtC16Ejr.Text.Length < 1 Then
            Me.ww16.C16Ejr = 0
        Else
            Me.ww16.C16Ejr = CInt(Me.TxtC16Ejr.Text)
        End If
    End Sub
    Private Sub ValidaPdo()
        If Me.TxtC16Pdo.Text.Length < 1 Then
            Me.ww16.C16Pdo = 0
        Else
            Me.ww16.C16Pdo = CInt(Me.TxtC16Pdo.Text)
        End If
    End Sub
    Private Sub ValidaCpb()
        If Me.TxtC16CPB.Text.Length < 1 Then
            Me.ww16.C16CPB = 0
        Else
            Me.ww16.C16CPB = CInt(Me.TxtC16CPB.Text)
        End If
        ' C16CPB must be at least 1, so an empty box is an error.
        If Me.ww16.C16CPB < 1 Then
            Me.TxtError = "Debe Colocar el Numero del Comprobante"
            Me.HayError = True
            Me.TxtC16CPB.Focus()
        End If
    End Sub
    Private Sub Leer17()
        Me.ww17 = New clCon17
        ' Detail lines are keyed only by C16IdeCpb, so ww16 must already hold a valid ID.
        Me.ww17.C17IdeCpb = Me.ww16.C16IdeCpb
        '***
        Me.ww17.LeeReg()
    End Sub
    '--------------------------------------
    Private Sub ImprimirComprobante()
        Dim rpCh1610 As New dsCh1610Comprobante
        '--- variables para los campos del Reporte
        Dim txNombreCompania As TextObject
        '--- 
        With New HsUtil.OpcionesImpresion
            ' Cancel prints nothing and leaves YaImprimio False, so PrgCh1610Sin goes on to show
            ' the form.
            If .ShowDialog = Windows.Forms.DialogResult.Cancel Then
                .Dispose()
            Else
                Me.Cursor = Cursors.WaitCursor

                Dim yPrint As New Ch1610PrinCprb

                Try
                    ' The company name is set directly on a text object in Section2, not through
                    ' the dataset.
                    txNombreCompania = yPrint.Section2.ReportObjects.Item("txNombreCompania")
                    txNombreCompania.Text = SaguComun.ConDTMem.wCon01c.C01Nom.Trim
                    '---------------------------------------
                    Dim RowCpb As DataRow
                    Dim rowcpbDet As DataRow
                    Dim Tip$, Cpb$, CpbT$
                    Dim AuxL$, CdcL$

                    Dim FechaCab$
                    '*** Cabecera Cont16
                    RowCpb = rpCh1610.Tables("Con16Cpb").NewRow
                    ' ID 1 on the header and on every detail row links them inside the report.
                    RowCpb("ID") = 1
                    '--- Fecha
                    FechaCab = Me.ww16.C16Feh.Substring(8, 2) & Me.ww16.C16Feh.Substring(4, 4) & Me.ww16.C16Feh.Substring(0, 4)
                    FechaCab = FechaCab & ", Ejercicio: " & Me.ww16.C16Ejr.ToString() & ", Periodo: " & Me.ww16.C16Pdo.ToString()
                    RowCpb("FECHA") = FechaCab
                    '--- Cpb
                    Tip = Me.ww16.C16Tip
                    ' Example: C16Tip 5 becomes "05"; C16CPB 123 becomes "0000000123", whose last
                    ' 7 characters are "0000123", giving "05-0000123". Numbers over 7 digits keep
                    ' only their last 7.
                    If Tip.Length < 2 Then Tip = "0" & Tip
                    Cpb = "0000000" & Me.ww16.C16CPB
                    Cpb = Cpb.Substring(Cpb.Length - 7, 7)
                    CpbT = Tip & "-" & Cpb & ",  I.D.:" & Me.ww16.C16IdeCpb
                    CpbT = CpbT & ",  Tipo: " & Me.LblTipNam.Text.Trim
                    RowCpb("C16TIP") = CpbT
                    '--- 
                    RowCpb("MEMO") = Me.ww16.C16Cpt
                    rpCh1610.Tables("Con16Cpb").Rows.Add(RowCpb)
                    '*** Detalle Cont17
                    For Each RowDet As DataRow In Me.ww17.Dt17.Rows
                        rowcpbDet = rpCh1610.Tables("Con17Det").NewRow
                        rowcpbDet("ID") = 1
                        '---
                        rowcpbDet("C03CtaE") = RowDet("C03CtaE")
                        rowcpbDet("C03Nom") = RowDet("C03Nom")
                        '---
                        AuxL = " "
                        ' A C17Aux above 0 takes C17AuxL with a dash after its first two
                        ' characters, so "1234" prints as "12-34"; otherwise a single space is
                        ' printed.
                        If RowDet("C17Aux") > 0 Then
                            AuxL = RowDet("C17AuxL")
                            AuxL = AuxL.Insert(2, "-")
                        End If
                        rowcpbDet("C17AuxL") = AuxL
                        '---
                        CdcL = " "
                        ' Same rule for C17CdcL, chosen by C17Nv1.
                        If RowDet("C17Nv1") > 0 Then
                            CdcL = RowDet("C17CdcL")
                            CdcL = CdcL.Insert(2, "-")
                        End If
                        rowcpbDet("C17CdcL") = CdcL
                        '---
                        If RowDet("C17DoH") = "D" Then
                            rowcpbDet("C17MonD") = RowDet("C17Mon")
                        Else
                            rowcpbDet("C17MonH") = RowDet("C17Mon")
                        End If
                        rowcpbDet("C17Ref") = RowDet("C17Ref")
                        ' The line's C17Cpt fills the report column C07Nom.
                        rowcpbDet("C07Nom") = RowDet("C17Cpt")
                        '---
                        rpCh1610.Tables("Con17Det").Rows.Add(rowcpbDet)
                    Next

                    '----
                    yPrint.SetDataSource(rpCh1610)
                    Me.Cursor = Cursors.Arrow
                    '----
                    If .OpcionesImpresion.PorImpresora Then
                        yPrint.PrintOptions.PrinterName = .OpcionesImpresion.PrinterSetting.PrinterName
                        yPrint.PrintToPrinter(1, False, 0, 0)
                    Else
                        With New HsUtil.ImpresionPantalla
                            .CRViewer.ReportSource = yPrint
                            .ShowDialog()
                            .Dispose()
                        End With
                    End If

                Catch ex As Exception
                    ' The exception is passed on, but Finally still disposes the dialog and the
                    ' report.
                    Throw ex
                Finally
                    .Dispose()
                    yPrint.Dispose()
                    Me.Cursor = Cursors.Arrow
                End Try
                Me.YaImprimio = True
            End If
        End With
    End Sub
    '============================================================================
    '=
    '============================================================================
    Private Sub Numeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles _
        TxtC16TIP.KeyPress,
        TxtC16Ejr.KeyPress, TxtC16Pdo.KeyPress, TxtC16CPB.KeyPress
        '---
        Dim tecla As Char = e.KeyChar
        ' Only digits and backspace reach the box. Any keystroke here, even a rejected one, clears
        ' TxtC16IdeCpb so the two search modes are never mixed.
        If (tecla >= "0"c AndAlso tecla <= "9"c) Or tecla = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        '---
        If Me.TxtC16IdeCpb.Text.Length > 0 Then Me.TxtC16IdeCpb.Text = ""
    End Sub
    Private Sub NumeroID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtC16IdeCpb.KeyPress
        '---
        Dim tecla As Char = e.KeyChar
        If (tecla >= "0"c AndAlso tecla <= "9"c) Or tecla = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        '---
        If Me.TxtC16IdeCpb.Text.Length > 0 Then
            ' Text is checked before this key is applied, so the first digit typed into an empty
            ' ID box does not clear the other fields yet.
            If Me.TxtC16TIP.Text.Length > 0 Then Me.TxtC16TIP.Text = ""
            If Me.TxtC16Ejr.Text.Length > 0 Then Me.TxtC16Ejr.Text = ""
            If Me.TxtC16Pdo.Text.Length > 0 Then Me.TxtC16Pdo.Text = ""
            If Me.TxtC16CPB.Text.Length > 0 Then Me.TxtC16CPB.Text = ""
        End If
    End Sub
    '============================================================================
    '= Botones
    '============================================================================
    '
    Private Sub BtnVerCpbMay_Click(sender As Object, e As EventArgs) Handles BtnVerCpbMay.Click
        ' Uses the header fields of the last lookup; before any lookup only C16Cia is filled.
        Dim ww12 As New clCon12
        ww12.C12Cia = ww16.C16Cia
        ww12.C12Tip = ww16.C16Tip
        ww12.C12Ejr = ww16.C16Ejr
        ww12.C12Pdo = ww16.C16Pdo
        '---
        Dim zCHww12 As New CH1206a
        zCHww12.ConCH1206b(ww12)
    End Sub
    Private Sub BtnVerCpbAut_Click(sender As Object, e As EventArgs) Handles BtnVerCpbAut.Click
        ' This local shadows the field; Me.ww16 supplies the current filters.
        Dim ww16 As New CH1606a
        ww16.ConCH1606a(Me.ww16.C16Tip, Me.ww16.C16Ejr, Me.ww16.C16Pdo)
        ' Nothing means no comprobante was chosen, and the form is left unchanged.
        If ww16.RetornoCh1606a Is Nothing Then Exit Sub
        '***
        TxtC16TIP.Text = ww16.RetornoCh1606a.C16Tip
        TxtC16Ejr.Text = ww16.RetornoCh1606a.C16Ejr
        TxtC16Pdo.Text = ww16.RetornoCh1606a.C16Pdo
        TxtC16CPB.Text = ww16.RetornoCh1606a.C16Cpb
        ' With the ID filled, the ValidaTodo below searches by ID.
        TxtC16IdeCpb.Text = ww16.RetornoCh1606a.C16IdeCpb
        '---
        Call ValidaTodo()
    End Sub
    Private Sub BtnImprimir_Click(sender As Object, e As EventArgs) Handles BtnImprimir.Click
        ' ww16 comes from the last successful ValidaTodo; the form closes afterwards even if the
        ' print dialog was cancelled.
        Call Leer17()
        Call ImprimirComprobante()
        '---
        Me.Close()
    End Sub
    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        ' Runs the full search from the current contents of the text boxes.
        Call ValidaTodo()
    End Sub
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
