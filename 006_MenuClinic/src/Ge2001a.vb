''' <summary>
''' Lists and edits transaction rules keyed by group, service and transaction. The filter boxes
''' decide what CargarDt20 loads, and the grid is reloaded after every add or delete. Add validates
''' all fields, refuses a key that already exists, and writes the record. Delete validates only the
''' three key fields and asks before removing. A row click copies that row into the edit boxes.
''' </summary>
Public Class Ge2001a
    Private wg20 As ClGes20 = Nothing

    Private PrgTitulo As String = "Transactions by Appointments: Add / Delete"
    Private TxtError As String = ""
    Private HayError As Boolean = False

    Public Sub PrgGe2001a()
        Me.Text = Me.Name & ",  Operator: " & SegLanmedex.Wp03a.P03aNombre.Trim & ", Level: " & SegLanmedex.Wp03a.P03aNIV & ",  (" & ClinDTMem.wg01.G01NAM.Trim & ")"
        ' Example under the rule shown: Minutes 130 means paid until 30 minutes; Minutes 50 means
        ' paid by the minute up to 50.
        LblTitulo.Text = PrgTitulo & vbCrLf & "Minutes: 1-100 paid by minute, 101-899 paid until (Minutes - 100), 900+ full amount"
        CargarDt20()
        Me.ShowDialog()
    End Sub

    Private Sub CargarDt20()
        wg20 = New ClGes20
        ' The group filter is passed as typed, while the service and transaction filters are
        ' trimmed and upper-cased.
        wg20.G20Grup = TxtFilGrup.Text
        wg20.G20Serv = TxtFilServ.Text.Trim.ToUpper
        wg20.G20Tran = TxtFilTran.Text.Trim.ToUpper
        wg20.LeeReg()
        DgG20.AutoGenerateColumns = False
        DgG20.DataSource = wg20.Dt20
        LblCanReg.Text = "Selected: " & wg20.Dt20.Rows.Count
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

    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        CargarDt20()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' pTodo False checks only the three key fields, as Delete needs. True also checks minutes and
    ''' amount.
    ''' </summary>
    Private Sub ValidaTodo(pReg As ClGes20, pTodo As Boolean)
        HayError = False
        TxtError = ""
        pReg.G20Grup = TxtG20Grup.Text.Trim.ToUpper
        pReg.G20Serv = TxtG20Serv.Text.Trim.ToUpper
        pReg.G20Tran = TxtG20Tran.Text.Trim.ToUpper
        TxtG20Grup.Text = pReg.G20Grup : TxtG20Serv.Text = pReg.G20Serv : TxtG20Tran.Text = pReg.G20Tran
        ' The ElseIf chain stops at the first missing field and focuses it.
        If pReg.G20Grup.Length < 1 Then
            TxtError = "The Group is Required"
            HayError = True
            TxtG20Grup.Focus()
        ElseIf pReg.G20Serv.Length < 1 Then
            TxtError = "The Service is Required"
            HayError = True
            TxtG20Serv.Focus()
        ElseIf pReg.G20Tran.Length < 1 Then
            TxtError = "The Transaction is Required"
            HayError = True
            TxtG20Tran.Focus()
        End If
        If HayError = False And pTodo Then
            If IsNumeric(TxtG20MinP.Text) = False Then
                TxtError = "The Minutes must be Numeric"
                HayError = True
                TxtG20MinP.Focus()
            ElseIf IsNumeric(TxtG20Mont.Text) = False Then
                TxtError = "The Amount must be Numeric"
                HayError = True
                TxtG20Mont.Focus()
            Else
                ' CInt rounds a decimal entry to even. For example, 2.5 becomes 2.
                pReg.G20MinP = CInt(TxtG20MinP.Text)
                pReg.G20Mont = CDec(TxtG20Mont.Text)
                ' Zero or negative minutes are rejected after conversion.
                If pReg.G20MinP < 1 Then
                    TxtError = "The Minutes Can't be zero"
                    HayError = True
                    TxtG20MinP.Focus()
                End If
            End If
        End If
        MostrarError()
    End Sub

    Private Sub BtnAdd_Click(sender As Object, e As EventArgs) Handles BtnAdd.Click
        Dim wNew As New ClGes20
        ValidaTodo(wNew, True)
        If HayError Then Exit Sub
        ' La clave es Grupo + Servicio + Transaccion.
        Dim wBus As New ClGes20
        wBus.BuscarEnDt(wNew.G20Grup, wNew.G20Serv, wNew.G20Tran)
        ' All three fields are compared after the lookup, so only an exact key match blocks the
        ' insert.
        If wBus.Existe And wBus.G20Grup = wNew.G20Grup And wBus.G20Serv = wNew.G20Serv And wBus.G20Tran = wNew.G20Tran Then
            TxtError = "The Transaction already Exists. Delete it first"
            HayError = True
            MostrarError()
            Exit Sub
        End If
        wNew.GrabaReg()
        CargarDt20()
    End Sub

    Private Sub BtnDel_Click(sender As Object, e As EventArgs) Handles BtnDel.Click
        Dim wDel As New ClGes20
        ' Only the key fields are validated, so the minutes and amount boxes may hold anything.
        ValidaTodo(wDel, False)
        If HayError Then Exit Sub
        If MessageBox.Show("Delete: " & wDel.G20Grup & " / " & wDel.G20Serv & " / " & wDel.G20Tran & " ?", Me.Name, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        ' The record to delete is identified by the validated group, service and transaction.
        wDel.EliminarReg()
        CargarDt20()
    End Sub

    Private Sub DgG20_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgG20.CellClick
        If DgG20.RowCount <= 0 Or e.RowIndex < 0 Then Exit Sub
        With DgG20.Rows(e.RowIndex)
            ' Copies all five values into the edit boxes so the key can be re-added or deleted.
            TxtG20Grup.Text = .Cells("G20Grup").Value
            TxtG20Serv.Text = .Cells("G20Serv").Value
            TxtG20Tran.Text = .Cells("G20Tran").Value
            TxtG20MinP.Text = .Cells("G20MinP").Value
            TxtG20Mont.Text = .Cells("G20Mont").Value
        End With
    End Sub
End Class
