' Shows a modal grid of collection rows for one company and client, keyed either by a document or
' by a reference, with summed totals in two currencies. Prg_CC1105b sets the title, builds the
' ClClt12 keys and loads the data through Leer_Cobranza before showing the form. Clicking the view
' button on a row opens CC1105a for that row's C12IdeR.
Imports HS_Seguridad
Imports Hs_Util
Public Class CC1105b

    Public ww12 As ClClt12 = Nothing
    Dim PrgTitulo As String = Nothing
    Dim TxtError As String
    Dim HayError As Boolean = False
    Dim wIde As Integer = 0
    Dim wSeq As Integer = 0
    Dim wMonB As Decimal = 0
    Dim wMonD As Decimal = 0

    Sub Prg_CC1105b(pCia As Integer, pClt As Integer, pDoc As Integer, pRef As Integer)
        Me.Text = Me.Text + ",  Operador: " + SaguFact.SegSagu.Wp03a.P03aNombre.Trim + ", Nivel:" & SaguFact.SegSagu.Wp03a.P03aNIV
        PrgTitulo = LblTit.Text.Trim
        ' A positive pDoc picks the "Documento" title. With pDoc 0 and pRef 5, the title ends in
        ' "Referencia".
        If pDoc > 0 Then
            PrgTitulo = PrgTitulo + " Documento"
        Else
            PrgTitulo = PrgTitulo + " Referencia"
        End If
        LblTit.Text = PrgTitulo

        ww12 = New ClClt12
        ww12.C12Cia = pCia
        ww12.C12Clt = pClt
        ww12.C12Doc = pDoc
        ww12.C12Chq = pRef

        ' Data must load before ShowDialog, because ShowDialog blocks until the form closes.
        Call Leer_Cobranza()
        HayError = False
        Me.ShowDialog()
    End Sub
    Private Sub Leer_Cobranza()
        ww12.LeeReg()
        DgClt12.AutoGenerateColumns = False
        DgClt12.DataSource = ww12.Dt12a
        ' Both totals restart at zero, so reloading never adds onto earlier sums.
        wMonB = 0
        wMonD = 0
        If ww12.Dt12a.Rows.Count > 0 Then
            For Each rw As DataRow In ww12.Dt12a.Rows
                wMonB += rw("C12Mon")
                wMonD += rw("C12MonD")
            Next
        End If
        LblMonB.Text = Format(wMonB, "N2")
        LblMonD.Text = Format(wMonD, "N2")
    End Sub
    Private Sub Ver_Facturas(pIde As Integer, pSeq As Integer)
        Dim fac As New CC1105a : fac.PrgCC1105b(pIde, pSeq)
    End Sub
    Private Sub DgClt12_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgClt12.CellClick
        If DgClt12.RowCount > 0 Then
            Dim wColumna As Integer = e.ColumnIndex
            ' Skips column 0 and header clicks, where RowIndex is -1.
            If wColumna > 0 AndAlso e.RowIndex >= 0 Then
                Dim wColumnName = DgClt12.Columns(wColumna).Name.Trim.ToUpper
                Select Case wColumnName
                    Case "BTNVER"
                        wIde = DgClt12.Rows(e.RowIndex).DataBoundItem("C12IdeR")
                        wSeq = 0
                        Call Ver_Facturas(wIde, wSeq)
                    Case Else
                End Select
            Else
            End If
        Else

        End If

    End Sub

    ''' <summary>
    ''' Closing ends ShowDialog and returns to Prg_CC1105b's caller.
    ''' </summary>
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
