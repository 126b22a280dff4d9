' Loads one client record (person or business) into a data-entry dialog and checks what the
' operator typed before it is kept. PrgGe1101a is the entry point: it checks the security level,
' stores the passed record in wg11 and adapts the layout to the record type. It then fills the
' form from the main record and its address, phone, e-mail and classification tables, and shows
' the dialog modally. ValidaTodo runs the checks in a fixed order and MostrarError paints the
' result. Errors pass between methods through the shared TxtError and HayError fields, and the
' wg10–wg14 objects hold each table's rows for the grids.
Imports System.IO
Imports System.Drawing.Imaging
Imports LanmedexComun
Imports LanmedexComun.ClinDTMem
Partial Public Class Ge1101a
    Inherits System.Windows.Forms.Form

    Public WithEvents LblTitulo1 As System.Windows.Forms.Label
    Public WithEvents TxtG11BusNam As System.Windows.Forms.TextBox
    Public WithEvents LblBusiness As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents TxtG11Gru As System.Windows.Forms.TextBox
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label

    ''' <summary>
    ''' Returns "Error" without showing the form when access is refused. Otherwise it blocks on
    ''' ShowDialog and returns "Ok" once the dialog closes.
    ''' </summary>
    Public Function PrgGe1101a(ByRef pwg11 As ClGes11) As String

        Me.Text = Me.Name & ", Operador: " & SegLanmedex.Wp03a.P03aNombre.Trim & ", Nivel: " & SegLanmedex.Wp03a.P03aNIV &
                  "      ( Powered by: LanmedexSoftware.com )"

        ' Operator levels 4 and above are refused; lower numbers pass.
        If SegLanmedex.Wp03a.P03aNIV >= 4 Then
            TxtError = "Your Security Level is not property for this Function"
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            Return "Error"
        End If

        wg11 = pwg11

        ' G11Tip 0 is a person, so the business-name controls are hidden. Any other value hides
        ' the personal panel and the classification picker with its insert button.
        If wg11.G11Tip = 0 Then
            PrgTitulo = "Personal Information"
            Me.LblBusiness.Visible = False
            Me.TxtG11BusNam.Visible = False
        Else
            PrgTitulo = "Business Information"
            PanelPersonal.Visible = False
            Me.CBG03Que.Visible = False
            Me.BtnIns10.Visible = False
        End If

        Me.LblTitulo1.Text = "Data Entry: " & PrgTitulo

        ' The birth picker cannot go past today. MenorDeEdad keeps the date 17 years before today
        ' as yyyy-MM-dd text.
        wFecha = Date.Now
        Me.DateBirth.Value = wFecha
        Me.DateBirth.MaxDate = wFecha
        wFecha = wFecha.AddYears(-17)
        Me.MenorDeEdad = String.Format("{0:yyyy-MM-dd}", wFecha)

        ' MostrarG11 runs first because it sets defaults on a new wg11, and the later loaders key
        ' on wg11.G11Cod. MostrarG10 comes last and may set HayError.
        MostrarG11()
        MostrarG12()
        MostrarG13()
        Me.BoxG13Que.SelectedIndex = 0
        MostrarG14()
        Me.BoxG14Que.SelectedIndex = 0
        MostrarG10()
        CargarFoto()

        Me.ShowDialog()

        Return "Ok"

    End Function

    Private Sub CargarFoto()

        ' Builds the photo key from the code padded to five digits. Code 42 gives "000042", whose
        ' last five characters are "00042", so the file is P_00042.jpg. Code 123456 keeps only
        ' "23456".
        Dim SqlKey As String = "0000" & wg11.G11Cod
        If SqlKey.Length > 5 Then
            SqlKey = SqlKey.Substring(SqlKey.Length - 5, 5)
        End If

        SqlKey = "P_" & SqlKey

        ' The picture folder is the parameter folder path with "LanmedexParam" replaced by
        ' "LanmedexPictures".
        Dim FileJpg As String = Conex.StrDireInp
        FileJpg = FileJpg.Replace("LanmedexParam", "LanmedexPictures")
        FileJpg = IO.Path.Combine(FileJpg, SqlKey & ".jpg")

        Try
            Dim img As Image
            ' The image is copied into a memory stream and the file image is disposed, so the
            ' picture box does not hold the file open. Any failure, such as a missing file or an
            ' unreadable image, is ignored and leaves the picture box as it was.
            Dim mem As New MemoryStream
            img = Image.FromFile(FileJpg)
            img.Save(mem, ImageFormat.Jpeg)
            img.Dispose()
            PicCustomer.Image = Image.FromStream(mem)
        Catch
        End Try

    End Sub

    Private Sub ValidaTodo()

        ' The save button is shown again on each run.
        BtnIns11.Visible = True

        TxtError = ""
        HayError = False
        Me.Cursor = Cursors.WaitCursor

        If HayError = False Then ValidaG11()

        ' The child tables are checked only for a new record; an existing record checks only its
        ' main fields. Each step runs only while no earlier step has set HayError.
        If HayError = False And wg11.Existe = False Then
            If HayError = False Then ValidaG12()
            If HayError = False Then ValidaG13()
            If HayError = False Then ValidaG14()
            If HayError = False Then ValidaG10()
        End If

        Me.Cursor = Cursors.Default

        MostrarError()

    End Sub

    Private Sub MostrarError()

        ' An empty message forces HayError off. Maroon marks an error and lavender everything
        ' else. TxtError is then cleared for the next run.
        TxtMsg.Text = TxtError.Trim
        If TxtMsg.Text.Length < 1 Then HayError = False
        If HayError Then TxtMsg.BackColor = Color.Maroon Else TxtMsg.BackColor = Color.Lavender
        TxtError = ""

    End Sub

    Private Sub MostrarG10()

        Dim wVari As Integer = 0
        CBG03Que.DataSource = ClinDTMem.wDt03QNam
        CBG03Que.SelectedIndex = 0

        ' The department table is loaded the first time it is needed and is then reused from
        ' ClinDTMem.
        If ClinDTMem.wg03d Is Nothing Then ClinDTMem.CargarGes03Dpt()
        CbG03Dpt.DataSource = ClinDTMem.wg03d.Dt03d
        CBG03Que.SelectedIndex = 0
        CBG03Que.Visible = False
        CbG03Dpt.Visible = False
        BtnIns10.Visible = False

        wg10 = New ClGes10
        wg10.G10Cia = ClinDTMem.wg01.G01CIA
        wg10.G10Cod = wg11.G11Cod
        wg10.G10Que = 0
        wg10.strFiltro = ""

        ' For a new record (code 0), an explicit filter on company and code 0 is set; otherwise
        ' the filter stays empty.
        If wg10.G10Cod = 0 Then wg10.strFiltro = "G10Cia = " & wg10.G10Cia & " And G10Cod = 0"

        wg10.LeeReg()
        Me.DGCiaRole.AutoGenerateColumns = False
        DGCiaRole.DataSource = wg10.Dt10

        ' With no classification rows, the picker and insert button are shown so one can be added.
        ' A client that already has a code counts as an error here. When rows exist, G10Que above
        ' 1 hides History and above 9 hides Team; for example, 5 hides History but not Team.
        If wg10.Existe = False Then
            CBG03Que.Visible = True
            CbG03Dpt.Visible = True
            BtnIns10.Visible = True
            If wg11.G11Cod > 0 Then
                TxtError = "The Client exists, but it must be associated With the Bussines"
                HayError = True
            End If
        Else
            If wg10.G10Que > 1 Then BtnHistory.Visible = False
            If wg10.G10Que > 9 Then BtnTeam.Visible = False
        End If

    End Sub

    Private Sub MostrarG11()

        ' A new record gets company and today's-date defaults, shows the SSN in clear and hides
        ' buttons that need a stored record. An existing record masks the SSN, allows delete and
        ' relabels the save button MODIFY.
        If wg11.Existe = False Then
            wg11.G10Cia = ClinDTMem.wg01.G01CIA
            wg11.G10FMod = ClinDTMem.wg00.G00Hoy
            wg11.G11Nac = ClinDTMem.wg00.G00Hoy
            TxtG11SSN.UseSystemPasswordChar = False
            Me.BtnIns10.Visible = False
            Me.BtnDel11.Visible = False
            Me.BtnIns12.Visible = False
            Me.BtnIns13.Visible = False
            Me.BtnIns14.Visible = False
            Me.BtnTeam.Visible = False
        Else
            TxtG11SSN.UseSystemPasswordChar = True
            Me.BtnDel11.Visible = True
            Me.BtnIns11.Text = "MODIFY"
        End If

        TxtG11BusNam.Text = wg11.G11BusNam.Trim
        TxtG11Ape.Text = wg11.G11Ape.Trim
        TxtG11Nam.Text = wg11.G11Nam.Trim
        TxtG11Nac.Text = wg11.G11Nac
        wFecha = wg11.G11Nac
        ' For a new record, the picker starts two years before today.
        If wg11.Existe = False Then
            wFecha = wFecha.AddYears(-2)
        End If

        DateBirth.Value = wFecha

        TxtG11SSN.Text = wg11.G11SSN

        ' Any sex code other than "M" selects index 1. Marital codes S, M and D map to 0–2, and
        ' anything else maps to 3.
        If wg11.G11Sex = "M" Then
            BoxG11Sex.SelectedIndex = 0
        Else
            BoxG11Sex.SelectedIndex = 1
        End If

        If wg11.G11Edc = "S" Then
            BoxG11Edc.SelectedIndex = 0
        ElseIf wg11.G11Edc = "M" Then
            BoxG11Edc.SelectedIndex = 1
        ElseIf wg11.G11Edc = "D" Then
            BoxG11Edc.SelectedIndex = 2
        Else
            BoxG11Edc.SelectedIndex = 3
        End If

        TxtG11Gru.Text = wg11.G11Gru.Trim

    End Sub

    Private Sub MostrarG12()

        wg12 = New ClGes12
        ' The state, zip and country of the record read prefill the entry fields, so a new address
        ' can reuse them.
        BoxG12Que.SelectedIndex = 0

        wg12.G12Cod = wg11.G11Cod

        wg12.LeeReg()
        TxtG12Edo.Text = wg12.G12EDO.Trim
        TxtG12Zip.Text = wg12.G12ZIP.Trim
        TxtG12Pais.Text = wg12.G12Pais

        DGAdress.AutoGenerateColumns = False
        DGAdress.DataSource = wg12.Dt12

    End Sub


    Private Sub MostrarG13()

        wg13 = New ClGes13

        wg13.G13Cod = wg11.G11Cod

        wg13.LeeReg()

        DGPhones.AutoGenerateColumns = False
        DGPhones.DataSource = wg13.Dt13

    End Sub


    Private Sub MostrarG14()

        ' Follows the same pattern as the phone loader: a fresh object keyed by the client code is
        ' read, then bound to a grid with manual columns.
        wg14 = New ClGes14

        wg14.G14Cod = wg11.G11Cod
        wg14.G14QUE = ""

        wg14.LeeReg()

        Me.DGMail.AutoGenerateColumns = False
        DGMail.DataSource = wg14.Dt14

    End Sub


    Private Sub ValidaG10()

        ' The selected classification is appended before the table is checked. A missing or empty
        ' table still raises the error and focuses the picker.
        AgregarEnG10()

        If wg10.Dt10 Is Nothing Then
            TxtError = "Add Clasification "
            HayError = True
            CBG03Que.Focus()
            Exit Sub
        End If

        If wg10.Dt10.Rows.Count < 1 Then
            TxtError = "Add Clasification "
            HayError = True
            CBG03Que.Focus()
        Else
            Me.DGCiaRole.AutoGenerateColumns = False
            DGCiaRole.DataSource = wg10.Dt10
        End If


    End Sub

    Private Sub AgregarEnG10()

        ' Business records get classification 21 "Business". Others take the combo value as
        ' "number:name", so "3: Patient" gives G10Que 3 and the name "Patient". The value must
        ' contain a colon for wSplit(1) to exist.
        If wg11.G11Tip = 1 Then
            wg10.G10Que = 21
            wg10.G03qNam = "Business"
        Else
            Dim wCboVal As String = CBG03Que.SelectedValue
            Dim wSplit As String() = Split(wCboVal, ":")
            wg10.G10Que = wSplit(0)
            wg10.G03qNam = wSplit(1).Trim
        End If

        wg10.AgregarAlDt()

    End Sub

    Private Sub ValidaG11()

        ' Form values are copied into wg11 before any check, so wg11 holds the typed data even
        ' when a check fails. The birth date is stored as yyyy-MM-dd text and echoed back to the
        ' form.
        wg11.G11Ape = TxtG11Ape.Text.Trim.ToUpper
        wg11.G11Nam = TxtG11Nam.Text.Trim.ToUpper

        wFecha = DateBirth.Value
        wg11.G11Nac = String.Format("{0:yyyy-MM-dd}", wFecha)
        TxtG11Nac.Text = wg11.G11Nac

        wg11.G11SSN = TxtG11SSN.Text.Trim
        wg11.G11Sex = TxtG11Sex.Text.Trim
        wg11.G11Edc = TxtG11Edc.Text.Trim
        wg11.G11BusNam = TxtG11BusNam.Text.Trim.ToUpper
        wg11.G11Gru = TxtG11Gru.Text.Trim.ToUpper

        ' A person needs a first name, then a last name. The first one missing sets the error,
        ' takes focus and ends the method.
        If wg11.G11Tip = 0 Then
            If wg11.G11Nam.Length < 1 Then
                TxtError = "Write de First Name"
                HayError = True
                TxtG11Nam.Focus()
                Exit Sub
            End If

            If wg11.G11Ape.Length < 1 Then
                TxtError = "Write de Last Name"
                HayError = True
                TxtG11Ape.Focus()
                Exit Sub
            End If

        Else
            If wg11.G11BusNam.Length < 1 Then
                TxtError = "Write de Business Name"
                HayError = True
                TxtG11BusNam.Focus()
                Exit Sub
            End If

            ' The business name fills G11Nam up to 30 characters, and any rest goes to G11Ape. A
            ' 45-character name leaves 30 in G11Nam and 15 in G11Ape. Shorter names set G11Ape to
            ' a single space.
            wg11.G11Nam = wg11.G11BusNam
            wg11.G11Ape = " "
            If wg11.G11BusNam.Length > 30 Then
                wg11.G11Nam = wg11.G11BusNam.Substring(0, 30)
                wg11.G11Ape = wg11.G11BusNam.Substring(30, wg11.G11BusNam.Length - 30)
            End If


        End If

        ' An empty SSN becomes one space, and an empty group defaults to "A".
        If wg11.G11SSN.Length < 1 Then wg11.G11SSN = " "
        If wg11.G11Gru.Length < 1 Then wg11.G11Gru = "A"

        If HayError Then
            Me.BtnIns11.Visible = False
        End If

    End Sub

    Private Sub ValidaG12()

        ' The address type is the first character of the chosen item.
        If BoxG12Que.Visible Then
            TxtG12Que.Text = BoxG12Que.SelectedItem.substring(0, 1)
        End If

        MoverTxtAG12()

        ' Blank street, apartment and city together mean no address was entered, and the step
        ' passes. Otherwise each missing field sets the error without stopping, so the last
        ' failing check sets the message and focus. For example, a blank city and zip reports the
        ' zip.
        If wg12.G12DIR.Length < 1 And wg12.G12APT.Length < 1 And wg12.G12CIU.Length < 1 Then

        Else
            If wg12.G12DIR.Length < 1 Then
                TxtError = "Write the Adress or Erase the rest of the adress Information"
                HayError = True
                TxtG12Dir.Focus()
            End If

            If wg12.G12CIU.Length < 1 Then
                TxtError = "Write the City Name or Erase the rest of the adress Information"
                HayError = True
                TxtG12Ciu.Focus()
            End If

            If wg12.G12EDO.Length < 1 Then
                TxtError = "Write the State Please"
                HayError = True
                TxtG12Edo.Focus()
            End If

            If wg12.G12ZIP.Length < 1 Then
                TxtError = "Write the Zip Code"
                HayError = True
                TxtG12Zip.Focus()
            End If

            ' The country defaults to USA when left empty.
            If wg12.G12Pais.Length < 1 Then wg12.G12Pais = "USA"

            ' Only a complete address is appended and rebound to the grid. The entry fields are
            ' then cleared and ApagaWMod is called.
            If HayError = False Then
                wg12.AgregarAlDt()
                DGAdress.AutoGenerateColumns = False
                DGAdress.DataSource = wg12.Dt12

                LimpiaG12()
                ApagaWMod()

            End If

        End If

    End Sub

    Private Sub MoverTxtAG12()

        ' Ties the address to the current client code. Text is trimmed and uppercased, and the zip
        ' is only trimmed.
        wg12.G12Cod = wg11.G11Cod
        wg12.G12QUE = TxtG12Que.Text
        wg12.G12DIR = TxtG12Dir.Text.Trim.ToUpper
        wg12.G12APT = TxtG12Apt.Text.Trim.ToUpper
        wg12.G12CIU = TxtG12Ciu.Text.Trim.ToUpper
        wg12.G12EDO = TxtG12Edo.Text.Trim.ToUpper
        wg12.G12ZIP = TxtG12Zip.Text.Trim
        wg12.G12Pais = TxtG12Pais.Text.Trim.ToUpper

    End Sub

    Private Sub LimpiaG12()

        ' Clears type, street, apartment and city only, so state, zip and country stay for the
        ' next entry.
        Me.TxtG12Que.Text = ""
        Me.TxtG12Dir.Text = ""
        Me.TxtG12Apt.Text = ""
        Me.TxtG12Ciu.Text = ""

    End Sub


End Class
