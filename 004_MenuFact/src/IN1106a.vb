' A modal picker that lists inventory lines, or lines with their sub-lines, from shared in-memory
' tables, and returns the row the operator picks. PrgIn1106a sets up the starting filter and shows
' the dialog. A search runs when the combo selection changes or Buscar is pressed: BuscarDatos
' chooses the source table and CreaDT filters it and binds it to the grid. Clicking the select
' column fills RetornoIN1106a and closes the form, so the caller reads that field once ShowDialog
' returns.
Imports LanmedexFact

Public Class IN1106a
    ''' <summary>
    ''' Stays Nothing unless a row is chosen through the select column, which lets the caller tell a
    ''' pick from a plain close.
    ''' </summary>
    Public RetornoIN1106a As RetornoIN1106 = Nothing

    Dim Dt11 As DataTable
    Dim HayError As Boolean
    Dim SinData As Boolean = True
    Dim TxtError As String
    Dim PrgTitulo As String = " IN1106a - Consulta Lineas y Sub-Lineas "
    Dim SavLin As Integer
    Dim SavNam As String
    Dim strFiltro As String = ""
    Dim strQueLee As String = ""

    Dim RetLinNro As String = "0"
    Dim RetSubNro As String = "0"
    Dim RetLinNam As String = "*"
    Dim QueSel As Integer = 0
    Public Sub PrgIn1106a(ByVal pLinea As Integer)
        Me.Text = Me.Text + Name + ", Operador: " _
                            + SegLanmedex.Wp03a.P03aNombre.Trim + ", Nivel: " _
                            + CStr(SegLanmedex.Wp03a.P03aNIV)
        ''''
        SavLin = pLinea
        ' Zero or less leaves the line box empty, so the first search is not limited by line
        ' number.
        If SavLin > 0 Then
            TxtI11Lin.Text = SavLin
        End If
        ' Setting the index can raise SelectedIndexChanged, which runs the first search before the
        ' dialog is shown.
        ComboSelec.SelectedIndex = QueSel
        ShowDialog()
    End Sub

    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        BuscarDatos()
    End Sub
    Private Sub BuscarDatos()
        Cursor = Cursors.WaitCursor
        ' The shared tables are loaded on first use only; later searches reuse them.
        If FacDTMem.ww11a Is Nothing Then
            FacDTMem.CargarInv11()
        End If
        ''si lee Linea o sub linea
        strQueLee = ComboSelec.SelectedItem.substring(0, 1)
        If strQueLee = "L" Then
            CreaDT(FacDTMem.ww11a.Dt11)
        Else
            CreaDT(FacDTMem.ww11a.Dt11y12)
        End If

        Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Builds a DataTable Select filter from both text boxes, then binds a copy of the matching
    ''' rows so the shared table is never bound directly.
    ''' </summary>
    Private Sub CreaDT(ByRef pDT As DataTable)
        Dim I As Integer = 0
        Dim SaveNam As String = ""
        SavLin = 0
        If IsNumeric(TxtI11Lin.Text) Then
            SavLin = CInt(TxtI11Lin.Text)
        End If
        strFiltro = ""
        If SavLin <> 0 Then
            strFiltro = "I11Lin >= " & SavLin
        End If
        ''si hay busqueda por nombre 
        SaveNam = TxtI11Nam.Text.Trim.ToUpper
        ' Doubling single quotes keeps a name such as O'BRIEN inside the quoted Like pattern.
        SaveNam = SaveNam.Replace("'", "''")
        If SaveNam.Length > 0 Then
            If strFiltro.Length > 0 Then strFiltro += " and "
            ''--------------------------
            ''Revisa si hay comodin * en el nombre.
            ''--------------------------
            I = SaveNam.Length
            ' A leading * anchors at the end ("*ABC" becomes Like '%ABC'), and a trailing *
            ' anchors at the start ("ABC*" becomes Like 'ABC%'). Otherwise, or for a single
            ' character, the name matches anywhere.
            If I <= 1 Then
                strFiltro += "I11Nam Like '%" & SaveNam & "%'"
            Else
                If SaveNam.Substring(0, 1) = "*" Then
                    SaveNam = SaveNam.Remove(0, 1)
                    strFiltro += "I11Nam Like '%" & SaveNam & "'"
                Else
                    If SaveNam.Substring(I - 1, 1) = "*" Then
                        SaveNam = SaveNam.Remove(I - 1, 1)
                        strFiltro += "I11Nam Like '" & SaveNam & "%'"
                    Else
                        strFiltro += "I11Nam Like '%" & SaveNam & "%'"
                    End If
                End If
            End If
        End If
        If strFiltro.Length < 1 Then
            Dt11 = pDT.Copy
        Else
            Try
                ' CopyToDataTable throws when no row matches, and the catch then falls back to the
                ' full table.
                Dt11 = pDT.Select(strFiltro).CopyToDataTable()
            Catch ex As Exception
                ''No hay data al aplicar filtro
                Dt11 = pDT.Copy
            End Try
        End If

        TxtCanReg.Text = "Registros: " & Dt11.Rows.Count
        If Dt11.Rows.Count <= 0 Then
            SinData = True
        Else
            SinData = False
        End If

        ' Only the columns defined on the grid are shown.
        DgInv11.AutoGenerateColumns = False
        DgInv11.DataSource = Dt11
    End Sub

    Private Sub TxtI11Lin_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtI11Lin.KeyPress
        Dim tecla As Char = e.KeyChar
        ' Only digits and Backspace reach the line box. Any key in either box clears the other, so
        ' only one filter is applied at a time.
        If (tecla >= "0"c AndAlso tecla <= "9"c) Or tecla = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        If TxtI11Nam.Text.Length > 0 Then
            TxtI11Nam.Text = ""
        End If
    End Sub

    Private Sub TxtI11Nam_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtI11Nam.KeyPress
        If TxtI11Lin.Text.Length > 0 Then
            TxtI11Lin.Text = ""
        End If
    End Sub

    Private Sub ComboSelec_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboSelec.SelectedIndexChanged
        BuscarDatos()
    End Sub

    Private Sub DGInv11_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgInv11.CellClick
        Dim ColIndex As Integer = e.ColumnIndex
        If ColIndex >= 0 AndAlso e.RowIndex >= 0 Then
            Dim SavColName As String = DgInv11.Columns(ColIndex).Name.Trim.ToUpper
            If DgInv11.RowCount > 0 Then
                If DgInv11.CurrentRow.Index >= 0 Then
                    If SavColName = "BTNSEL" Then
                        RetornoIN1106a = New RetornoIN1106()
                        RetornoIN1106a.I11Lin = DgInv11.CurrentRow.Cells("I11Lin").Value.ToString
                        RetornoIN1106a.I11Nam = DgInv11.CurrentRow.Cells("I11Nam").Value.ToString
                        Try
                            RetornoIN1106a.I12Sub = DgInv11.CurrentRow.Cells("I12Sub").Value.ToString
                        Catch ex As Exception
                            RetornoIN1106a.I12Sub = 0
                        End Try
                        Try
                            RetornoIN1106a.I12Nam = DgInv11.CurrentRow.Cells("I12Nam").Value.ToString
                        Catch ex As Exception
                            RetornoIN1106a.I12Nam = " "
                        End Try

                        ' Closing ends ShowDialog in PrgIn1106a and hands control back to the
                        ' caller with the result set.
                        Me.Close()
                        Exit Sub
                    End If
                End If
            End If
        End If

    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
