''' <summary>
''' Shows one appointment with its customers and attendants, and in delete mode lets the operator
''' remove it. Both entry points store the Id and set the delete button's visibility, then share
''' Comun, which loads the data and opens the dialog. PrgGe1905Eli also changes the title. Customers
''' come with the appointment read through ClGes19App, and attendants come from a separate
''' ClGes19Att read.
''' </summary>
Public Class Ge1905a
    Private wg19 As ClGes19App = Nothing
    Private wg19Att As ClGes19Att = Nothing

    Private PrgTitulo As String = "Appointment Detail"
    Private TxtError As String = ""
    Private HayError As Boolean = False
    Private SavIde As Integer = 0

    Public Sub PrgGe1905a(pIde As Integer)
        SavIde = pIde
        BtnEliminar.Visible = False
        Comun()
    End Sub

    Public Sub PrgGe1905Eli(pIde As Integer)
        SavIde = pIde
        ' The title has to be changed before Comun builds the label text from it.
        PrgTitulo = "Delete Appointment"
        BtnEliminar.Visible = True
        Comun()
    End Sub

    Private Sub Comun()
        Me.Text = Me.Name & ",  Operator: " & SegLanmedex.Wp03a.P03aNombre.Trim & ", Level: " & SegLanmedex.Wp03a.P03aNIV
        LblTitulo.Text = PrgTitulo & ".  Id: " & SavIde
        CargarCita()
        Me.ShowDialog()
    End Sub

    Private Sub CargarCita()
        HayError = False
        TxtError = ""
        '===> Cita y sus Clientes (Ges19App + Ges19Cus)
        wg19 = New ClGes19App
        wg19.G19Ide = SavIde
        wg19.LeeSinAtt()
        ' For an unknown Id, delete is disabled and the grids stay empty, but the dialog still
        ' opens to show the error.
        If wg19.Existe = False Then
            TxtError = "The Appointment Id: " & SavIde & " Does Not Exist"
            HayError = True
            BtnEliminar.Enabled = False
            MostrarError()
            Exit Sub
        End If

        TxtG19Ide.Text = wg19.G19Ide
        ' The stored date is parsed with CDate only to look up the weekday name.
        TxtG19Date.Text = wg19.G19Date & "  " & ClinDTMem.wSemana(CDate(wg19.G19Date).DayOfWeek)
        TxtG19Tim1.Text = wg19.G19Tim1 & " - " & wg19.G19Tim1E
        TxtG19Min1.Text = wg19.G19Min1
        TxtG19StepG.Text = wg19.G19StepG & ": " & wg19.G19Tex0G.Trim
        TxtG19Tipo.Text = wg19.G19Tipo.Trim
        TxtG19Lugar.Text = wg19.G19Lugar.Trim
        TxtG19Tex1.Text = wg19.G19Tex1.Trim
        TxtNamAtt.Text = wg19.G19Att & "  " & wg19.G11NamAtt.Trim

        DgG19Cus.AutoGenerateColumns = False
        ' Una cita sin clientes trae una fila vacia del Left Join.
        If IsDBNull(wg19.Dt19App.Rows(0)("G19Cus")) Then
            ' Leaving the grid unbound makes the customer count below read 0 instead of 1.
            DgG19Cus.DataSource = Nothing
        Else
            DgG19Cus.DataSource = wg19.Dt19App
        End If

        '===> Attendants (Ges19Att)
        wg19Att = New ClGes19Att
        wg19Att.G19Ide = SavIde
        wg19Att.LeeReg()
        DgG19Att.AutoGenerateColumns = False
        DgG19Att.DataSource = wg19Att.Dt19Att

        ' The customer count is taken from the grid, so it reflects the unbinding above.
        LblCanReg.Text = "Customers: " & DgG19Cus.RowCount & ",  Attendants: " & wg19Att.Dt19Att.Rows.Count
    End Sub

    Private Sub MostrarError()
        TxtMsg.Text = TxtError
        If HayError Then
            TxtMsg.BackColor = Color.Maroon
        Else
            TxtMsg.BackColor = LblTitulo.BackColor
        End If
        TxtError = ""
    End Sub

    Private Sub BtnEliminar_Click(sender As Object, e As EventArgs) Handles BtnEliminar.Click
        ' Any answer other than Yes cancels the deletion.
        If MessageBox.Show("Delete the Appointment Id: " & SavIde & " ?", Me.Name, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub

        wg19.G19Ide = SavIde
        wg19.EliminarRegApp()
        If wg19.IOerror Then
            TxtError = "Error Deleting the Appointment: " & SavIde
            HayError = True
            MostrarError()
            Exit Sub
        End If
        ' The form closes only after a deletion that flagged no IO error.
        Me.Close()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
