''' <summary>
''' Repeat Appointment: the screen, checks and saving of Ge1901a (New Appointment), filled from the
''' original appointment (customers, attendants, time, type, place and note) one week later.
''' </summary>
Public Class Ge1901a1
    Inherits Ge1901a

    ''' <summary>
    ''' Title shown in LblTitulo; PrgGe1901Repeat adds the original Id to it.
    ''' </summary>
    Private PrgTitulo As String = "Repeat Appointment"
    ''' <summary>
    ''' Id of the appointment being copied. After saving, wg19.G19Ide holds the new Id, and
    ''' MsgGrabada reports both.
    ''' </summary>
    Private SavIde As Integer = 0

    Public Sub New()
        Name = "Ge1901a1"
        Text = "Ge1901a1"
        LblTitulo.Text = PrgTitulo
    End Sub

    ''' <summary>
    ''' The order matters: wg19 must be a fresh ClGes19App and the tables must be built before
    ''' CargarOriginal adds rows to DtCus and DtAtt. MostrarError then shows any "does not exist"
    ''' message before the dialog opens.
    ''' </summary>
    Public Sub PrgGe1901Repeat(pIde As Integer)
        Me.Text = Me.Name & ",  Operator: " & SegLanmedex.Wp03a.P03aNombre.Trim & ", Level: " & SegLanmedex.Wp03a.P03aNIV & ",  (" & ClinDTMem.wg01.G01NAM.Trim & ")"
        SavIde = pIde
        LblTitulo.Text = PrgTitulo & " Id: " & SavIde

        wg19 = New ClGes19App
        ArmarTablas()
        CargarCombos()
        CargarAutoCompletar()
        CargarOriginal()
        MostrarError()
        If HayError = False Then TxtMsg.Text = "Same data in a new Date/Time. Use Military format. (01 to 24 Hours)"

        Me.ShowDialog()
    End Sub

    Private Sub CargarOriginal()
        '===> Se toman los datos de la cita original: Ges19App, Ges19Cus, Ges19Att
        Dim wOri As New ClGes19App
        wOri.G19Ide = SavIde
        wOri.LeeSinAtt()
        If wOri.Existe = False Then
            TxtError = "The Appointment Id: " & SavIde & " Does Not Exist"
            HayError = True
            BtnIns19.Enabled = False
            Exit Sub
        End If
        ' La copia se propone una semana despues, a la misma hora.
        DTPDate.Value = CDate(wOri.G19Date).AddDays(7)
        ' Adding 7 days keeps the weekday, so a Tuesday original proposes the next Tuesday and
        ' LblDia shows the same day name.
        LblDia.Text = ClinDTMem.wSemana(DTPDate.Value.DayOfWeek)
        Dim wHH As String = "" : Dim wMM As String = ""
        ClinDTMem.SepararHHMMenHHyMM(wOri.G19Tim1, wHH, wMM)
        TxtG19Tim1HH.Text = wHH
        TxtG19Tim1MM.Text = wMM
        TxtG19Min1.Text = wOri.G19Min1
        TxtG19Tim1E.Text = wOri.G19Tim1E
        ClinDTMem.Buscar_EnComboBox_Str(ComboTipo, wOri.G19Tipo.Trim)
        ClinDTMem.Buscar_EnComboBox_Str(ComboLugar, wOri.G19Lugar.Trim)
        TxtG19Tex1.Text = wOri.G19Tex1.Trim

        For Each wRow As DataRow In wOri.Dt19App.Rows
            ' A row with a null G19Cus stands for no customer and is skipped. Each copied customer
            ' starts with "00:00" times and zero minutes, not the times recorded on the original.
            If IsDBNull(wRow("G19Cus")) Then Continue For
            DtCus.Rows.Add(wRow("G19Cus"), wRow("G11NamCus"), "00:00", "00:00", "00:00", 0, 0, 0, " ", " ", "")
        Next
        ' The copied rows are marked Unchanged, so they no longer show as Added in the table's
        ' change tracking.
        DtCus.AcceptChanges()

        Dim wAtt As New ClGes19Att
        wAtt.G19Ide = SavIde
        wAtt.LeeReg()
        For Each wRow As DataRow In wAtt.Dt19Att.Rows
            ' Attendants keep the original order. The sequence is the row count plus one, taken
            ' before the add, so an empty table numbers them 1, 2, 3.
            DtAtt.Rows.Add(0, wRow("G19Att"), DtAtt.Rows.Count + 1, 0, DBNull.Value, "", "", wRow("G11NamAtt"))
        Next
        DtAtt.AcceptChanges()
    End Sub

    Protected Overrides Function MsgGrabada() As String
        Return "Appointment " & SavIde & " Repeated. New Id: " & wg19.G19Ide
    End Function
End Class
