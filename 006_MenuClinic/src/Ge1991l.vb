''' <summary>
''' Maintains the list of service places and the amount for each one. The grid shows the in-memory
''' copy held by ClinDTMem, which is reloaded after every add, update or delete, so other users of
''' that copy see the change. Each action first validates the key and amount, checks existence
''' against the loaded table, and then writes through Conex. Clicking a row copies its values into
''' the edit boxes.
''' </summary>
Public Class Ge1991l
    Private Dt19P As DataTable = Nothing

    Private PrgTitulo As String = "Places where we service"
    Private TxtError As String = ""
    Private HayError As Boolean = False

    ''' <summary>
    ''' Normalised key and amount set by ValidaTodo. Existe, SqlMon and the write calls read them,
    ''' so ValidaTodo must run first.
    ''' </summary>
    Private wKey As String = ""
    Private wMon As Decimal = 0

    Public Sub Ge1991la()
        Me.Text = Me.Name & ",  Operator: " & SegLanmedex.Wp03a.P03aNombre.Trim & ", Level: " & SegLanmedex.Wp03a.P03aNIV & ",  (" & ClinDTMem.wg01.G01NAM.Trim & ")"
        LblTitulo.Text = PrgTitulo
        CargarDt()
        Me.ShowDialog()
    End Sub

    Private Sub CargarDt()
        ' Se relee la tabla y se refresca la copia en memoria de ClinDTMem.
        ClinDTMem.CargarGes19pLug()
        Dt19P = ClinDTMem.wDt19PLug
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
        ' The key is trimmed, upper-cased and written back to the box, so "  north " becomes
        ' "NORTH". Lookups and writes all use this form.
        wKey = TxtG19wLugar.Text.Trim.ToUpper
        TxtG19wLugar.Text = wKey
        If wKey.Length < 1 Then
            TxtError = "The Place is Required"
            HayError = True
            TxtG19wLugar.Focus()
        End If
        If HayError = False Then
            ' A blank amount counts as 0; non-numeric text is rejected.
            wMon = 0
            If TxtG19wLMon.Text.Trim.Length > 0 Then
                If IsNumeric(TxtG19wLMon.Text) = False Then
                    TxtError = "The Amount must be Numeric"
                    HayError = True
                    TxtG19wLMon.Focus()
                Else
                    wMon = CDec(TxtG19wLMon.Text)
                End If
            End If
        End If
        MostrarError()
    End Sub

    Private Function Existe() As Boolean
        ' Single quotes are doubled so that a place containing an apostrophe still matches in the
        ' DataTable filter.
        Return Dt19P.Select("G19wLugar = '" & Replace(wKey, "'", "''") & "'").Length > 0
    End Function

    Private Function SqlMon() As String
        ' The invariant culture always puts a dot in the SQL number. For example, "12,5" parsed
        ' under a comma culture becomes 12.5 and is written as 12.5.
        Return wMon.ToString(System.Globalization.CultureInfo.InvariantCulture)
    End Function

    Private Sub BtnAdd_Click(sender As Object, e As EventArgs) Handles BtnAdd.Click
        ValidaTodo()
        If HayError Then Exit Sub
        If Existe() Then
            TxtError = "The Place already Exists"
            HayError = True
            MostrarError()
            Exit Sub
        End If
        ' A True result from WritDatos stops before the reload, so the grid keeps showing the old
        ' list.
        If Conex.WritDatos("Ges19PLug", "(G19wLugar, G19wLMon)", "('" & Replace(wKey, "'", "''") & "', " & SqlMon() & ")") Then Exit Sub
        CargarDt()
    End Sub

    Private Sub BtnUpd_Click(sender As Object, e As EventArgs) Handles BtnUpd.Click
        ValidaTodo()
        If HayError Then Exit Sub
        If Existe() = False Then
            TxtError = "The Place Does Not Exist"
            HayError = True
            MostrarError()
            Exit Sub
        End If
        ' Only the amount changes; the place name is the row's key.
        If Conex.UpdaDatos("Ges19PLug", "G19wLMon = " & SqlMon(), "G19wLugar = '" & Replace(wKey, "'", "''") & "'") Then Exit Sub
        CargarDt()
    End Sub

    Private Sub BtnDel_Click(sender As Object, e As EventArgs) Handles BtnDel.Click
        ValidaTodo()
        If HayError Then Exit Sub
        If Existe() = False Then
            TxtError = "The Place Does Not Exist"
            HayError = True
            MostrarError()
            Exit Sub
        End If
        ' Any answer other than Yes cancels.
        If MessageBox.Show("Delete: " & wKey & " ?", Me.Name, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        If Conex.DeltDatos("Ges19PLug", "G19wLugar = '" & Replace(wKey, "'", "''") & "'") Then Exit Sub
        ' After a deletion the boxes are emptied so the removed key is not reused by accident.
        TxtG19wLugar.Text = ""
        TxtG19wLMon.Text = ""
        CargarDt()
    End Sub

    Private Sub DgG19P_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgG19P.CellClick
        If DgG19P.RowCount <= 0 Or e.RowIndex < 0 Then Exit Sub
        ' Only copies values; the next button still re-validates and normalises them.
        TxtG19wLugar.Text = DgG19P.Rows(e.RowIndex).Cells("G19wLugar").Value
        TxtG19wLMon.Text = DgG19P.Rows(e.RowIndex).Cells("G19wLMon").Value
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
