' Maintains transaction codes: it lists the codes for one category in a grid and opens In0501b to
' add or change one, or deletes one after a confirmation. The category, held in wTrn1, is set by
' the radio buttons, and CargarTrn refilters the shared ClinDTMem.wp05 tables after every change.
' A code is the category times 100 plus a two-digit number, kept as text in wTrn0. Grid clicks
' split an existing code back into its parts before editing or deleting it.
Imports SaguComun

Public Class In0501a
    Dim PrgTitulo As String
    Dim TxtError As String
    Dim HayError As Boolean = False
    Dim wTrn0 As String
    ''' <summary>
    ''' The default of 6 matches RadioButton6, which PrgIn0501a checks before the first load.
    ''' </summary>
    Dim wTrn1 As Integer = 6  '1 Inventory, 2 Sells, 3 N/Debit, 4 N/Credit, 6 Pays/Adju
    Dim wTrn2 As Integer = 0  '01...99

    ''' <summary>
    ''' Returns "Ok" once the modal dialog closes, whatever the user did.
    ''' </summary>
    Public Function PrgIn0501a() As String

        PrgTitulo = Me.Name & ": Mant. Transacciones"
        Text = Name & ", Operador: " & SegSagu.Wp03a.P03aNombre & ", Nivel: " & SegSagu.Wp03a.P03aNIV
        RadioButton6.Checked = True
        CargarTrn()
        TxtTrn2.Text = ""
        ShowDialog()

        PrgIn0501a = "Ok"

    End Function

    Private Sub CargarTrn()

        ClinDTMem.CargarInv05()

        ' Clone copies only the structure, so when no row has I05Doc equal to the category, the
        ' grid shows an empty table instead of every row.
        ClinDTMem.wp05.Dt05v = ClinDTMem.wp05.Dt05t.Clone

        TxtTrn1.Text = wTrn1
        If wTrn1 > 0 Then
            Dim wClave As String = "I05Doc = " & wTrn1
            ClinDTMem.wp05.wr = ClinDTMem.wp05.Dt05t.Select(wClave)
            If ClinDTMem.wp05.wr.Count > 0 Then
                ClinDTMem.wp05.Dt05v = ClinDTMem.wp05.wr.CopyToDataTable
            End If
        End If

        ' Only the designer's columns are shown, including the BtnMod and BtnDel columns that
        ' DgInv05_CellClick checks for.
        DgInv05.AutoGenerateColumns = False
        DgInv05.DataSource = ClinDTMem.wp05.Dt05v

    End Sub

    ''' <summary>
    ''' Leaves HayError set for BtnSeguir_Click, which reads it right after this call.
    ''' </summary>
    Private Sub ValidaTrn()

        HayError = False
        TxtTrn1.Text = wTrn1
        wTrn2 = 0
        If TxtTrn2.Text.Length > 0 Then
            wTrn2 = TxtTrn2.Text
        End If
        If wTrn2 < 1 Then
            TxtError = "Debe Colocar el Codigo de la Transaccion, mayor a 00"
            HayError = True
        Else
            ' For example, category 6 and number 5 give 605, stored as the text "605".
            wTrn0 = wTrn1 * 100 + wTrn2
            ClinDTMem.wp05.UbicarEnDt(wTrn0)
        End If
        If HayError Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            TxtTrn2.Focus()
        End If

    End Sub

    Private Sub AddModTrn()

        ' The grid is reloaded after In0501b returns, so changes made there show up.
        Dim Mod01b As New In0501b

        Mod01b.PrgIn0501b(wTrn0, wTrn1)
        CargarTrn()

    End Sub

    Private Sub EliminaTrn()

        ' I05TRN must be set before EliminaReg, which deletes the record with that code.
        ClinDTMem.wp05.I05TRN = wTrn0
        ClinDTMem.wp05.EliminaReg()
        CargarTrn()

    End Sub

    Private Sub TxtTrn2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtTrn2.KeyPress

        Dim wChar As Char = e.KeyChar

        ' Only digits and backspace reach the box, so the conversion in ValidaTrn gets numeric
        ' text.
        If (wChar >= "0"c AndAlso wChar <= "9"c) Or wChar = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If

    End Sub

    Private Sub RadioButton1_Click(sender As Object, e As EventArgs) Handles RadioButton1.Click
        wTrn1 = 1
        CargarTrn()
    End Sub

    Private Sub RadioButton2_Click(sender As Object, e As EventArgs) Handles RadioButton2.Click
        wTrn1 = 2
        CargarTrn()
    End Sub

    Private Sub RadioButton3_Click(sender As Object, e As EventArgs) Handles RadioButton3.Click
        wTrn1 = 3
        CargarTrn()
    End Sub

    Private Sub RadioButton4_Click(sender As Object, e As EventArgs) Handles RadioButton4.Click
        wTrn1 = 4
        CargarTrn()
    End Sub

    Private Sub RadioButton6_Click(sender As Object, e As EventArgs) Handles RadioButton6.Click
        wTrn1 = 6
        CargarTrn()
    End Sub

    Private Sub DgInv05_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgInv05.CellClick

        If DgInv05.RowCount <= 0 Then : Exit Sub : End If
        ' A click on the header row gives RowIndex -1 and is ignored.
        If DgInv05.CurrentRow.Index < 0 OrElse e.RowIndex < 0 Then : Exit Sub : End If

        If DgInv05.Columns(DgInv05.CurrentCell.ColumnIndex).DataPropertyName = "BtnMod" Then
            wTrn0 = DgInv05.CurrentRow.Cells("I05Trn").Value
            ' Expects a three-character code, so "605" gives category 6 and number 5.
            wTrn1 = wTrn0.Substring(0, 1)
            wTrn2 = wTrn0.Substring(1, 2)
            AddModTrn()
        ElseIf DgInv05.Columns(DgInv05.CurrentCell.ColumnIndex).DataPropertyName = "BtnDel" Then
            wTrn0 = DgInv05.CurrentRow.Cells("I05Trn").Value
            wTrn1 = wTrn0.Substring(0, 1)
            wTrn2 = wTrn0.Substring(1, 2)
            TxtError = "Esta seguro que quiere Eliminar la Transaccion: " & wTrn0
            Dim Rta As DialogResult = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If Rta = DialogResult.Yes Then
                EliminaTrn()
            End If
        End If
    End Sub

    Private Sub BtnSeguir_Click(sender As Object, e As EventArgs) Handles BtnSeguir.Click

        ValidaTrn()
        ' The error branch is empty because ValidaTrn has already shown its message.
        If HayError Then
        Else
            AddModTrn()
        End If

    End Sub

    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

End Class
