Option Explicit On

''' <summary>
''' Main menu form: on load it signs the operator in, loads the session tables and checks company,
''' agency and division before showing the buttons that open each program.
''' </summary>
Public Class MenuFactura

    '-----------------------------------------------------------------------
    '   Menu Principal: Facturacion, Inventario y Cuentas por Cobrar
    '-----------------------------------------------------------------------
    Public StrSistema As String = "FAC"
    Public StrVersion As String = "26.1215.f"
    Public StrExpira As String = ""  '- usar yyyy-mm-dd

    ''' <summary>
    ''' MuestraParametros adds the form name to the front once; the result is the caption of the
    ''' load error box.
    ''' </summary>
    Private PrgTitulo As String = ": Facturacion, Inventario y CxC "
    Private TxtError As String = ""
    ''' <summary>
    ''' Button handlers clear HayError after showing a message, so one failed button does not block
    ''' the next.
    ''' </summary>
    Private HayError As Boolean

    ''' <summary>
    ''' Last company read with success; the company's agency, division and product type tables are
    ''' reloaded only when the typed number differs from it.
    ''' </summary>
    Private SavCiaAnt As Integer = 0
    Private SavAgeAnt As Integer = 0

    Private Sub MenuFactura_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The steps run in order and stop at the first error: sign-in and session tables, then the
        ' header texts, then ValidaTodo.
        HayError = False
        If Not HayError Then Entrada_Comun()
        If Not HayError Then MuestraParametros()
        If HayError Then
            ' A sign-in failure sets only HayError here, so the form closes without a message of
            ' its own.
            If TxtError.Length > 1 Then
                MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            Me.Close()
        Else
            ' Validation errors do not close the form; the panel stays hidden until a later
            ' ValidaTodo passes.
            ValidaTodo()
            ' ValidaTodo's outcome is already kept in the panel's visibility, so the flag is
            ' cleared for the button checks that follow.
            HayError = False
        End If
    End Sub
    '------------------------------------------------------------------
    Private Sub Entrada_Comun()
        'Seguridad: Clave, Licencia y Version; crea la Conexion
        SaguFact.SegSagu = New MenuSegu.LanmedexSys(StrSistema, StrVersion, StrExpira, " ", " ", Me.Name)
        ' SegSagu must exist before FacDTMem, whose constructor takes it together with the Conex
        ' that Entrada_Principal receives.
        SaguFact.SegSagu.Entrada_Principal(SaguFact.Conex)
        If SaguFact.SegSagu.HayError Then
            HayError = True
            Exit Sub
        End If
        'Tablas basicas de la sesion
        SaguFact.FacDTMem = New SaguDt(SaguFact.Conex, SaguFact.SegSagu)
        SaguFact.FacDTMem.Carga_Basica()
        ' Errors from Carga_Basica bring their own text, trimmed, into TxtError.
        If SaguFact.FacDTMem.HayError Then
            TxtError = SaguFact.FacDTMem.TxtError.Trim
            HayError = True
        End If
    End Sub

    Private Sub MuestraParametros()
        LblCiaNam.Text = ""
        LblAgeNam.Text = ""
        LblDivNam.Text = ""
        ' The menu stays hidden until ValidaTodo passes.
        PanelMenu.Visible = False
        PrgTitulo = Me.Name + PrgTitulo
        Text = Me.Name + ",  Operador: " + SegSagu.Wp03a.P03aNombre.Trim + ",  Nivel: " & SegSagu.Wp03a.P03aNIV
        ' Information header: system, version, licence expiry, today's date, engine, server path
        ' and database.
        LblSistema.Text = "Sistema: " + Conex.parSistema + ", V: " + StrVersion + ", Expira: " + SegSagu.StrValeHasta +
            ", Hoy: " + FacDTMem.ww00a.I00Hoy + vbCrLf + "Servidor: (" + Conex.parCualMotor + ") " + Conex.parRutaMotor +
            ", BD: " + Conex.parBaseDatos
    End Sub

    Private Sub ValidaTodo()
        Cursor = Cursors.WaitCursor
        HayError = False
        ' Company, agency and division are checked in that order; the later two search the company
        ' tables that ValidaCia loads.
        If Not HayError Then ValidaCia()
        If Not HayError Then ValidaAge()
        If Not HayError Then ValidaDiv()
        ' The buttons can be reached only when all three checks pass.
        PanelMenu.Visible = Not HayError
        MostrarError()
        Cursor = Cursors.Default
    End Sub

    Private Sub MostrarError()
        TxtMsg.Text = TxtError
        If HayError Then
            ' A maroon background marks an error; otherwise the title's colour is used, so an
            ' informational message keeps the normal look.
            TxtMsg.BackColor = Color.Maroon
        Else
            TxtMsg.BackColor = LblTitulo.BackColor
        End If
        ' Cleared after display so that the next validation starts without old text.
        TxtError = ""
    End Sub
    '-----------------------------------------------------------------------
    '   Validacion de CIA, AGE y DIV (todo lee FacDTMem.ww01a, ww02a, wwD01)
    '-----------------------------------------------------------------------
    Private Sub ValidaCia()
        Dim wCia As Integer = 0
        ' With a single company loaded, its number is filled in and the box locked; otherwise the
        ' typed number is used, and an empty box gives 0.
        If FacDTMem.ww01a.Dt01.Rows.Count = 1 Then
            wCia = FacDTMem.ww01a.Dt01.Rows(0)("I01Cia")
            TxtCIANro.Text = wCia
            TxtCIANro.Enabled = False
        ElseIf TxtCIANro.Text <> "" Then
            wCia = Numero(TxtCIANro)
        End If
        If wCia = 0 Then
            TxtError = "La Compañía NO puede ser CEROS"
            HayError = True
            TxtCIANro.Focus()
            Exit Sub
        End If
        ' Example: with SavCiaAnt 1, typing 2 reads company 2 and reloads its tables, while
        ' pressing Enter again on 2 skips the reload.
        If wCia <> SavCiaAnt Then
            LblCiaNam.Text = ""
            FacDTMem.ww01a.I01Cia = wCia
            ' Existe is cleared before LeeReg so that a True left by the previous company cannot
            ' pass a failed read.
            FacDTMem.ww01a.Existe = False
            FacDTMem.ww01a.LeeReg()
            If Not FacDTMem.ww01a.Existe Then
                TxtError = "No Existe la Compañía Numero: " & wCia
                HayError = True
                ' Zeroing SavCiaAnt forces a full read and reload on the next attempt.
                SavCiaAnt = 0
                TxtCIANro.Focus()
                Exit Sub
            End If
            SavCiaAnt = wCia
            SavAgeAnt = 0
            'Agencias, Divisiones y Tipos de Producto de la Compañía
            FacDTMem.ww02a = Nothing
            FacDTMem.CargarInv02()
            FacDTMem.CargarDiv()
            FacDTMem.CargarInv10Tip()
        End If
        LblCiaNam.Text = FacDTMem.ww01a.I01Nom.Trim
    End Sub

    Private Sub ValidaAge()
        ' A company with a single agency fills it in, but unlike the company box this one stays
        ' editable.
        If FacDTMem.ww02a.DtCB.Rows.Count = 1 Then
            TxtAGENro.Text = FacDTMem.ww02a.DtCB.Rows(0)("I02Age")
        End If
        ' Empty text becomes "0", so the zero test rejects it and clears the box again.
        If TxtAGENro.Text = "" Then TxtAGENro.Text = "0"
        Dim wAge As Integer = Numero(TxtAGENro)
        If wAge = 0 Then
            TxtAGENro.Text = ""
            TxtError = "La Agencia NO puede ser CEROS"
            HayError = True
            TxtAGENro.Focus()
            Exit Sub
        End If
        LblAgeNam.Text = ""
        ' The agency is searched in the loaded list for the current company, and the not-found
        ' message comes from ww02a.
        FacDTMem.ww02a.Ubicar_En_Dt(FacDTMem.ww01a.I01Cia, wAge)
        If Not FacDTMem.ww02a.Existe Then
            TxtError = FacDTMem.ww02a.TxtError
            HayError = True
            TxtAGENro.Focus()
            Exit Sub
        End If
        SavAgeAnt = wAge
        LblAgeNam.Text = FacDTMem.ww02a.I02Nam.Trim
    End Sub

    Private Sub ValidaDiv()
        ' Dt02 may be Nothing, and then the single-division shortcut is skipped.
        If FacDTMem.wwD01.Dt02 IsNot Nothing AndAlso FacDTMem.wwD01.Dt02.Rows.Count = 1 Then
            TxtDIVNro.Text = FacDTMem.wwD01.Dt02.Rows(0)("D01Nro")
        End If
        If TxtDIVNro.Text = "" Then TxtDIVNro.Text = "0"
        Dim wDiv As Integer = Numero(TxtDIVNro)
        LblDivNam.Text = ""
        If wDiv = 0 Then
            TxtDIVNro.Text = ""
            TxtError = "La División NO puede ser CEROS"
            HayError = True
            TxtDIVNro.Focus()
            Exit Sub
        End If
        ' On success the text returned by UbicarEnDt stays in TxtError and MostrarError shows it
        ' without the error colour; a failure replaces it.
        TxtError = FacDTMem.wwD01.UbicarEnDt(FacDTMem.ww01a.I01Cia, wDiv)
        If Not FacDTMem.wwD01.Existe Then
            TxtError = "La División " & wDiv & " No Existe en la Compañía"
            HayError = True
            TxtDIVNro.Focus()
            Exit Sub
        End If
        LblDivNam.Text = FacDTMem.wwD01.D01Nam.Trim
    End Sub
    '-----------------------------------------------------------------------
    Private Function Numero(pTxt As TextBox) As Integer
        ' Any non-numeric text, including an empty box, counts as 0.
        If IsNumeric(pTxt.Text) Then Return CInt(pTxt.Text)
        Return 0
    End Function

    ''' <summary>Documento de venta de la Cia/Agencia de trabajo con el numero del campo Documento.</summary>
    Private Function Documento43() As clInv43
        Dim ww43 As New clInv43
        ww43.I43Cia = FacDTMem.ww01a.I01Cia
        ww43.I43Age = FacDTMem.ww02a.I02Age
        ww43.I43Clt = Numero(TxtCltNro)
        ww43.I43Doc = Numero(TxtDocNro)
        ' A zero document number skips the read, and the Existe test then runs on the unread
        ' object.
        If ww43.I43Doc > 0 Then ww43.LeeReg()
        If Not ww43.Existe Then
            TxtError = "No Existe el Documento: " & ww43.I43Doc & " en la Agencia " & ww43.I43Age
            HayError = True
            ' Shows the message, then clears HayError so that the menu state is left as it was;
            ' callers stop when they get Nothing.
            MostrarError()
            HayError = False
            Return Nothing
        End If
        Return ww43
    End Function

    Private Sub MenuOcultar()
        ' Each program button hides the menu, runs the program's entry method, disposes the
        ' program and calls MenuRegreso, so the menu comes back only after the program returns.
        Me.Visible = False
    End Sub

    Private Sub MenuRegreso()
        Me.Visible = True
        Me.CenterToScreen()
        Me.Cursor = Cursors.Default
    End Sub
    '-----------------------------------------------------------------------
    '   Botones de Menus
    '-----------------------------------------------------------------------
    Private Sub BtnClientes_Click(sender As Object, e As EventArgs) Handles BtnClientes.Click
        MenuOcultar()
        ' Submenus follow the same pattern, and the entry method returns when the submenu closes.
        Dim Mnu As New MBtnClientes
        Mnu.MenuBtnClientes()
        Mnu.Dispose()
        MenuRegreso()
    End Sub

    Private Sub BtnConsulta_Click(sender As Object, e As EventArgs) Handles BtnConsulta.Click
        MenuOcultar()
        Dim Mnu As New MBtnConsulta
        Mnu.MenuBtnConsulta()
        Mnu.Dispose()
        MenuRegreso()
    End Sub

    Private Sub BtnConsultaClt_Click(sender As Object, e As EventArgs) Handles BtnConsultaClt.Click
        MenuOcultar()
        Dim Mnu As New MBtnConsultaClt
        Mnu.MenuBtnConsultaClt()
        Mnu.Dispose()
        MenuRegreso()
    End Sub

    Private Sub BtnEspeciales_Click(sender As Object, e As EventArgs) Handles BtnEspeciales.Click
        MenuOcultar()
        Dim Mnu As New MBtnEspeciales
        Mnu.MenuBtnEsp()
        Mnu.Dispose()
        MenuRegreso()
    End Sub

    Private Sub BtnParametros_Click(sender As Object, e As EventArgs) Handles BtnParametros.Click
        MenuOcultar()
        Dim Mnu As New MBtnParametros
        Mnu.MenuBtnPar()
        Mnu.Dispose()
        MenuRegreso()
    End Sub

    Private Sub BtnProductos_Click(sender As Object, e As EventArgs) Handles BtnProductos.Click
        MenuOcultar()
        Dim Mnu As New MBtnProductos
        Mnu.MenuBtnProductos()
        Mnu.Dispose()
        MenuRegreso()
    End Sub
    '-----------------------------------------------------------------------
    '   Programas
    '-----------------------------------------------------------------------
    Private Sub BtnIn4301a_Click(sender As Object, e As EventArgs) Handles BtnIn4301a.Click
        ' A new document is seeded with the working company, agency and division, with the client
        ' taken from its box.
        Dim ww43 As New clInv43
        ww43.I43Cia = FacDTMem.ww01a.I01Cia
        ww43.I43Age = FacDTMem.ww02a.I02Age
        ww43.I43Div = FacDTMem.wwD01.D01Nro
        ww43.I43Clt = Numero(TxtCltNro)
        ' At least one of the client or the document number is needed.
        If ww43.I43Clt = 0 And Numero(TxtDocNro) = 0 Then
            TxtError = "Indique el Cliente a Facturar (o el Documento)"
            HayError = True
            MostrarError()
            HayError = False
            TxtCltNro.Focus()
            Exit Sub
        End If
        ' With a document number the stored document is loaded instead, and the seeded object is
        ' dropped.
        If Numero(TxtDocNro) > 0 Then
            ww43 = Documento43()
            If ww43 Is Nothing Then Exit Sub
        Else
            'Documento Nuevo: Transaccion de Facturacion y Tasa del Dia
            If FacDTMem.ww05a Is Nothing Then FacDTMem.CargarInv05()
            FacDTMem.ww05a.UbicarEnDt(FacDTMem.ww05a.Dt05f, Numero(TxtTrnNro))
            If Not FacDTMem.ww05a.Existe Then
                TxtError = FacDTMem.ww05a.TxtError
                HayError = True
                MostrarError()
                HayError = False
                TxtTrnNro.Focus()
                Exit Sub
            End If
            ' The transaction's settings are copied onto the new header before the invoice program
            ' opens.
            ww43.I43Trn = FacDTMem.ww05a.I05TRN : ww43.I43Que = FacDTMem.ww05a.I05PQD
            ww43.I43TrxT = FacDTMem.ww05a.I05TRX : ww43.I43IsgT = FacDTMem.ww05a.I05ISG
            ww43.I43IexT = FacDTMem.ww05a.I05IEX : ww43.I43IxxT = FacDTMem.ww05a.I05IXX
            ww43.I05IEX = FacDTMem.ww05a.I05IEX : ww43.I05IXX = FacDTMem.ww05a.I05IXX
            ww43.I43CapT = FacDTMem.ww05a.I05CAP : ww43.I43ChkT = FacDTMem.ww05a.I05CHK
            ww43.I43OriT = FacDTMem.ww05a.I05ORI
            ' Today's US$ rate is stored in I43Taz.
            FacDTMem.Dame_Usd_Hoy(ww43.I43Taz)
        End If
        ' For a stored document its own I43Trn is located with UbicarEnDtTodas, which searches all
        ' transactions rather than Dt05f.
        If ww43.Existe Then
            If FacDTMem.ww05a Is Nothing Then FacDTMem.CargarInv05()
            FacDTMem.ww05a.UbicarEnDtTodas(ww43.I43Trn)
        End If
        MenuOcultar()
        Dim Prg As New In4301a
        Prg.Fact_In4301a(ww43)
        Prg.Dispose()
        MenuRegreso()
    End Sub

    Private Sub BtnIN4321G_Click(sender As Object, e As EventArgs) Handles BtnIN4321G.Click
        Dim ww43 As clInv43 = Documento43()
        If ww43 Is Nothing Then Exit Sub
        MenuOcultar()
        Dim Prg As New IN4321G
        Prg.Prg_In4321g(ww43)
        Prg.Dispose()
        MenuRegreso()
    End Sub

    Private Sub BtnRptIn4309b_Click(sender As Object, e As EventArgs) Handles BtnRptIn4309b.Click
        Dim ww43 As clInv43 = Documento43()
        If ww43 Is Nothing Then Exit Sub
        MenuOcultar()
        Dim Prg As New RptIn4309b
        Prg.Imprimir(ww43)
        Prg.Dispose()
        MenuRegreso()
    End Sub

    Private Sub BtnIn4306a_Click(sender As Object, e As EventArgs) Handles BtnIn4306a.Click
        MenuOcultar()
        Dim Prg As New In4306a
        ' Passes the working agency with the client and document numbers, each 0 when its box is
        ' empty.
        Prg.FactIn4306a(FacDTMem.ww02a.I02Age, Numero(TxtCltNro), Numero(TxtDocNro))
        Prg.Dispose()
        MenuRegreso()
    End Sub

    Private Sub BtnIN4305b_Click(sender As Object, e As EventArgs) Handles BtnIN4305b.Click
        Dim ww43 As clInv43 = Documento43()
        If ww43 Is Nothing Then Exit Sub
        MenuOcultar()
        Dim Prg As New IN4305b
        Prg.PrgIN4305b_Ide(ww43.I43IDER)
        Prg.Dispose()
        MenuRegreso()
    End Sub

    Private Sub BtnIN4706a_Click(sender As Object, e As EventArgs) Handles BtnIN4706a.Click
        MenuOcultar()
        Dim Prg As New IN4706a
        Prg.FactIn4706a(Numero(TxtCltNro), Numero(TxtDocNro))
        Prg.Dispose()
        MenuRegreso()
    End Sub

    Private Sub BtnIN2206b_Click(sender As Object, e As EventArgs) Handles BtnIN2206b.Click
        MenuOcultar()
        Dim Prg As New IN2206b
        Prg.FactIN2206bxx(0, "", 0, Numero(TxtCltNro))
        Prg.Dispose()
        MenuRegreso()
    End Sub

    Private Sub BtnIN3207a_Click(sender As Object, e As EventArgs) Handles BtnIN3207a.Click
        MenuOcultar()
        Dim Prg As New IN3207a
        Prg.PrgIn3207a(Numero(TxtCltNro), FacDTMem.ww02a.I02Age, 0, FacDTMem.wwD01.D01Nro, Numero(TxtDocNro))
        Prg.Dispose()
        MenuRegreso()
    End Sub

    Private Sub BtnIn4206a_Click(sender As Object, e As EventArgs) Handles BtnIn4206a.Click
        MenuOcultar()
        Dim Prg As New In4206a
        ' With a document number the program opens on that document; otherwise it opens on the
        ' working agency.
        If Numero(TxtDocNro) > 0 Then
            Prg.PrgIn4206a_Doc(Numero(TxtDocNro), Numero(TxtCltNro))
        Else
            Prg.Prg_In4206a(FacDTMem.ww02a.I02Age, 0, 0, 0, "")
        End If
        Prg.Dispose()
        MenuRegreso()
    End Sub

    Private Sub BtnIn3407a_Click(sender As Object, e As EventArgs) Handles BtnIn3407a.Click
        MenuOcultar()
        Dim Prg As New In3407a
        Prg.PrgIn3407axx()
        Prg.Dispose()
        MenuRegreso()
    End Sub

    Private Sub BtnCC0401a_Click(sender As Object, e As EventArgs) Handles BtnCC0401a.Click
        Dim ww01 As New clClt01
        ww01.C01Cod = Numero(TxtCltNro)
        ' A client number of 0 skips the read, and the program opens only for an existing client.
        If ww01.C01Cod > 0 Then ww01.LeeReg()
        If Not ww01.Existe Then
            TxtError = "No Existe el Cliente: " & ww01.C01Cod
            HayError = True
            MostrarError()
            HayError = False
            Exit Sub
        End If
        MenuOcultar()
        Dim Prg As New CC0401a
        Prg.Prg_CC0401a(ww01)
        Prg.Dispose()
        MenuRegreso()
    End Sub

    Private Sub BtnOc2206a_Click(sender As Object, e As EventArgs) Handles BtnOc2206a.Click
        MenuOcultar()
        Dim Prg As New Oc2206a
        Prg.ConsultaOrc22(0, "", 0, "", 0, "")
        Prg.Dispose()
        MenuRegreso()
    End Sub

    Private Sub BtnPd0106a_Click(sender As Object, e As EventArgs) Handles BtnPd0106a.Click
        MenuOcultar()
        Dim Prg As New Pd0106a
        Prg.FactPd0406a()
        Prg.Dispose()
        MenuRegreso()
    End Sub

    Private Sub BtnPd0406a_Click(sender As Object, e As EventArgs) Handles BtnPd0406a.Click
        MenuOcultar()
        Dim Prg As New Pd0406a
        Prg.FactPd0406a()
        Prg.Dispose()
        MenuRegreso()
    End Sub
    '-----------------------------------------------------------------------
    Private Sub TxtNumero_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCIANro.KeyPress, TxtAGENro.KeyPress,
            TxtDIVNro.KeyPress, TxtCltNro.KeyPress, TxtDocNro.KeyPress, TxtTrnNro.KeyPress
        Dim Tecla = e.KeyChar
        ' Digits and Backspace are typed normally.
        If (Tecla >= "0"c AndAlso Tecla <= "9"c) = True Or Tecla = ChrW(Keys.Back) Then
            e.Handled = False
        ElseIf Tecla = ChrW(Keys.Enter) Then
            e.Handled = True
            ValidaTodo()
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub BntEnter_Click(sender As Object, e As EventArgs) Handles BntEnter.Click
        ValidaTodo()
    End Sub

    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    ''' <summary>Cualquier cierre del menu saca al operador de la lista de conectados.</summary>
    Private Sub MenuFactura_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' The null test covers a close that happens before Entrada_Comun has created SegSagu.
        If SaguFact.SegSagu IsNot Nothing Then SaguFact.SegSagu.Eliminar_Usuario()
    End Sub

End Class
