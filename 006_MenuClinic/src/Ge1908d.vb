' Shows a modal list of past-due appointments, up to the server's current date, in a grid filled
' through ClGes19App. From the list the operator can view, modify or delete one appointment, or
' move the whole listed set out of pending. The grid click handler stores the chosen appointment
' id in a shared field, and the helper methods read that field afterwards. The modify, delete,
' move and new-appointment actions reload the grid, so the table and its count stay current.
' Operators above level 1 lose the modify, delete and move controls.
Option Strict Off
Option Explicit On

Public Class Ge1908d
    Dim wg19 As ClGes19App = Nothing
    Dim PrgTitulo As String = "Confirm these APPOINTMENTS as EXECUTED or Canceled"
    Dim TxtError As String
    Dim HayError As Boolean = False
    Dim SavIde As Integer = 0

    ''' <summary>
    ''' The captions, date, time and grid are filled before ShowDialog, which blocks until the form
    ''' is closed.
    ''' </summary>
    Public Sub PrgGe1908d()
        Me.Text = Me.Name + ",  Operator: " + LanmedexComun.SegLanmedex.Wp03a.P03aNombre.Trim + ", Level: " + CStr(LanmedexComun.SegLanmedex.Wp03a.P03aNIV)
        LblTitulo.Text = LanmedexComun.ClinDTMem.wg01.G01NAM.Trim + vbCrLf + PrgTitulo
        FechaHoraServidor()
        CargarDataGrid()
        '-----  inicializar Pantalla
        Me.ShowDialog()
    End Sub

    Private Sub FechaHoraServidor()
        ' The date is built from fixed positions in G00Hoy: characters 5–7, then 8–9, a dash, then
        ' the first four. G00Hoy needs at least 10 characters, or Substring throws.
        LblFecha.Text = LanmedexComun.ClinDTMem.wg00.G00Hoy.Substring(5, 3) + LanmedexComun.ClinDTMem.wg00.G00Hoy.Substring(8, 2) + "-" + LanmedexComun.ClinDTMem.wg00.G00Hoy.Substring(0, 4)
        LblTime.text = LanmedexComun.ClinDTMem.GivmeTheTime()
    End Sub

    Private Sub CargarDataGrid()
        '-------------------------
        wg19 = New ClGes19App
        wg19.wFehHas = LanmedexComun.ClinDTMem.wg00.G00Hoy
        wg19.LlenaTablasDeCitasVencidas()
        ' Only the columns defined in the designer appear, each bound by its DataPropertyName.
        DgG19.AutoGenerateColumns = False
        DgG19.DataSource = wg19.dt19wApp1
        '-------------------------------------
        If LanmedexComun.SegLanmedex.Wp03a.P03aNIV > 1 Then
            DgG19.Columns("BtnEli").Visible = false
            DgG19.Columns("BtnMod").Visible = false
            BtnMove.Visible = False
        End If
        '-----------------------
        LblCanOpen.Text = CStr(wg19.dt19wApp1.Rows.Count)
    End Sub

    Private Sub VerDetalle()
        Dim wfrmg1905a As New Ge1905a
        wfrmg1905a.PrgGe1905a(SavIde)
    End Sub

    Private Sub ModificarCita()
        Dim wfrmg1901b As New Ge1901b
        wfrmg1901b.PrgGe1901b(SavIde)
        CargarDataGrid()
    End Sub

    Private Sub EliminaApp()
        Dim wfrmg1905 As New Ge1905a
        wfrmg1905.PrgGe1905Eli(SavIde)
        CargarDataGrid()
    End Sub
    ''' <summary>
    ''' Header clicks (RowIndex -1) and an empty grid are ignored. The action is chosen by the
    ''' clicked column's DataPropertyName, and clicks on any other column do nothing.
    ''' </summary>
    Private Sub DgG19_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgG19.CellClick
        If DgG19.RowCount < 1 Then Exit Sub
        If e.RowIndex < 0 Then Exit Sub
        If DgG19.CurrentRow.Index < 0 Then Exit Sub
        If DgG19.Columns(DgG19.CurrentCell.ColumnIndex).DataPropertyName = "BtnVer" Then
            SavIde = DgG19.CurrentRow.Cells("G19Ide").Value
            VerDetalle()
        ElseIf DgG19.Columns(DgG19.CurrentCell.ColumnIndex).DataPropertyName = "BtnMod" Then
            SavIde = DgG19.CurrentRow.Cells("G19Ide").Value
            ModificarCita()
        ElseIf DgG19.Columns(DgG19.CurrentCell.ColumnIndex).DataPropertyName = "BtnEli" Then
            SavIde = DgG19.CurrentRow.Cells("G19Ide").Value
            EliminaApp()
        Else
        End If
    End Sub

    Private Sub BtnMove_Click(sender As Object, e As EventArgs) Handles BtnMove.Click
        '---------Verifica que hay algo por cargar
        If wg19.dt19wApp1.Rows.Count < 1 Then Exit Sub
        '-------------------------------
        TxtError = "Are you sure ? (Move from PENDING to End Service)"
        '---------
        Dim wRespuesta = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Information)
        If wRespuesta = DialogResult.No Then Exit Sub

        '------------------------------
        Dim wg19Fin As New ClGes19App
        ' The move works on the table shown in the grid, passed to a separate ClGes19App instance.
        ' The grid is then reloaded.
        wg19Fin.PasoFinalCitasEnDt(wg19.DT19wApp1)
        '-----------------------------------
        CargarDataGrid()

    End Sub

    Private Sub BtnApp_Click(sender As Object, e As EventArgs) Handles BtnApp.Click
        '------------
        Me.Visible = False
        Dim wfrmg1901 As New Ge1901
        wfrmg1901.PrgGe1901a
        '------------------------
        CargarDataGrid()
        '-------------
        Me.Visible = True
    End Sub

    Private Sub BntEnter_Click(sender As Object, e As EventArgs) Handles BntEnter.Click
        CargarDataGrid()
    End Sub

    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    Private Sub DgG19_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgG19.CellContentClick

    End Sub
End Class
