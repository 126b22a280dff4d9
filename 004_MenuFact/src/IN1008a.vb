''' <summary>
''' A modal lookup form where the operator picks a product type and an optional numeric code, views
''' matching entries from shared in-memory inventory data, and returns the chosen row to the caller.
''' PrgIn1008a loads the type combo, preselects the current type and opens the dialog. Changing the
''' combo, toggling the line checkbox or pressing Enter each rebuild the grid through Cargar_DG,
''' which passes both numbers and the ConLinea flag to CrearDataView. Clicking a BTNSEL cell fills
''' RetornoIN1008a and closes the form.
''' </summary>
Public Class IN1008a
    ''' <summary>
    ''' Stays Nothing unless a row is selected, so the caller can tell a selection from a cancel by
    ''' testing it after ShowDialog returns.
    ''' </summary>
    Public RetornoIN1008a As RetornoIN1008a = Nothing
    ''' <summary>
    ''' Filter flag passed to CrearDataView: " " by default, "L" while the line checkbox is checked.
    ''' </summary>
    Dim ConLinea As String = " "
    Dim wIndex As Integer = 0
    Sub PrgIn1008a()
        Text = Name & ", Operador: " & SegSagu.Wp03a.P03aNombre.Trim & ",  Nivel: " & SegSagu.Wp03a.P03aNIV.ToString
        ' The inventory tables are loaded only when not already in memory.
        If FacDTMem.ww10c Is Nothing Then Call FacDTMem.CargarInv10TyC()
        FacDTMem.ww10t.Cargar_ComboB(ComboTipoPrd)
        TxtTip.Text = FacDTMem.ww10t.I10Tip
        ' Pads a one-digit type, e.g. "5" becomes "05", so it matches the two-character prefix
        ' that the combo items start with.
        If TxtTip.Text.Length < 2 Then TxtTip.Text = "0" & TxtTip.Text
        FacDTMem.BuscarEnComboBox(ComboTipoPrd, wIndex, TxtTip.Text)
        ShowDialog()
    End Sub

    Private Sub Cargar_DG()
        Dim wTip As Integer
        Dim wComm As Integer = 0
        Try
            ' CInt throws on empty text, so an empty box becomes 0 here instead of an error.
            wTip = CInt(TxtTip.Text)
        Catch ex As Exception
            wTip = 0
        End Try
        Try
            wComm = CInt(TxtComm.Text)
        Catch ex As Exception
            wComm = 0
        End Try

        FacDTMem.ww10c.CrearDataView(wTip, wComm, ConLinea)
        Dg10.AutoGenerateColumns = False
        Dg10.DataSource = FacDTMem.ww10c.Dt10w
    End Sub


    ''' <summary>
    ''' Shared by both text boxes; any key other than a digit or Backspace is swallowed.
    ''' </summary>
    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtComm.KeyPress, TxtTip.KeyPress
        Dim wChar As Char = e.KeyChar
        ' Backspace is allowed so digits can still be deleted.
        If (wChar >= "0"c AndAlso wChar <= "9"c) Or wChar = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub DG10_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles Dg10.CellClick
        Dim wValor As Decimal = 0
        Dim j As Integer = e.ColumnIndex
        If j >= 0 Then
            Dim wNomCol As String = Dg10.Columns(j).Name.Trim.ToUpper
            If Dg10.RowCount > 0 Then
                ' Header clicks have row index -1 and are ignored.
                Select Case e.RowIndex
                    Case Is >= 0
                        Select Case wNomCol
                            Case "BTNSEL"
                                RetornoIN1008a = New RetornoIN1008a
                                ' CurrentRow is the clicked row at this point, so its cells give
                                ' the selected entry.
                                RetornoIN1008a.I10CTIP = CInt(Dg10.CurrentRow.Cells("I10CTIP").Value.ToString)
                                RetornoIN1008a.I10COMM = CInt(Dg10.CurrentRow.Cells("I10COMM").Value.ToString)
                                RetornoIN1008a.I10CNAM = Dg10.CurrentRow.Cells("I10CNAM").Value.ToString
                                RetornoIN1008a.I11LIN = CInt(Dg10.CurrentRow.Cells("I11LIN").Value.ToString)
                                RetornoIN1008a.I11NAM = Dg10.CurrentRow.Cells("I11NAM").Value.ToString
                                Close()
                            Case Else
                        End Select
                    Case Else
                End Select
            Else

            End If
        Else

        End If
    End Sub

    Private Sub ComboTipoPrd_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboTipoPrd.SelectedIndexChanged
        ' The first two characters of the item are the type code; the code box is cleared so the
        ' previous code does not filter the new type.
        TxtTip.Text = ComboTipoPrd.SelectedItem.Substring(0, 2)
        TxtComm.Text = ""
        Call Cargar_DG()
    End Sub

    Private Sub CB_Ver_Lineas_CheckedChanged(sender As Object, e As EventArgs) Handles CB_Ver_Lineas.CheckedChanged
        ConLinea = " "
        If CB_Ver_Lineas.Checked Then ConLinea = "L"
        Call Cargar_DG()
    End Sub

    Private Sub BtnEnter_Click(sender As Object, e As EventArgs) Handles BtnEnter.Click
        Call Cargar_DG()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
