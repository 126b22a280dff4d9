' Lists one bank account's movements in a grid, splitting each amount into debit or credit columns
' and totalling them, filtered by reconciliation state and by origin (accounting, bank or both).
' ContCh3207a receives the account record, confirms it exists, sets the combo defaults, loads the
' grid once and then shows the form modally. After that, combo changes and the Enter, Group and
' Reconcile buttons all reload through Lee32. The ww32 object is handed to the detail and grouping
' forms.
Option Explicit On
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports SaguClasses
Imports SaguComun
Imports System.Data.SqlClient
Imports CrystalDecisions.ReportSource
Public Class Ch3207a
    Dim ww31 As New clCon31
    Dim ww32 As New clCon32
    ''' <summary>
    ''' Stays True until the first Lee32 in ContCh3207a, so while defaults are set the combo
    ''' handlers only record their letter and do not reload.
    ''' </summary>
    Dim Primero As Boolean = True
    ''' <summary>
    ''' First letter of the selected combo item, read by Lee32 to build the filter.
    ''' </summary>
    Dim SavSit, SavVer As String
    Dim dr As DataRow
    Dim wMon, wDeb, wHab, wSal As Decimal
    '
    Public Function ContCh3207a(ByRef pww31 As clCon31) As String
        Me.Text = Name & ", Operador: " & SegSagu.Wp03a.P03aNombre & ", Nivel: " & SegSagu.Wp03a.P03aNIV
        LblCia.Text = ConDTMem.wCon01c.C01Nom.Trim
        ww31 = pww31
        ww31.UbicarEnDt()
        ' When the account is not found the form closes without showing, yet the function still
        ' returns "Ok".
        If Not ww31.Existe Then
            Me.Close()
        Else
            LblBcoCta.Text = "Banco: " & ww31.C31Bco & ", Cuenta: " & ww31.C31Cta
            LblBcoNam.Text = ww31.U61Nam.Trim & " - " & ww31.U62Ctb.Trim
            ' Setting these indexes fires the change handlers, which fill SavSit and SavVer before
            ' Lee32 runs.
            BoxSit.SelectedIndex = 1
            BoxVer.SelectedIndex = 0
            Lee32()
            Primero = False
            ShowDialog()
        End If
        Return "Ok"
    End Function
    Private Sub Lee32()
        Me.Cursor = Cursors.WaitCursor
        ww32 = New clCon32
        ww32.C32Cia = ww31.C31Cia
        ww32.C32Bco = ww31.C31Bco
        ww32.C32Cta = ww31.C31Cta
        ' View letter "C" gives 1 and "B" gives 2; any other letter keeps 99.
        ww32.C32Org = 99
        If SavVer = "C" Then ww32.C32Org = 1
        If SavVer = "B" Then ww32.C32Org = 2
        ww32.C32Clb1 = 99
        ww32.C32Clb2 = 99
        ' Situation letter "N" gives 0 and "S" gives 1; any other letter keeps 99.
        If SavSit = "N" Then ww32.C32Clb2 = 0
        If SavSit = "S" Then ww32.C32Clb2 = 1
        ww32.strOrden = "Order by C32Mon, C32Org, C32Doh, C32Nro"
        ww32.LeeReg()
        wDeb = 0 : wHab = 0
        For Each dr In ww32.Dt32.Rows
            wMon = CDec(dr!C32Mon)
            ' Only "D" counts as debit; any other C32DoH value goes to credit, and the opposite
            ' column is zeroed. Example: debits 500 and credits 200 give Saldo 300.
            If dr!C32DoH = "D" Then
                dr!C32DEB = dr!C32Mon
                dr!C32HAB = 0
                wDeb += wMon
            Else
                dr!C32HAB = dr!C32Mon
                dr!C32DEB = 0
                wHab += wMon

            End If
        Next
        wSal = wDeb - wHab
        'Totales 
        LblDeb.Text = "Debe:  " & Format(wDeb, "N2")
        LblHab.Text = "Haber: " & Format(wHab, "N2")
        LblSal.Text = "Saldo: " & Format(wSal, "N2")
        ' Turned off so only the columns defined on the grid are shown, not one per table column.
        DgCon32.AutoGenerateColumns = False
        DgCon32.DataSource = ww32.Dt32
        LblCanReg.Text = "Reg: " & ww32.Dt32.Rows.Count
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub BoxSit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BoxSit.SelectedIndexChanged
        SavSit = BoxSit.SelectedItem.substring(0, 1)
        If Not Primero Then Lee32()
    End Sub
    Private Sub BoxVer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BoxVer.SelectedIndexChanged
        SavVer = BoxVer.SelectedItem.substring(0, 1)
        If SavVer = "B" Then
            LblMostrando.Text = "BANCO"
            LblMostrando.BackColor = Color.Green
        ElseIf SavVer = "C" Then
            LblMostrando.Text = "CONTABILIDAD"
            LblMostrando.BackColor = Color.Navy
        Else
            LblMostrando.Text = "CONT. + BANCO"
            LblMostrando.BackColor = LblTitulo.BackColor
        End If
        If Not Primero Then Lee32()

    End Sub
    Private Sub DgCon32_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DgCon32.CellClick
        If DgCon32.RowCount > 0 Then
            If DgCon32.CurrentRow.Index >= 0 AndAlso e.RowIndex >= 0 Then
                ' Only a click in the column bound to "BtnMod" opens the detail form, passing ww32
                ' with the current row's C32Nro set.
                If DgCon32.Columns.Item(DgCon32.CurrentCell.ColumnIndex).DataPropertyName = "BtnMod" Then
                    ww32.C32Nro = CInt(DgCon32.CurrentRow.Cells("C32Nro").Value)
                    Dim ofrm1 As New Ch3207b
                    ofrm1.ContCh3207b(ww32)
                Else
                End If
            Else
            End If
        Else

        End If
    End Sub

    Private Sub BtnAgrupar_Click(sender As Object, e As EventArgs) Handles BtnAgrupar.Click
        Dim ofrm As New Ch3207c
        ofrm.ContCh3207c(ww32)
        ' Reloads so the grid and totals are rebuilt after the grouping form returns.
        Lee32()
    End Sub
    Private Sub BtnConciliar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnConciliar.Click
        Me.Cursor = Cursors.WaitCursor
        ' Runs the reconciliation for this account, then reloads the grid and totals.
        ww32.Hacer_Conciliacion_Bco(ww31)
        Lee32()
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub BtnEnter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEnter.Click
        Lee32()
    End Sub

    Private Sub BtnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

End Class
