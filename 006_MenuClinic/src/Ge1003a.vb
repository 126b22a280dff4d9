' Edits the status, queue, department and color of one person record held in a ClGes10 object,
' inside a modal form. PrgGe1003a is the entry point. It checks the operator's level and binds the
' four combo boxes to shared in-memory tables from ClinDTMem. It then takes the record passed in,
' or lets the user pick one through the Ge1106a directory, and shows it in the dialog. MostrarG10
' copies record fields into text boxes and selects matching combo items, whose change handlers
' write short codes back into those boxes. BtnNewMod_Click copies the boxes into the record and
' saves it, comparing with SavSit, the status captured at load time.
Imports LanmedexComun
Imports LanmedexComun.ClinDTMem
Imports LanmedexComun.Mensajes
Public Class Ge1003a
    Dim wg10 As ClGes10 = Nothing ' person Clase de ClinicaLib.dll
    Dim wg19 As ClGes19App = Nothing ' Clase de ClinicaLib.dll

    Dim PrgTitulo As String = "Personal Information"

    Dim wMod10 As Boolean = False   '/Presupone que no va a modificar OS
    ''' <summary>
    ''' Error flag and message shared by the handlers; MostrarError displays the message and then
    ''' clears it.
    ''' </summary>
    Dim HayError As Boolean
    Dim TxtError As String = ""
    Dim wFecha As DateTime
    Dim wresp As DialogResult
    Dim wcolor As Color = Color.Black   '/color por defecto
    ''' <summary>
    ''' Status as it was when the record was loaded, so a save can tell whether it left "A".
    ''' </summary>
    Dim SavSit As String = "A"
    Public Sub PrgGe1003a(ByRef pwg10 As ClGes10)
        Me.Text = Me.Name & ", Operador: " & SegLanmedex.Wp03a.P03aNombre.Trim & _
                     ", Nivel: " & SegLanmedex.Wp03a.P03aNIV & _
                     "      ( Powered by: vendor.example )"

        ' Operator levels of 4 and above are refused; lower numbers pass.
        If SegLanmedex.Wp03a.P03aNIV >= 4 Then
            TxtError = "Your Security Level is not property for this Function"
            MessageBox.Show(TxtError, PrgTitulo, _
                                MessageBoxButtons.OK, _
                                MessageBoxIcon.Error)
            Me.Close()
            Exit Sub
        End If

        CbG01Cia.DataSource = ClinDTMem.wg01.Dt
        CbG03Que.DataSource = ClinDTMem.wDt03QNam

        ' The department and color tables are loaded on first use and then reused from ClinDTMem.
        If ClinDTMem.wg03d Is Nothing Then
            ClinDTMem.CargarGes03Dpt()
        End If
        CbG03Dpt.DataSource = ClinDTMem.wg03d.Dt03d

        If ClinDTMem.wDt03Color Is Nothing Then
            ClinDTMem.CargarGes03Color()
        End If
        CbG03Color.DataSource = ClinDTMem.wDt03Color

        wFecha = Date.Now

        ' If the directory lookup is cancelled, wg10 stays Nothing and the form is never opened.
        If pwg10 Is Nothing Then
            VerDirectorio()
        Else
            wg10 = pwg10
        End If

        If wg10 Is Nothing Then
            Exit Sub
        End If

        If Not wg10.Existe Then
            Exit Sub
        End If
        SavSit = wg10.G10Sit
        MostrarG10()
        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' Reloads the record by the G10Cod already set on wg10, after forcing the current company,
    ''' queue 0 and an empty filter, so callers must set G10Cod first.
    ''' </summary>
    Private Sub BuscarG10()
        wg10.G10Cia = ClinDTMem.wg01.G01CIA
        wg10.G10Que = 0
        wg10.strFiltro = ""
        wg10.LeeReg()
    End Sub

    Private Sub MostrarG10()

        LblTitulo.Text = "Code: " & wg10.G10Cod & " - " & wg10.G11NamApe.Trim

        TxtG10Cia.Text = wg10.G10Cia
        TxtG10Sit.Text = wg10.G10Sit.Trim
        If TxtG10Sit.Text.Length < 1 Then
            TxtG10Sit.Text = "A"
        End If

        ' FindString returns the first item starting with the text, or -1 when none does, which
        ' clears the selection.
        Dim x As Integer = CBG10Sit.FindString(TxtG10Sit.Text)
        CBG10Sit.SelectedIndex = x

        TxtG03Que.Text = wg10.G10Que
        ' Pads the queue to two characters, so 5 becomes "05" and can match the two-character
        ' prefix the queue combo handler reads.
        If TxtG03Que.Text.Length < 2 Then
            TxtG03Que.Text = "0" & TxtG03Que.Text
        End If

        x = CbG03Que.FindString(TxtG03Que.Text)
        CbG03Que.SelectedIndex = x

        TxtG10Dpt.Text = wg10.G10Dpt.Trim
        ' Department codes shorter than two characters select the first item.
        If TxtG10Dpt.Text.Length < 2 Then
            x = 0
        Else
            x = CbG03Dpt.FindString(TxtG10Dpt.Text)
        End If

        CbG03Dpt.SelectedIndex = x

        TxtG10Color.Text = wg10.G10Color.Trim
        If TxtG10Color.Text.Length < 1 Then
            TxtG10Color.Text = "White"
        End If
        '/ Color con el Nombre del Color
        Try
            TxtG10Color.BackColor = Color.FromName(TxtG10Color.Text)
        Catch
            HayError = True
            TxtError = "No admite este color"
        End Try

        x = CbG03Color.FindString(TxtG10Color.Text)
        CbG03Color.SelectedIndex = x

    End Sub

    ''' <summary>
    ''' An empty message forces HayError off, so the box turns lavender; errors show maroon.
    ''' </summary>
    Private Sub MostrarError()
        TxtMsg.Text = TxtError.Trim
        If TxtMsg.Text.Length < 1 Then
            HayError = False
        End If

        If HayError Then
            TxtMsg.BackColor = Color.Maroon

        Else
            TxtMsg.BackColor = Color.Lavender
        End If
        TxtError = ""

    End Sub

    ''' <summary>
    ''' Opens the directory with blank search strings; a non-empty pick replaces wg10 with a fresh
    ''' ClGes10 for that code, reloads it and resets SavSit.
    ''' </summary>
    Private Sub VerDirectorio()
        Dim wQue As Integer = 83 'Personal
        Dim wSrcCod As String = " "
        Dim wSrcDes As String = " "

        Dim vG1106a As New Ge1106a
        vG1106a.PrgGe1106a(wQue, wSrcCod, wSrcDes)
        If vG1106a.RetornoGe1106a Is Nothing Then
            Exit Sub
        End If

        wg10 = New ClGes10
        wg10.G10Cod = vG1106a.RetornoGe1106a.G10Cod
        BuscarG10()
        If wg10.Existe Then
            SavSit = wg10.G10Sit
            MostrarG10()
        End If

    End Sub

    Private Sub BtnDirectory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDirectory.Click
        VerDirectorio()
    End Sub

    Private Sub CbG01Cia_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbG01Cia.SelectedIndexChanged

    End Sub

    Private Sub CBG10Sit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBG10Sit.SelectedIndexChanged
        ' The first character of the chosen status item becomes the status code.
        TxtG10Sit.Text = CBG10Sit.SelectedItem.substring(0, 1)
    End Sub

    Private Sub CbG03Que_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbG03Que.SelectedIndexChanged
        TxtG03Que.Text = CbG03Que.SelectedValue.substring(0, 2)
    End Sub


    Private Sub CbG03Dpt_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbG03Dpt.SelectedIndexChanged
        TxtG10Dpt.Text = CbG03Dpt.SelectedValue
        ' Items read "code: description"; the part before the first colon is kept and trimmed, so
        ' "12 : Lab" gives "12".
        Dim wArray() As String = TxtG10Dpt.Text.Split(":")
        TxtG10Dpt.Text = wArray(0).Trim
    End Sub

    Private Sub CbG03Color_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbG03Color.SelectedIndexChanged
        TxtG10Color.Text = CbG03Color.SelectedValue

        '/ Color con el Nombre del Color
        Try
            TxtG10Color.BackColor = Color.FromName(TxtG10Color.Text)
        Catch
            HayError = True
            TxtError = "No admite este color"
            MostrarError()
        End Try

    End Sub

    Private Sub BtnNewMod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNewMod.Click
        wg10.G10Que = TxtG03Que.Text
        wg10.G10Sit = TxtG10Sit.Text.Trim
        wg10.G10Dpt = TxtG10Dpt.Text.Trim
        wg10.G10Color = TxtG10Color.Text.Trim

        ' Existing records are updated; otherwise a new record is written with GrabaReg.
        If wg10.Existe Then
            wg10.ModificarReg()
            ' Only a change away from "A" offers to remove pending appointments: "A" to "I"
            ' prompts, while "I" to "A" does not.
            If SavSit = "A" Then
                If wg10.G10Sit <> "A" Then
                    TxtError = "Do you want to REMOVE all the PENDING Appointments associated whith this person ?"
                    wresp = MessageBox.Show(TxtError, PrgTitulo, _
                                        MessageBoxButtons.YesNo, _
                                        MessageBoxIcon.Question)

                    If wresp = DialogResult.Yes Then
                        wg19 = New ClGes19App
                        wg19.Eliminar_Citas_Pdtes(wg10.G10Cod)
                    End If
                End If
            End If

        Else
            wg10.GrabaReg()
        End If

        Me.Close()
    End Sub

    ''' <summary>
    ''' Reloads from storage, discarding unsaved edits in the text boxes; SavSit is left as it was.
    ''' </summary>
    Private Sub BtnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRefresh.Click
        BuscarG10()
        MostrarG10()
    End Sub

    Private Sub BtnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

End Class
