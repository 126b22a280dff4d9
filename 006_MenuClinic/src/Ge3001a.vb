''' <summary>
''' Maintains each attendant's hourly rates: two amounts and a contract text. PrgGe3001a sets the
''' caption, loads the grid from ClGes30 and shows the form modally. Add, Update and Delete each
''' build a new ClGes30 and fill it through ValidaTodo. They then check ExisteRate before writing
''' and reload the grid afterwards. HayError and TxtError are shared by the validators and
''' MostrarError, which shows the message and empties TxtError.
''' </summary>
Public Class Ge3001a
    Private wg10 As ClGes10 = Nothing
    Private wg30 As ClGes30 = Nothing

    Private PrgTitulo As String = "PayRoll: Rate by Attendants"
    Private TxtError As String = ""
    Private HayError As Boolean = False

    Public Sub PrgGe3001a()
        Me.Text = Me.Name & ",  Operator: " & SegLanmedex.Wp03a.P03aNombre.Trim & ", Level: " & SegLanmedex.Wp03a.P03aNIV & ",  (" & ClinDTMem.wg01.G01NAM.Trim & ")"
        LblTitulo.Text = PrgTitulo & vbCrLf & "Rates by Hour: 1 = Minutes in Service, 2 = Additional Minutes"
        CargarDt30()
        Me.ShowDialog()
    End Sub

    Private Sub CargarDt30()
        wg30 = New ClGes30
        wg30.LeeReg()
        DgG30.AutoGenerateColumns = False
        DgG30.DataSource = wg30.Dt30
        ' The count is of rows in the freshly read table, so it refreshes after every write that
        ' calls this.
        LblCanReg.Text = "Selected: " & wg30.Dt30.Rows.Count
    End Sub

    Private Sub MostrarError()
        TxtMsg.Text = TxtError
        If HayError Then
            TxtMsg.BackColor = Color.Maroon
        Else
            TxtMsg.BackColor = LblTitulo.BackColor
        End If
        ' Cleared after display, so the next validation starts with an empty message while the box
        ' keeps showing this one.
        TxtError = ""
    End Sub

    Private Sub ValidaTodo(pReg As ClGes30)
        HayError = False
        TxtError = ""
        wg10 = New ClGes10
        ' With the box empty, G10Cod keeps whatever ClGes10 starts with, and the lookup alone
        ' decides Existe.
        If TxtG30Att.Text.Trim.Length > 0 Then wg10.G10Cod = TxtG30Att.Text
        wg10.LeeUnAttendant()
        If wg10.Existe = False Then
            TxtError = "The Attendant Code Does Not Exist or Is NOT a Profesional staff"
            HayError = True
            TxtG30Att.Focus()
        Else
            TxtNamAtt.Text = wg10.G11NamApe.Trim
            pReg.G30Att = wg10.G10Cod
        End If
        ' The second amount is checked only if the attendant and the first amount passed, so one
        ' error message is shown at a time.
        If HayError = False Then ValidaMonto(TxtG30Mon1, pReg.G30Mon1)
        If HayError = False Then ValidaMonto(TxtG30Mon2, pReg.G30Mon2)
        pReg.G30Ctto = TxtG30Ctto.Text.Trim
        ' A blank contract is written as a single space, never as an empty string.
        If pReg.G30Ctto.Length < 1 Then pReg.G30Ctto = " "
        ' Runs on success too, which resets the message box to the title's color.
        MostrarError()
    End Sub

    Private Sub ValidaMonto(pTxt As TextBox, ByRef pMon As Decimal)
        ' Reset first, so a blank or non-numeric box leaves the amount at 0; blank is not an
        ' error.
        pMon = 0
        If pTxt.Text.Trim.Length < 1 Then Exit Sub
        If IsNumeric(pTxt.Text) = False Then
            TxtError = "The Rate must be Numeric"
            HayError = True
            pTxt.Focus()
            Exit Sub
        End If
        pMon = CDec(pTxt.Text)
    End Sub

    Private Function ExisteRate(pAtt As Integer) As Boolean
        ' Searches only the rows loaded by the last CargarDt30, not the database itself.
        Return wg30.Dt30.Select("G30Att = " & pAtt).Length > 0
    End Function

    Private Sub BtnAdd_Click(sender As Object, e As EventArgs) Handles BtnAdd.Click
        Dim wNew As New ClGes30
        ValidaTodo(wNew)
        If HayError Then Exit Sub
        If ExisteRate(wNew.G30Att) Then
            TxtError = "The Attendant already has Rates. Use Update"
            HayError = True
            MostrarError()
            Exit Sub
        End If
        wNew.Graba30()
        CargarDt30()
    End Sub

    Private Sub BtnUpd_Click(sender As Object, e As EventArgs) Handles BtnUpd.Click
        Dim wMod As New ClGes30
        ValidaTodo(wMod)
        If HayError Then Exit Sub
        If ExisteRate(wMod.G30Att) = False Then
            TxtError = "The Attendant has no Rates. Use Add"
            HayError = True
            MostrarError()
            Exit Sub
        End If
        wMod.Modificar30()
        CargarDt30()
    End Sub

    Private Sub BtnDel_Click(sender As Object, e As EventArgs) Handles BtnDel.Click
        Dim wDel As New ClGes30
        ValidaTodo(wDel)
        If HayError Then Exit Sub
        ' An attendant with no rates is ignored here without any message.
        If ExisteRate(wDel.G30Att) = False Then Exit Sub
        If MessageBox.Show("Delete the Rates of: " & TxtNamAtt.Text & " ?", Me.Name, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        wDel.Eliminar30()
        CargarDt30()
    End Sub

    Private Sub DgG30_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgG30.CellClick
        ' Header clicks arrive with RowIndex -1.
        If DgG30.RowCount <= 0 Or e.RowIndex < 0 Then Exit Sub
        With DgG30.Rows(e.RowIndex)
            TxtG30Att.Text = .Cells("G30Att").Value
            TxtNamAtt.Text = .Cells("G11NamAtt").Value
            TxtG30Ctto.Text = CStr(.Cells("G30Ctto").Value).Trim
            TxtG30Mon1.Text = .Cells("G30Mon1").Value
            TxtG30Mon2.Text = .Cells("G30Mon2").Value
        End With
    End Sub

    Private Sub BtnDirAtt_Click(sender As Object, e As EventArgs) Handles BtnDirAtt.Click
        Dim wNam As String = "" : Dim wApe As String = ""
        ' Hidden while the directory runs modally, and shown again once PrgGe1106a returns.
        Me.Visible = False
        Dim ObjDir As Ge1106a = New Ge1106a
        ObjDir.PrgGe1106a(83, wNam, wApe)
        Me.Visible = True
        ' The directory leaves its return as Nothing when the user closed it without taking a row.
        If ObjDir.RetornoGe1106a Is Nothing Then Exit Sub
        TxtG30Att.Text = ObjDir.RetornoGe1106a.G10Cod
        TxtNamAtt.Text = RTrim(ObjDir.RetornoGe1106a.G11Nam) & " " & RTrim(ObjDir.RetornoGe1106a.G11Ape)
    End Sub

    Private Sub TxtG30Att_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtG30Att.KeyPress
        ' Only digits and Backspace reach the box; every other typed key is swallowed.
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) Or e.KeyChar = Chr(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
