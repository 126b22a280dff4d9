' A modal screen for editing the extra description lines of one product line in a document.
' Fact_In4301t takes the shared clInv36 record and calls LeeReg on it. It then binds the grid to
' Dt36, fills the labels from the record's key fields and opens the dialog. Saving calls
' EliminaReg when lines exist, then writes each non-empty grid text with new sequence numbers. The
' form closes on save only if no write failed.
Option Explicit On

Public Class In4301t

    Dim ww36 As clInv36 = Nothing

    Private PrgTitulo As String
    Private HayError As Boolean
    Private TxtError As String = ""

    Dim w36Nam as String= ""
    Public Sub Fact_In4301t(ByRef pww36 As clInv36, pPrdFab As String, pPrdNam As String)
        PrgTitulo = Me.Name + " - TEXTO ADICIONAL DE PRODUCTOS Y SERVICIOS"

        [Text] = "Operador: " + SaguFact.SegSagu.Wp03a.P03aNombre.Trim + ", Nivel: " +
                  CStr(SaguFact.SegSagu.Wp03a.P03aNIV)
        ww36 = pww36
        ww36.LeeReg()
        Mostrar_Dg()
        LblTit.Text = "Doc.:" + CStr(ww36.I36Doc) + ", Descripcion Adicional "
        LblTip.Text = CStr(ww36.I36Tip)
        LblCod.Text = CStr(ww36.I36Cod)
        LblPrv.Text = CStr(ww36.I36Prv)
        LblFab.Text = pPrdFab.Trim
        LblNam.Text = pPrdNam.Trim

        HayError = False
        ' ShowDialog blocks, so this method returns only after the user saves, deletes or exits.
        ShowDialog()
    End Sub

    Private Sub Mostrar_Dg()
        ' With auto-generation off, only the columns defined on the grid are shown.
        DGInv36.AutoGenerateColumns = False
        DGInv36.DataSource = ww36.Dt36
    End Sub

    Private Sub ValidaTodo1()

        HayError = False


        If HayError Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    Private Sub Inserta_Dt36()
        If ww36.Dt36.Rows.Count > 0 Then
            ww36.EliminaReg()
        End If

        Dim xSeq As Integer = 0
        HayError = False
        ' The last grid row is never read, because x < nReg leaves it out.
        Dim nReg As Integer = DGInv36.RowCount - 1
        Dim wTxt As String
        For x As Integer = 0 To DGInv36.RowCount - 1
            If x < nReg Then
                Try
                    ' If a cell is empty, Value is Nothing and ToString throws; the empty Catch
                    ' then skips that line.
                    wTxt = DGInv36("I36Nam", x).Value.ToString
                    wTxt = wTxt.Trim
                    If wTxt.Length > 50 Then wTxt = wTxt.Substring(0, 50)
                    If wTxt.Length > 0 Then
                        ' Blank lines take no number, so texts "A", "", "B" are written with
                        ' sequences 1 and 2.
                        xSeq += 1
                        ww36.I36Seq = xSeq
                        ww36.I36Nam = wTxt
                        ww36.GrabaReg()
                        ' The connection has already shown the failed write; the screen stays open with its lines.
                        If ww36.IOerror Then HayError = True
                    End If

                Catch
                End Try
            End If
        Next
        Mostrar_Dg()
    End Sub
    Private Sub BtnGrabar_Click(sender As Object, e As EventArgs) Handles BtnGrabar.Click
        Inserta_Dt36()
        If Not HayError Then Close()
    End Sub

    Private Sub DGInv36_ControlAdded(sender As Object, e As ControlEventArgs) Handles DGInv36.ControlAdded
        ' When the grid adds its editing control, the current row gets the record's key fields and
        ' the next sequence, which also advances ww36.I36Seq.
        If DGInv36.CurrentRow.Index >= 0 And ww36.I36Tip > 0 Then
            DGInv36.CurrentRow.Cells("I36Tip").Value = ww36.I36Tip
            DGInv36.CurrentRow.Cells("I36Cod").Value = ww36.I36Cod
            DGInv36.CurrentRow.Cells("I36Prv").Value = ww36.I36Prv

            ww36.I36Seq += 1
            DGInv36.CurrentRow.Cells("I36Seq").Value = ww36.I36Seq
        End If
    End Sub

    Private Sub BtnEliPrd_Click(sender As Object, e As EventArgs) Handles BtnEliPrd.Click
        ' Unlike Inserta_Dt36, this calls EliminaReg without checking for rows first.
        ww36.EliminaReg()
        Close()
    End Sub

    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Close()
    End Sub
End Class
