' Shows, as a modal dialog, an account statement for one ledger account over a range of periods
' within an exercise, optionally narrowed to one auxiliary and one cost centre. Either entry point
' fills a clCon13 filter and calls Comun, which seeds the text boxes and, when an account is
' given, runs ValidaTodo before showing the form. ValidaTodo checks account, exercise, periods,
' auxiliary and cost centre in that order, each step reading and writing the shared objects in
' ConDTMem. It then builds a fresh filter, loads the movements into the grid and works out opening
' balance, totals and closing balance. A double-click returns the chosen voucher and movement
' through RetornoCh1307a, and the print button sends the header and grid to a report.
Imports SaguComun

Public Class CH1307a
    ''' <summary>
    ''' Stays Nothing unless a grid row is double-clicked, so a caller reading it after the dialog
    ''' closes can tell a pick from a plain exit.
    ''' </summary>
    Public RetornoCh1307a As RetornoCh1307a = Nothing
    Dim ww11s As clCon11s = Nothing
    ''' <summary>
    ''' Filter for the current query; ValidaTodo replaces it with a new instance, so values passed
    ''' into ContCH1307b only seed the text boxes.
    ''' </summary>
    Dim ww13a As clCon13 = Nothing

    'Conversión de Datos
    Dim FechaHoy As Date = ConDTMem.wCon00a.C00Hoy
    Dim FechaIso As String = String.Format("{0:yyyy-MM-dd}", Me.FechaHoy)                        'aaaa-mm-dd

    Dim PrgTitulo As String
    Dim TxtError As String
    Dim HayError As Boolean
    Dim SaldoAnt As Decimal
    Dim SaldoAct As Decimal
    Dim WrTotDeb As Decimal
    Dim WrTotHab As Decimal

    ''' <summary>
    ''' Entry point with no preset filter: current exercise, periods 1 to 1 and no account, so Comun
    ''' shows the form without running a search.
    ''' </summary>
    Public Sub ContCH1307a()
        ww13a = New clCon13
        ww13a.C13Ejr = ConDTMem.wCon01c.C01Ejr
        ww13a.w13PdoD = 1
        ww13a.w13PdoH = 1
        Comun()
    End Sub

    ''' <summary>
    ''' Entry point with a caller-built filter; if it carries an account, the statement is queried
    ''' before the form appears.
    ''' </summary>
    Public Sub ContCH1307b(ByRef pww13a As clCon13)
        ww13a = pww13a
        Comun()
    End Sub

    Private Sub Comun()
        PrgTitulo = Me.Name + ": Consulta: Estado de Cuenta de Contabilidad  "
        ' Window caption combines the form name with the logged-in operator's name and level.
        Me.Text = Me.Name + ",  Operador: " + SegSagu.Wp03a.P03aNombre.Trim + ", Nivel: " + CStr(SegSagu.Wp03a.P03aNIV)
        LblCia.Text = CStr(ConDTMem.wCon01c.C01Cia) + ": " + ConDTMem.wCon01c.C01Nom
        ' The chart of accounts is loaded on first use and then kept in ConDTMem for later
        ' screens.
        If ConDTMem.wCon03a Is Nothing Then ConDTMem.CargarCon03()
        CargarAutoCompletar()
        TxtCuenta.Text = ww13a.C13CtaL.Trim
        TxtEjr.Text = ww13a.C13Ejr
        TxtPdoD.Text = ww13a.w13PdoD
        TxtPdoH.Text = ww13a.w13PdoH
        ' Auxiliary boxes are filled only when the filter names an auxiliary type above zero.
        If ww13a.C13Ide > 0 Then
            TxtC03Aux.Text = ww13a.C13Ide
            TxtC13AUX.Text = ww13a.C13Aux
        End If
        ' Cost centre code is trimmed and upper-cased before the length test, so a code of only
        ' blanks counts as none.
        ww13a.C13CdC = ww13a.C13CdC.Trim.ToUpper
        If ww13a.C13CdC.Length > 0 Then
            TxtC03CdC.Text = ww13a.C13CdC
            TxtC13NV1.Text = ww13a.C13Nv1
            TxtC13NV2.Text = ww13a.C13Nv2
            TxtC13NV3.Text = ww13a.C13Nv3
            TxtC13NV4.Text = ww13a.C13Nv4
        End If
        ' Runs the search only when an account came in; ShowDialog then blocks the caller until
        ' the form closes.
        If Me.TxtCuenta.Text.Length > 0 Then ValidaTodo()
        Me.ShowDialog()
    End Sub

    Private Sub CargarAutoCompletar()
        ' The suggestion list is built once and cached on the shared account object, so later
        ' opens reuse it.
        If ConDTMem.wCon03a.CtaAC Is Nothing Then ConDTMem.wCon03a.Crea_Cta_AutoCompletar()
        Me.BoxCtaNro.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.BoxCtaNro.AutoCompleteCustomSource = ConDTMem.wCon03a.CtaAC
    End Sub

    Private Sub ValidaTodo()
        ' Clears the previous outcome so one failed search does not block the next.
        HayError = False
        TxtError = ""
        Me.Cursor = Cursors.WaitCursor
        ww13a = New clCon13
        ' Each check runs only if the one before passed, and the order matters: ValCta loads the
        ' account into ConDTMem.wCon03a, which ValAux, ValCDC and Armaww13 then read.
        If HayError = False Then ValCta()
        If HayError = False Then ValEjr()
        If HayError = False Then ValPdo()
        If HayError = False Then ValAux()
        If HayError = False Then ValCDC()
        If HayError = False Then
            Armaww13(ww13a)
            UbicaCpb13()
        End If
        Me.Cursor = Cursors.Default
        If HayError Then
            ' A check can set HayError without a message (an account shorter than two characters
            ' does), and then no box is shown.
            If TxtError <> "" Then MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub ValCta()
        BoxCtaNro.Text = ""
        ' Both lookup buttons stay disabled unless the account found below needs a cost centre or
        ' an auxiliary.
        BtnCon05.Enabled = False
        BtnCon06.Enabled = False
        If TxtCuenta.Text.Length < 2 Then
            HayError = True
            Exit Sub
        End If
        ' Dots are removed so an edited code such as "1.1.02" is looked up as "1102"; under two
        ' characters sets the error silently.
        TxtCuenta.Text = TxtCuenta.Text.Replace(".", "")
        ConDTMem.wCon03a.C03CtaL = TxtCuenta.Text.Trim
        ConDTMem.wCon03a.C03Top = "M"
        If ConDTMem.wCon03a.C03CtaL.Length < 2 Then
            TxtError = " Debe Colocar el Codigo de la Cuenta "
            HayError = True
            Exit Sub
        End If
        ConDTMem.wCon03a.Ubicar_Cta_Lineal(ConDTMem.wCon03a.C03CtaL, "M")
        If ConDTMem.wCon03a.Existe = False Then
            TxtError = ConDTMem.wCon03a.TxtError
            HayError = True
            Exit Sub
        End If
        ' Replaces the typed code with the account's display form returned by the lookup.
        TxtCuenta.Text = ConDTMem.wCon03a.C03CtaE
        LblCtaNam.Text = ""
        ' Builds the label from up to three name parts, for example "Assets - Cash - Main box",
        ' skipping empty parts.
        If ConDTMem.wCon03a.C03Nom2 <> "" Then LblCtaNam.Text = ConDTMem.wCon03a.C03Nom2.Trim + " - "
        If ConDTMem.wCon03a.C03Nom1 <> "" Then LblCtaNam.Text += ConDTMem.wCon03a.C03Nom1.Trim + " - "
        LblCtaNam.Text += ConDTMem.wCon03a.C03Nom.Trim
        If ConDTMem.wCon03a.C03Cdc.Length > 0 Then BtnCon05.Enabled = True
        If ConDTMem.wCon03a.C03Aux > 0 Then BtnCon06.Enabled = True
        TxtC03Aux.Text = ""
        ' Shows the auxiliary type the account requires; ValAux later reads the same value from
        ' wCon03a, not from this box.
        If ConDTMem.wCon03a.C03Aux > 0 Then TxtC03Aux.Text = ConDTMem.wCon03a.C03Aux
        TxtC03CdC.Text = ConDTMem.wCon03a.C03Cdc.Trim
    End Sub


    Private Sub ValEjr()
        ' An empty exercise falls back to the company's current one, and any value below 1990 is
        ' replaced the same way.
        If TxtEjr.Text = "" Then TxtEjr.Text = ConDTMem.wCon01c.C01Ejr
        ww13a.C13Ejr = TxtEjr.Text
        If ww13a.C13Ejr < 1990 Then ww13a.C13Ejr = ConDTMem.wCon01c.C01Ejr
        TxtEjr.Text = ww13a.C13Ejr
    End Sub

    Private Sub ValPdo()
        ' Empty "from" becomes 01 and empty "to" copies "from"; if "from" exceeds "to", "to" is
        ' raised, so 05 to 03 becomes 05 to 05.
        If TxtPdoD.Text = "" Then TxtPdoD.Text = "01"
        ww13a.w13PdoD = TxtPdoD.Text
        If ww13a.w13PdoD < 1 Then ww13a.w13PdoD = 1
        If TxtPdoH.Text = "" Then TxtPdoH.Text = TxtPdoD.Text
        ww13a.w13PdoH = TxtPdoH.Text
        If Val(ww13a.w13PdoD) > Val(ww13a.w13PdoH) Then ww13a.w13PdoH = ww13a.w13PdoD
        TxtPdoD.Text = ww13a.w13PdoD
        TxtPdoH.Text = ww13a.w13PdoH
    End Sub

    Private Sub ValAux()
        If ConDTMem.wCon06i Is Nothing Then ConDTMem.wCon06i = New clCon06i
        ' An auxiliary used before (here or on another screen) does not filter this account.
        ConDTMem.wCon06i.C06Ide = 0
        ConDTMem.wCon06i.C06Aux = 0
        ' Accounts whose type is not "M" are treated as titles and carry no auxiliary filter.
        If ConDTMem.wCon03a.C03Top <> "M" Then
            ValAuxLimpia()                                'Limpiar las Cajas de Auxiliar
            LblC13AUX.Text = "Cuenta es un Titulo"
            Exit Sub
        End If
        If ConDTMem.wCon03a.C03Aux = 0 Then
            ValAuxLimpia()                                'Limpiar las Cajas de Auxiliar
            LblC13AUX.Text = "Cuenta No Requiere Auxiliar"
            Exit Sub
        End If
        ' Auxiliary table is loaded only when an auxiliary filter is needed.
        If ConDTMem.wCon06i.Dt06i Is Nothing Then ConDTMem.CargarCon06i()
        ConDTMem.wCon06i.C06Ide = ConDTMem.wCon03a.C03Aux
        ConDTMem.wCon06i.C06Aux = 0
        ' An empty or zero auxiliary number leaves C06Aux at 0, which means every auxiliary of the
        ' type is included.
        If TxtC13AUX.Text.Length > 0 Then ConDTMem.wCon06i.C06Aux = TxtC13AUX.Text
        If ConDTMem.wCon06i.C06Aux = 0 Then
            LblC13AUX.Text = "Mostrar TODOS los Auxiliares"
            Exit Sub
        End If
        ConDTMem.wCon06i.Ubicar_En_Dt(ConDTMem.wCon06i.C06Ide, ConDTMem.wCon06i.C06Aux)
        ' A missing auxiliary does not stop the search; its name label shows a warning text
        ' instead.
        If ConDTMem.wCon06i.Existe = False Then ConDTMem.wCon06i.C06Nom = "No Pude Ubicar el Nombre del Auxiliar "
        TxtC03Aux.Text = ConDTMem.wCon06i.C06Ide
        TxtC13AUX.Text = ConDTMem.wCon06i.C06Aux
        LblC13AUX.Text = ConDTMem.wCon06i.C06Nom.Trim
    End Sub

    Private Sub ValAuxLimpia()
        TxtC03Aux.Text = ""
        Me.TxtC13AUX.Text = ""
        Me.LblC13AUX.Text = ""
    End Sub

    Private Sub ValCDC()
        ' Cost centre table is loaded on first use even when the account turns out to need none.
        If ConDTMem.wCon05c Is Nothing Then ConDTMem.CargarCon05c()
        If ConDTMem.wCon03a.C03Top <> "M" Then
            ValCdCLimpia()
            LblC13CDC.Text = "Es un Titulo"
            Exit Sub
        End If
        ' The cost centre code always comes from the account, not from the text box.
        ConDTMem.wCon05c.C05CdC = ConDTMem.wCon03a.C03Cdc.Trim
        If ConDTMem.wCon05c.C05CdC.Length < 1 Then
            ValCdCLimpia()
            LblC13CDC.Text = "No Requiere Centro de Costo"
            Exit Sub
        End If
        ConDTMem.wCon05c.C05Nv1 = 0
        ConDTMem.wCon05c.C05Nv2 = 0
        ConDTMem.wCon05c.C05Nv3 = 0
        ConDTMem.wCon05c.C05Nv4 = 0
        If TxtC13NV1.Text.Length > 0 Then ConDTMem.wCon05c.C05Nv1 = TxtC13NV1.Text
        If TxtC13NV2.Text.Length > 0 Then ConDTMem.wCon05c.C05Nv2 = TxtC13NV2.Text
        If TxtC13NV3.Text.Length > 0 Then ConDTMem.wCon05c.C05Nv3 = TxtC13NV3.Text
        If TxtC13NV4.Text.Length > 0 Then ConDTMem.wCon05c.C05Nv4 = TxtC13NV4.Text
        ' Levels cascade: a zero level clears every deeper one, so levels 3, 0, 5, 2 become 3, 0,
        ' 0, 0.
        If ConDTMem.wCon05c.C05Nv1 = 0 Then ConDTMem.wCon05c.C05Nv2 = 0
        If ConDTMem.wCon05c.C05Nv2 = 0 Then ConDTMem.wCon05c.C05Nv3 = 0
        If ConDTMem.wCon05c.C05Nv3 = 0 Then ConDTMem.wCon05c.C05Nv4 = 0
        ' A zero first level means no cost centre narrowing, so all centres are shown.
        If ConDTMem.wCon05c.C05Nv1 = 0 Then
            LblC13CDC.Text = "Mostrar Todos Los Centros de Costo "
            Exit Sub
        End If
        ConDTMem.wCon05c.UbicaCdCInDt()
        ' As with auxiliaries, an unknown cost centre only changes the label text and the query
        ' still runs.
        If ConDTMem.wCon05c.Existe = False Then ConDTMem.wCon05c.C05Nom = "No Existe El Centro de Costo en Archivos "
        ValCdCArma()
    End Sub

    Private Sub ValCdCLimpia()
        TxtC03CdC.Text = ""
        TxtC13NV1.Text = ""
        TxtC13NV2.Text = ""
        TxtC13NV3.Text = ""
        TxtC13NV4.Text = ""
        LblC13CDC.Text = ""
    End Sub

    Private Sub ValCdCArma()
        TxtC03CdC.Text = ConDTMem.wCon05c.C05CdC
        TxtC13NV1.Text = ConDTMem.wCon05c.C05Nv1
        TxtC13NV2.Text = ConDTMem.wCon05c.C05Nv2
        TxtC13NV3.Text = ConDTMem.wCon05c.C05Nv3
        TxtC13NV4.Text = ConDTMem.wCon05c.C05Nv4
        LblC13CDC.Text = ConDTMem.wCon05c.C05Nom.Trim
    End Sub

    ''' <summary>
    ''' Copies the account segments, auxiliary and cost centre from the shared objects into the
    ''' filter, so it must run after ValCta, ValAux and ValCDC.
    ''' </summary>
    Private Sub Armaww13(ByRef pp13 As clCon13)
        pp13.C13Cia = ConDTMem.wCon01c.C01Cia
        pp13.C13Ct1 = ConDTMem.wCon03a.C03Ct1
        pp13.C13Ct2 = ConDTMem.wCon03a.C03Ct2
        pp13.C13Ct3 = ConDTMem.wCon03a.C03Ct3
        pp13.C13Ct4 = ConDTMem.wCon03a.C03Ct4
        pp13.C13Ct5 = ConDTMem.wCon03a.C03Ct5
        pp13.C13Ct6 = ConDTMem.wCon03a.C03Ct6
        pp13.C13Ct7 = ConDTMem.wCon03a.C03Ct7
        pp13.C13Ide = ConDTMem.wCon06i.C06Ide
        pp13.C13Aux = ConDTMem.wCon06i.C06Aux
        pp13.C13CdC = ConDTMem.wCon05c.C05CdC
        pp13.C13Nv1 = ConDTMem.wCon05c.C05Nv1
        pp13.C13Nv2 = ConDTMem.wCon05c.C05Nv2
        pp13.C13Nv3 = ConDTMem.wCon05c.C05Nv3
        pp13.C13Nv4 = ConDTMem.wCon05c.C05Nv4
    End Sub

    Private Sub UbicaCpb13()
        ' Voucher and movement identifiers are cleared so the query is not limited to one
        ' movement.
        ww13a.C13IdeCpb = 0
        ww13a.C13IdeMov = 0

        ' Besides the row columns, C13EyP joins exercise and period (exercise times 100 plus
        ' period, so period 7 ends in 07), C13CpbX joins type and number (type 2, voucher 345
        ' gives 20000345), and the two 0.0 columns are filled by FormatearData.
        ww13a.strCampos = "a.*, C03CtaL, C03CtaE, rtrim(C03Nom) as C03Nom, rtrim(C05Nom) as C05Nom, rtrim(C06Nom) as C06Nom, rtrim(C07Nom) as C07Nom, ((C13Ejr*100)+C13Pdo) as C13EyP, ((C13Tip*10000000)+C13Cpb) as C13CpbX, 0.0 as C13MonDeb, 0.0 as C13MonHab"
        ww13a.strFiltro = ""
        ww13a.LeeReg()
        Me.DgCon13.AutoGenerateColumns = False
        ' AutoGenerateColumns is off, so only the grid's designed columns appear and bind by name.
        Me.DgCon13.DataSource = ww13a.Dt13
        Me.LblCanReg.Text = "Registros:  " + CStr(ww13a.Dt13.Rows.Count) + " "
        ' No rows shows its message box, and the totals show zero.
        If ww13a.Dt13.Rows.Count < 1 Then
            TxtError = "Esta Cuenta NO tiene registros en este Lapso "
            HayError = True
            TxtTotDebe.Text = "0"
            TxtTotHaber.Text = "0"
            TxtSalActual.Text = "0"
        Else
            FormatearData()
        End If
        ' Runs even with no rows, so the zero totals set above are overwritten with the opening
        ' balance and zero movements.
        UbicaSaldoAnterior()
    End Sub

    Private Sub UbicaSaldoAnterior()
        ' Balance object gets the same account, auxiliary and cost centre keys as the movement
        ' filter.
        ww11s = New clCon11s
        ww11s.C11Cia = ConDTMem.wCon01c.C01Cia
        ww11s.C11Ct1 = ConDTMem.wCon03a.C03Ct1
        ww11s.C11Ct2 = ConDTMem.wCon03a.C03Ct2
        ww11s.C11Ct3 = ConDTMem.wCon03a.C03Ct3
        ww11s.C11Ct4 = ConDTMem.wCon03a.C03Ct4
        ww11s.C11Ct5 = ConDTMem.wCon03a.C03Ct5
        ww11s.C11Ct6 = ConDTMem.wCon03a.C03Ct6
        ww11s.C11Ct7 = ConDTMem.wCon03a.C03Ct7
        ww11s.C11Ide = ConDTMem.wCon06i.C06Ide
        ww11s.C11Aux = ConDTMem.wCon06i.C06Aux

        ww11s.C11CdC = ConDTMem.wCon05c.C05CdC
        ww11s.C11Nv1 = ConDTMem.wCon05c.C05Nv1
        ww11s.C11Nv2 = ConDTMem.wCon05c.C05Nv2
        ww11s.C11Nv3 = ConDTMem.wCon05c.C05Nv3
        ww11s.C11Nv4 = ConDTMem.wCon05c.C05Nv4

        Dim pC11Eme As Integer = 0      'Empresa
        ' The balance is requested up to the period before the first one shown, so a range
        ' starting at period 1 asks for period 0.
        Dim pC11Ejr As Integer = ww13a.w13PdoD - 1     'Periodo
        WrTotDeb = 0
        WrTotHab = 0
        ww11s.Ubicar_Saldo(ww13a.C13Ejr, pC11Eme, pC11Ejr, WrTotDeb, WrTotHab)
        ' Opening balance is debits minus credits: 1,000 debit and 400 credit give 600.
        SaldoAnt = WrTotDeb - WrTotHab

        WrTotDeb = 0
        WrTotHab = 0
        If ww13a.Dt13.Rows.Count > 0 Then
            ' Sums the columns FormatearData filled, so that method must have run first; the
            ' totals it kept are reset and recomputed here.
            WrTotDeb = ww13a.Dt13.Compute("Sum(C13MonDeb)", "")
            WrTotHab = ww13a.Dt13.Compute("Sum(C13MonHab)", "")
        End If
        ' Closing balance adds this range's movements: 600 plus 250 debit minus 100 credit gives
        ' 750, shown as "750.00".
        SaldoAct = SaldoAnt + WrTotDeb - WrTotHab

        TxtSalAnter.Text = Format(SaldoAnt, "#,##0.00")
        TxtTotDebe.Text = Format(WrTotDeb, "#,##0.00")
        TxtTotHaber.Text = Format(WrTotHab, "#,##0.00")
        TxtSalActual.Text = Format(SaldoAct, "#,##0.00")
    End Sub

    Sub FormatearData()
        Dim wXcpb As String
        Dim wXaux As String
        Dim wXcdc As String
        Dim wXmon As Decimal
        Dim Indice As Int32
        Dim Fila As DataRow
        WrTotDeb = 0
        WrTotHab = 0
        For Indice = 0 To ww13a.Dt13.Rows.Count - 1
            Fila = ww13a.Dt13.Rows(Indice)
            wXaux = Fila.Item("C13AUXL")
            ' Auxiliary text starting with "00" is blanked; otherwise a dash follows the first two
            ' characters, so "0512" becomes "05-12".
            If wXaux.Substring(0, 2) = "00" Then wXaux = " " Else wXaux = wXaux.Insert(2, "-")
            Fila.Item("C13AUXL") = wXaux

            wXcdc = Fila.Item("C13CDCL")
            If wXcdc.Substring(0, 1) = " " Then
                wXcdc = " "
            Else
                wXcdc = wXcdc.Insert(2, "-")
                wXcdc = wXcdc.Insert(5, ".")
                wXcdc = wXcdc.Insert(8, ".")
                wXcdc = wXcdc.Insert(11, ".")
            End If
            Fila.Item("C13CDCL") = wXcdc
            wXmon = Fila("C13Mon")
            ' Only "D" counts as debit; any other value is placed in the credit column.
            If Fila.Item("C13DOH") = "D" Then
                WrTotDeb += wXmon
                Fila.Item("C13MonDeb") = wXmon
            Else
                WrTotHab += wXmon
                Fila.Item("C13MonHab") = wXmon
            End If
        Next
        ' Marks the formatting edits as unchanged so the table carries no pending row changes.
        Me.ww13a.Dt13.AcceptChanges()
        Me.DgCon13.AutoGenerateColumns = False
        Me.DgCon13.DataSource = ww13a.Dt13
    End Sub

    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        ValidaTodo()
    End Sub

    Private Sub Numeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtEjr.KeyPress, TxtC13NV4.KeyPress, TxtC13NV3.KeyPress, TxtC13NV2.KeyPress, TxtC13NV1.KeyPress, TxtPdoD.KeyPress, TxtPdoH.KeyPress
        Dim RecCaracter As Char
        RecCaracter = e.KeyChar
        ' Only digits and backspace are accepted in the numeric boxes.
        If (RecCaracter >= "0"c AndAlso RecCaracter <= "9"c) = True Or RecCaracter = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub BoxCtaNro_TextChanged(sender As Object, e As EventArgs) Handles BoxCtaNro.TextChanged
        ' Acts only after more than ten characters, which is when a suggestion holding both code
        ' and name has been picked.
        If BoxCtaNro.Text.Length <= 10 Then Exit Sub
        Dim pp03a As String = BoxCtaNro.Text
        Dim pCta As String = ""
        Dim pNom As String = ""
        ' Revisa si Existe la Cuenta
        ConDTMem.wCon03a.Separa_Cta_AutoCompletar(pp03a, pCta, pNom)
        ' An empty name from the split means the text did not match a suggestion, so nothing
        ' changes.
        If pNom.Length <= 0 Then Exit Sub
        TxtCuenta.Text = pCta
        LblCtaNam.Text = pNom       'ponerla en el Label
        ' ValidaTodo re-runs the account check, which replaces the code with its display form and
        ' rebuilds the label.
        ValidaTodo()
    End Sub

    Private Sub DgCon13_DoubleClick(sender As Object, e As EventArgs) Handles DgCon13.DoubleClick
        If Me.DgCon13.RowCount <= 0 Then Exit Sub
        If Me.DgCon13.CurrentRow.Index >= 0 Then
            RetornoCh1307a = New RetornoCh1307a
            ' Identifiers are read from the grid cells by column name, so those columns must exist
            ' in the grid.
            RetornoCh1307a.C13IdeCpb = Me.DgCon13.CurrentRow.Cells("C13IdeCpb").Value
            RetornoCh1307a.C13IdeMov = Me.DgCon13.CurrentRow.Cells("C13IdeMov").Value
        End If
        ' Closing ends the ShowDialog in Comun; a row without a valid index closes with no return
        ' value.
        Me.Close()
    End Sub

    Private Sub BtnImprimir_Click(sender As Object, e As EventArgs) Handles BtnImprimir.Click
        Dim dsLiq As dsCh1307EstadoCuenta = New dsCh1307EstadoCuenta
        Dim FrmOpcioon As New HsUtil.OpcionesImpresion
        ' Cancelling the print options ends here without building a report.
        If FrmOpcioon.ShowDialog = System.Windows.Forms.DialogResult.Cancel Then
            FrmOpcioon.Dispose()
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor
        Dim crynv As Ch1307EstadoCuenta = New Ch1307EstadoCuenta
        Try
            Dim wrow As DataRow 'objeto que almacenará los datos a pasar al objeto DataReport
            '-------------------Llenamos la tabla Principal---------------------------

            wrow = dsLiq.Tables("Con13").NewRow
            ' The header row and every detail row get ID 1, which links the two tables in the
            ' report.
            wrow("ID") = 1
            wrow("LblCiaNam") = ConDTMem.wCon01c.C01Nom
            wrow("TxtCuenta") = Me.TxtCuenta.Text + " - " + Me.LblCtaNam.Text
            wrow("TxtEjr") = Me.TxtEjr.Text

            wrow("TxtPdoD") = Me.TxtPdoD.Text
            wrow("TxtPdoH") = Me.TxtPdoH.Text
            wrow("TxtC03Aux") = Me.TxtC03Aux.Text
            ' Auxiliary text reads as type, number and name, for example "3 - 12 - Clients"; a
            ' number of "0" or blank is left out.
            If Me.TxtC13AUX.Text <> "0" Then
                If Me.TxtC13AUX.Text.Trim.Length > 0 Then wrow("TxtC03Aux") &= " - " + Me.TxtC13AUX.Text
            End If
            wrow("TxtC03Aux") &= " - " + Me.LblC13AUX.Text
            wrow("TxtC03CdC") = Me.TxtC03CdC.Text
            ' Cost centre text appends each nonzero level, giving for example "AB-1.2 Sales" when
            ' only two levels are set.
            If Me.TxtC13NV1.Text <> "0" And Me.TxtC13NV1.Text.Trim.Length > 0 Then wrow("TxtC03CdC") &= "-" + Me.TxtC13NV1.Text
            If Me.TxtC13NV2.Text <> "0" And Me.TxtC13NV2.Text.Trim.Length > 0 Then wrow("TxtC03CdC") &= "." + Me.TxtC13NV2.Text
            If Me.TxtC13NV3.Text <> "0" And Me.TxtC13NV3.Text.Trim.Length > 0 Then wrow("TxtC03CdC") &= "." + Me.TxtC13NV3.Text
            If Me.TxtC13NV4.Text <> "0" And Me.TxtC13NV4.Text.Trim.Length > 0 Then wrow("TxtC03CdC") &= "." + Me.TxtC13NV4.Text
            wrow("TxtC03CdC") &= " " + Me.LblC13CDC.Text

            wrow("TxtSalAnter") = Me.TxtSalAnter.Text
            wrow("TxtTotDebe") = Me.TxtTotDebe.Text
            wrow("TxtTotHaber") = Me.TxtTotHaber.Text
            wrow("TxtSalActual") = Me.TxtSalActual.Text

            dsLiq.Tables("Con13").Rows.Add(wrow)

            Dim wfila1 As DataGridViewRow        ' objeto que almacenará las Consultas
            Dim wcelda As DataGridViewCell       ' Para determinar valor de Celdas
            Dim wcolumna As DataGridViewColumn   ' Para obtener objeto DataGridViewColumn
            Dim wNomCol As String
            For Each wfila1 In Me.DgCon13.Rows
                wrow = dsLiq.Tables("DgCon13").NewRow
                wrow("ID") = 1
                For Each wcolumna In Me.DgCon13.Columns
                    wNomCol = wcolumna.Name  'obtenemos el nombre de cada columna
                    ' Only grid columns that also exist in the report table are copied, and blank
                    ' cells are skipped.
                    If dsLiq.Tables("DgCon13").Columns(wNomCol) IsNot Nothing Then ' si las columnas del dataset ya estan enlazadas y existentes
                        wcelda = wfila1.Cells(wNomCol)
                        If wcelda.Value.ToString <> "" Then ' evitar que las columnas ocultas y sin valor se agreguen al datareport
                            If wcelda.Value.ToString.Trim <> "" Then ' evitar que las columnas ocultas y sin valor se agreguen al datareport
                                ' FormattedValue is used so the report shows the same text as the
                                ' grid, such as formatted amounts.
                                wrow(wNomCol) = wfila1.Cells(wNomCol).FormattedValue
                            End If
                        End If
                    End If
                Next
                dsLiq.Tables("DgCon13").Rows.Add(wrow)
            Next

            crynv.SetDataSource(dsLiq)
            Cursor = Cursors.Arrow

            ' The options form decides between the chosen printer, one copy, and an on-screen
            ' preview.
            If FrmOpcioon.OpcionesImpresion.PorImpresora Then
                crynv.PrintOptions.PrinterName = FrmOpcioon.OpcionesImpresion.PrinterSetting.PrinterName
                crynv.PrintToPrinter(1, False, 0, 0)
            Else
                Dim impresion As HsUtil.ImpresionPantalla = New HsUtil.ImpresionPantalla
                impresion.CRViewer.ReportSource = crynv
                impresion.ShowDialog()
                impresion.Dispose()
                impresion = Nothing
            End If
        Catch ex As Exception
            Throw ex
        Finally
            ' Both the options form and the report are released whether printing succeeds or
            ' throws.
            FrmOpcioon.Dispose()                   'Liberamos memoria
            crynv.Dispose()                 'Liberamos memoria
            Me.Cursor = Cursors.Arrow
        End Try
    End Sub

    Private Sub BtnCon03_Click(sender As Object, e As EventArgs) Handles BtnCon03.Click
        Dim ConPlan As New Ch0306a
        Dim pTop As String = "M"
        Dim pCta As String = TxtCuenta.Text
        ' Opens the chart lookup for movement accounts starting from the current code; a cancelled
        ' lookup leaves the form unchanged.
        ConPlan.ConCH0306a(pCta, pTop, Nothing)
        If ConPlan.RetornoCh0306a Is Nothing Then Exit Sub
        TxtCuenta.Text = ConPlan.RetornoCh0306a.C03CtaL
        LblCtaNam.Text = ConPlan.RetornoCh0306a.C03Nom
        ' Only the account is checked here; the grid refreshes on the next search.
        ValCta()
    End Sub

    Private Sub BtnCon05_Click(sender As Object, e As EventArgs) Handles BtnCon05.Click
        Dim ConCDC As New CH0506b
        Dim pCDC As String = ConDTMem.wCon03a.C03Cdc
        ' Lookup is limited to the cost centre code the current account requires; chosen levels
        ' take effect on the next search.
        ConCDC.ConCh0506b(pCDC, Nothing, Nothing)
        If ConCDC.RetornoCh0506b Is Nothing Then Exit Sub
        TxtC13NV1.Text = ConCDC.RetornoCh0506b.C05Nv1
        TxtC13NV2.Text = ConCDC.RetornoCh0506b.C05Nv2
        TxtC13NV3.Text = ConCDC.RetornoCh0506b.C05Nv3
        TxtC13NV4.Text = ConCDC.RetornoCh0506b.C05Nv4
        LblC13CDC.Text = ConCDC.RetornoCh0506b.C05Nom
    End Sub

    Private Sub BtnCon06_Click(sender As Object, e As EventArgs) Handles BtnCon06.Click
        Dim ConAux As New CH0606b
        Dim pCta As Integer = ConDTMem.wCon03a.C03Aux
        ' Lookup is limited to the account's auxiliary type; the chosen number is read by ValAux
        ' on the next search.
        ConAux.ConCh0606b(pCta)
        If ConAux.RetornoCh0606b Is Nothing Then Exit Sub
        TxtC13AUX.Text = ConAux.RetornoCh0606b.C06Aux
        LblC13AUX.Text = ConAux.RetornoCh0606b.C06Nom
    End Sub


    Private Sub DgCon13_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgCon13.CellClick
        If Me.DgCon13.RowCount <= 0 Then Exit Sub
        If Me.DgCon13.CurrentRow.Index < 0 OrElse e.RowIndex < 0 Then Exit Sub
        ' The "BtnVer" column opens the movement detail for the clicked row, passing its
        ' identifiers through the current filter object.
        If Me.DgCon13.Columns(Me.DgCon13.CurrentCell.ColumnIndex).DataPropertyName = "BtnVer" Then
            Me.Cursor = Cursors.WaitCursor
            Dim ww12 As New clCon12
            Dim VerCon12 As New Ch1305a
            ww13a.C13IdeCpb = Me.DgCon13.CurrentRow.Cells("C13IdeCpb").Value
            ww13a.w13IdeMov = Me.DgCon13.CurrentRow.Cells("C13IdeMov").Value
            VerCon12.ConCh1305a(ww12, ww13a)
            Me.Cursor = Cursors.Default
        End If
        ' The "BtnCpb" column opens the full voucher by its identifier.
        If Me.DgCon13.Columns(Me.DgCon13.CurrentCell.ColumnIndex).DataPropertyName = "BtnCpb" Then
            Me.Cursor = Cursors.WaitCursor
            Dim VerCpb = New CH1205a
            Dim pIdeCpb As Integer = Me.DgCon13.CurrentRow.Cells("C13IdeCpb").Value
            VerCpb.ContCH1205a(pIdeCpb)
            Me.Cursor = Cursors.Default
        End If
    End Sub


    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub


End Class
