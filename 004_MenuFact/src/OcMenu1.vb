''' <summary>
''' Lets the operator pick a division, a seller and a transaction before working on product
''' purchases. Each list lives in a shared object under SaguFact.FacDTMem and is wired to its combo
''' box as an auto-complete source. OcMenu_1 prepares the division list and then shows the form
''' modally, while the seller and transaction lists are prepared on demand and only once. A choice
''' arrives by typing a name and leaving the box, by a picker dialog, or by ValidaTodo checking the
''' typed codes, and each path resolves it through the shared object's UbicarEnDt and Existe before
''' filling both boxes. Errors pass through TxtError and HayError to MostrarError, and several
''' buttons hide this form while another screen's routine runs.
''' </summary>
Public Class OcMenu1
    Dim wwc04 As clClt04 = Nothing
    Dim wwI43 As clInv43 = Nothing
    Dim wwI44 As clInv44 = Nothing

    Dim PrgTitulo As String = Me.Name & " - Compra de Productos para la Venta"
    Dim TxtError As String = ""

    Dim AreaRetorno As String
    Dim MatrizRetorno() As String

    ''' <summary>
    ''' Shared error flag: ValidaTodo checks it between steps to stop the chain, and MostrarError
    ''' reads it to choose the message colour.
    ''' </summary>
    Dim HayError As Boolean
    Dim In49 As Boolean

    ''' <summary>
    ''' Once a flag is True, the matching Prepara routine returns at once, so each list is built and
    ''' its boxes reset only once per form instance.
    ''' </summary>
    Public AutoCompleteDiv As Boolean = False
    Public AutoCompleteVen As Boolean = False
    Public AutoCompleteClt As Boolean = False
    Public AutoCompleteTrn As Boolean = False

    ''' <summary>
    ''' Entry point: it configures the form and then blocks in ShowDialog until the form is closed.
    ''' </summary>
    Public Sub OcMenu_1()

        Me.Text = Me.Name & " Operador: " & SaguFact.SegSagu.Wp03a.P03aNIV & ", Nivel: " & SaguFact.SegSagu.Wp03a.P03aNIV
        Me.LblCiaNam.Text = SaguFact.FacDTMem.ww01a.I01Nom.Trim
        Me.LblAgeNam.Text = SaguFact.FacDTMem.ww02a.I02Nam.Trim

        ' HayError is True here so MostrarError paints this prompt maroon while the division list
        ' is prepared.
        TxtError = "Presione ENTER para proceder a armar la Lista de: DIVISIONES, VENDEDORES Y Clientes ACTIVOS en MEMORIA"
        HayError = True
        MostrarError()

        RadioPvpBs.Checked = True

        ' All four combos start disabled; each Prepara routine enables only its own box, and
        ' nothing here enables the client box.
        CBDivNam.Enabled = False
        CBVenNam.Enabled = False
        CbTrnNam.Enabled = False
        CBCltNam.Enabled = False

        PreparaDiv()
        Panel2.Enabled = True

        ' Any message PreparaDiv displayed is replaced by an empty one on the title colour.
        TxtError = "" : HayError = False
        MostrarError()
        HayError = False

        Me.ShowDialog()

    End Sub

    ''' <summary>
    ''' Loads the divisions when wwD01 is Nothing and builds the company's auto-complete list if it
    ''' is missing; the boxes are cleared only on that first build. The flag is set only when Dt02
    ''' has rows, so a company with no divisions leaves it False and each later call tries again.
    ''' </summary>
    Private Sub PreparaDiv()

        If AutoCompleteDiv Then Exit Sub

        CBDivNam.Enabled = True

        If SaguFact.FacDTMem.wwD01 Is Nothing Then SaguFact.FacDTMem.CargarDiv()
        If SaguFact.FacDTMem.wwD01.ACDiv01 Is Nothing Then
            SaguFact.FacDTMem.wwD01.CreaACDiv01(SaguFact.FacDTMem.ww01a.I01Cia)
            CBDivNam.Text = "" : TxtDivNro.Text = ""
        End If

        If SaguFact.FacDTMem.wwD01.Dt02.Rows.Count < 1 Then
            TxtError = "Esta Compañía NO tiene División asignada"
            HayError = True
            MostrarError()
        Else
            CBDivNam.AutoCompleteMode = AutoCompleteMode.Suggest
            CBDivNam.AutoCompleteCustomSource = SaguFact.FacDTMem.wwD01.ACDiv01
            CBDivNam.Text = SaguFact.FacDTMem.wwD01.D01Nam.Trim
            TxtDivNro.Text = SaguFact.FacDTMem.wwD01.D01Nro
            AutoCompleteDiv = True
        End If

    End Sub

    ''' <summary>
    ''' Same pattern for the agency's sellers (I02Age). After a fresh build Existe is reset, so no
    ''' seller is prefilled until one is located; the flag is set only when DtMem has rows.
    ''' </summary>
    Private Sub PreparaVen()

        If AutoCompleteVen Then Exit Sub

        CBVenNam.Enabled = True

        If SaguFact.FacDTMem.wwV01 Is Nothing Then SaguFact.FacDTMem.Cargar_Ven01_Age(SaguFact.FacDTMem.ww02a.I02Age)

        If SaguFact.FacDTMem.wwV01.ACVen01 Is Nothing Then
            SaguFact.FacDTMem.wwV01.CreaACVen01(SaguFact.FacDTMem.ww01a.I01Cia, SaguFact.FacDTMem.ww02a.I02Age)
            CBVenNam.Text = ""
            TxtVenNro.Text = ""
            SaguFact.FacDTMem.wwV01.Existe = False
        End If

        If SaguFact.FacDTMem.wwV01.DtMem.Rows.Count < 1 Then
            Me.TxtError = "Esta Agencia NO tiene Vendedores asignados."
            HayError = True
            MostrarError()
        Else
            CBVenNam.AutoCompleteMode = AutoCompleteMode.Suggest
            CBVenNam.AutoCompleteCustomSource = SaguFact.FacDTMem.wwV01.ACVen01
            If SaguFact.FacDTMem.wwV01.Existe Then
                CBVenNam.Text = SaguFact.FacDTMem.wwV01.V01NOM.Trim
                TxtVenNro.Text = SaguFact.FacDTMem.wwV01.V01COD
            End If
            AutoCompleteVen = True
        End If

    End Sub

    ''' <summary>
    ''' Unlike the other two, this rebuilds ACInv05 from Dt05f whenever the flag is False and sets
    ''' the flag without checking for rows.
    ''' </summary>
    Private Sub PreparaTrn()

        If AutoCompleteTrn Then Exit Sub

        CbTrnNam.Enabled = True

        If SaguFact.FacDTMem.ww05a Is Nothing Then SaguFact.FacDTMem.CargarInv05(0)
        SaguFact.FacDTMem.ww05a.CreaACInv05(SaguFact.FacDTMem.ww05a.Dt05f)
        ' The boxes are cleared and then immediately refilled from the current I05NOM and I05TRN.
        CbTrnNam.Text = "" : TxtTrnNro.Text = ""

        CbTrnNam.AutoCompleteMode = AutoCompleteMode.Suggest
        CbTrnNam.AutoCompleteCustomSource = SaguFact.FacDTMem.ww05a.ACInv05
        CbTrnNam.Text = SaguFact.FacDTMem.ww05a.I05NOM.Trim
        TxtTrnNro.Text = SaguFact.FacDTMem.ww05a.I05TRN
        AutoCompleteTrn = True

        MostrarError()

    End Sub

    ''' <summary>
    ''' HayError is reset first so a flag left by an earlier handler does not block the chain. Each
    ''' step runs only while HayError is False; for example, an empty seller box makes ValidaVen set
    ''' it, which skips the transaction step, the panel enable and ValidaPrv.
    ''' </summary>
    Private Sub ValidaTodo()

        Me.Cursor = Cursors.WaitCursor
        HayError = False
        If Not HayError Then ValidaDiv()
        If Not HayError Then ValidaVen()
        If Not HayError Then ValidaTrn()
        If Not HayError Then Panel2.Enabled = True
        If Not HayError Then ValidaPrv()

        Me.Cursor = Cursors.Default

        MostrarError()

    End Sub

    ''' <summary>
    ''' An empty message uses the title colour; a non-empty message is maroon only when HayError is
    ''' True. TxtError is cleared after display so each message is shown once, but HayError is left
    ''' as it is.
    ''' </summary>
    Private Sub MostrarError()

        TxtMsg.Text = TxtError.Trim

        If TxtError.Length < 1 Then
            TxtMsg.BackColor = LblTitulo.BackColor
        Else
            If HayError Then
                TxtMsg.BackColor = Color.Maroon
            Else
                TxtMsg.BackColor = LblTitulo.BackColor
            End If
        End If

        TxtError = ""

    End Sub

    ''' <summary>
    ''' Never sets HayError; it only rewrites both boxes from the shared division, discarding
    ''' anything typed.
    ''' </summary>
    Private Sub ValidaDiv()

        PreparaDiv()

        CBDivNam.Text = SaguFact.FacDTMem.wwD01.D01Nam.Trim
        TxtDivNro.Text = SaguFact.FacDTMem.wwD01.D01Nro

    End Sub

    ''' <summary>
    ''' Text that is not numeric becomes 0, so "" and "abc" take the zero branch. Digit strings
    ''' beyond the Integer range make CInt throw an OverflowException.
    ''' </summary>
    Private Sub ValidaVen()

        PreparaVen()

        Dim ven As Integer = 0

        If IsNumeric(TxtVenNro.Text) Then
            ven = CInt(TxtVenNro.Text)
        End If

        ' A zero code is an error with an empty message, so MostrarError shows a blank box on the
        ' title colour; this branch also runs ValidaTrn itself.
        If ven = 0 Then
            HayError = True
            TxtError = ""
            CBVenNam.Text = ""
            TxtVenNro.Text = ""
            ValidaTrn()
        Else
            SaguFact.FacDTMem.wwV01.UbicarEnDt(ven)
            If Not SaguFact.FacDTMem.wwV01.Existe Then
                TxtError = "NO existe un Vendedor con el codigo señalado. "

                HayError = True
            Else
                ' A seller found in another agency has Existe forced to False, so later reads
                ' treat no seller as selected.
                If SaguFact.FacDTMem.wwV01.V01AGE <> SaguFact.FacDTMem.ww02a.I02Age Then
                    SaguFact.FacDTMem.wwV01.Existe = False
                    TxtError = "Vendedor NO pertenece a la Agencia en Proceso."
                    HayError = True
                Else
                End If
            End If
        End If

    End Sub

    Private Sub ValidaTrn()

        PreparaTrn()

        Dim Trn1020 As Integer = 0

        If IsNumeric(TxtTrnNro.Text) Then
            Trn1020 = CInt(TxtTrnNro.Text)
        End If

        ' A zero code is flagged, but the lookup below still runs with 0.
        If Trn1020 = 0 Then
            HayError = True
            TxtError = ""
            CbTrnNam.Text = ""
            TxtTrnNro.Text = ""
        End If

        ' If the lookup reports Existe False, the not-found message replaces the empty one set
        ' above.
        SaguFact.FacDTMem.ww05a.UbicarEnDt(SaguFact.FacDTMem.ww05a.Dt05f, Trn1020)
        If Not SaguFact.FacDTMem.ww05a.Existe Then
            CbTrnNam.Text = ""
            TxtError = "La Transaccion Seleccionada NO existe o No pertenece a este Modulo."
            HayError = True
        Else
            CbTrnNam.Text = SaguFact.FacDTMem.ww05a.I05NOM
            TxtTrnNro.Text = SaguFact.FacDTMem.ww05a.I05TRN

        End If

    End Sub

    Private Sub ValidaPrv()


    End Sub

    ''' <summary>
    ''' A checked RadioPvpBs maps to "N"; any other state maps to "E".
    ''' </summary>
    Private Sub ValidaPvP()

        If RadioPvpBs.Checked Then
            wwI43.I43Mda = "N"
        Else
            wwI43.I43Mda = "E"
        End If

    End Sub

    ''' <summary>
    ''' Typing in the client name clears the client code so a code from an earlier choice is not
    ''' kept beside a new name.
    ''' </summary>
    Private Sub TxtC01Nam_KeyPress(sender As Object, e As KeyPressEventArgs)
        If TxtCltCod.Text.Length > 0 Then TxtCltCod.Text = ""

    End Sub

    ''' <summary>
    ''' This handler serves both the buyer and the transaction code boxes and lets only digits and
    ''' Backspace through.
    ''' </summary>
    Private Sub TxtVenNro_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtVenNro.KeyPress, TxtTrnNro.KeyPress
        Dim Tecla As Char = e.KeyChar

        ' Enter and other control keys fail this test too, so they are swallowed.
        If (Tecla >= "0"c AndAlso Tecla <= "9"c) Or Tecla = ChrW(Keys.Back) Then
            e.Handled = False

        Else
            e.Handled = True
        End If
    End Sub


    Private Sub TxtCltCod_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TxtCltCod.KeyPress
        Dim Tecla As Char = e.KeyChar

        If (Tecla >= "0"c AndAlso Tecla <= "9"c) Or Tecla = ChrW(Keys.Back) Then
            e.Handled = False

        Else
            e.Handled = True
        End If

        ' Runs whatever the filter decided, so even a rejected key clears the client name.
        If Me.CBCltNam.Text.Length > 0 Then
            CBCltNam.Text = ""

        End If

    End Sub


    ''' <summary>
    ''' PreparaTrn makes sure ww05a exists before the picker's result is written into it. A Nothing
    ''' result means no choice, and the boxes and message stay as they were.
    ''' </summary>
    Private Sub BtnTrn_Click(sender As Object, e As EventArgs) Handles BtnTrn.Click

        PreparaTrn()

        Me.HayError = False

        Dim oP As New IN0506b
        oP.PrgIN0506b("1", "0")

        If oP.RetornoIN0506b Is Nothing Then Exit Sub

        SaguFact.FacDTMem.ww05a.I05TRN = oP.RetornoIN0506b.I05Trn

        SaguFact.FacDTMem.ww05a.UbicarEnDt(SaguFact.FacDTMem.ww05a.Dt05f, SaguFact.FacDTMem.ww05a.I05TRN)

        If Not SaguFact.FacDTMem.ww05a.Existe Then
            TxtTrnNro.Text = "" : CbTrnNam.Text = ""

            TxtError = SaguFact.FacDTMem.ww05a.TxtError
            HayError = True
        Else
            TxtTrnNro.Text = SaguFact.FacDTMem.ww05a.I05TRN
            CbTrnNam.Text = SaguFact.FacDTMem.ww05a.I05NOM.Trim
        End If

        MostrarError()
    End Sub

    ''' <summary>
    ''' Leaving the division box with more than three characters splits the auto-complete entry. If
    ''' DivNro is still 0, the text is kept as typed and no message appears.
    ''' </summary>
    Private Sub CBDivNam_Leave(sender As Object, e As EventArgs) Handles CBDivNam.Leave

        HayError = False

        If Not AutoCompleteDiv Then
            PreparaDiv()
            ' HayError was just reset and PreparaDiv sets it only when the company has no
            ' divisions, so this exits only in that case.
            If HayError Then Exit Sub

        End If

        Dim DivNam As String = CBDivNam.Text.Trim
        Dim DivCod As String = ""
        Dim DivNro As Integer = 0

        If DivNam.Length > 3 Then

            SaguFact.FacDTMem.wwD01.SeparaAcDiv01(DivNam, DivCod, DivNro)

            If DivNro > 0 Then
                SaguFact.FacDTMem.wwD01.D02Cia = SaguFact.FacDTMem.ww01a.I01Cia
                SaguFact.FacDTMem.wwD01.D01Nro = DivNro
                SaguFact.FacDTMem.wwD01.UbicarEnDt(SaguFact.FacDTMem.wwD01.D02Cia, SaguFact.FacDTMem.wwD01.D01Nro)
                If Not SaguFact.FacDTMem.wwD01.Existe Then
                    TxtDivNro.Text = "" : CBDivNam.Text = ""

                    TxtError = SaguFact.FacDTMem.wwD01.TxtError
                    HayError = True
                    MostrarError()
                Else
                    TxtDivNro.Text = SaguFact.FacDTMem.wwD01.D01Nro
                    CBDivNam.Text = SaguFact.FacDTMem.wwD01.D01Nam
                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' Unlike the division handler, this has no early exit after PreparaVen; a name such as "AB" is
    ''' too short and is ignored.
    ''' </summary>
    Private Sub CBVenNam_Leave(sender As Object, e As EventArgs) Handles CBVenNam.Leave

        HayError = False

        If Not AutoCompleteVen Then PreparaVen()

        Dim VenNam As String = CBVenNam.Text.Trim
        Dim venCod As String = ""
        Dim VenNro As Integer = 0

        If VenNam.Length > 3 Then

            SaguFact.FacDTMem.wwV01.SeparaAcVen01(VenNam, venCod, VenNro)

            If VenNro > 0 Then
                SaguFact.FacDTMem.wwV01.UbicarEnDt(VenNro)
                If Not SaguFact.FacDTMem.wwV01.Existe Then
                    TxtVenNro.Text = "" : CBVenNam.Text = ""

                    TxtError = SaguFact.FacDTMem.wwV01.TxtError
                    HayError = True
                    MostrarError()
                Else
                    TxtVenNro.Text = SaguFact.FacDTMem.wwV01.V01COD
                    CBVenNam.Text = SaguFact.FacDTMem.wwV01.V01NOM
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same flow for the transaction box: the number from the split is stored in I05TRN and then
    ''' looked up in Dt05f.
    ''' </summary>
    Private Sub CBTrnNam_Leave(sender As Object, e As EventArgs) Handles CbTrnNam.Leave

        HayError = False

        If Not AutoCompleteTrn Then
            PreparaTrn()
            If HayError Then Exit Sub

        End If


        Dim TrnNam As String = CbTrnNam.Text.Trim
        Dim TrnCod As String = ""
        Dim TrnNro As Integer = 0

        If TrnNam.Length > 3 Then

            SaguFact.FacDTMem.ww05a.SeparaAcInv05(TrnNam, TrnCod, TrnNro)

            If TrnNro > 0 Then

                SaguFact.FacDTMem.ww05a.I05TRN = TrnNro
                SaguFact.FacDTMem.ww05a.UbicarEnDt(SaguFact.FacDTMem.ww05a.Dt05f, SaguFact.FacDTMem.ww05a.I05TRN)
                If Not SaguFact.FacDTMem.ww05a.Existe Then
                    TxtTrnNro.Text = "" : CbTrnNam.Text = ""

                    TxtError = SaguFact.FacDTMem.ww05a.TxtError
                    HayError = True
                    MostrarError()
                Else
                    TxtTrnNro.Text = SaguFact.FacDTMem.ww05a.I05TRN
                    CbTrnNam.Text = SaguFact.FacDTMem.ww05a.I05NOM
                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' This form is hidden while the other screen's routine runs and is shown again after it
    ''' returns.
    ''' </summary>
    Private Sub BtnMaxMin_Click(sender As Object, e As EventArgs) Handles BtnMaxMin.Click
        Me.Visible = False
        Dim oP As New Oc2101
        oP.MantOrc21()
        Me.Visible = True

    End Sub

    Private Sub BtnCotizacion_Click(sender As Object, e As EventArgs) Handles BtnCotizacion.Click

    End Sub

    Private Sub BtnProducto_Click(sender As Object, e As EventArgs) Handles BtnProducto.Click
        Me.Visible = False
        Dim oP As New IN2001
        oP.FactIn2001()
        Me.Visible = True

    End Sub

    Private Sub BtnVerCompra_Click(sender As Object, e As EventArgs) Handles BtnVerCompra.Click

    End Sub

    Private Sub BtnModCompra_Click(sender As Object, e As EventArgs) Handles BtnModCompra.Click

    End Sub

    Private Sub BtnNewCompra_Click(sender As Object, e As EventArgs) Handles BtnNewCompra.Click

    End Sub

    ''' <summary>
    ''' Focus moves to the refresh button only when every validation passed; otherwise it stays
    ''' where it was.
    ''' </summary>
    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        ValidaTodo()
        If Not HayError Then BtnRefresh.Focus()

    End Sub

    ''' <summary>
    ''' Passes the current division number with fixed remaining arguments, and clears any message
    ''' once the call returns.
    ''' </summary>
    Private Sub MenuIn2206a_Click(sender As Object, e As EventArgs) Handles MenuIn2206a.Click
        Me.Visible = False
        Dim oP As New IN2206a
        oP.FactIN2206a(SaguFact.FacDTMem.wwD01.D01Nro, " ", 0, "")

        HayError = False : TxtError = ""
        MostrarError()
        Me.Visible = True

    End Sub

    ''' <summary>
    ''' Both the company and the division number come from the picker, and the pair is located in
    ''' the shared division data.
    ''' </summary>
    Private Sub BtnDiv_Click(sender As Object, e As EventArgs) Handles BtnDiv.Click

        PreparaDiv()

        HayError = False

        Dim oP As New DI0206a
        oP.ConsultaDIV02()

        If oP.RetornoDI0206a Is Nothing Then Exit Sub

        SaguFact.FacDTMem.wwD01.D02Cia = oP.RetornoDI0206a.D02CIA
        SaguFact.FacDTMem.wwD01.D01Nro = oP.RetornoDI0206a.D01NRO
        SaguFact.FacDTMem.wwD01.UbicarEnDt(SaguFact.FacDTMem.wwD01.D02Cia, SaguFact.FacDTMem.wwD01.D01Nro)
        If Not SaguFact.FacDTMem.wwD01.Existe Then
            TxtDivNro.Text = "" : CBDivNam.Text = ""
            TxtError = SaguFact.FacDTMem.wwD01.TxtError
            HayError = True
        Else
            TxtDivNro.Text = SaguFact.FacDTMem.wwD01.D01Nro
            CBDivNam.Text = SaguFact.FacDTMem.wwD01.D01Nam
        End If

        MostrarError()

    End Sub

    ''' <summary>
    ''' The wait cursor covers the picker call and is restored before the early exit on a Nothing
    ''' result.
    ''' </summary>
    Private Sub BtnVen_Click(sender As Object, e As EventArgs) Handles BtnVen.Click

        PreparaVen()

        HayError = False

        Me.Cursor = Cursors.WaitCursor

        Dim venNro As String = "0"

        Dim oP As New VE0106a
        oP.FactVE0106a(venNro)

        Me.Cursor = Cursors.Default

        If oP.RetornoVE0106a Is Nothing Then Exit Sub

        SaguFact.FacDTMem.wwV01.V01CIA = oP.RetornoVE0106a.V01Cia
        SaguFact.FacDTMem.wwV01.V01COD = oP.RetornoVE0106a.V01Cod
        ' The lookup uses only the seller code; V01CIA is stored but not passed.
        SaguFact.FacDTMem.wwV01.UbicarEnDt(SaguFact.FacDTMem.wwV01.V01COD)

        If Not SaguFact.FacDTMem.wwV01.Existe Then
            TxtVenNro.Text = "" : CBVenNam.Text = ""

            TxtError = SaguFact.FacDTMem.wwV01.TxtError
            HayError = True

        Else
            TxtVenNro.Text = SaguFact.FacDTMem.wwV01.V01COD
            CBVenNam.Text = SaguFact.FacDTMem.wwV01.V01NOM
        End If

        MostrarError()

    End Sub

    ''' <summary>
    ''' Closing the form ends the ShowDialog call in OcMenu_1.
    ''' </summary>
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
