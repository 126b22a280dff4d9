Public Class Ge1821a
    Dim wG11Fi As ClGes11 = Nothing
    Dim wG18H1 As ClGes18Hi1 = Nothing
    Dim PrgTitulo As String = "Therapies Documents"
    Dim TxtError As String = ""
    Dim HayError As Boolean = False
    Dim EsConsulta As Boolean = False

    Dim wDateBorn As Date
    Dim wDateWork As Date = LanmedexComun.ClinDTMem.wg00.G00Hoy
    Dim wYears As Int32 = 0, wMonths As Int32 = 0

    Public Sub CliGe1821a(pCod As Int32)
        Comun(pCod)
        If HayError Then Exit Sub
        ShowDialog()
    End Sub
    Public Sub CliGe1821a_Consulta(pCod As Integer)
        EsConsulta = True
        Comun(pCod)
        If HayError Then Exit Sub
        If wG18H1.Existe = False Then
            Exit Sub
        End If

        BtnEliminar.Text = ""
        BtnEliminar.Enabled = False

        BtnAddMod.Text = ""
        BtnAddMod.Enabled = False

        BtnGoals.Text = "VIEW GOALS"
        WDateTime.Enabled = False
        TxtG18H1TexA.ReadOnly = True
        TxtG18H1TexB.ReadOnly = True
        TxtG18H2Tex.ReadOnly = True

        BtnEliminar.BackColor = BtnEnter.BackColor
        BtnAddMod.BackColor = BtnEnter.BackColor
        BtnGoals.BackColor = BtnEnter.BackColor
        TxtG18H1TexA.BackColor = BtnEnter.BackColor
        TxtG18H1TexB.BackColor = BtnEnter.BackColor
        TxtG18H2Tex.BackColor = BtnEnter.BackColor

        ShowDialog()
    End Sub
    ''' <summary>
    ''' Comun loads the customer record by code and stops with HayError set if it is missing.
    ''' Otherwise it reads the document's second part and then its first part, both keyed by that
    ''' code, before testing Existe. Without a stored document, delete and goals are disabled, and
    ''' any second-part rows left without a first part are removed.
    ''' </summary>
    Private Sub Comun(pCod As Int32)
        Me.Text &= " Operador: " & LanmedexComun.SegLanmedex.Wp03a.P03aNombre.Trim & ", Nivel: " & LanmedexComun.SegLanmedex.Wp03a.P03aNIV
        wG11Fi = New ClGes11
        wG11Fi.G11Cod = pCod
        wG11Fi.LeeReg()
        If wG11Fi.Existe = False Then
            HayError = True
            Exit Sub
        End If

        wG18H1 = New ClGes18Hi1
        wG18H1.G18H2Cus = wG11Fi.G11Cod
        wG18H1.LeeReg2()

        wG18H1.G18H1Cus = wG11Fi.G11Cod
        wG18H1.LeeReg1()

        If wG18H1.Existe = False Then
            BtnEliminar.Text = ""
            BtnEliminar.Enabled = False

            BtnGoals.Enabled = False

            If wG18H1.Dt2.Rows.Count > 0 Then wG18H1.EliminaReg2()
        End If

        MostrarDatos()
        CargarFoto()
    End Sub
    Private Sub MostrarDatos()
        LblNam.Text = wG11Fi.G11Nam.Trim & " " & wG11Fi.G11Ape.Trim

        ' G11Nac is converted with CDate, so an unparseable birth date throws here.
        wDateBorn = CDate(wG11Fi.G11Nac)

        LblBorn.Text = "Born: " & String.Format("{0:MMM-dd-yyyy}", wDateBorn)

        ' Age is shown only when the birth date lies before the working date.
        If wDateBorn < wDateWork Then
            wMonths = DateDiff("m", wDateBorn, wDateWork)
            ' DateDiff counts month boundaries crossed, so a month is dropped when the day of the
            ' month has not yet been reached.
            If wDateBorn.AddMonths(wMonths) > wDateWork Then wMonths = wMonths - 1
            If wMonths < 12 Then
                wYears = 0
            Else
                ' Assigning the Double quotient to Int32 rounds instead of truncating. For
                ' example, 165 months gives 13.75, which rounds to 14 years and leaves -3 months;
                ' the next block corrects this to 13 years 9 months.
                wYears = wMonths / 12
                wMonths = wMonths - (wYears * 12)
                If wMonths < 0 Then
                    wYears = wYears - 1
                    wMonths = 12 + wMonths
                End If
            End If

            LblBorn.Text &= "   (Years:" & wYears & " Months:" & wMonths & ")"
        End If


        ' The picker is limited to the range from birth to today. Its value starts at today and,
        ' for an existing document, is replaced by the stored date.
        WDateTime.MinDate = wDateBorn
        WDateTime.MaxDate = wDateWork
        WDateTime.Value = wDateWork
        If wG18H1.Existe = False Then
            TxtG18H1TexA.TabIndex = 0
        Else
            ' From here wDateWork holds the stored document date instead of today.
            wDateWork = wG18H1.G18H1Date
            WDateTime.Value = wDateWork

            TxtG18H1TexA.Text = wG18H1.G18H1TexA
            TxtG18H1TexB.Text = wG18H1.G18H1TexB

            TxtG18H2Tex.Text = wG18H1.G18H2TexA
            TxtG18H2Tex.TabIndex = 0
        End If
        ' The length label is filled once at load and shows the document text length.
        Lblargo.Text = "Lenght: " & TxtG18H2Tex.Text.Length
    End Sub
    Private Sub CargarFoto()
        ' The photo comes from the logged-in operator's code, not the customer. For example, code
        ' 42 becomes "000042", is cut to its last five characters "00042", and yields P_00042.jpg
        ' in the input folder with LanmedexParam replaced by LanmedexPictures.
        If LanmedexComun.SegLanmedex.Wp03a.P03cCod < 1 Then Exit Sub
        Dim wFoto As String = "0000" & LanmedexComun.SegLanmedex.Wp03a.P03cCod.ToString
        If wFoto.Length > 5 Then wFoto = wFoto.Substring(wFoto.Length - 5, 5)
        wFoto = "P_" & wFoto
        Dim wStrDire As String = LanmedexComun.Conex.StrDireInp
        wStrDire = wStrDire.Replace("LanmedexParam", "LanmedexPictures")
        wFoto = IO.Path.Combine(wStrDire, wFoto & ".jpg")
        Try
            Dim WImage As System.Drawing.Image
            Dim WMemory As New System.IO.MemoryStream
            ' The file image is copied into a memory stream and disposed, so the picture box does
            ' not keep the file open. The stream must stay open for the image built from it. Any
            ' failure is ignored and leaves the picture empty.
            WImage = System.Drawing.Image.FromFile(wFoto)
            WImage.Save(WMemory, System.Drawing.Imaging.ImageFormat.Jpeg)
            WImage.Dispose()
            PicCust.Image = System.Drawing.Image.FromStream(WMemory)
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Checks run in order and stop at the first failure. Each check copies its trimmed field into
    ''' wG18H1 first, so fields up to the failing one are already updated. MostrarError runs every
    ''' time, either showing the message or clearing the label.
    ''' </summary>
    Private Sub ValidaTodo()
        HayError = False
        If HayError = False Then Validar_Date()
        If HayError = False Then Validar_Nom1()
        If HayError = False Then Validar_Nom2()
        If HayError = False Then Validar_Nom3()

        MostrarError()
    End Sub
    Private Sub Validar_Date()
        wDateWork = WDateTime.Value
        ' The date is stored as a yyyy-MM-dd string.
        wG18H1.G18H1Date = String.Format("{0:yyyy-MM-dd}", wDateWork)
    End Sub

    Private Sub MostrarError()
        LblMsg.Text = TxtError
        LblMsg.BackColor = LblTitulo1.BackColor
        ' TxtError is cleared after display, so an old message cannot reappear on the next
        ' validation.
        TxtError = ""
        If LblMsg.Text.Length > 0 And HayError = True Then
            LblMsg.BackColor = Color.Maroon
        End If
    End Sub
    Private Sub Validar_Nom1()
        wG18H1.G18H1TexA = TxtG18H1TexA.Text.Trim
        If wG18H1.G18H1TexA.Length < 1 Then
            TxtError = "Must Write DIAGNOSIS"
            HayError = True
            TxtG18H1TexA.Focus()
            Exit Sub
        End If
    End Sub
    Private Sub Validar_Nom2()
        wG18H1.G18H1TexB = TxtG18H1TexB.Text.Trim
        If wG18H1.G18H1TexB.Length < 1 Then
            TxtError = "Must Write DIAGNOSIS CODE"
            HayError = True
            TxtG18H1TexB.Focus()
            Exit Sub
        End If
    End Sub

    Private Sub Validar_Nom3()
        wG18H1.G18H2TexA = TxtG18H2Tex.Text.Trim
        ' The second text column is always written as a single space.
        wG18H1.G18H2TexB = " "
        If wG18H1.G18H2TexA.Length < 1 Then
            TxtError = "Must Write Some Text in Document"
            HayError = True
            TxtG18H2Tex.Focus()
            Exit Sub
        End If
    End Sub


    ''' <summary>
    ''' The goals form gets the document key, which Comun set to the customer code. It opens
    ''' read-only when this form is in view mode.
    ''' </summary>
    Private Sub CargarGoals()
        Dim wForma As New Ge1821b
        If EsConsulta = False Then
            wForma.CliGe1821b_Add_Mod(wG18H1.G18H1Cus)
        Else
            wForma.CliGe1821b_Consulta(wG18H1.G18H1Cus)
        End If
    End Sub


    '====================================================================================================================
    Private Sub BtnEliminar_Click(sender As Object, e As EventArgs) Handles BtnEliminar.Click
        HayError = False
        TxtError = "Are you sure you want to DELETE the entire Evaluation " & vbCrLf & "and the Appointmens notes ?"
        Dim wResp As DialogResult = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If wResp = DialogResult.No Then
            Exit Sub
        End If

        ' The user is asked to confirm first, and answering No leaves everything unchanged. Only
        ' EliminaReg1 is called here before the form closes.
        wG18H1.EliminaReg1()
        Me.Close()
    End Sub

    Private Sub BtnGoals_Click(sender As Object, e As EventArgs) Handles BtnGoals.Click
        CargarGoals()
    End Sub

    Private Sub BtnAddMod_Click(sender As Object, e As EventArgs) Handles BtnAddMod.Click
        ValidaTodo()
        If HayError Then Exit Sub

        ' A new document inserts both parts, while an existing one updates both. Nothing is saved
        ' if validation fails, and the form stays open.
        If wG18H1.Existe = False Then
            wG18H1.GrabaReg1()
            wG18H1.GrabaReg2()
        Else
            wG18H1.Modificar1()
            wG18H1.Modificar2()
        End If
        Me.Close()
    End Sub
    Private Sub BtnEnter_Click(sender As Object, e As EventArgs) Handles BtnEnter.Click
        ' Enter only validates and shows the result; it saves nothing.
        ValidaTodo()
    End Sub
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

End Class
