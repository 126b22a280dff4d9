' Windows form that lists customers with their initial evaluation text, filtered by code, name,
' surname or situation, and opens other forms to edit, document or view one customer. CliGe1826a
' checks the operator level, then CargarDatos loads records into a ClGes18Hi1 and
' MostrarDirectorio filters them into its Dv0 view bound to the grid. Edits reload both steps,
' while documenting and viewing do not. WrkSit holds the situation filter, and TxtError with
' HayError carry a message to MostrarError.
Imports LanmedexComun.ClinDTMem

Public Class Ge1826a
    Dim wG18h1 As ClGes18Hi1 = Nothing
    Dim PrgTitulo As String = "Customers: Initial Evaluation"
    Dim TxtError As String
    Dim HayError As Boolean = False
    Dim Codigo As Integer = 0
    ''' <summary>
    ''' The "*" marker makes the first combo change only switch to "A" without querying, because
    ''' wG18h1 does not exist yet at that point.
    ''' </summary>
    Dim WrkSit As String = "*"


    Public Function CliGe1826a() As String

        Me.Text = Me.Name + ",  Operator: " +
                  LanmedexComun.SegLanmedex.Wp03a.P03aNombre.Trim +
                  ", Level: " + CStr(LanmedexComun.SegLanmedex.Wp03a.P03aNIV)

        Me.LblTitulo.Text = Me.LblTitulo.Text +
                            vbCrLf +
                            ClinDTMem.wG01.G01NAM.Trim()

        ' Only levels below 2 may continue; any other level gets an error, the form closes and
        ' "Error" is returned.
        If LanmedexComun.SegLanmedex.Wp03a.P03aNIV < 2 Then
        Else
            TxtError = "Your Security Level is not property for this Function"
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            Return "Error"
        End If

        '---------------------------------------------
        'Aqui se inicia el Form
        '---------------------------------------------
        ComboSit.SelectedIndex = 0
        ' CargarDatos must run before MostrarDirectorio, which calls methods on the wG18h1 object
        ' it creates.
        CargarDatos()
        MostrarDirectorio()

        ' The call blocks until the form is closed, so "Ok" is returned only afterwards.
        Me.ShowDialog()
        Return "Ok"

    End Function


    ''' <summary>
    ''' A new object is built on each call, and the situation is set before LeeReg0 so the load uses
    ''' the current filter.
    ''' </summary>
    Private Sub CargarDatos()
        wG18h1 = New ClGes18Hi1
        wG18h1.G10Sit = WrkSit
        wG18h1.LeeReg0()
    End Sub

    Private Sub MostrarDirectorio()

        ' A code box that is empty or not numeric becomes 0; for example, an empty box sends 0
        ' with the name and surname texts.
        If IsNumeric(TxtCod.Text) Then Codigo = CInt(TxtCod.Text) Else Codigo = 0
        If TxtNam.Text.Length > 0 Then TxtNam.Text = TxtNam.Text.Trim()
        If TxtApe.Text.Length > 0 Then TxtApe.Text = TxtApe.Text.Trim()

        wG18h1.CrearDataView(Codigo, TxtNam.Text, TxtApe.Text, WrkSit)

        ' Only the designer columns are shown, bound by DataPropertyName.
        DGGes11.AutoGenerateColumns = False
        DGGes11.DataSource = wG18h1.Dv0
        TxtMsg.Text = "Total Registers: " + wG18h1.Dv0.Rows.Count.ToString()

    End Sub


    ''' <summary>
    ''' TxtError is cleared after display, so a later call with no new message blanks the box and
    ''' restores the title colour.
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
    ''' <summary>
    ''' This form is hidden while the edit form runs, then the data is reloaded because the record
    ''' may have changed.
    ''' </summary>
    Private Sub ModificarCliente(ByRef pCod As Integer)
        Me.Visible = False
        Dim wProg As New Ge1821a
        wProg.CliGe1821a(pCod)
        Me.Visible = True
        '
        CargarDatos()
        MostrarDirectorio()
        '
        HayError = False
        MostrarError()
    End Sub
    Private Sub Documentar_App(ByRef pCod As Integer,
                               ByRef pTex As String)
        ' A null evaluation cell arrives as an empty string, so documenting is refused. HayError
        ' is reset so later messages default to normal colour.
        If (pTex.Length < 2) Then
            TxtError = "You must first create the initial evaluation"
            HayError = True
            MostrarError()
            HayError = False
        Else
            Me.Visible = False
            Dim wProg As New Ge1830a
            wProg.CliGe1830a(pCod, 0)
            Me.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' Viewing changes nothing, so the list is not reloaded.
    ''' </summary>
    Private Sub ConsultarCliente(ByRef pCod As Integer)
        Me.Visible = False
        Dim wProg As New Ge1821a
        wProg.CliGe1821a_Consulta(pCod)
        Me.Visible = True

        HayError = False
        MostrarError()

    End Sub
    Private Sub txtCOD_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCod.KeyPress
        Dim key As Char = e.KeyChar
        ' Only digits, backspace and comma reach the box. Either way, the other two filters are
        ' cleared, so one criterion is typed at a time.
        If (key >= "0"c AndAlso key <= "9"c) Or key = ControlChars.Back Or key = "," Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        '-----------------------------------------------
        If TxtApe.Text.Length > 0 Then
            TxtApe.Text = ""
        End If
        If TxtNam.Text.Length > 0 Then
            TxtNam.Text = ""
        End If
    End Sub
    Private Sub txtNam_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtNam.KeyPress
        '-----------------------------------------------
        If TxtApe.Text.Length > 0 Then
            TxtApe.Text = ""
        End If
        If TxtCod.Text.Length > 0 Then
            TxtCod.Text = ""
        End If
    End Sub

    Private Sub txtApe_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtApe.KeyPress
        If TxtNam.Text.Length > 0 Then
            TxtNam.Text = ""
        End If
        If TxtCod.Text.Length > 0 Then
            TxtCod.Text = ""
        End If
    End Sub
    Private Sub ComboSit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboSit.SelectedIndexChanged
        ' The first change, fired when CliGe1826a selects index 0, only replaces the "*" marker.
        If WrkSit = "*" Then
            WrkSit = "A"
        Else
            ' The first letter of the item is the situation code. "T" becomes an empty string,
            ' sent to CrearDataView as the situation filter.
            WrkSit = ComboSit.SelectedItem.substring(0, 1)
            If WrkSit = "T" Then WrkSit = ""
            MostrarDirectorio()
        End If
    End Sub

    Private Sub DgGes11_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGGes11.CellClick
        ' Header clicks have RowIndex -1 and are ignored.
        If e.RowIndex < 0 Then Exit Sub
        If DGGes11.RowCount() > 0 Then
            If DGGes11.CurrentRow.Index >= 0 Then
                Dim wCod As Integer
                ' The action comes from the clicked column's DataPropertyName, and the customer
                ' code is always read from the G10Cod cell.
                If DGGes11.Columns(DGGes11.CurrentCell.ColumnIndex).DataPropertyName = "BtnMod" Then
                    wCod = CInt(DGGes11.CurrentRow.Cells.Item("G10Cod").Value.ToString)
                    ModificarCliente(wCod)
                ElseIf DGGes11.Columns(DGGes11.CurrentCell.ColumnIndex).DataPropertyName = "BtnApp" Then
                    wCod = CInt(DGGes11.CurrentRow.Cells.Item("G10Cod").Value.ToString)
                    Dim wtex As String = DGGes11.CurrentRow.Cells.Item("G18H1TexA").Value.ToString
                    Documentar_App(wCod, wtex)
                ElseIf DGGes11.Columns(DGGes11.CurrentCell.ColumnIndex).DataPropertyName = "BtnVer" Then
                    wCod = CInt(DGGes11.CurrentRow.Cells.Item("G10Cod").Value.ToString)
                    ConsultarCliente(wCod)
                Else

                End If
            Else

            End If
        Else

        End If
    End Sub
    Private Sub DgGes11_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGGes11.CellFormatting
        ' A null evaluation text is shown blank on pink, marking customers without an initial
        ' evaluation.
        If DGGes11.Columns(e.ColumnIndex).Name = "G18H1TexA" Then
            If IsDBNull(e.Value) Then
                e.Value = " "
                e.CellStyle.BackColor = Color.Pink
            End If
        End If
    End Sub
    Private Sub BtnEnter_Click(sender As Object, e As EventArgs) Handles BtnEnter.Click
        MostrarDirectorio()
    End Sub
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

End Class
