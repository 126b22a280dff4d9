''' <summary>
''' Shows grid rows loaded through a ClOrc11 object for the current company and a product type, and
''' opens follow-up forms for a clicked row. MantOrc21 fills the form from SaguFact.FacDTMem and
''' shows it modally. The type comes from the combo, from a lookup on double-click, or from typed
''' digits. Valida_Y_Carga then checks the type and reloads the grid. Clicking a button column
''' copies that row's keys into the Sav fields, which Calcular_Prod and Ver_Calculo_Prod hand to
''' wOc11, so Cargar_Parametros_EnCl must have loaded wOc11 before any grid click.
''' </summary>
Public Class Oc2101
    Dim wOc11 As ClOrc11 = Nothing

    Dim PrgTitulo As String
    Dim TxtError As String
    Dim HayError As Boolean
    Dim ClickLinea As Boolean = False
    ''' <summary>
    ''' SavTip starts at 999 so that CBTipoPrd_SelectedIndexChanged ignores the events raised while
    ''' MantOrc21 binds the combo's DataSource.
    ''' </summary>
    Dim SavCia As Integer = 0, SavTip As Integer = 999
    Dim SavLin As Integer = 0, SavSub As Integer = 0
    Dim SavOrden As String = " "
    Dim QueIndex As Integer = 0
    Public Sub MantOrc21()
        PrgTitulo = Me.Name & ": Cálculo de Máximos y Mínimos "
        Me.Text = Me.Name & ", Operador: " & SaguFact.SegSagu.Wp03a.P03aNombre.Trim & ", Nivel:" & SaguFact.SegSagu.Wp03a.P03aNIV
        Me.SavCia = SaguFact.FacDTMem.ww01a.I01Cia
        LblCiaNam.Text = SaguFact.FacDTMem.ww01a.I01Nom.Trim
        CBTipoPrd.DataSource = SaguFact.FacDTMem.ww10t.DT10
        CBTipoPrd.SelectedIndex = -1
        ' From here SavTip holds the real type, so the combo handler stops ignoring selection
        ' changes.
        SavTip = SaguFact.FacDTMem.ww10t.I10Tip
        TxtO11Tip.Text = SavTip
        ' If this selects an item, SelectedIndexChanged fires and loads the grid before the dialog
        ' opens.
        SaguFact.FacDTMem.BuscarEnComboBox(CBTipoPrd, QueIndex, SaguFact.FacDTMem.ww10t.I10Nam)

        HayError = False
        Me.ShowDialog()
    End Sub
    Private Sub Valida_Y_Carga()
        ValidaTodo()
        ' The grid is loaded only when HayError is false.
        If HayError = True Then
        Else
            Cargar_Parametros_EnCl()
        End If
    End Sub
    Private Sub ValidaTodo()
        HayError = False
        TxtError = ""
        If HayError = False Then
            ValidaTip()
        End If
        If HayError Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    Private Sub Cargar_Parametros_EnCl()
        wOc11 = New ClOrc11
        wOc11.O11Cia = SavCia
        wOc11.O11Tip = SavTip
        wOc11.LeeReg()
        Dg11p.AutoGenerateColumns = False
        Dg11p.DataSource = wOc11.Dt11s
        TxtCanReg.Text = wOc11.Dt11s.Rows.Count
    End Sub


    Private Sub ValidaTip()
        ' Empty text leaves SavTip at 0; text such as "07" converts implicitly to 7.
        Me.SavTip = 0
        If Me.TxtO11Tip.Text.Length > 0 Then
            Me.SavTip = TxtO11Tip.Text
        End If
        ' Zero only sets TxtError and does not set HayError, so Valida_Y_Carga still loads with
        ' type 0.
        If Me.SavTip = 0 Then
            TxtError = "Vale para TODOS los Tipos"
            Exit Sub
        End If
    End Sub

    Private Sub Calcular_Prod()
        Me.Cursor = Cursors.WaitCursor

        ' The saved keys from the clicked row are passed to wOc11 before it goes to Oc2101a.
        wOc11.Ubicar_En_Dt(SavCia, SavTip, SavLin, SavSub, SavOrden)
        Dim Oc2101a As New Oc2101a
        Oc2101a.MantOrc21a(wOc11)

        ' SavTip was overwritten from the clicked row, so it is re-read from the textbox before
        ' the grid reloads.
        ValidaTip()
        Cargar_Parametros_EnCl()
        Me.Cursor = Cursors.Default
    End Sub


    Private Sub Ver_Calculo_Prod()
        Me.Cursor = Cursors.WaitCursor

        ' The same keys are sent before reading the code and name values passed to Oc2106a.
        wOc11.Ubicar_En_Dt(SavCia, SavTip, SavLin, SavSub, SavOrden)
        Dim Oc2106a As New Oc2106a
        Oc2106a.ConsultaOrc21(wOc11.O11Tip, wOc11.I10Nam, wOc11.O11Lin, wOc11.I11Nam, wOc11.O11Sub, wOc11.I12Nam)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub TxtO11Tip_DoubleClick(sender As Object, e As EventArgs) Handles TxtO11Tip.DoubleClick
        Dim IN1006a As New IN1006a
        IN1006a.ConsultaInv10()
        If IN1006a.RetornoIN1006a IsNot Nothing Then
            TxtO11Tip.Text = IN1006a.RetornoIN1006a.I10TIP
        End If
        ' If the lookup returns Nothing, the previous text is validated unchanged.
        ValidaTip()
    End Sub

    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtO11Tip.KeyPress
        Dim KeyAscii As Char = e.KeyChar
        ' Only digits and Backspace get through, which keeps typed input numeric for ValidaTip's
        ' conversion.
        If (KeyAscii >= "0"c AndAlso KeyAscii <= "9"c) Or KeyAscii = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub


    Private Sub Dg11p_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles Dg11p.CellClick
        If Dg11p.RowCount <= 0 Then
            Exit Sub
        End If
        Dim curcol As Integer = e.ColumnIndex
        ' Header clicks report a RowIndex of -1 and row-header clicks a ColumnIndex of -1; both
        ' are ignored.
        If curcol >= 0 AndAlso e.RowIndex >= 0 Then
        Else    'Click Fuera de una Columna
            Exit Sub
        End If

        ' Column names are trimmed and uppercased, so "btnCal" matches "BTNCAL".
        Dim GridColum As String = Dg11p.Columns(curcol).Name.Trim.ToUpper

        If GridColum = "BTNCAL" Then
            SavCia = SaguFact.FacDTMem.ww01a.I01Cia
            ' DataBoundItem is indexed by column name, and the values are converted implicitly to
            ' the Sav field types.
            SavTip = Dg11p.CurrentRow.DataBoundItem("O11Tip")
            SavLin = Dg11p.CurrentRow.DataBoundItem("O11Lin")
            SavSub = Dg11p.CurrentRow.DataBoundItem("O11Sub")
            SavOrden = Dg11p.CurrentRow.DataBoundItem("O11Orden")
            Calcular_Prod()
            Exit Sub
        End If
        If GridColum = "BTNVER" Then
            SavCia = SaguFact.FacDTMem.ww01a.I01Cia
            SavTip = Dg11p.CurrentRow.DataBoundItem("O11Tip")
            SavLin = Dg11p.CurrentRow.DataBoundItem("O11Lin")
            SavSub = Dg11p.CurrentRow.DataBoundItem("O11Sub")
            SavOrden = Dg11p.CurrentRow.DataBoundItem("O11Orden")
            Ver_Calculo_Prod()
        End If
    End Sub

    Private Sub BtnIn2806b_Click(sender As Object, e As EventArgs) Handles BtnIn2806b.Click
        ' The form is hidden while In2806b runs and shown again afterwards.
        Me.Visible = False
        Dim In2806b As New In2806b
        In2806b.FactIn2806b()
        Me.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub BtnAgregar_Click(sender As Object, e As EventArgs) Handles BtnAgregar.Click
        Dim Oc1101 As New Oc1101
        Oc1101.MantOrc11()
    End Sub

    Private Sub BtnValidar_Click(sender As Object, e As EventArgs) Handles BtnValidar.Click
        Valida_Y_Carga()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    Private Sub CBTipoPrd_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBTipoPrd.SelectedIndexChanged
        ' This skips selection events raised during the initial binding in MantOrc21.
        If Me.SavTip >= 999 Then
            Exit Sub
        End If
        If CBTipoPrd.SelectedIndex < 0 Then
            Exit Sub
        End If
        Try
            TxtO11Tip.Text = CBTipoPrd.SelectedItem("I10Tip")
            Valida_Y_Carga()
        Catch ex As Exception
            MessageBox.Show(ex.Message, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' If the selected item or the reload throws, the textbox is reset to "00".
            TxtO11Tip.Text = "00"
        End Try
    End Sub
End Class
