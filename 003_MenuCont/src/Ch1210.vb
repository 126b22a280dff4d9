' Looks up an accounting voucher either by its numeric ID or by its type, fiscal year, period and
' number, shows its key fields, and prints it through a Crystal report. PrgCh1210Sin opens the
' form for interactive search, while PrgCh1210Con takes a header object from the caller, loads its
' detail lines and prints without showing the form. The validation routines share ww12 and the
' HayError/TxtError pair: each one fills a field of ww12 and, on failure, sets the message and
' focus, and later steps are skipped once HayError is true. Printing requires ww13 to hold the
' detail rows for ww12's ID before ImprimirComprobante runs.
Imports HsUtil.FuncionesComunes
Imports HsUtil

Public Class Ch1210
    Private ww12 As clCon12
    Private ww13 As clCon13
    Dim PrgTitulo As String = Me.Name + ": Comprobantes"
    Dim TxtError As String
    Dim HayError As Boolean

    ''' <summary>
    ''' The shared connection and in-memory data are taken from the parameters only when SaguComun
    ''' has none yet. A blank header bound to the current company is created before the modal dialog
    ''' opens, and "Ok" is returned however the dialog closes.
    ''' </summary>
    Public Function PrgCh1210Sin(Optional ByRef pConex As LanmedexConex = Nothing, Optional ByRef pDtMem As LanmedexDt = Nothing) As String

        If SaguComun.Conex Is Nothing Then SaguComun.Conex = pConex
        If SaguComun.ConDTMem Is Nothing Then SaguComun.ConDTMem = pDtMem
        Comun()
        ww12 = New clCon12
        ww12.C12Cia = SaguComun.ConDTMem.wCon01c.C01Cia
        Me.ShowDialog()
        Return "Ok"
    End Function

    ''' <summary>
    ''' Uses the caller's header as it is. The type name is loaded into LblTipNam because the
    ''' printed header reads it from there. Detail rows are read by the header's ID, and the voucher
    ''' is printed without the form being shown.
    ''' </summary>
    Public Function PrgCh1210Con(ByRef pww12 As clCon12, Optional pConex As LanmedexConex = Nothing, Optional ByRef pDtMem As LanmedexDt = Nothing) As String

        If SaguComun.Conex Is Nothing Then SaguComun.Conex = pConex
        If SaguComun.ConDTMem Is Nothing Then SaguComun.ConDTMem = pDtMem
        Comun()
        ww12 = pww12
        SaguComun.ConDTMem.DameTipCpb(ww12.C12Tip, LblTipNam.Text)
        ww13 = New clCon13
        ww13.C13IdeCpb = ww12.C12IdeCpb
        ww13.LeeReg()
        ImprimirComprobante()
        Return "Ok"
    End Function

    ''' <summary>
    ''' Builds the caption from the operator's name and level, clears every input, and hides the
    ''' print button until a voucher has been found.
    ''' </summary>
    Private Sub Comun()
        Me.Text = Me.Name + ",  Operador: " _
            + SaguComun.SegSagu.Wp03a.P03aNombre.Trim _
            + ", Nivel: " & SaguComun.SegSagu.Wp03a.P03aNIV
        PrgTitulo = Me.Name + PrgTitulo
        TxtCiaNro.Text = SaguComun.ConDTMem.wCon01c.C01Cia
        LblCiaNam.Text = SaguComun.ConDTMem.wCon01c.C01Nom
        TxtC12TIP.Text = ""
        LblTipNam.Text = ""
        TxtC12Ejr.Text = ""
        TxtC12Pdo.Text = ""
        TxtC12CPB.Text = ""
        TxtC12IdeCpb.Text = ""
        BtnImprimir.Visible = False
    End Sub

    ''' <summary>
    ''' The ID takes precedence. If ValidaIdeCpb leaves C12IdeCpb at 0 (blank or zero input), the
    ''' four-part key is validated step by step and then read. For example, with the ID blank, type
    ''' 3, period 5 and number 12, each validator fills ww12 before LeeReg runs.
    ''' </summary>
    Private Sub ValidaTodo()
        Me.Cursor = Cursors.WaitCursor
        BtnImprimir.Visible = False
        HayError = False

        ' A new header object is created on each search so that fields from an earlier lookup do
        ' not carry into this one.
        ww12 = New clCon12
        ww12.C12Cia = SaguComun.ConDTMem.wCon01c.C01Cia
        If Not HayError Then
            ValidaIdeCpb()
        End If
        ' A failed ID lookup leaves C12IdeCpb above zero, so this block is skipped and only the ID
        ' error is shown.
        If ww12.C12IdeCpb = 0 Then
            If Not HayError Then
                ValidaTip()
            End If
            If Not HayError Then
                ValidaEjr()
            End If
            If Not HayError Then
                ValidaPdo()
            End If
            If Not HayError Then
                ValidaCpb()
            End If
            If Not HayError Then
                ww12.LeeReg()
                If Not ww12.Existe Then
                    TxtError = "No Existe un Comprobante con ese Numero"
                    HayError = True
                    TxtC12TIP.Focus()
                Else
                    BtnImprimir.Visible = True
                    TxtC12TIP.Text = ww12.C12Tip
                    TxtC12Ejr.Text = ww12.C12Ejr
                    TxtC12Pdo.Text = ww12.C12Pdo
                    TxtC12CPB.Text = ww12.C12CPB
                    ' Writing the ID back lets the print button reuse it to load the detail lines.
                    TxtC12IdeCpb.Text = ww12.C12IdeCpb
                End If
            End If
        End If

        ' Also runs on success, so a previous error text is cleared and the normal background is
        ' restored.
        MostrarError()
        Me.Cursor = Cursors.Default
        Me.Refresh()
    End Sub

    Private Sub MostrarError()
        TxtMsg.Text = TxtError
        If HayError Then
            TxtMsg.BackColor = Color.Maroon
        Else
            TxtMsg.BackColor = Color.Lavender
        End If
        ' The text is cleared once shown, and HayError is reset at the start of ValidaTodo, so
        ' each search starts clean.
        TxtError = ""
    End Sub

    Private Sub ValidaIdeCpb()
        If TxtC12IdeCpb.Text.Length < 1 Then
            ww12.C12IdeCpb = 0
        Else
            ww12.C12IdeCpb = CInt(TxtC12IdeCpb.Text)
        End If
        If ww12.C12IdeCpb > 0 Then
            ww12.LeeReg()
            If Not ww12.Existe Then
                TxtError = "No Existe un Comprobante con ese Nro. de I.D."
                HayError = True
                TxtC12IdeCpb.Focus()
            Else
                BtnImprimir.Visible = True
                TxtC12TIP.Text = ww12.C12Tip
                ' Reuses the type check to show the type name of the found record. If that type is
                ' unknown, this can still set HayError.
                ValidaTip()
                TxtC12Ejr.Text = ww12.C12Ejr
                TxtC12Pdo.Text = ww12.C12Pdo
                TxtC12CPB.Text = ww12.C12CPB
            End If

        End If

    End Sub

    Private Sub ValidaTip()
        LblTipNam.Text = ""
        If TxtC12TIP.Text.Length < 1 Then
            ww12.C12Tip = 0
        Else
            ww12.C12Tip = CInt(TxtC12TIP.Text)
        End If
        ' A blank field becomes 0, and 0 is rejected as a missing type.
        If ww12.C12Tip = 0 Then
            TxtError = "No Existe el Tipo de Comprobante"
            HayError = True
            TxtC12TIP.Focus()
            Exit Sub
        Else
            ' The label text is passed so the type name can be displayed and later printed.
            ' Failures come back through ConDTMem's own HayError and TxtError.
            SaguComun.ConDTMem.DameTipCpb(ww12.C12Tip, LblTipNam.Text)
            If SaguComun.ConDTMem.HayError Then
                TxtError = SaguComun.ConDTMem.TxtError
                HayError = True
                TxtC12TIP.Focus()
                Exit Sub
            End If
        End If
    End Sub

    Private Sub ValidaEjr()
        If TxtC12Ejr.Text.Length < 1 Then
            ww12.C12Ejr = 0
        Else
            ww12.C12Ejr = CInt(TxtC12Ejr.Text)
        End If
        ' A blank field becomes 0, so it fails here, as does any year below 1900.
        If ww12.C12Ejr < 1900 Then
            TxtError = "Debe Colocar un Ejercicio Valido"
            HayError = True
            TxtC12Ejr.Focus()
            Exit Sub
        End If
    End Sub

    Private Sub ValidaPdo()
        If TxtC12Pdo.Text.Length < 1 Then
            ww12.C12Pdo = 0
        Else
            ww12.C12Pdo = CInt(TxtC12Pdo.Text)
        End If
        ' Only a lower bound of 1 is checked. No upper limit on the period is applied here.
        If ww12.C12Pdo < 1 Then
            TxtError = "Debe Colocar un Periodo Valido"
            HayError = True
            TxtC12Pdo.Focus()
            Exit Sub
        End If
    End Sub

    Private Sub ValidaCpb()
        If TxtC12CPB.Text.Length < 1 Then
            ww12.C12CPB = 0
        Else
            ww12.C12CPB = CInt(TxtC12CPB.Text)
        End If
        ' A blank or zero voucher number is rejected.
        If ww12.C12CPB < 1 Then
            TxtError = "Debe Colocar el Numero del Comprobante"
            HayError = True
            TxtC12CPB.Focus()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Print options are asked for first, and cancelling returns before any report is built. One
    ''' header row and one detail row per ww13 row are put into the dataset, all with ID 1, and the
    ''' report then goes to the printer or to an on-screen viewer.
    ''' </summary>
    Private Sub ImprimirComprobante()
        Dim DSImp As New dsCh1205Comprobante
        Dim TxtNumero As CrystalDecisions.CrystalReports.Engine.TextObject

        Dim FrmImpresion As New OpcionesImpresion
        If FrmImpresion.ShowDialog = DialogResult.Cancel Then
            FrmImpresion.Dispose()
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor

        Dim MyCHReportLr As New Ch1205Comprobante

        Try
            '-- Carga Datos Cia
            TxtNumero = CType(MyCHReportLr.Section2.ReportObjects.Item("txNombreCompania"), _
                CrystalDecisions.CrystalReports.Engine.TextObject)
            TxtNumero.Text = SaguComun.ConDTMem.wCon01c.C01Nom.Trim

            '------------------------------ Cargar Cabecera
            Dim FilaCAB As DataRow
            FilaCAB = DSImp.Tables("Con12Cpb").NewRow
            FilaCAB("ID") = 1
            ' Rearranges a date string laid out as year, separator, month, separator, day into
            ' day, both separators with the month, then year. It needs at least 10 characters, or
            ' Substring throws.
            FilaCAB("FECHA") = ww12.C12Feh.Substring(8, 2) + ww12.C12Feh.Substring(4, 4) + ww12.C12Feh.Substring(0, 4) _
                + ", Ejercicio: " + ww12.C12Ejr.ToString + ", Periodo: " + ww12.C12Pdo.ToString
            Dim xTip, xcpb As String
            xTip = ww12.C12Tip
            ' The type is padded to two digits and the number to seven. For example, number 12
            ' becomes "000000012", whose last seven characters are "0000012", so type 3 prints as
            ' "03-0000012".
            If xTip.Length < 2 Then
                xTip = "0" + xTip
            End If
            xcpb = "0000000" & ww12.C12CPB
            xcpb = xcpb.Substring(xcpb.Length - 7, 7)
            FilaCAB("C12TIP") = xTip + "-" + xcpb + ",  I.D.:" & ww12.C12IdeCpb _
                & ", Automatico:" & ww12.C12Nro & ",  Tipo: " & LblTipNam.Text.Trim
            FilaCAB("MEMO") = ww12.C07Nom
            DSImp.Tables("Con12Cpb").Rows.Add(FilaCAB)

            '------------------------------ Cargar Detalle
            Dim Ger As String
            Dim LinCta As String
            For Each DRow As DataRow In ww13.Dt13.Rows
                Dim FilaDet As DataRow
                FilaDet = DSImp.Tables("Con13Det").NewRow
                FilaDet("ID") = 1
                FilaDet("C03CtaE") = DRow("C03CtaE")
                FilaDet("C03Nom") = DRow("C03Nom")
                LinCta = " "
                ' The auxiliary code is shown only when C13Aux is positive, with a dash after its
                ' first two characters (for example "0105" becomes "01-05"). Otherwise a single
                ' space is shown.
                If DRow("C13Aux") > 0 Then
                    LinCta = DRow("C13AuxL")
                    LinCta = LinCta.Insert(2, "-")
                End If
                FilaDet("C13AuxL") = LinCta
                Ger = " "
                ' The cost-centre code follows the same rule, keyed on C13Nv1.
                If DRow("C13Nv1") > 0 Then
                    Ger = DRow("C13CdcL")
                    Ger = Ger.Insert(2, "-")
                End If
                FilaDet("C13CdcL") = Ger
                ' The amount goes to the debit column when C13DoH is "D" and to the credit column
                ' otherwise. The other column is left unset.
                If DRow("C13DoH") = "D" Then
                    FilaDet("C13MonD") = DRow("C13Mon")
                Else
                    FilaDet("C13MonH") = DRow("C13Mon")
                End If
                FilaDet("C13Ref") = DRow("C13Ref")
                FilaDet("C07Nom") = DRow("C07Nom")
                DSImp.Tables("Con13Det").Rows.Add(FilaDet)
            Next

            MyCHReportLr.SetDataSource(DSImp)
            Me.Cursor = Cursors.Arrow

            ' Prints one uncollated copy. Start and end page set to 0 mean all pages.
            If FrmImpresion.OpcionesImpresion.PorImpresora Then
                MyCHReportLr.PrintOptions.PrinterName = _
                        FrmImpresion.OpcionesImpresion.PrinterSetting.PrinterName
                MyCHReportLr.PrintToPrinter(1, False, 0, 0)
            Else
                Dim Visor As New ImpresionPantalla
                Visor.CRViewer.ReportSource = MyCHReportLr
                Visor.ShowDialog()
                Visor.Dispose()
                Visor = Nothing
            End If
        Catch ex As Exception
            Throw ex
        Finally
            ' The options form and the report are disposed of whether printing succeeded or threw.
            FrmImpresion.Dispose()
            MyCHReportLr.Dispose()
            Me.Cursor = Cursors.Arrow
        End Try
    End Sub

    ''' <summary>
    ''' Lets only digits and backspace through. Any keystroke in the four key fields clears the ID,
    ''' even a rejected one, so the search falls back to the four-part key.
    ''' </summary>
    Private Sub Numeros_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtC12Ejr.KeyPress, TxtC12Pdo.KeyPress, TxtC12CPB.KeyPress, TxtC12TIP.KeyPress
        '---Acepta Solo Numeros.
        Dim chrCaracter As Char = e.KeyChar
        If (chrCaracter >= "0"c AndAlso chrCaracter <= "9"c) Or chrCaracter = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        If TxtC12IdeCpb.Text.Length > 0 Then
            TxtC12IdeCpb.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' KeyPress fires before the text changes, so the first digit typed into an empty ID box does
    ''' not clear the key fields. The next keystroke does.
    ''' </summary>
    Private Sub NumeroID_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtC12IdeCpb.KeyPress
        '---Acepta Solo Numeros.
        Dim chrCaracter As Char = e.KeyChar
        If (chrCaracter >= "0"c AndAlso chrCaracter <= "9"c) Or chrCaracter = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        If TxtC12IdeCpb.Text.Length > 0 Then
            If TxtC12TIP.Text.Length > 0 Then
                TxtC12TIP.Text = ""
            End If
            If TxtC12Ejr.Text.Length > 0 Then
                TxtC12Ejr.Text = ""
            End If
            If TxtC12Pdo.Text.Length > 0 Then
                TxtC12Pdo.Text = ""
            End If
            If TxtC12CPB.Text.Length > 0 Then
                TxtC12CPB.Text = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens a picker seeded with the current header and leaves everything unchanged when nothing
    ''' is chosen. Otherwise it fills both the key fields and the ID, and ValidaTodo then searches
    ''' by ID.
    ''' </summary>
    Private Sub BtnVerCpbMay_Click(sender As Object, e As EventArgs) Handles BtnVerCpbMay.Click
        Dim fr As New CH1206a
        fr.ConCH1206b(ww12)
        If fr.RetornoCh1206a Is Nothing Then
            Exit Sub
        End If
        TxtC12TIP.Text = fr.RetornoCh1206a.C12Tip
        TxtC12Ejr.Text = fr.RetornoCh1206a.C12Ejr
        TxtC12Pdo.Text = fr.RetornoCh1206a.C12Pdo
        TxtC12CPB.Text = fr.RetornoCh1206a.C12Cpb
        TxtC12IdeCpb.Text = fr.RetornoCh1206a.C12IdeCpb
        ValidaTodo()
    End Sub

    ''' <summary>
    ''' Opens another view for the current type, year and period. Nothing is read back from it.
    ''' </summary>
    Private Sub BtnVerCpbAut_Click(sender As Object, e As EventArgs) Handles BtnVerCpbAut.Click
        Dim fr As New CH1606a
        fr.ConCH1606a(ww12.C12Tip, ww12.C12Ejr, ww12.C12Pdo)
    End Sub

    ''' <summary>
    ''' Detail lines are reloaded for the found ID just before printing. The form closes afterwards
    ''' even if the print options were cancelled.
    ''' </summary>
    Private Sub BtnImprimir_Click(sender As Object, e As EventArgs) Handles BtnImprimir.Click
        ww13 = New clCon13
        ww13.C13IdeCpb = ww12.C12IdeCpb
        ww13.LeeReg()
        ImprimirComprobante()
        Me.Close()
    End Sub

    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        ValidaTodo()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

End Class
