'---------------------------------------------------------------------------
Public Class Ge1908a
    ''' <summary>
    ''' Shared by every handler: CargarDataGrid replaces it with a fresh instance on each reload,
    ''' and the click handlers load G19Ide and G19Cus into it before passing it to the follow-up
    ''' screens.
    ''' </summary>
    Dim wg19 As ClGes19App = Nothing
    Dim PrgTitulo As String = "Clinical Appointments and Services"
    Dim TxtError As String
    Dim HayError As Boolean = False
    '--------------------------------------------------------------------------------
    Public Sub PrgGe1908a()

        'Muestra el titulo del programa, usuario y nivel de acceso                                    
        Me.Text = Me.Name + ",  Operator: " + LanmedexComun.SegLanmedex.Wp03a.P03aNombre.Trim + ", Level: " & LanmedexComun.SegLanmedex.Wp03a.P03aNIV
        ' The title label shows the clinic name on one line and PrgTitulo on the next.
        LblTitulo.Text = LanmedexComun.ClinDTMem.wg01.G01NAM.Trim + vbCrLf + PrgTitulo
        'muestra la fecha del dia de hoy en el servidor y me organizo la fecha y la hora pra poder grabar 

        FechaHoraServidor()

        ' The grids are filled before ShowDialog, so the form never opens empty; ShowDialog blocks
        ' this call until BtnExit closes the form.
        CargarDataGrid()
        Me.ShowDialog()
    End Sub
    '--------------------------------------------------------------------------------
    Private Sub FechaHoraServidor()
        ' Rearranges G00Hoy by character position: for a value laid out as yyyy-mm-dd,
        ' Substring(5,3) gives "mm-", Substring(8,2) gives "dd" and Substring(0,4) gives "yyyy",
        ' producing "mm-dd-yyyy". A value shorter than 10 characters makes Substring throw.
        LblFecha.Text = LanmedexComun.ClinDTMem.wg00.G00Hoy.Substring(5, 3) + LanmedexComun.ClinDTMem.wg00.G00Hoy.Substring(8, 2) + "-" + LanmedexComun.ClinDTMem.wg00.G00Hoy.Substring(0, 4)
        LblTime.Text = LanmedexComun.ClinDTMem.GivmeTheTime()
    End Sub
    '--------------------------------------------------------------------------------
    Private Sub CargarDataGrid()
        ' A new object on each reload discards whatever G19Ide, G19Cus or step a handler had set
        ' on the previous one.
        wg19 = New ClGes19App
        ' wFehHas is set before LlenaTablasDeCitas so the fill runs with the server's current day.
        wg19.wFehHas = LanmedexComun.ClinDTMem.wg00.G00Hoy
        'llena los 3 dataset con los 3 estados de citas
        wg19.LlenaTablasDeCitas()

        'defino la tabla que va a alimentar al grid
        DgG19a.AutoGenerateColumns = False
        ' Columns are predefined in the designer, so AutoGenerateColumns stays off; each count
        ' label reflects its table's rows at bind time and only changes on the next reload.
        DgG19a.DataSource = wg19.Dt19wApp1
        LblCanOpen.Text = CStr(wg19.Dt19wApp1.Rows.Count)

        DgG19b.AutoGenerateColumns = False
        DgG19b.DataSource = wg19.Dt19wApp2
        LblCanArri.Text = CStr(wg19.Dt19wApp2.Rows.Count)

        DgG19c.AutoGenerateColumns = False
        DgG19c.DataSource = wg19.Dt19wApp3
        LblCanProc.Text = CStr(wg19.Dt19wApp3.Rows.Count)

    End Sub
    '--------------------------------------------------------------------------------
    Private Sub VerDetalleG11(ByVal wG11Cod)
        ' The list is hidden while the customer screen runs and shown again once PrgGe1105a
        ' returns.
        Me.Visible = False
        Dim ws11 As New Ge1105a
        ws11.PrgGe1105a(wG11Cod)
        Me.Visible = True
    End Sub
    '--------------------------------------------------------------------------------
    Private Sub VerDetalleG19(ByVal pSavIde)
        Me.Visible = False
        Dim ws19 As New Ge1905a
        ws19.PrgGe1905a(pSavIde)
        Me.Visible = True
    End Sub
    '--------------------------------------------------------------------------------
    Private Sub ElClienteLlego()
        Cursor = Cursors.WaitCursor
        Dim Pantalla1901c As New Ge1901c
        ' Ge1901c receives the shared wg19, already positioned by BuscarEnDt on the clicked row;
        ' the grids are reloaded afterwards to show the changed state.
        Pantalla1901c.PrgGe1901c(wg19)
        CargarDataGrid()
        Cursor = Cursors.Default
    End Sub
    '--------------------------------------------------------------------------------
    Private Sub ElClienteIniciaCita()
        Cursor = Cursors.WaitCursor
        Dim Pantalla1901d As New Ge1901d
        Pantalla1901d.PrgGe1901d(wg19)
        CargarDataGrid()
        Cursor = Cursors.Default
    End Sub
    '--------------------------------------------------------------------------------
    Private Sub FinDeLaCita()
        Dim PantallaAbrirCon As New Ge1901e
        ' Unlike the other two transitions, the closing screen gets a fresh object carrying only
        ' the appointment id, not the record found in the grid.
        Dim wgCitaAbierta As ClGes19App = Nothing
        wgCitaAbierta = New ClGes19App
        wgCitaAbierta.G19Ide = wg19.G19Ide
        Cursor = Cursors.WaitCursor
        PantallaAbrirCon.PrgGe1901e(wgCitaAbierta)
        CargarDataGrid()
        Cursor = Cursors.Default
    End Sub
    '--------------------------------------------------------------------------------
    Private Sub DgG19a_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgG19a.CellClick
        ' A click on the header row arrives with RowIndex -1 and is ignored.
        If e.RowIndex < 0 Then Exit Sub
        If DgG19a.RowCount > 0 Then
            If DgG19a.CurrentRow.Index >= 0 Then
                ' The button column is identified by its DataPropertyName; "BtnVer" opens the
                ' customer detail using the row's G19Cus.
                If DgG19a.Columns(DgG19a.CurrentCell.ColumnIndex).DataPropertyName = "BtnVer" Then
                    VerDetalleG11(DgG19a.CurrentRow.Cells("G19Cus").Value)
                ElseIf DgG19a.Columns(DgG19a.CurrentCell.ColumnIndex).DataPropertyName = "BtnArr" Then

                    ' CInt throws if the cell is empty (DBNull), so the ids must be present in
                    ' every bound row.
                    wg19.G19Ide = CInt(DgG19a.CurrentRow.Cells("G19Ide").Value)
                    wg19.G19Cus = CInt(DgG19a.CurrentRow.Cells("G19Cus").Value)
                    ' BuscarEnDt looks the pair up in the table behind this grid, and Existe
                    ' guards against acting on a row that is no longer there.
                    wg19.BuscarEnDt(wg19.Dt19wApp1, wg19.G19Ide, wg19.G19Cus)
                    If wg19.Existe Then
                        ElClienteLlego()
                        CargarDataGrid()
                    End If
                Else
                End If
            Else
            End If
        Else
        End If
    End Sub
    '--------------------------------------------------------------------------------
    Private Sub DgG19b_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgG19b.CellClick
        If e.RowIndex < 0 Then Exit Sub
        If DgG19b.RowCount > 0 Then
            If DgG19b.CurrentRow.Index >= 0 Then
                If DgG19b.Columns(DgG19b.CurrentCell.ColumnIndex).DataPropertyName = "BtnRet1" Then
                    wg19.G19Ide = CInt(DgG19b.CurrentRow.Cells("G19Ide1").Value)
                    wg19.G19Cus = CInt(DgG19b.CurrentRow.Cells("G19Cus1").Value)
                    wg19.BuscarEnDt(wg19.Dt19wApp2, wg19.G19Ide, wg19.G19Cus)
                    If wg19.Existe Then
                        ' Moving back from this grid applies only when the record is at step 1; it
                        ' returns it to step 0 and resets its second time to "00:00". Records at
                        ' any other step are left unchanged.
                        If wg19.G19Step = 1 Then
                            wg19.G19Step = 0
                            wg19.G19Tim2 = "00:00"
                            ' strFiltro is cleared before ModificarRegCus is called, which then
                            ' writes the record.
                            wg19.strFiltro = ""
                            wg19.ModificarRegCus()
                            CargarDataGrid()
                        End If
                    End If

                ElseIf DgG19b.Columns(DgG19b.CurrentCell.ColumnIndex).DataPropertyName = "BtnPro1" Then
                    ' trabajar con cliente en consulta


                    wg19.G19Ide = CInt(DgG19b.CurrentRow.Cells("G19Ide1").Value)
                    'aqui voy a usar la columa codigo del cliente para grabar ese dato en el archivo
                    wg19.G19Cus = CInt(DgG19b.CurrentRow.Cells("G19Cus1").Value)
                    ' Same lookup as the retreat button, but against the same table, Dt19wApp2,
                    ' before the consultation screen is opened.
                    wg19.BuscarEnDt(wg19.Dt19wApp2, wg19.G19Ide, wg19.G19Cus)
                    If wg19.Existe Then
                        ElClienteIniciaCita()
                        CargarDataGrid()
                    End If
                Else
                End If
            Else
            End If
        Else
        End If
    End Sub
    '--------------------------------------------------------------------------------
    Private Sub DgG19c_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgG19c.CellClick
        If e.RowIndex < 0 Then Exit Sub
        If DgG19c.RowCount > 0 Then
            If DgG19c.CurrentRow.Index >= 0 Then
                If DgG19c.Columns(DgG19c.CurrentCell.ColumnIndex).DataPropertyName = "BtnRet2" Then

                    wg19.G19Ide = CInt(DgG19c.CurrentRow.Cells("G19Ide2").Value)
                    wg19.G19Cus = CInt(DgG19c.CurrentRow.Cells("G19Cus2").Value)
                    wg19.BuscarEnDt(wg19.Dt19wApp3, wg19.G19Ide, wg19.G19Cus)
                    If wg19.Existe Then

                        ' Mirrors the retreat in the second grid one stage later: step 2 goes back
                        ' to 1 and the third time is reset to "00:00".
                        If wg19.G19Step = 2 Then
                            wg19.G19Step = 1
                            wg19.G19Tim3 = "00:00"
                            wg19.strFiltro = ""
                            wg19.ModificarRegCus()

                            CargarDataGrid()
                        End If
                    End If

                ElseIf DgG19c.Columns(DgG19c.CurrentCell.ColumnIndex).DataPropertyName = "BtnEnd" Then

                    ' Only the ids are set here; no BuscarEnDt or Existe check runs before
                    ' FinDeLaCita, which itself copies just G19Ide.
                    wg19.G19Ide = CInt(DgG19c.CurrentRow.Cells("G19Ide2").Value)
                    'aqui voy a usar la columa codigo del cliente para grabar ese dato en el archivo
                    wg19.G19Cus = CInt(DgG19c.CurrentRow.Cells("G19Cus2").Value)
                    FinDeLaCita()
                Else
                End If
            Else
            End If
        Else
        End If
    End Sub
    '--------------------------------------------------------------------------------
    Private Sub BtnMove_Click(sender As Object, e As EventArgs) Handles BtnMove.Click
        ' After the Ge1908b screen returns, the grids are reloaded so any moved appointments show
        ' up.
        Dim wg1908b As New Ge1908b
        wg1908b.PrgGe1908b()
        CargarDataGrid()
    End Sub
    '--------------------------------------------------------------------------------
    Private Sub BtnApp_Click(sender As Object, e As EventArgs) Handles BtnApp.Click
        ' The list is hidden while the appointment screen runs; it is reloaded before being shown
        ' again, so new bookings appear.
        Me.Visible = False
        Dim ws1901 As New Ge1901
        ws1901.PrgGe1901a()
        CargarDataGrid()
        Me.Visible = True
    End Sub
    '--------------------------------------------------------------------------------
    Private Sub BntEnter_Click(sender As Object, e As EventArgs) Handles BntEnter.Click
        ' Acts as a manual refresh: it rebuilds wg19 and rebinds all three grids.
        CargarDataGrid()
    End Sub
    '--------------------------------------------------------------------------------
    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        ' Closing the form ends the ShowDialog call in PrgGe1908a.
        Me.Close()
    End Sub
    '--------------------------------------------------------------------------------
End Class
