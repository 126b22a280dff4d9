''' <summary>
''' Shows every Accounts Receivable document loaded for one invoice number, with their total net and
''' balance. PrgCc1104a keeps the invoice number and document ID in SavFac and SavIde, and every
''' load and the delete use them. CargarFactura fills the grid and totals at start and again after a
''' recalculation. A double-click opens one document in Cc1105a, and a confirmed delete closes the
''' form.
''' </summary>
Public Class Cc1104a
    Private wC11a As ClClt11a = Nothing

    Private PrgTitulo As String = "Factura: Documentos y Servicios"
    Private TxtError As String = ""
    Private HayError As Boolean = False
    Private SavFac As Integer = 0
    Private SavIde As Integer = 0

    Public Sub PrgCc1104a(pFac As Integer, pIde As Integer)
        Me.Text = Me.Name & ",  Operator: " & SegLanmedex.Wp03a.P03aNombre.Trim & ", Level: " & SegLanmedex.Wp03a.P03aNIV
        SavFac = pFac
        SavIde = pIde
        LblTitulo.Text = PrgTitulo & "  Nro: " & SavFac & vbCrLf & ClinDTMem.wg01.G01NAM.Trim
        CargarFactura()
        Me.ShowDialog()
    End Sub

    Private Sub CargarFactura()
        ' Todos los documentos de la factura (pIde 0), o solo el indicado.
        wC11a = New ClClt11a
        wC11a.LeeUnaFactura(ClinDTMem.wg01.G01CIA, SavFac, SavIde)
        DgC11.AutoGenerateColumns = False
        DgC11.DataSource = wC11a.Dt11a
        ' The totals are summed over the same rows bound to the grid, so they always match what is
        ' shown.
        Dim wNet As Decimal = 0 : Dim wSal As Decimal = 0
        For Each wRow As DataRow In wC11a.Dt11a.Rows
            wNet += wRow("C11Net")
            wSal += wRow("C11Sal")
        Next
        LblCanReg.Text = "Documentos: " & wC11a.Dt11a.Rows.Count & "    Neto: " & Format(wNet, "N2") & "    Saldo: " & Format(wSal, "N2")
        ' The buttons are only disabled here and never re-enabled in this form, so a missing
        ' invoice keeps them off until the form is opened again.
        If wC11a.Existe = False Then
            TxtError = "No Existe la Factura: " & SavFac
            HayError = True
            BtnRecalcular.Enabled = False
            BtnEliminar.Enabled = False
        End If
        MostrarError()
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

    Private Sub BtnRecalcular_Click(sender As Object, e As EventArgs) Handles BtnRecalcular.Click
        ' El bruto de cada documento se rehace con sus servicios valorizados (Ges22Mon).
        Dim wIdes As New List(Of Integer)
        ' The IDs are copied out first, and each document is then recalculated through its own
        ' ClClt11a. CargarFactura reloads afterwards so the grid and totals show the new gross
        ' amounts.
        For Each wRow As DataRow In wC11a.Dt11a.Rows
            wIdes.Add(wRow("C11Ide"))
        Next
        For Each wIde As Integer In wIdes
            Dim wRec As New ClClt11a
            wRec.Recalcular_Bruto_Factura(wIde)
        Next
        CargarFactura()
    End Sub

    Private Sub BtnEliminar_Click(sender As Object, e As EventArgs) Handles BtnEliminar.Click
        If MessageBox.Show("Eliminar la Factura: " & SavFac & " ?", Me.Name, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        Dim wDel As New ClClt11a
        ' The ID comes first and the invoice number second here, the reverse of the order used
        ' with LeeUnaFactura.
        wDel.EliminaFacturaQuitaMarcas(SavIde, SavFac)
        Me.Close()
    End Sub

    Private Sub DgC11_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgC11.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        Dim wFrm As New Cc1105a
        wFrm.PrgCc1105a(DgC11.Rows(e.RowIndex).Cells("C11Ide").Value)
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
