' Shows a company's accounting periods in a grid and lets the operator pick one. The caller
' invokes ContCh0206a, which fills the caption and company label, loads the full period table from
' the shared in-memory store ConDTMem and then blocks in ShowDialog. Grid clicks either narrow the
' list to one exercise, reload the full list, or copy the clicked row into RetornoCh0206a and
' close. The caller reads that field after ContCh0206a returns, and it stays Nothing if the form
' closes without a selection.
Imports SaguComun.ConDtMem
Imports SaguComun.SegSagu
Public Class CH0206a

    ''' <summary>
    ''' Stays Nothing until a row is chosen through the BtnSel column; it is filled just before
    ''' Close.
    ''' </summary>
    Public RetornoCh0206a As RetornoCh0206a = Nothing

    Dim Programa As String = "CH0206a"
    Dim PrgTitulo As String = Programa & " - Consulta de Períodos "
    Dim w02Cia As Integer = 0
    Dim w02Ejr As Integer = 0

    Dim HayError As Boolean
    Dim IN49 As Boolean

    Dim strRetorno As String
    Dim Titulo As String = "CH0206a: Consulta Fechas de Fin de Período "
    Dim TxtError As String

    Public Sub ContCh0206a(ByVal pEjr As Integer)
        Text = Text & " Operador: " & SegSagu.Wp03a.P03aNombre.Trim() & ", Nivel: " & SegSagu.Wp03a.P03aNIV
        w02Ejr = pEjr
        LblCia.Text = ConDTMem.wCon01c.C01Cia & ": " & ConDTMem.wCon01c.C01Nom.Trim()
        w02Cia = ConDTMem.wCon01c.C01Cia
        BuscaData()
        ShowDialog()
    End Sub
    Private Sub BuscaData()
        Cursor = Cursors.WaitCursor
        ' The shared period data is loaded only when nothing is loaded yet; later calls reuse what
        ' ConDTMem already holds.
        If ConDTMem.wCon02e Is Nothing Then ConDTMem.CargarCon02()

        DG_Con02.AutoGenerateColumns = False
        DG_Con02.DataSource = ConDTMem.wCon02e.Dt02
        ' The count is taken after binding, so an empty table shows zero here and then the message
        ' below.
        LblCanReg.Text = "Registros: " & DG_Con02.RowCount
        Cursor = Cursors.Default

        If ConDTMem.wCon02e.Dt02.Rows.Count < 1 Then
            TxtError = " No hay Registros para Mostrar "
            MessageBox.Show(TxtError, Titulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    Private Sub BuscaEjercicio()
        If ConDTMem.wCon02e Is Nothing Then ConDTMem.CargarCon02()
        ' Ubicar_EyP is called with the chosen exercise and period 0, and the grid then binds to
        ' DtVi instead of the full Dt02.
        ConDTMem.wCon02e.Ubicar_EyP(w02Ejr, 0)
        DG_Con02.AutoGenerateColumns = False
        DG_Con02.DataSource = ConDTMem.wCon02e.DtVi
        LblCanReg.Text = "Registros: " & DG_Con02.RowCount
    End Sub
    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs)
        Dim caracter As Char = e.KeyChar
        ' Verificar si la tecla pulsada no es un digito
        If (caracter >= "0"c AndAlso caracter <= "9"c) Or (caracter = ChrW(Keys.Back)) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub DG_Con02_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_Con02.CellClick
        If DG_Con02.RowCount > 0 Then
            If e.RowIndex >= 0 Then
                ' The clicked column's DataPropertyName picks the action: BtnVer filters, BtnSel
                ' returns the row, and any other column restores the unfiltered list.
                If DG_Con02.Columns.Item(DG_Con02.CurrentCell.ColumnIndex).DataPropertyName = "BtnVer" Then
                    ' These fields are overwritten so that BuscaEjercicio filters by the clicked
                    ' row's exercise.
                    w02Cia = DG_Con02.CurrentRow.Cells("C02Cia").Value
                    w02Ejr = DG_Con02.CurrentRow.Cells("C02Ejr").Value
                    BuscaEjercicio()

                ElseIf DG_Con02.Columns.Item(DG_Con02.CurrentCell.ColumnIndex).DataPropertyName = "BtnSel" Then
                    RetornoCh0206a = New RetornoCh0206a
                    RetornoCh0206a.C02CIA = DG_Con02.CurrentRow.Cells("C02Cia").Value
                    RetornoCh0206a.C02Ejr = DG_Con02.CurrentRow.Cells("C02Ejr").Value
                    RetornoCh0206a.C02Pdo = DG_Con02.CurrentRow.Cells("C02Pdo").Value
                    RetornoCh0206a.C02FehD = DG_Con02.CurrentRow.Cells("C02FehD").Value
                    RetornoCh0206a.C02FehH = DG_Con02.CurrentRow.Cells("C02FehH").Value
                    Close()
                Else
                    BuscaData()
                End If
            End If
        End If
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Close()
    End Sub
End Class
''' <summary>
''' Holds the chosen row: company, exercise, period and the from/to dates as strings, each taken
''' from the matching grid cell.
''' </summary>
Public Class RetornoCh0206a
    Public C02CIA As Integer
    Public C02Ejr As Integer
    Public C02Pdo As Integer
    Public C02FehD As String
    Public C02FehH As String
End Class
