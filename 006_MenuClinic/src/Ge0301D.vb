''' <summary>
''' Maintains the department list of the current company, with a grid of existing departments and
''' text boxes for code and name. Ge0301Dept loads the list and shows the form modally. Add needs
''' both code and name; Delete needs only the code and a Yes answer. Duplicates and missing codes
''' are checked against the table from the last CargarDt03d. After each change CargarDt03d rereads
''' storage and refreshes the shared in-memory copy.
''' </summary>
Public Class Ge0301D
    Private wg03d As ClGes03Dpt = Nothing

    Private PrgTitulo As String = "Departments Organization"
    Private TxtError As String = ""
    Private HayError As Boolean = False

    Public Sub Ge0301Dept()
        Me.Text = Me.Name & ",  Operator: " & SegLanmedex.Wp03a.P03aNombre.Trim & ", Level: " & SegLanmedex.Wp03a.P03aNIV & ",  (" & ClinDTMem.wg01.G01NAM.Trim & ")"
        LblTitulo.Text = PrgTitulo
        CargarDt03d()
        Me.ShowDialog()
    End Sub

    Private Sub CargarDt03d()
        wg03d = New ClGes03Dpt
        ' The list is limited to the company of the current session.
        wg03d.G03dCia = ClinDTMem.wg01.G01CIA
        wg03d.LeeReg()
        DgG03d.AutoGenerateColumns = False
        DgG03d.DataSource = wg03d.Dt03d
        LblCanReg.Text = "Selected: " & wg03d.Dt03d.Rows.Count
        ' La copia en memoria (combos de Ge1101a, Ge1909e) se refresca.
        ClinDTMem.CargarGes03Dpt()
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

    Private Sub ValidaTodo(pConNombre As Boolean)
        HayError = False
        TxtError = ""
        ' The code is trimmed and upper-cased before any check, so " adm " is checked and stored
        ' as "ADM".
        TxtG03dDpt.Text = TxtG03dDpt.Text.Trim.ToUpper
        TxtG03dNam.Text = TxtG03dNam.Text.Trim
        If TxtG03dDpt.Text.Length < 1 Then
            TxtError = "The Department Code is Required"
            HayError = True
            TxtG03dDpt.Focus()
        ElseIf pConNombre And TxtG03dNam.Text.Length < 1 Then
            TxtError = "The Department Name is Required"
            HayError = True
            TxtG03dNam.Focus()
        End If
        MostrarError()
    End Sub

    Private Function ExisteDpt() As Boolean
        ' Quotes are doubled for the filter, so a code O'B becomes G03dDpt = 'O''B'. The check
        ' uses the loaded rows, not a fresh read.
        Return wg03d.Dt03d.Select("G03dDpt = '" & Replace(TxtG03dDpt.Text, "'", "''") & "'").Length > 0
    End Function

    Private Sub BtnAdd_Click(sender As Object, e As EventArgs) Handles BtnAdd.Click
        ValidaTodo(True)
        If HayError Then Exit Sub
        ' A code already in the loaded table is rejected before anything is written.
        If ExisteDpt() Then
            TxtError = "The Department already Exists"
            HayError = True
            MostrarError()
            Exit Sub
        End If
        Dim wNew As New ClGes03Dpt
        wNew.G03dCia = ClinDTMem.wg01.G01CIA
        wNew.G03dDpt = TxtG03dDpt.Text
        wNew.G03dNam = TxtG03dNam.Text
        wNew.GrabaReg()
        ' The reload shows the new row and refreshes the in-memory copy used elsewhere.
        CargarDt03d()
    End Sub

    Private Sub BtnDel_Click(sender As Object, e As EventArgs) Handles BtnDel.Click
        ValidaTodo(False)
        If HayError Then Exit Sub
        If ExisteDpt() = False Then
            TxtError = "The Department Does Not Exist"
            HayError = True
            MostrarError()
            Exit Sub
        End If
        ' Any answer other than Yes leaves the department and the text boxes untouched.
        If MessageBox.Show("Delete the Department: " & TxtG03dDpt.Text & " ?", Me.Name, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        Dim wDel As New ClGes03Dpt
        wDel.G03dCia = ClinDTMem.wg01.G01CIA
        wDel.G03dDpt = TxtG03dDpt.Text
        wDel.EliminarReg()
        ' The boxes are cleared before the reload, so the deleted code is not left ready for
        ' another action.
        TxtG03dDpt.Text = ""
        TxtG03dNam.Text = ""
        CargarDt03d()
    End Sub

    Private Sub DgG03d_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgG03d.CellClick
        ' A click on the header row arrives with RowIndex -1 and is ignored.
        If DgG03d.RowCount <= 0 Or e.RowIndex < 0 Then Exit Sub
        ' Loading the clicked row into the boxes is how a row is chosen for Delete.
        TxtG03dDpt.Text = DgG03d.Rows(e.RowIndex).Cells("G03dDpt").Value
        TxtG03dNam.Text = DgG03d.Rows(e.RowIndex).Cells("G03dNam").Value
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
