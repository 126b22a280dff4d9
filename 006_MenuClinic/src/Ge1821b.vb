''' <summary>
''' Goals of a customer (Ges18Hi3): a title of the therapies documents (Ct1, Ct2 with Ct3 = 0)
''' and under it the goals (Ct3 > 0) written in Ge1821c. Also lists them to pick one.
''' </summary>
Public Class Ge1821b
    ''' <summary>
    ''' Stays Nothing unless BtnSel closes the form with a row loaded, so Nothing after the dialog
    ''' closes means no goal was chosen.
    ''' </summary>
    Public RetornoGe1821b As Retorno_Ge1821b = Nothing
    Dim wG18H3 As ClGes18Hi3 = Nothing
    Dim PrgTitulo As String = "Customer Goals"
    Dim TxtError As String = ""
    Dim HayError As Boolean = False
    Dim SavCus As Integer = 0
    ''' <summary>
    ''' Copied into Solo_Goals before every read; only CliGe1821b_Seleccionar_Goal sets it to True.
    ''' </summary>
    Dim SoloGoals As Boolean = False

    ''' <summary>
    ''' The three entry points share Comun and differ only in which buttons stay visible. This one
    ''' hides BtnSel, so a double-click on a row does nothing here.
    ''' </summary>
    Public Sub CliGe1821b_Add_Mod(ByRef pCod As Integer)
        Comun(pCod)
        BtnSel.Visible = False
        Me.ShowDialog()
    End Sub

    Public Sub CliGe1821b_Consulta(ByRef pCod As Integer)
        Comun(pCod)
        BtnAdd.Visible = False
        BtnGoal.Visible = False
        BtnDel.Visible = False
        BtnSel.Visible = False
        Me.ShowDialog()
    End Sub

    Public Sub CliGe1821b_Seleccionar_Goal(ByRef pCod As Integer)
        ' Both fields are set before Comun, because Comun writes PrgTitulo into the title and
        ' CargarDt3 reads SoloGoals.
        PrgTitulo = "Select the Goal"
        SoloGoals = True
        Comun(pCod)
        BtnAdd.Visible = False
        BtnGoal.Visible = False
        BtnDel.Visible = False
        Me.ShowDialog()
    End Sub

    Private Sub Comun(ByRef pCod As Integer)
        SavCus = pCod
        Me.Text = Me.Name & ",  Operator: " & SegLanmedex.Wp03a.P03aNombre.Trim & ", Level: " & SegLanmedex.Wp03a.P03aNIV
        Dim wg10 As New ClGes10
        wg10.G10Cod = SavCus
        wg10.LeeReg()
        LblTitulo.Text = PrgTitulo & vbCrLf & "Customer: " & SavCus & " - " & wg10.G11NamApe.Trim
        CargarDt3()
    End Sub

    Private Sub CargarDt3()
        ' A new object is built and reread on every call, so after each add, edit or delete the
        ' grid, the line count and the cleared text box reflect the stored rows.
        wG18H3 = New ClGes18Hi3
        wG18H3.G18H3Cus = SavCus
        wG18H3.Solo_Goals = SoloGoals
        wG18H3.LeeReg()
        DgG18H3.AutoGenerateColumns = False
        DgG18H3.DataSource = wG18H3.Dt3
        LblCanReg.Text = "Lines: " & wG18H3.Dt3.Rows.Count
        TxtG18H3Tex.Text = ""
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

    ''' <summary>
    ''' Loads the grid's current row into wG18H3 through CargarRegistro, so the handlers that call
    ''' it can read Ct1, Ct2, Ct3 and the text. With no current row it shows the message and returns
    ''' False.
    ''' </summary>
    Private Function FilaActual() As Boolean
        HayError = False
        If DgG18H3.CurrentRow Is Nothing Then
            TxtError = "Select a line of the list"
            HayError = True
            MostrarError()
            Return False
        End If
        wG18H3.CargarRegistro(CType(DgG18H3.CurrentRow.DataBoundItem, DataRowView).Row)
        Return True
    End Function

    Private Sub DgG18H3_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgG18H3.CellClick
        If e.RowIndex < 0 Then Exit Sub
        ' The cell is looked up by column name, so the grid needs a column named G18H3Tex.
        TxtG18H3Tex.Text = DgG18H3.Rows(e.RowIndex).Cells("G18H3Tex").Value
    End Sub

    Private Sub DgG18H3_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgG18H3.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        If BtnSel.Visible Then BtnSel.PerformClick()
    End Sub

    Private Sub BtnAdd_Click(sender As Object, e As EventArgs) Handles BtnAdd.Click
        ' El titulo se escoge en los documentos de terapias (nivel 1 y 2).
        Dim wSel As New Ge1806a
        wSel.CliGe1806a(0, 0, 0)
        If wSel.RetornoGe1806a Is Nothing Then Exit Sub
        HayError = False
        ' Both levels must be 1 or more. A pick with Ct1 = 3 and Ct2 = 0 is refused.
        If wSel.RetornoGe1806a.G181Ct1 < 1 Or wSel.RetornoGe1806a.G181Ct2 < 1 Then
            TxtError = "Select a Title of Level 2"
            HayError = True
            MostrarError()
            Exit Sub
        End If
        ' A title is stored with Ct3 = 0, so searching with 0 finds the same title already added
        ' for this customer.
        wG18H3.BuscarEnDt_Codigo(SavCus, wSel.RetornoGe1806a.G181Ct1, wSel.RetornoGe1806a.G181Ct2, 0)
        If wG18H3.Existe Then
            TxtError = "The Title is already in the Customer Goals"
            HayError = True
            MostrarError()
            Exit Sub
        End If
        wG18H3.G18H3Cus = SavCus
        wG18H3.G18H3Ct1 = wSel.RetornoGe1806a.G181Ct1
        wG18H3.G18H3Ct2 = wSel.RetornoGe1806a.G181Ct2
        wG18H3.G18H3Ct3 = 0
        wG18H3.G18H3Tex = wSel.RetornoGe1806a.G181Tex.Trim
        wG18H3.GrabaReg()
        CargarDt3()
    End Sub

    Private Sub BtnGoal_Click(sender As Object, e As EventArgs) Handles BtnGoal.Click
        ' En el titulo (L3 = 0) agrega un objetivo nuevo; en un objetivo modifica su texto.
        If Not FilaActual() Then Exit Sub
        Dim wFrm As New Ge1821c
        ' FilaActual has just loaded the selected row, so its three levels go to Ge1821c, and the
        ' reload afterwards shows whatever that form stored.
        wFrm.CliGe1821c(SavCus, wG18H3.G18H3Ct1, wG18H3.G18H3Ct2, wG18H3.G18H3Ct3)
        CargarDt3()
    End Sub

    Private Sub BtnDel_Click(sender As Object, e As EventArgs) Handles BtnDel.Click
        If Not FilaActual() Then Exit Sub
        TxtError = "Are you sure you want to DELETE: L1: " & wG18H3.G18H3Ct1 & " L2: " & wG18H3.G18H3Ct2 & " L3: " & wG18H3.G18H3Ct3 & " ?"
        If MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
            ' The question text is cleared on No so that a later MostrarError does not display it.
            TxtError = ""
            Exit Sub
        End If
        TxtError = ""
        wG18H3.EliminaReg()
        CargarDt3()
    End Sub

    Private Sub BtnSel_Click(sender As Object, e As EventArgs) Handles BtnSel.Click
        If Not FilaActual() Then Exit Sub
        ' The row loaded by FilaActual is copied into a new return object before the form closes.
        RetornoGe1821b = New Retorno_Ge1821b
        RetornoGe1821b.G18H3Cus = wG18H3.G18H3Cus
        RetornoGe1821b.G18H3Ct1 = wG18H3.G18H3Ct1
        RetornoGe1821b.G18H3Ct2 = wG18H3.G18H3Ct2
        RetornoGe1821b.G18H3Ct3 = wG18H3.G18H3Ct3
        RetornoGe1821b.G18H3Tex = wG18H3.G18H3Tex
        Me.Close()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
