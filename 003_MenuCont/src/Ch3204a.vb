''' <summary>
''' Shows a dialog listing the accounting work-file rows (clCon32) for the company, bank and account
''' held in the clCon31 passed to ContCh3204a, with debit, credit and balance totals. ContCh3204a
''' must run first: it stores ww31, fills the headers and loads the grid before opening the dialog
''' modally. The TXT button clears the work rows, runs the bank reconciliation through clCon13, and
''' writes the statement rows from ww31 and ww13 through a new clCon32. It then reloads the grid.
''' The delete button asks for confirmation before clearing rows, then reloads.
''' </summary>
Public Class Ch3204a
    Dim ww13 As clCon13 = Nothing
    Dim ww31 As clCon31
    Dim ww32 As clCon32 = Nothing
    Dim PrgTitulo As String = ": Estado de Cuenta de Contabilidad"
    Dim TxtError As String = ""
    Dim HayError As Boolean
    Dim FechaIni As String
    Dim FechaFin As String
    Public Function ContCh3204a(ByRef pww31 As clCon31) As String
        '----------------------------------------------------------------
        '- Carga Movimientos bco en tabla temporal
        '-
        '----------------------------------------------------------------

        'Obtengo fechas del EyP
        Text = Me.Name + ", Operador: " + SaguComun.SegSagu.Wp03a.P03aNombre + ", Nivel: " & SaguComun.SegSagu.Wp03a.P03aNIV
        PrgTitulo = Me.Name + PrgTitulo
        ww31 = pww31
        ' DameFechaPdo fills FechaIni and FechaFin by reference for the year and period in ww31.
        SaguComun.ConDTMem.wCon02e.DameFechaPdo(FechaIni, FechaFin, ww31.C31Ejr, ww31.C31Pdo)
        LblCia.Text = SaguComun.ConDTMem.wCon01c.C01Nom.Trim + vbCrLf + ww31.U62Nam.Trim + " - " + ww31.U62Ctb.Trim
        ' Dates are rebuilt by character position, so a yyyy-mm-dd value shows as dd-mm-yyyy; a
        ' string shorter than 10 characters makes Substring throw.
        LblEyP.Text = "Ejercicio y Periodo: " + ww31.C31EyP + vbCrLf +
                     FechaIni.Substring(8, 2) + FechaIni.Substring(4, 4) + FechaIni.Substring(0, 4) +
                      " Al: " + FechaFin.Substring(8, 2) + FechaFin.Substring(4, 4) + FechaFin.Substring(0, 4)

        Lee32Bco()
        ' ShowDialog blocks until the form closes, so "Ok" is returned however the dialog ends.
        ShowDialog()

        Return "Ok"
    End Function

    Private Sub Lee32Bco()
        '
        Dim ww_Tot_Deb As Decimal = 0
        Dim ww_Tot_Hab As Decimal = 0
        Dim ww_Saldo As Decimal = 0
        ' The filter keys are company, bank and account from ww31, plus fixed values of 1 for Org
        ' and 99 for Clb1 and Clb2; LeeReg then fills Dt32.
        ww32 = New clCon32
        ww32.C32Cia = ww31.C31Cia
        ww32.C32Bco = ww31.C31Bco
        ww32.C32Cta = ww31.C31Cta
        ww32.C32Org = 1
        ww32.C32Clb1 = 99
        ww32.C32Clb2 = 99
        '
        ww32.LeeReg()
        '
        DgCon32.AutoGenerateColumns = False
        ' With AutoGenerateColumns off, only the grid's predefined columns are bound to Dt32.
        DgCon32.DataSource = ww32.Dt32
        LblVer.Text = "Registros: " & ww32.Dt32.Rows.Count
        If ww32.Dt32.Rows.Count < 1 Then
            BtnEliMov.Enabled = False
        Else
            BtnEliMov.Enabled = True
            ' Sums are taken only when rows exist, so with no rows all three totals stay 0; for
            ' example Deb 150.00 and Hab 40.00 give Saldo 110.00.
            ww_Tot_Deb = ww32.Dt32.Compute("Sum(C32Deb)", "")
            ww_Tot_Hab = ww32.Dt32.Compute("Sum(C32Hab)", "")
            ww_Saldo = ww_Tot_Deb - ww_Tot_Hab
        End If
        ' This replaces the count-only text set above.
        LblVer.Text = "Debe : " + Format(ww_Tot_Deb, "N2") + vbCrLf +
                       "Haber: " + Format(ww_Tot_Hab, "N2") + vbCrLf +
                       "Saldo: " + Format(ww_Saldo, "N2") + vbCrLf +
                       " " + vbCrLf +
                       "Registros: " & ww32.Dt32.Rows.Count

    End Sub
    Private Sub Lee32Eli()
        '----------------------------------------------------------------
        '- Eliminna Registros 
        '-
        '----------------------------------------------------------------
        If ww32.Dt32.Rows.Count < 1 Then
            BtnEliMov.Enabled = False
        Else
            TxtError = "Esta seguro que quiere ELIMINAR Registros " & vbCrLf _
                   & "Contables del archivo de trabajo " & vbCrLf _
                   & "Banco:  " & ww31.U61Nam.Trim & vbCrLf _
                   & "Cuenta: " & ww31.U62Nam.Trim & " ?"

            Dim Msg As DialogResult
            Msg = MessageBox.Show(TxtError, "File: CON32BCO", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            ' Answering No leaves the rows as they are, and the button handler still reloads the
            ' grid.
            If Msg = DialogResult.No Then
                Return
            End If
            Lee32EliDef()
        End If
    End Sub
    Private Sub Lee32EliDef()
        ' Only company, bank and account are set here, unlike Lee32Bco, which also sets Org and
        ' Clb.
        ww32 = New clCon32
        ww32.C32Cia = ww31.C31Cia
        ww32.C32Bco = ww31.C31Bco
        ww32.C32Cta = ww31.C31Cta
        ww32.EliminaMovCon()
    End Sub
    Private Sub MostrarError()
        MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
        TxtError = ""
    End Sub

    Private Sub BtnTxt_Click(sender As Object, e As EventArgs) Handles BtnTxt.Click
        '----------------------------------------------------------------
        '- Procesa TXT
        '-
        '----------------------------------------------------------------
        Me.Cursor = Cursors.WaitCursor
        ' The rows are cleared without the confirmation that the delete button asks for.
        Lee32EliDef()
        Lee32Bco()
        Me.Refresh()

        'Procedo a Conciliar
        ww13 = New clCon13
        ww13.Registros_Conciliacion_Bco(ww31)

        'Proceso Movimientos del txt con Mayor del Banco
        ww32 = New clCon32
        ' Grabar_EdoCta_Con receives ww13, so the reconciliation above must run first.
        ww32.Grabar_EdoCta_Con(ww31, ww13)

        'Procedo a Acumular Pendientes
        Lee32Bco()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub BtnEliMov_Click(sender As Object, e As EventArgs) Handles BtnEliMov.Click
        Lee32Eli()
        Lee32Bco()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub


End Class
