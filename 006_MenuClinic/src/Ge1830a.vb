' A form that lists one customer's appointment rows in a grid and lets the operator document a
' goal against each row. CliGe1830a stores the customer and appointment. It checks that goals
' exist through ClGes18Hi3, loads the rows through ClGes18Hi4, and opens modally only when rows
' came back. A grid button click copies the row's keys into the shared wG18h4 object. The code
' then picks a new goal through Ge1821b or re-finds the existing one, passes wG18h4 to Ge1830b and
' reloads the grid.
Imports LanmedexComun.SegLanmedex
Public Class Ge1830a

    Private wG18h3 As ClGes18Hi3 = Nothing
    Private wG18h4 As ClGes18Hi4 = Nothing
    Private PrgTitulo As String = "Customers: Appointment's Evaluation"
    Private TxtError As String
    Private HayError As Boolean = False
    Private wCus As Integer = 0
    Private wApp As Integer = 0

    ''' <summary>
    ''' Entry point for callers; ShowDialog runs only at the end, so the form is never displayed
    ''' when there are no goals or no rows.
    ''' </summary>
    Public Sub CliGe1830a(pCus As Integer, pApp As Integer)
        Text = Name + ",  Operator: " + SegLanmedex.Wp03a.P03aNombre.Trim() + ", Level: " + CStr(SegLanmedex.Wp03a.P03aNIV)

        wCus = pCus
        wApp = pApp

        Buscar_H3()
        If HayError Then
            Exit Sub
        End If

        CargarDatos(wCus, wApp)

        If wG18h4.Dt4.Rows.Count > 0 Then
            ShowDialog()

        End If

    End Sub

    ''' <summary>
    ''' Solo_Goals is set before LeeReg; an empty Dt3 shows the error and sets HayError so
    ''' CliGe1830a stops before loading rows.
    ''' </summary>
    Private Sub Buscar_H3()

        wG18h3 = New ClGes18Hi3()
        wG18h3.G18H3Cus = wCus
        wG18h3.Solo_Goals = True
        wG18h3.LeeReg()

        If wG18h3.Dt3.Rows.Count < 1 Then
            TxtError = "You must first create the goals to be able to document the appointments"
            MessageBox.Show(TxtError,
                               PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
            HayError = True
            Close()
        End If

    End Sub
    ''' <summary>
    ''' Creates a new wG18h4 on every call, so keys set on the previous object are dropped and the
    ''' grid is rebound to the fresh Dt4.
    ''' </summary>
    Private Sub CargarDatos(pCus As Integer, pApp As Integer)

        wG18h4 = New ClGes18Hi4()
        wG18h4.G19Cus = pCus
        wG18h4.G18H4App = pApp
        wG18h4.Lee_App()

        DGGes19.AutoGenerateColumns = False
        DGGes19.DataSource = (wG18h4.Dt4)

        If wG18h4.Dt4.Rows.Count < 1 Then
            Close()
        End If


        ' Still runs after Close when Dt4 is empty.
        LblClt.Text = "Customer: " + wG18h4.G19Cus.ToString + " - " + wG18h4.G11NamCus.Trim

    End Sub

    Private Sub MostrarError()

    End Sub

    ''' <summary>
    ''' The form stays hidden while the Ge1821a consultation runs and reappears when that call
    ''' returns.
    ''' </summary>
    Private Sub ConsultarCliente(ByRef pCod As Integer)

        Me.Visible = False

        Dim LxCte As New Ge1821a
        LxCte.CliGe1821a_Consulta(pCod)

        Me.Visible = True
        HayError = False
        MostrarError()

    End Sub

    Private Sub Documentar_Add_Goal()

        Dim xG18H3b As New Ge1821b
        xG18H3b.CliGe1821b_Seleccionar_Goal(wCus)

        ' A Nothing result from the goal selector leaves wG18h4 unchanged.
        If xG18H3b.RetornoGe1821b Is Nothing Then
            Return
        End If

        wG18h4.G18H4Ct1 = xG18H3b.RetornoGe1821b.G18H3Ct1
        wG18h4.G18H4Ct2 = xG18H3b.RetornoGe1821b.G18H3Ct2
        wG18h4.G18H4Ct3 = xG18H3b.RetornoGe1821b.G18H3Ct3
        wG18h4.G18H4Tex = " "
        wG18h4.BuscarEnDt_Codigo(wG18h4.G18H4Cus, wG18h4.G18H4App,
                                     wG18h4.G18H4Ct1, wG18h4.G18H4Ct2, wG18h4.G18H4Ct3)
        ' Copied after the lookup, from the goal just picked.
        wG18h4.G18H3Tex = xG18H3b.RetornoGe1821b.G18H3Tex

        Ejecutar_Ge1830b()

    End Sub

    Private Sub Documentar_Mod_Goal()

        ' An Integer compared with Nothing tests for 0; DgGes19_Click leaves 0 here when the row's
        ' goal keys could not be read.
        If wG18h4.G18H4Ct3 = Nothing Then Return

        ' The click handler sets only App and the Ct keys, so the customer is taken from G19Cus.
        wG18h4.G18H4Cus = wG18h4.G19Cus
        wG18h4.BuscarEnDt_Codigo(wG18h4.G18H4Cus, wG18h4.G18H4App,
                                     wG18h4.G18H4Ct1, wG18h4.G18H4Ct2, wG18h4.G18H4Ct3)
        ' Stops when no row matches the clicked keys.
        If wG18h4.Existe = False Then
            Return
        End If

        wG18h3.BuscarEnDt_Codigo(wG18h4.G18H4Cus, wG18h4.G18H4Ct1,
                                     wG18h4.G18H4Ct2, wG18h4.G18H4Ct3)
        wG18h4.G18H3Tex = wG18h3.G18H3Tex

        Ejecutar_Ge1830b()

    End Sub
    Private Sub Ejecutar_Ge1830b()

        wG18h4.G18H4Cus = wG18h4.G19Cus

        ' Both tests mean zero, so a zero customer or appointment skips the edit form.
        If wG18h4.G18H4Cus = Nothing Then Return
        If wG18h4.G18H4App = Nothing Then Return

        Dim xG18h4 As New Ge1830b
        xG18h4.CliGe1830b_Add(wG18h4)

        ' Reload so the grid shows what Ge1830b saved.
        CargarDatos(wCus, wApp)

    End Sub

    Private Sub DgGes19_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGGes19.CellClick
        ' A negative RowIndex means a header click. The column's DataPropertyName selects the
        ' action, and DgGes19_Click runs first so the keys are loaded.
        If e.RowIndex < 0 Then Exit Sub
        If DGGes19.RowCount > 0 Then
            If DGGes19.CurrentRow.Index >= 0 Then
                If DGGes19.Columns(DGGes19.CurrentCell.ColumnIndex).DataPropertyName = "BtnAdd" Then
                    DgGes19_Click()
                    Documentar_Add_Goal()
                ElseIf DGGes19.Columns(DGGes19.CurrentCell.ColumnIndex).DataPropertyName = "BtnMod" Then
                    DgGes19_Click()
                    Documentar_Mod_Goal()
                ElseIf DGGes19.Columns(DGGes19.CurrentCell.ColumnIndex).DataPropertyName = "BtnVer" Then
                    Return
                End If
            End If
        End If
    End Sub
    Private Sub DgGes19_Click()

        ' This conversion is outside the Try, so a bad G19Ide value is not caught here.
        wG18h4.G18H4App = CInt(DGGes19.CurrentRow.Cells("G19Ide").Value.ToString)
        Try
            wG18h4.G18H4Ct1 = CInt(DGGes19.CurrentRow.Cells("G18H4Ct1").Value.ToString)
            wG18h4.G18H4Ct2 = CInt(DGGes19.CurrentRow.Cells("G18H4Ct2").Value.ToString)
            wG18h4.G18H4Ct3 = CInt(DGGes19.CurrentRow.Cells("G18H4Ct3").Value.ToString)
        Catch ex As Exception
            wG18h4.G18H4Ct1 = 0
            wG18h4.G18H4Ct2 = 0
            wG18h4.G18H4Ct3 = 0
        End Try

    End Sub

    ' *****************************************************
    ' Caso no se encuentren los historiales,
    ' CON CellFormatting llena las Reportings not Found
    ' *****************************************************
    Private Sub DGGes19_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGGes19.CellFormatting

        If DGGes19.Columns(e.ColumnIndex).Name = "G18H4Tex" Then
            ' A row with no documented text shows a blank cell on a steel blue background.
            If IsDBNull(e.Value) Then
                e.Value = " "
                e.CellStyle.BackColor = Color.SteelBlue
            End If
        End If

    End Sub
    Private Sub BtnEnter_Click(sender As Object, e As EventArgs) Handles BtnEnter.Click
        ' Reloads the grid for the same customer and appointment.
        CargarDatos(wCus, wApp)
    End Sub
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Close()
    End Sub

End Class
