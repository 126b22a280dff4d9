' Runs the operator's main menu. On load, Entrada_Comun creates the shared session and data
' objects in LanmedexComun. MuestraParametros then shows the system line, logo and operator photo,
' and hides menu groups by security level. ValidaTodo checks company and branch and sets up the
' working date and week. Each step runs only while the shared HayError flag is False, and TxtError
' carries the message that MostrarError shows and then clears. Most menu items hide the form, run
' a subprogram, then bring the form back. YaCargueParam keeps the date pickers' change handlers
' quiet while code sets their values.
Option Explicit On

Imports System.IO
Public Class MenuClinic

    '-----------------------------------------------------------------------
    '   Principal Operator's Menu
    '-----------------------------------------------------------------------
    '   16 Apr 2023.  Start
    '   08 Jly 2023.  V.20.0801-12.m
    '   07 Aug 2023.  V.23.0817.m vamos por MASTER y Migrar a R
    '-----------------------------------------------------------------------
    Public StrSistema As String = "CLI"
    ''' <summary>
    ''' Passed to the LanmedexSys constructor, checked by wg00.ValidaVersion in Entrada_Comun, and
    ''' shown in TxtSistema.
    ''' </summary>
    Public StrVersion As String = "23.0817.m"
    ''' <summary>
    ''' Only handed to LanmedexSys; the expiry date shown in TxtSistema is read back from
    ''' SegLanmedex.StrValeHasta, not from this field.
    ''' </summary>
    Public StrExpira As String = "2031-04-16"

    ''' <summary>
    ''' Created in MenuClin_Load only after setup has succeeded.
    ''' </summary>
    Dim wg19 As ClGes19App = Nothing

    ''' <summary>
    ''' Used as the message box caption. MuestraParametros puts Me.Name in front of it, so an error
    ''' raised before that step shows the bare title.
    ''' </summary>
    Private PrgTitulo As String = ": Clinical Appointments and Services "
    ''' <summary>
    ''' Message for the operator. MenuClin_Load shows it in a box only if it is longer than one
    ''' character; otherwise MostrarError puts it in TxtMsg and then empties it.
    ''' </summary>
    Private TxtError As String = ""
    Private AreaRetorno As String
    Private MatrizRetorno() As String
    ''' <summary>
    ''' Shared failure flag. Each step checks it before the next one runs; MenuClin_Load, ValidaTodo
    ''' and MuestraParametros reset it at set points.
    ''' </summary>
    Private HayError As Boolean
    ''' <summary>
    ''' Gate for the three date picker ValueChanged handlers. It is False until load succeeds, and
    ''' ArmarDesdeHasta sets it to False while it fills the week pickers.
    ''' </summary>
    Private YaCargueParam As Boolean = False
    ''' <summary>
    ''' Set by CargarFoto_jpg and CargarFoto_png. True after a failed load, which makes CargarFoto
    ''' try the PNG file next.
    ''' </summary>
    Private Sin_Foto As Boolean = True

    ''' <summary>
    ''' Compared with the typed company number in ValidaCia; any nonzero number that differs from it
    ''' runs CambioDeCia.
    ''' </summary>
    Private SavCiaAnt As Integer = 0
    ''' <summary>
    ''' Compared with the typed branch number in ValidaAge; any nonzero number that differs from it
    ''' runs CambioDeAge.
    ''' </summary>
    Private SavAgeAnt As Integer = 0
    Private SavFechaServidor As String = ""
    Private QueVer As String = "1"
    ''' <summary>
    ''' Scratch date for the date handlers. Each of them overwrites it before use.
    ''' </summary>
    Private WrkDate As Date = Today.Date
    '-----------------------------------------------------------------------
    '-----------------------------------------------------------------------
    Private Sub MenuClin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Inicio iconos y variables
        HayError = False
        'Menu a mostrar
        If Not HayError Then Entrada_Comun()
        ' Runs only after Entrada_Comun succeeds, since it reads SegLanmedex and Conex, which are
        ' set up there.
        If Not HayError Then MuestraParametros()
        ' On failure the form closes without reaching ValidaTodo. The first failure path in
        ' Entrada_Comun sets no TxtError, so in that case the form closes with no message box.
        If HayError Then
            If TxtError.Length > 1 Then
                MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            Me.Close()
        Else
            ' Set before ValidaTodo, so when ValidaFechaDeHoy assigns DtpFechaHoy.Value, the
            ' change handler can also run HayCambioDeFecha, besides the direct call.
            YaCargueParam = True
            wg19 = New ClGes19App
            ValidaTodo()
            ' Any company or branch error has already been shown by MostrarError. The form stays
            ' open so the operator can correct the value and press ENTER.
            HayError = False
        End If
    End Sub
    '------------------------------------------------------------------
    Private Sub Entrada_Comun()
        'Instancio objeto inicial 
        LanmedexComun.SegLanmedex = New MenuSegu.LanmedexSys(StrSistema, StrVersion, StrExpira, " ", " ", " ")
        ' Entrada_Principal gets the shared Conex object, and its outcome is read only through
        ' SegLanmedex.HayError.
        LanmedexComun.SegLanmedex.Entrada_Principal(LanmedexComun.Conex)
        'si llego hasta aqui sin errores es que leyo en XML
        If LanmedexComun.SegLanmedex.HayError Then
            HayError = True
            Exit Sub
        End If

        'Si llego hasta aqui esta conectado con MySql
        LanmedexComun.ClinDTMem = New SaguDt()
        ' The SaguDt constructor reports its own failure through HayError and TxtError, which are
        ' copied here.
        If LanmedexComun.ClinDTMem.HayError Then
            TxtError = LanmedexComun.ClinDTMem.TxtError.Trim
            HayError = True
            Exit Sub
        End If
        ' Carga_Basica runs before any use of wg00, since wg00 is read on the next line.
        LanmedexComun.ClinDTMem.Carga_Basica()
        ' The decision rests on wg00.HayError, not on the returned text. When there is no error,
        ' any text returned stays in TxtError and is later shown in TxtMsg by MostrarError, unless
        ' a company or branch check overwrites it first.
        TxtError = LanmedexComun.ClinDTMem.wg00.ValidaVersion(StrVersion)
        If LanmedexComun.ClinDTMem.wg00.HayError Then
            TxtError = LanmedexComun.ClinDTMem.wg00.TxtError.Trim
            HayError = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' The logo path is the input folder from Conex joined with the logo file name from
    ''' SegLanmedex.Wp01a.
    ''' </summary>
    Private Sub CargarLogo()
        ' Any failure, such as a missing file or an unreadable image, is swallowed, and the logo
        ' box keeps whatever it had.
        Try
            Dim MyImag As Image
            Dim MyMemS As New MemoryStream
            Dim MiFoto As String = IO.Path.Combine(LanmedexComun.Conex.StrDireInp, LanmedexComun.SegLanmedex.Wp01a.P01ALogo)
            ' The file image is copied into a memory stream and then disposed, so the PictureBox
            ' holds an image built from memory rather than keeping the file open, as
            ' Image.FromFile does.
            MyImag = Image.FromFile(MiFoto)
            MyImag.Save(MyMemS, System.Drawing.Imaging.ImageFormat.Jpeg)
            MyImag.Dispose()
            PicLogoCia.Image = Image.FromStream(MyMemS)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub CargarFoto()
        Dim NumSuj As String
        Dim RutaWork As String
        Dim ArchiPic As String

        ' An operator code below 1 means there is no photo to look for, and PicUser is left
        ' unchanged.
        If LanmedexComun.SegLanmedex.Wp03a.P03cCod < 1 Then Exit Sub

        ' The code is padded to five digits. For example, code 42 gives "000042", which is cut to
        ' its last five characters, "00042", and so the name "P_00042". A code longer than five
        ' digits keeps only its last five.
        NumSuj = "0000" & LanmedexComun.SegLanmedex.Wp03a.P03cCod.ToString
        If NumSuj.Length > 5 Then
            NumSuj = NumSuj.Substring(NumSuj.Length - 5, 5)
        End If
        NumSuj = "P_" & NumSuj

        RutaWork = LanmedexComun.Conex.StrDireInp
        ' The photo folder is the input folder with "LanmedexParam" replaced by
        ' "LanmedexPictures". The replace is case-sensitive, and a path without that text is left
        ' as the input folder itself.
        RutaWork = RutaWork.Replace("LanmedexParam", "LanmedexPictures")

        ArchiPic = IO.Path.Combine(RutaWork, NumSuj & ".jpg")
        ' The JPG file is tried first. The PNG file with the same name is read only if that load
        ' failed.
        Call CargarFoto_jpg(ArchiPic)

        If Sin_Foto Then
            ArchiPic = IO.Path.Combine(RutaWork, NumSuj & ".PNG")
            Call CargarFoto_png(ArchiPic)
        End If

    End Sub

    ''' <summary>
    ''' Copies the image through a memory stream, as CargarLogo does. Sin_Foto ends False only when
    ''' PicUser received the image.
    ''' </summary>
    Private Sub CargarFoto_jpg(ByRef MiFoto As String)
        Try
            Dim MyImag As Image 'Imagen a cargar
            Dim MyMems As New MemoryStream 'objeto stream de memoria
            MyImag = Image.FromFile(MiFoto)
            MyImag.Save(MyMems, System.Drawing.Imaging.ImageFormat.Jpeg)
            MyImag.Dispose()
            PicUser.Image = Image.FromStream(MyMems)
            Sin_Foto = False
        Catch ex As Exception
            Sin_Foto = True
        End Try
    End Sub

    ''' <summary>
    ''' Same as CargarFoto_jpg, except that the image is written to memory as PNG.
    ''' </summary>
    Private Sub CargarFoto_png(ByRef MiFoto As String)
        Try
            Dim MyImag As Image 'Imagen a cargar
            Dim MyMems As New MemoryStream 'objeto stream de memoria
            MyImag = Image.FromFile(MiFoto)
            MyImag.Save(MyMems, System.Drawing.Imaging.ImageFormat.Png)
            MyImag.Dispose()
            PicUser.Image = Image.FromStream(MyMems)
            Sin_Foto = False
        Catch ex As Exception
            Sin_Foto = True
        End Try
    End Sub

    Private Sub MuestraParametros()

        ' Starts with empty company and branch fields and the menu panel hidden. ValidaTodo fills
        ' them and shows the panel only when both checks pass.
        LblCiaNam.Text = ""
        LblAgeNam.Text = ""
        TxtCIANro.Text = ""
        TxtAGENro.Text = ""
        PanelMenu.Visible = False

        ' HayError is False here, since MenuClin_Load calls this method only after Entrada_Comun
        ' succeeds, so both loads always run.
        If Not HayError Then CargarLogo()
        If Not HayError Then CargarFoto()

        ' The status line joins version, system, expiry, engine, server path and database from
        ' Conex and SegLanmedex.
        TxtSistema.Text = "Version:" + StrVersion + ", " + "System:" +
                          LanmedexComun.Conex.parSistema + ", " + "Expiration Date:" + LanmedexComun.SegLanmedex.StrValeHasta
        TxtSistema.Text += ",   " + "Server: (" + LanmedexComun.Conex.parCualMotor + ") " +
                                      LanmedexComun.Conex.parRutaMotor + "    " +
                                      "DB: " + LanmedexComun.Conex.parBaseDatos

        ' Adds the form name once per call; MenuClin_Load calls this method once.
        PrgTitulo = Me.Name + PrgTitulo
        'Muestra Operador
        HayError = False
        Text = Me.Name + ",  Operator: " + LanmedexComun.SegLanmedex.Wp03a.P03aNombre.Trim +
                ",  Security Level: " & LanmedexComun.SegLanmedex.Wp03a.P03aNIV & "      ( Powered by: Vendor.example )"

        ' Security level 4 or higher hides six menu groups. Below 4, only MenuAppVerGe1906b2 is
        ' hidden. Its twin MenuAppVerGe1906b1 calls the same AppGe1906b, so at level 3, for
        ' example, Ge1906b can still be opened through b1.
        If LanmedexComun.SegLanmedex.Wp03a.P03aNIV >= 4 Then
            MenuCxC.Visible = False
            MenuInv.Visible = False
            MenuPar.Visible = False
            MenuCusWrk.Visible = False
            MenuAppWrk.Visible = False
            MenuAppPay.Visible = False
        Else
            MenuAppVerGe1906b2.Visible = False
        End If
    End Sub

    Private Sub ValidaTodo()
        ' Runs both at load and on each ENTER click. The server time label is refreshed each time.
        Cursor = Cursors.WaitCursor
        HoraServidor()
        ' Cleared so an error from an earlier ENTER does not stop the checks from running again.
        HayError = False
        If Not HayError Then ValidaCia()
        If Not HayError Then ValidaAge()
        ' The menu panel shows only while both company and branch pass: hidden at the start, as
        ' MuestraParametros leaves it, and again after a wrong one, until ENTER finds a right one.
        PanelMenu.Visible = Not HayError
        ' Called on every pass, but ValidaFechaDeHoy does its work only the first time, while the
        ' date picker is still hidden.
        If Not HayError Then ValidaFechaDeHoy()
        ' Always called, so a success clears the red message bar and a failure shows the new text.
        MostrarError()
        Cursor = Cursors.Default
        Refresh()
    End Sub


    ''' <summary>
    ''' Maroon marks an error; otherwise the bar takes the title's back colour. TxtError is emptied
    ''' so the next pass starts without old text.
    ''' </summary>
    Private Sub MostrarError()
        TxtMsg.Text = TxtError
        If HayError Then
            TxtMsg.BackColor = Color.Maroon
        Else
            TxtMsg.BackColor = LblTitulo.BackColor
        End If
        TxtError = ""
    End Sub
    Private Sub HoraServidor()
        LblTime.Text = LanmedexComun.ClinDTMem.GivmeTheTime()
        LblTime.Text = "Time: " & LblTime.Text
    End Sub
    '-----------------------------------------------------------------------
    '   Validacion de CIA
    '-----------------------------------------------------------------------
    Private Sub ValidaCia()
        ' With exactly one company row, that company is used directly. The field is filled and
        ' locked, and no number check or lookup runs.
        If LanmedexComun.ClinDTMem.wg01.Dt.Rows.Count = 1 Then
            TxtCIANro.Text = LanmedexComun.ClinDTMem.wg01.G01CIA
            LblCiaNam.Text = LanmedexComun.ClinDTMem.wg01.G01NAM.Trim
            TxtCIANro.Enabled = False
            TxtAGENro.Focus()
            Return
        End If

        ' KeyPress lets only digits and Backspace be typed, but pasted text is not filtered, so
        ' non-numeric text is treated as 0 and then rejected below.
        If Not IsNumeric(TxtCIANro.Text) Then
            LanmedexComun.ClinDTMem.wg01.G01CIA = 0
        Else
            LanmedexComun.ClinDTMem.wg01.G01CIA = CInt(TxtCIANro.Text)
        End If

        '-----
        If LanmedexComun.ClinDTMem.wg01.G01CIA = 0 Then
            TxtError = " The Corp. Can not be Zeros "
            HayError = True
            TxtCIANro.Focus()
            Exit Sub
        End If

        ' The lookup runs only when the number differs from SavCiaAnt. CambioDeCia returns an
        ' empty string on success, or the message to show.
        If LanmedexComun.ClinDTMem.wg01.G01CIA <> SavCiaAnt Then
            TxtError = LanmedexComun.ClinDTMem.wg01.CambioDeCia(TxtCIANro.Text)
            If TxtError <> "" Then
                HayError = True
                TxtCIANro.Focus()
                Exit Sub
            Else
                ' On success the company name comes from wg01 after CambioDeCia has run.
                LblCiaNam.Text = LanmedexComun.ClinDTMem.wg01.G01NAM.Trim
            End If
        End If
    End Sub

    '-----------------------------------------------------------------------
    '   Validacion de AGE
    '-----------------------------------------------------------------------
    Private Sub ValidaAge()
        ' Follows the same pattern as ValidaCia: with exactly one branch row, the field is filled
        ' and locked and no check runs.
        Dim RecAGE As Boolean = (LanmedexComun.ClinDTMem.wg02.Dt.Rows.Count = 1)

        If RecAGE Then
            TxtAGENro.Text = LanmedexComun.ClinDTMem.wg02.G02AGE
            LblAgeNam.Text = LanmedexComun.ClinDTMem.wg02.G02NAM.Trim
            TxtAGENro.Enabled = False
            DtpFechaHoy.Focus()
            Return
        End If

        ' Non-numeric text is replaced by "0", so it takes the zero path below, which then empties
        ' the field.
        If Not IsNumeric(TxtAGENro.Text) Then
            TxtAGENro.Text = "0"
        End If
        LanmedexComun.ClinDTMem.wg02.G02AGE = CInt(TxtAGENro.Text)

        If LanmedexComun.ClinDTMem.wg02.G02AGE = 0 Then
            TxtAGENro.Text = ""
            TxtError = "The Branch Can not be zeros"
            HayError = True
        Else
            If LanmedexComun.ClinDTMem.wg02.G02AGE <> SavAgeAnt Then
                ' The name is cleared before the lookup, so a failed lookup leaves it blank
                ' instead of showing the previous branch.
                LblAgeNam.Text = ""
                TxtError = LanmedexComun.ClinDTMem.wg02.CambioDeAge(LanmedexComun.ClinDTMem.wg02.G02AGE)
                If TxtError <> "" Then
                    HayError = True
                Else
                    LblAgeNam.Text = LanmedexComun.ClinDTMem.wg02.G02NAM.Trim
                End If
            End If
        End If
        ' Both failure paths above end here, putting focus back on the branch field.
        If HayError Then TxtAGENro.Focus()
    End Sub

    Private Sub ValidaFechaDeHoy()
        ' The hidden state of DtpFechaHoy serves as a first-time flag. Once shown, later ENTER
        ' clicks leave the chosen date and week as they are.
        If DtpFechaHoy.Visible = False Then
            DtpFechaHoy.Visible = True
            ' The G00Hoy string from wg00 is assigned straight to the picker, relying on VB's
            ' implicit conversion from string to date.
            DtpFechaHoy.Value = LanmedexComun.ClinDTMem.wg00.G00Hoy
            DtpWeekIni.Visible = True
            DtpWeekFin.Visible = True
            LblTime.Visible = True
            ' Only security level 1 or lower may change the working date; higher levels see it
            ' read-only.
            If LanmedexComun.SegLanmedex.Wp03a.P03aNIV > 1 Then
                DtpFechaHoy.Enabled = False
            End If
            Call HayCambioDeFecha()
        End If
    End Sub

    Private Sub HayCambioDeFecha()
        WrkDate = DtpFechaHoy.Value.Date
        ' Stored as zero-padded year-month-day text. In this form a plain string comparison gives
        ' date order, which the week range handlers depend on.
        LanmedexComun.ClinDTMem.wg00.G00Hoy = String.Format("{0:yyyy-MM-dd}", WrkDate)
        ' The same day-name label is filled here through DameDiaSemana, while the week handlers
        ' fill their labels from wSemana.
        LanmedexComun.ClinDTMem.DameDiaSemana(LanmedexComun.ClinDTMem.wg00.G00Hoy, LblDiaT.Text)

        BuscarSemana()
    End Sub

    Private Sub BuscarSemana()
        ' A fresh ClGes91Sem is created for each lookup, keyed by today's working date in G91sIni.
        LanmedexComun.ClinDTMem.wg91 = New ClGes91Sem()
        LanmedexComun.ClinDTMem.wg91.G91sIni = LanmedexComun.ClinDTMem.wg00.G00Hoy
        LanmedexComun.ClinDTMem.wg91.LeeReg()
        ' If no week is found, the previous week number, range and button text stay as they were.
        If LanmedexComun.ClinDTMem.wg91.Existe Then
            LanmedexComun.ClinDTMem.wSemNro = LanmedexComun.ClinDTMem.wg91.G91sNro
            LanmedexComun.ClinDTMem.wSemDes = LanmedexComun.ClinDTMem.wg91.G91sIni
            LanmedexComun.ClinDTMem.wSemHas = LanmedexComun.ClinDTMem.wg91.G91sFin
            BtnWeek.Text = "Week Nr.: " + LanmedexComun.ClinDTMem.wSemNro.ToString
            Call ArmarDesdeHasta()
        End If
    End Sub

    Private Sub ArmarDesdeHasta()
        ' Lowered so that setting the two pickers below does not run their handlers, which would
        ' rewrite wSemDes and wSemHas and could push the other end of the range. It is set back to
        ' True at the end.
        YaCargueParam = False
        'Desde
        DtpWeekIni.Value = LanmedexComun.ClinDTMem.wSemDes
        LanmedexComun.ClinDTMem.DameDiaSemana(LanmedexComun.ClinDTMem.wSemDes, LblDiaD.Text)
        DtpWeekFin.Value = LanmedexComun.ClinDTMem.wSemHas
        LanmedexComun.ClinDTMem.DameDiaSemana(LanmedexComun.ClinDTMem.wSemHas, LblDiaH.Text)
        YaCargueParam = True
    End Sub
    '-----------------------------------------------------------------------
    '-----------------------------------------------------------------------
    Private Sub VerDirectorio(pQue As Integer, pNam As String, pApe As String)
        ' Hides the menu while Ge1106a runs with the given mode and names, then shows it again.
        Me.Visible = False
        Dim MiPrg As Ge1106a = New Ge1106a
        MiPrg.PrgGe1106a(pQue, pNam, pApe)
        Me.Visible = True
    End Sub
    '-----------------------------------------------------------------------
    Private Sub MenuRegreso()
        ' Shows the form again, centres it and restores the cursor after a subprogram returns.
        Me.Visible = True
        Me.CenterToScreen()
        Me.Cursor = Cursors.Default
    End Sub
    '-----------------------------------------------------------------------
    '-----------------------------------------------------------------------
    Private Sub Asociar_Contabilidad()
        ' The first call connects MenuCont.SaguComun to this program's Conex and SegSagu. It also
        ' creates the accounting data object once and shares it through LanmedexComun.ConDtMem,
        ' which is then given its basic load.
        If LanmedexComun.ConDtMem Is Nothing Then
            MenuCont.SaguComun.Conex = LanmedexComun.Conex
            MenuCont.SaguComun.SegSagu = LanmedexComun.SegSagu
            MenuCont.SaguComun.ConDTMem = New MenuCont.LanmedexDt
            LanmedexComun.ConDtMem = MenuCont.SaguComun.ConDTMem
            LanmedexComun.ConDtMem.Carga_Basica()
        End If
        ' Created only on first use, but located on every call, so after a company change the
        ' accounting data follows the current company.
        Dim wCia As String = LanmedexComun.ClinDTMem.wg01.G01CIA.ToString
        LanmedexComun.ConDtMem.wCon01c.UbicarCia(wCia, LanmedexComun.ConDtMem)
    End Sub
    '-----------------------------------------------------------------------
    '   SubProgramas
    '-----------------------------------------------------------------------
    Private Sub AppGe1906b()
        ' Hides the form while Ge1906b runs. Both menu items b1 and b2 come here.
        Me.Visible = False
        Dim MiPrg As Ge1906b = New Ge1906b
        MiPrg.PrgCG1906b()
        Me.Visible = True
    End Sub
    '-----------------------------------------------------------------------
    '-----------------------------------------------------------------------
    Private Sub TxtNumero_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCIANro.KeyPress, TxtAGENro.KeyPress
        Dim Tecla = e.KeyChar
        ' Accepts only the digits 0 to 9 and Backspace. Any other typed key is swallowed, for
        ' example "-" or ".".
        If (Tecla >= "0"c AndAlso Tecla <= "9"c) = True Or Tecla = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub DtpFechaHoy_ValueChanged(sender As Object, e As EventArgs) Handles DtpFechaHoy.ValueChanged
        ' Ignored until load succeeds, and while ArmarDesdeHasta fills the week pickers.
        If YaCargueParam Then Call HayCambioDeFecha()
    End Sub

    Private Sub DtpWeekIni_ValueChanged(sender As Object, e As EventArgs) Handles DtpWeekIni.ValueChanged
        If YaCargueParam Then
            ' The new start date is stored in the same year-month-day text form as the end date,
            ' so they can be compared as strings.
            WrkDate = DtpWeekIni.Value.Date
            LanmedexComun.ClinDTMem.wSemDes = String.Format("{0:yyyy-MM-dd}", WrkDate)
            LblDiaD.Text = LanmedexComun.ClinDTMem.wSemana(WrkDate.DayOfWeek)
            ' If the start moves past the end, the end is pulled up to match. Setting DtpWeekFin
            ' then runs its own handler, which finds the end no longer before the start and stops
            ' there.
            If LanmedexComun.ClinDTMem.wSemDes > LanmedexComun.ClinDTMem.wSemHas Then
                LanmedexComun.ClinDTMem.wSemHas = LanmedexComun.ClinDTMem.wSemDes
                DtpWeekFin.Value = LanmedexComun.ClinDTMem.wSemHas
            End If
        End If
    End Sub

    Private Sub DtpWeekFin_ValueChanged(sender As Object, e As EventArgs) Handles DtpWeekFin.ValueChanged
        If YaCargueParam Then
            ' Mirrors the start handler. The end date is stored as text and its day-name label is
            ' updated.
            WrkDate = DtpWeekFin.Value.Date
            LanmedexComun.ClinDTMem.wSemHas = String.Format("{0:yyyy-MM-dd}", WrkDate)
            LblDiaH.Text = LanmedexComun.ClinDTMem.wSemana(WrkDate.DayOfWeek)
            ' If the end moves before the start, the start is pulled down to match. The resulting
            ' DtpWeekIni change finds the start no longer after the end and stops.
            If LanmedexComun.ClinDTMem.wSemHas < LanmedexComun.ClinDTMem.wSemDes Then
                LanmedexComun.ClinDTMem.wSemDes = LanmedexComun.ClinDTMem.wSemHas
                DtpWeekIni.Value = LanmedexComun.ClinDTMem.wSemDes
            End If
        End If
    End Sub

    Private Sub BtnWeek_Click(sender As Object, e As EventArgs) Handles BtnWeek.Click
        ' The week picker Ge9106a is opened with this value. A Nothing result means no week was
        ' chosen, and the current range stays.
        Dim xSip As Integer = -13
        Dim DirSubPrg = New Ge9106a
        DirSubPrg.PrgGe9106_Menos(xSip)
        If DirSubPrg.RetornoGe9106a Is Nothing Then Exit Sub

        ' Copies the chosen week's number and range into ClinDTMem, then updates the pickers
        ' through ArmarDesdeHasta so their handlers stay quiet.
        LanmedexComun.ClinDTMem.wSemNro = DirSubPrg.RetornoGe9106a.G91sNro
        LanmedexComun.ClinDTMem.wSemDes = DirSubPrg.RetornoGe9106a.G91sIni
        LanmedexComun.ClinDTMem.wSemHas = DirSubPrg.RetornoGe9106a.G91sFin
        BtnWeek.Text = "Week Nr.: " + LanmedexComun.ClinDTMem.wSemNro.ToString
        Call ArmarDesdeHasta()
    End Sub

    Private Sub BntEnter_Click(sender As Object, e As EventArgs) Handles BntEnter.Click
        ' Reruns the full company, branch and date validation with the values now typed.
        ValidaTodo()
    End Sub

    '-----------------------------------------------------------------------
    '   Customers
    '-----------------------------------------------------------------------
    Private Sub MenuCusVerCus_Click(sender As Object, e As EventArgs) Handles MenuCusVerCus.Click
        Me.Visible = False
        ' VerDirectorio hides and shows the form itself; MenuRegreso then also centres the form
        ' and restores the cursor.
        VerDirectorio(82, "", "")
        MenuRegreso()
    End Sub

    Private Sub MenuCusVerAtt_Click(sender As Object, e As EventArgs) Handles MenuCusVerAtt.Click
        Me.Visible = False
        ' Same as above, with directory mode 83.
        VerDirectorio(83, "", "")
        MenuRegreso()
    End Sub

    Private Sub MenuCusVerEmp_Click(sender As Object, e As EventArgs) Handles MenuCusVerEmp.Click
        Me.Visible = False
        ' Same as above, with directory mode 7.
        VerDirectorio(7, "", "")
        MenuRegreso()
    End Sub

    Private Sub MenuCusGe1001_Click(sender As Object, e As EventArgs) Handles MenuCusGe1001.Click
        Me.Visible = False
        Dim MiPrg As Ge1001 = New Ge1001
        ' Runs Ge1001 while the menu is hidden, then restores it through MenuRegreso.
        MiPrg.PrgCG1001()
        MenuRegreso()
    End Sub
    '-----------------------------------------------------------------------

    Private Sub MenuCusGe1801a_Click(sender As Object, e As EventArgs) Handles MenuCusGe1801a.Click
        Dim MiPrg As Ge1801
        MiPrg = New Ge1801
        ' Runs Ge1801 with the menu still visible and without calling MenuRegreso.
        MiPrg.CliGe1801()
    End Sub

    Private Sub MenuCusGe1826a_Click(sender As Object, e As EventArgs) Handles MenuCusGe1826a.Click
        Me.Visible = False
        Dim MiPrg As Ge1826a
        MiPrg = New Ge1826a
        MiPrg.CliGe1826a()
        MenuRegreso()
    End Sub

    Private Sub MenuCusPaFolder_a_Click(sender As Object, e As EventArgs) Handles MenuCusPaFolder_a.Click
        Me.Visible = False
        Dim MiPrg As MenuSegu.PaFolder
        MiPrg = New MenuSegu.PaFolder
        ' Opens the folder held in Conex.parDirWork1 while the menu is hidden.
        MiPrg.Abrir_Directorio(LanmedexComun.Conex.parDirWork1)
        MenuRegreso()
    End Sub

    '-----------------------------------------------------------------------
    Private Sub MenuAppVerGe1909b_Click(sender As Object, e As EventArgs) Handles MenuAppVerGe1909b.Click
        Me.Visible = False
        Dim MiPrg As Ge1909b = New Ge1909b
        ' Runs Ge1909b while the menu is hidden.
        MiPrg.PrgCG1909b()
        MenuRegreso()
    End Sub
    '-----------------------------------------------------------------------
    '-----------------------------------------------------------------------
    Private Sub MenuAppVerGe1909c_Click(sender As Object, e As EventArgs) Handles MenuAppVerGe1909c.Click
        Me.Visible = False
        ' The item named 1909c opens class Ge1909e through its PrgCG1909c method.
        Dim MiPrg As Ge1909e = New Ge1909e
        MiPrg.PrgCG1909c()
        MenuRegreso()
    End Sub

    Private Sub MenuAppGe1901_Click(sender As Object, e As EventArgs) Handles MenuAppGe1901.Click
        Me.Visible = False
        Dim MiPrg As Ge1901 = New Ge1901
        ' Runs Ge1901 while the menu is hidden.
        MiPrg.PrgGe1901a()
        MenuRegreso()
    End Sub

    Private Sub MenuAppGe1908d_Click(sender As Object, e As EventArgs) Handles MenuAppGe1908d.Click
        Me.Visible = False
        Dim MiPrg As Ge1908d = New Ge1908d
        ' Runs Ge1908d while the menu is hidden.
        MiPrg.PrgGe1908d()
        MenuRegreso()
    End Sub

    Private Sub MenuAppGe1931a_Click(sender As Object, e As EventArgs) Handles MenuAppGe1931a.Click
        Me.Visible = False
        Dim MiPrg As Ge1931a = New Ge1931a
        ' Runs Ge1931a while the menu is hidden.
        MiPrg.PrgCG1931a()
        MenuRegreso()
    End Sub
    '-----------------------------------------------------------------------
    Private Sub MenuAppGe2901a_Click(sender As Object, e As EventArgs) Handles MenuAppGe2901a.Click
        Me.Visible = False
        Dim MiPrg As Ge2901a = New Ge2901a
        ' Runs Ge2901a while the menu is hidden.
        MiPrg.PrgGe2901a1()
        MenuRegreso()
    End Sub
    '-----------------------------------------------------------------------

    Private Sub MenuAppGe2902a_Click(sender As Object, e As EventArgs) Handles MenuAppGe2902a.Click
        Me.Visible = False
        Dim MiPrg As Ge2902a = New Ge2902a
        ' Ge2902a receives the current week range, as last set from the pickers or the week
        ' lookup.
        MiPrg.PrgGe2902a1(0, LanmedexComun.ClinDTMem.wSemDes, LanmedexComun.ClinDTMem.wSemHas)
        MenuRegreso()
    End Sub

    Private Sub MenuAppGe2921a_Click(sender As Object, e As EventArgs) Handles MenuAppGe2921a.Click
        Me.Visible = False
        Dim MiPrg As Ge2921a = New Ge2921a
        MiPrg.PrgGe2921a()
        MenuRegreso()
    End Sub

    Private Sub MenuAppGe3001a_Click(sender As Object, e As EventArgs) Handles MenuAppGe3001a.Click
        ' The menu is not hidden here, but MenuRegreso still centres the form afterwards.
        Dim MiPrg As Ge3001a = New Ge3001a
        MiPrg.PrgGe3001a()

        MenuRegreso()
    End Sub

    '-----------------------------------------------------------------------

    Private Sub MenuAppVerGe1901k2_Click(sender As Object, e As EventArgs) Handles MenuAppVerGe1901k2.Click
        Me.Visible = False
        Dim MiPrg As Ge1901k2 = New Ge1901k2
        ' This handler and the three Ge1906 handlers below restore only Visible, without
        ' MenuRegreso's centring and cursor reset.
        MiPrg.PrgGe1901K2(0)
        Me.Visible = True
    End Sub
    Private Sub MenuAppVerGe1906a_Click(sender As Object, e As EventArgs) Handles MenuAppVerGe1906a.Click
        Me.Visible = False
        Dim MiPrg As Ge1906a = New Ge1906a
        ' Runs Ge1906a while the menu is hidden, then makes it visible again.
        MiPrg.PrgCG1906a()
        Me.Visible = True
    End Sub

    Private Sub MenuAppVerGe1906b1_Click(sender As Object, e As EventArgs) Handles MenuAppVerGe1906b1.Click
        AppGe1906b()
    End Sub

    Private Sub MenuAppVerGe1906b2_Click(sender As Object, e As EventArgs) Handles MenuAppVerGe1906b2.Click
        AppGe1906b()
    End Sub

    Private Sub MenuAppVerGe1906c_Click(sender As Object, e As EventArgs) Handles MenuAppVerGe1906c.Click
        Me.Visible = False
        Dim MiPrg As Ge1906c = New Ge1906c
        ' Runs Ge1906c while the menu is hidden, then makes it visible again.
        MiPrg.PrgCG1906c()
        Me.Visible = True
    End Sub
    '-----------------------------------------------------------------------
    '-----------------------------------------------------------------------
    Private Sub MenuAppVerGe1906d_Click(sender As Object, e As EventArgs) Handles MenuAppVerGe1906d.Click
        Me.Visible = False
        Dim MiPrg As Ge1906d = New Ge1906d
        ' Runs Ge1906d while the menu is hidden, then makes it visible again.
        MiPrg.PrgCG1906d()
        Me.Visible = True
    End Sub
    '-----------------------------------------------------------------------
    '-----------------------------------------------------------------------
    Private Sub MenuInvIn3301a_Click(sender As Object, e As EventArgs) Handles MenuInvIn3301a.Click
        Me.Visible = False
        Dim MiPrg As In3301a = New In3301a
        ' Runs In3301a while the menu is hidden.
        MiPrg.PrgIn3301a()
        MenuRegreso()
    End Sub
    '-----------------------------------------------------------------------
    '-----------------------------------------------------------------------
    Private Sub MenuCxC_Cc1101a_Click(sender As Object, e As EventArgs) Handles MenuCxC_Cc1101a.Click
        Me.Visible = False
        Dim MiPrg As Cc1101a = New Cc1101a
        ' Each accounts-receivable item follows the same pattern: hide the form, run its program,
        ' then restore the form with MenuRegreso.
        MiPrg.PrgCc1101a()
        MenuRegreso()
    End Sub
    '-----------------------------------------------------------------------
    Private Sub MenuCxC_Cc1106a_Click(sender As Object, e As EventArgs) Handles MenuCxC_Cc1106a.Click
        Me.Visible = False
        Dim MiPrg As Cc1106a = New Cc1106a
        MiPrg.PrgCc1106a()
        MenuRegreso()
    End Sub

    Private Sub MenuCxC_Cc1106b_Click(sender As Object, e As EventArgs) Handles MenuCxC_Cc1106b.Click
        Me.Visible = False
        Dim MiPrg As Cc1106b = New Cc1106b
        ' Runs Cc1106b while the menu is hidden.
        MiPrg.PrgCc1106b()
        MenuRegreso()
    End Sub

    Private Sub MenuCxC_Cc1106c_Click(sender As Object, e As EventArgs) Handles MenuCxC_Cc1106c.Click
        Me.Visible = False
        Dim MiPrg As Cc1106c = New Cc1106c
        ' Runs Cc1106c while the menu is hidden.
        MiPrg.PrgCc1106c()
        MenuRegreso()
    End Sub


    Private Sub MenuCxC_Cc1107a_Click(sender As Object, e As EventArgs) Handles MenuCxC_Cc1107a.Click
        Me.Visible = False
        Dim MiPrg As Cc1107a = New Cc1107a
        ' Runs Cc1107a while the menu is hidden.
        MiPrg.PrgCc1107a()
        MenuRegreso()
    End Sub

    Private Sub MenuCxC_Cc1112a_Click(sender As Object, e As EventArgs) Handles MenuCxC_Cc1112a.Click
        Me.Visible = False
        Dim MiPrg As Cc1112a = New Cc1112a
        ' Runs Cc1112a while the menu is hidden.
        MiPrg.PrgCc1112a()
        MenuRegreso()
    End Sub

    Private Sub MenuCxC_Cc1112c_Click(sender As Object, e As EventArgs) Handles MenuCxC_Cc1112c.Click
        Me.Visible = False
        Dim MiPrg As Cc1112c = New Cc1112c
        ' Runs Cc1112c while the menu is hidden.
        MiPrg.PrgCc1112c()
        MenuRegreso()
    End Sub

    Private Sub MenuCxC_Cc1206a_Click(sender As Object, e As EventArgs) Handles MenuCxC_Cc1206a.Click
        Me.Visible = False
        Dim MiPrg As Cc1206a = New Cc1206a
        ' Runs Cc1206a while the menu is hidden.
        MiPrg.PrgCc1206a()
        MenuRegreso()
    End Sub

    Private Sub MenuCxC_Cc1208a_Click(sender As Object, e As EventArgs) Handles MenuCxC_Cc1208a.Click
        Me.Visible = False
        Dim MiPrg As Cc1208a = New Cc1208a
        ' Runs Cc1208a while the menu is hidden.
        MiPrg.PrgCc1208a()
        MenuRegreso()
    End Sub

    Private Sub MenuCxC_Cc1201a_Click(sender As Object, e As EventArgs) Handles MenuCxC_Cc1201a.Click
        Me.Visible = False
        Dim MiPrg As Cc1201a = New Cc1201a
        ' Runs Cc1201a while the menu is hidden.
        MiPrg.PrgCc1201a()
        MenuRegreso()
    End Sub
    '-----------------------------------------------------------------------
    '   Parameters
    '-----------------------------------------------------------------------
    '=======================================================================
    '   Lookup o Consulta
    '=======================================================================

    Private Sub MenuParVerGe1806a_Click(sender As Object, e As EventArgs) Handles MenuParVerGe1806a.Click
        ' Each parameter item from here to MenuParVerIn0506a runs its program with the menu still
        ' visible.
        Dim MiPrg As New Ge1806a
        MiPrg.CliGe1806a(1, 0, 0)
    End Sub


    '-----------------------------------------------------------------------
    Private Sub MenuParVerGe2006a_Click(sender As Object, e As EventArgs) Handles MenuParVerGe2006a.Click
        Dim MiPrg As Ge2006a = New Ge2006a
        MiPrg.PrgGe2006a()
    End Sub

    Private Sub MenuParModGe2001a_Click(sender As Object, e As EventArgs) Handles MenuParModGe2001a.Click
        Dim MiPrg As Ge2001a = New Ge2001a
        MiPrg.PrgGe2001a()
    End Sub

    Private Sub MenuParModGe1991t_Click(sender As Object, e As EventArgs) Handles MenuParModGe1991t.Click
        Dim MiPrg As Ge1991t = New Ge1991t
        MiPrg.Ge1991ta()
    End Sub


    Private Sub MenuParModGe1991l_Click(sender As Object, e As EventArgs) Handles MenuParModGe1991l.Click
        Dim MiPrg As Ge1991l = New Ge1991l
        MiPrg.Ge1991la()
    End Sub

    Private Sub MenuParModGe0301d_Click(sender As Object, e As EventArgs) Handles MenuParModGe0301d.Click
        Dim MiPrg As Ge0301D = New Ge0301D
        MiPrg.Ge0301Dept()
    End Sub

    '-----------------------------------------------------------------------
    Private Sub MenuParIn0501a_Click(sender As Object, e As EventArgs) Handles MenuParIn0501a.Click
        Dim MiPrg As In0501a = New In0501a
        MiPrg.PrgIn0501a()
    End Sub

    Private Sub MenuParVerIn0506a_Click(sender As Object, e As EventArgs) Handles MenuParVerIn0506a.Click
        Dim MiPrg As In0506a = New In0506a
        MiPrg.PrgIN0506a(0)
    End Sub

    '-----------------------------------------------------------------------
    '   Others
    '-----------------------------------------------------------------------

    Private Sub MenuParVerPa0406a_Click(sender As Object, e As EventArgs) Handles MenuParVerPa0406a.Click
        Me.Visible = False
        Dim MiPrg As MenuSegu.Pa0406a = New MenuSegu.Pa0406a
        ' Pa0406a is passed Nothing and runs while the menu is hidden.
        MiPrg.SegPa0406a(Nothing)
        Me.Visible = True
    End Sub

    Private Sub MenuParVerPa0101a_Click(sender As Object, e As EventArgs) Handles MenuParVerPa0101a.Click
        Dim MiPrg As MenuSegu.Pa0101a = New MenuSegu.Pa0101a
        MiPrg.SeguPa0101a()
    End Sub


    Private Sub MenuParCc8201a_Click(sender As Object, e As EventArgs) Handles MenuParCc8201a.Click
        ' Sets up the accounting link and positions it on the current company before Cc8201a runs.
        Call Asociar_Contabilidad()
        Dim MiPrg As Cc8201a = New Cc8201a
        MiPrg.PrgCc8201a()
    End Sub
    '-----------------------------------------------------------------------
    Private Sub MenuClinic_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Runs on every close, including the one from a failed load. BtnExit calls
        ' Eliminar_Usuario and then closes, so on that path it runs twice.
        LanmedexComun.SegLanmedex.Eliminar_Usuario()
    End Sub

    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        LanmedexComun.SegLanmedex.Eliminar_Usuario()
        Me.Close()
    End Sub

    Private Sub LinkLabelLanmedex_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelLanmedex.LinkClicked
        ' Hands the web address to Process.Start, which on this framework opens it with the
        ' shell's default handler.
        System.Diagnostics.Process.Start("https://www.vendor.example")
    End Sub

    Private Sub LinkLabelEvdevia_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelEvdevia.LinkClicked
        ' Opens this address in the same way.
        System.Diagnostics.Process.Start("https://www.practice.example")
    End Sub
End Class
