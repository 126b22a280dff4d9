''' <summary>
''' Maintains the list of services, or appointment types, each with an amount. The form reads and
''' writes the Ges19PTip table and shows ClinDTMem's in-memory copy, which is refreshed after every
''' change so other screens see current values. Add, update and delete all validate first, then
''' check the key against the loaded table, then call the matching Conex write. A row click only
''' fills the edit boxes.
''' </summary>
Public Class Ge1991t
    Private Dt19P As DataTable = Nothing

    Private PrgTitulo As String = "Services (Types of Appointment)"
    Private TxtError As String = ""
    Private HayError As Boolean = False

    ''' <summary>
    ''' Set by ValidaTodo and read by Existe, SqlMon and the three buttons, so validation must come
    ''' first.
    ''' </summary>
    Private wKey As String = ""
    Private wMon As Decimal = 0

    Public Sub Ge1991ta()
        Me.Text = Me.Name & ",  Operator: " & SegLanmedex.Wp03a.P03aNombre.Trim & ", Level: " & SegLanmedex.Wp03a.P03aNIV & ",  (" & ClinDTMem.wg01.G01NAM.Trim & ")"
        LblTitulo.Text = PrgTitulo
        CargarDt()
        Me.ShowDialog()
    End Sub

    Private Sub CargarDt()
        ' Se relee la tabla y se refresca la copia en memoria de ClinDTMem.
        ClinDTMem.CargarGes19pTip()
        Dt19P = ClinDTMem.wDt19PTip
        DgG19P.AutoGenerateColumns = False
        DgG19P.DataSource = Dt19P
        LblCanReg.Text = "Selected: " & Dt19P.Rows.Count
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

    Private Sub ValidaTodo()
        HayError = False
        TxtError = ""
        ' The service name is trimmed and upper-cased, and the box shows the result. For example,
        ' " cleaning" becomes "CLEANING".
        wKey = TxtG19wTipo.Text.Trim.ToUpper
        TxtG19wTipo.Text = wKey
        If wKey.Length < 1 Then
            TxtError = "The Service is Required"
            HayError = True
            TxtG19wTipo.Focus()
        End If
        If HayError = False Then
            ' The amount resets to 0 on each validation, so a blank box saves 0.
            wMon = 0
            If TxtG19wTMon.Text.Trim.Length > 0 Then
                If IsNumeric(TxtG19wTMon.Text) = False Then
                    TxtError = "The Amount must be Numeric"
                    HayError = True
                    TxtG19wTMon.Focus()
                Else
                    wMon = CDec(TxtG19wTMon.Text)
                End If
            End If
        End If
        MostrarError()
    End Sub

    Private Function Existe() As Boolean
        ' The existence check runs against the loaded rows, with apostrophes doubled for the
        ' filter syntax.
        Return Dt19P.Select("G19wTipo = '" & Replace(wKey, "'", "''") & "'").Length > 0
    End Function

    Private Function SqlMon() As String
        ' Formatting with the invariant culture keeps a dot as the decimal separator in the SQL
        ' text under any regional setting.
        Return wMon.ToString(System.Globalization.CultureInfo.InvariantCulture)
    End Function

    Private Sub BtnAdd_Click(sender As Object, e As EventArgs) Handles BtnAdd.Click
        ValidaTodo()
        If HayError Then Exit Sub
        If Existe() Then
            TxtError = "The Service already Exists"
            HayError = True
            MostrarError()
            Exit Sub
        End If
        ' A True return from WritDatos skips the reload.
        If Conex.WritDatos("Ges19PTip", "(G19wTipo, G19wTMon)", "('" & Replace(wKey, "'", "''") & "', " & SqlMon() & ")") Then Exit Sub
        CargarDt()
    End Sub

    Private Sub BtnUpd_Click(sender As Object, e As EventArgs) Handles BtnUpd.Click
        ValidaTodo()
        If HayError Then Exit Sub
        If Existe() = False Then
            TxtError = "The Service Does Not Exist"
            HayError = True
            MostrarError()
            Exit Sub
        End If
        ' Update touches only G19wTMon, matched by the service name.
        If Conex.UpdaDatos("Ges19PTip", "G19wTMon = " & SqlMon(), "G19wTipo = '" & Replace(wKey, "'", "''") & "'") Then Exit Sub
        CargarDt()
    End Sub

    Private Sub BtnDel_Click(sender As Object, e As EventArgs) Handles BtnDel.Click
        ValidaTodo()
        If HayError Then Exit Sub
        If Existe() = False Then
            TxtError = "The Service Does Not Exist"
            HayError = True
            MostrarError()
            Exit Sub
        End If
        ' Deletion needs an explicit Yes.
        If MessageBox.Show("Delete: " & wKey & " ?", Me.Name, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        If Conex.DeltDatos("Ges19PTip", "G19wTipo = '" & Replace(wKey, "'", "''") & "'") Then Exit Sub
        ' The boxes are emptied after a deletion.
        TxtG19wTipo.Text = ""
        TxtG19wTMon.Text = ""
        CargarDt()
    End Sub

    Private Sub DgG19P_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgG19P.CellClick
        If DgG19P.RowCount <= 0 Or e.RowIndex < 0 Then Exit Sub
        ' Fills the boxes from the clicked row. Nothing is written until a button runs validation
        ' again.
        TxtG19wTipo.Text = DgG19P.Rows(e.RowIndex).Cells("G19wTipo").Value
        TxtG19wTMon.Text = DgG19P.Rows(e.RowIndex).Cells("G19wTMon").Value
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
