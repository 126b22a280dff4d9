' Builds a WinForms query of product stock per company, optionally narrowed by product type, line,
' stock status and last-date threshold, and shows it in the DG22 grid. Each search first resets
' the grid to an empty layout, then validates the filters in order. Lee_Tot_Age then totals stock
' per agency into DTAge, and Lee_Tot_Prd totals stock per product into DTExi. Before the product
' query runs, Agregar_Age reads DTAge and, for each agency with stock or a date, appends a joined
' subquery and a grid column. The SQL is assembled by concatenating the shared Str* fragment
' fields, so the order of these calls matters.
Imports LanmedexFact

Public Class IN2207b
    Private PrgTitulo As String = " IN2207b - Consulta Productos Y su Existencia "
    '
    Private DTFormato As DataTable = Nothing
    Private DTAge As DataTable = Nothing
    Private DTExi As DataTable = Nothing
    Private Fila As DataRow
    '
    Private SavCiaNro As Integer = 0
    Private SavTipNro As Integer = 0
    Private SavLinNro As Integer = 0
    Private SavSubNam As String
    '
    Private Por_Age_Cant As Integer
    Private Por_Age_Fech As String
    Private In49 As Boolean = False
    ''' <summary>
    ''' ValidaTodo resets this, and each later step runs only while it stays False.
    ''' </summary>
    Private HayError As Boolean = False
    Private SinData As Boolean = True
    Private TxtError As String
    '
    Private wrkDate As Date
    ''' <summary>
    ''' Lower date bound as a yyyy-MM-dd string, so it compares correctly as text against I22Dat2.
    ''' </summary>
    Private FechaMax As String
    '
    Private StrCam_1 As String
    Private StrCam_2 As String
    '
    Private StrTab_1 As String
    Private StrTab_2 As String
    '
    Private StrFil_1 As String
    Private StrFil_2 As String
    '
    Private StrTabla As String
    Private StrCampos As String
    Private StrFiltro As String
    Private StrGrupo As String
    Private StrOrden As String
    '
    Private StrLibre As String
    '
    Private StrInv22 As String
    Private StrInv34 As String
    ''' <summary>
    ''' The trailing space lets an alias such as "a " or "b " be concatenated directly after the
    ''' table name.
    ''' </summary>
    Private tInv21f As String = "INV21FAB "
    Private tInv22e As String = "INV22Exi "


    ''' <summary>
    ''' Entry point: it sets up the title, table names, date limits and company, then opens the form
    ''' modally.
    ''' </summary>
    Public Sub PrgIn2207b()
        Text = Me.Name + ", Operador:" + SegLanmedex.Wp03a.P03aNombre.Trim + ", Nivel:" & SegLanmedex.Wp03a.P03aNIV
        PrgTitulo = Me.Name + PrgTitulo
        '------------------------------------------------------------------
        If Conex.parCualMotor = 3 Then
            ' Under engine 3 the table names are qualified with a schema prefix taken from the
            ' session data.
            tInv21f = SegLanmedex.Wp01a.P01LInvD.Trim + "." + tInv21f
            tInv22e = SegLanmedex.Wp01a.P01LInvD.Trim + "." + tInv22e
        End If
        '------------------------------------------------------------------
        StrLibre = FacDTMem.ww00a.I00Hoy.Substring(0, 8) + "01"
        wrkDate = CDate(StrLibre)
        DateFrom.MaxDate = wrkDate
        wrkDate = wrkDate.AddYears(-3)
        DateFrom.Value = wrkDate
        '
        SavCiaNro = FacDTMem.ww01a.I01Cia
        LblCia.Text = FacDTMem.ww01a.I01Nom.Trim
        SavTipNro = FacDTMem.wwD01.D01Nro
        ' The type number is used as the combo index, and Valida_Tipo reads the item's two-digit
        ' prefix back, so index and prefix are expected to match.
        ComboTipoPrd.SelectedIndex = SavTipNro

        ShowDialog()
    End Sub

    '==================================================================
    ' Formato Original Dtaview
    '==================================================================
    Private Sub Formato_Original()
        ' Before the first search DTExi is Nothing, so there is no grid to reset.
        If DTExi Is Nothing Then Return
        Me.Cursor = Cursors.WaitCursor
        If DTFormato Is Nothing Then
            ' The aliases match the DTExi column names, and the constant 0 and ' ' columns stand
            ' in for the computed stock and date.
            StrCampos = "I21Tip as I22Tip , I21Cod as I22Cod, I21Prv as I22Prv, I21Lin, I21Fab, I21Nam, 0 as I22Exi, ' ' as I22Dat2 "
            StrTabla = tInv21f + "a "
            StrFiltro = "I21Cia = 0 And I21Sor = 0 "
            StrOrden = ""
            DTFormato = Conex.LeerDatos(StrTabla, StrCampos, StrFiltro, StrOrden)
        End If
        DG22.AutoGenerateColumns = True
        DG22.DataSource = DTFormato
        LblCanReg.Text = "Registros: 0"
        Me.Cursor = Cursors.Default
    End Sub

    '==================================================================
    ' Validaciones
    '==================================================================
    Private Sub ValidaTodo()
        HayError = False
        If HayError = False Then Valida_Fecha()
        If HayError = False Then Valida_Tipo()
        If HayError = False Then Valida_Linea()
        If HayError = False Then Lee_Tot_Age()
        If HayError = False Then Lee_Tot_Prd()
    End Sub
    Private Sub Valida_Fecha()
        ' With the date filter off, FechaMax is set to the floor value, and Lee_Tot_Prd does not
        ' apply it.
        If Not CBConVenta.Checked Then
            FechaMax = "0001-01-01"
            Exit Sub
        End If
        wrkDate = DateFrom.Value.Date
        FechaMax = String.Format("{0:yyyy-MM-dd}", wrkDate)
    End Sub
    Private Sub Valida_Tipo()
        ' The first two characters are converted implicitly, so an item beginning "03" yields 3; 0
        ' adds no type filter later.
        SavTipNro = ComboTipoPrd.SelectedItem.substring(0, 2)
    End Sub
    Private Sub Valida_Linea()
        '
        SavLinNro = 0
        ' An empty box leaves SavLinNro at 0, which means all lines.
        If TxtLinNro.Text.Length < 1 Then
            Exit Sub
        End If
        SavLinNro = TxtLinNro.Text
        If SavLinNro = 0 Then
            TxtLinNro.Text = ""
            LblLinNam.Text = "Todas las Lineas"
            Exit Sub
        End If
        ' Loads the line table on first use before looking up the line name.
        If FacDTMem.ww11a Is Nothing Then FacDTMem.CargarInv11()
        FacDTMem.ww11a.UbicarEnDt(SavLinNro, 0, LblLinNam.Text, SavSubNam)
        '
    End Sub
    Private Sub Lee_Tot_Age()
        '
        ' Sumariza el Inventario de Todas las Agencias
        '
        Me.Cursor = Cursors.WaitCursor
        '
        StrFil_1 = "Where I22Cia = " + SavCiaNro.ToString
        ' StrFil_1 is the base of StrFil_2, which filters rows before grouping inside the
        ' subquery.
        If SavTipNro > 0 Then StrFil_1 += " And I22Tip = " + SavTipNro.ToString
        '
        Strfil_2 = StrFil_1
        ' I21Lin is available only through the join that StrTab_2 adds when a line is chosen.
        If SavLinNro > 0 Then Strfil_2 += " And I21Lin = " + SavLinNro.ToString
        ' These conditions filter individual stock rows before grouping, so the agency totals
        ' count only the matching rows.
        If CBExiSinE.Checked Then
            Strfil_2 += " And I22Ex1=0 And I22Ex2=0 And I22Ex3=0 And I22Ex7=0 And I22Ex9=0 and I22Dat2 > '0001-01-01' "
        End If
        If CBExiConE.Checked Then
            Strfil_2 += " And (I22Ex1<>0 or I22Ex2<>0 or I22Ex3<>0 or I22Ex7<>0 or I22Ex9<>0 or I22Dat2 > '0001-01-01') "
        End If
        '
        Strcam_1 = "Select a.I22Cia, a.I22Age, I22Exi, I22Dat2 From(Select I22Cia, I22Age, Sum(I22Ex1+I22Ex2+I22Ex3+I22Ex7+I22Ex9) As I22Exi, Max(I22Dat2) as I22Dat2 "
        Strtab_1 = "From " + tInv22e
        Strtab_2 = ""
        If SavLinNro > 0 Then
            StrTab_2 = "Left Join " + tInv21f + "b On b.I21Cia=I22Cia And b.I21Tip=I22Tip And b.I21Cod=I22Cod And b.I21Prv=I22Prv And b.I21sor=0 "
        End If
        ' StrFil_2 supplies the inner Where, and this fragment closes the subquery with its Group
        ' by before the outer filter.
        StrFiltro = " Group by I22Cia, I22Age) as a Where a.I22Cia = " + SavCiaNro.ToString
        StrOrden = " Order by a.I22Cia, a.I22Age"
        '
        StrLibre = StrCam_1 + StrTab_1 + StrTab_2 + StrFil_2 + StrFiltro + StrOrden
        ' One row per agency, read by Agregar_Age during Lee_Tot_Prd.
        DTAge = Conex.LeerLibre(StrLibre)
        '
        Me.Cursor = Cursors.Default
        '
    End Sub
    Private Sub Lee_Tot_Prd()
        ' Sumariza el Inventario de Todas las Agencias
        '
        Me.Cursor = Cursors.WaitCursor
        '
        Dim wTot As Integer
        '
        StrCam_1 = "Select a.I22Cia, a.I22Tip, a.I22Cod, a.I22Prv, a.I22Exi, a.I22Dat2, b.I21Lin, b.I21Fab, b.I21Nam "
        ' Cleared so that the per-agency columns and joins from a previous search are not
        ' repeated.
        StrCam_2 = ""
        ' Totals stock across all agencies per product key; the product master join supplies line,
        ' maker and name.
        StrTab_1 = "From (Select I22Cia, I22Tip, I22Cod, I22Prv, Sum(I22Ex1+I22Ex2+I22Ex3+I22Ex7+I22Ex9) as I22Exi, Max(I22Dat2) as I22Dat2 From " + tInv22e + "Group by I22Cia, I22Tip, I22Cod, I22Prv) as a "
        StrTab_2 = "Left Join " + tInv21f + "b On b.I21Cia=a.I22Cia and b.I21Tip=a.I22Tip and b.I21Cod=a.I22Cod and b.I21Prv=a.I22Prv and b.I21sor=0 "
        StrFiltro = "Where a.I22Cia = " + SavCiaNro.ToString
        If SavTipNro > 0 Then StrFiltro += " And a.I22Tip = " + SavTipNro.ToString
        If SavLinNro > 0 Then StrFiltro += " And b.I21Lin = " + SavLinNro.ToString
        ' Example: "without stock" checked and the date filter off gives zero total but a date
        ' above the floor.
        If CBExiSinE.Checked Then
            StrFiltro += " And I22Exi = 0"
            If Not CBConVenta.Checked Then StrFiltro += " And I22Dat2 > '0001-01-01'"
        End If
        If CBExiConE.Checked Then
            StrFiltro += " And I22Exi<>0"
        End If
        ' With neither stock option checked and no date filter, rows need nonzero stock or some
        ' date.
        If (Not CBExiSinE.Checked) And (Not CBExiConE.Checked) Then
            If Not CBConVenta.Checked Then StrFiltro += " And (I22Exi<>0 or I22Dat2 > '0001-01-01')"
        End If
        ' The text comparison works because both sides use yyyy-MM-dd.
        If CBConVenta.Checked Then StrFiltro += " And I22Dat2 >= '" + FechaMax + "'"
        StrFiltro += " "
        StrOrden = " Order by a.I22Cia, b.I21Nam, b.I21Fab "

        '-------------------------------------------------------------------------
        Agregar_Age()
        '-------------------------------------------------------------------------
        StrLibre = StrCam_1 + StrCam_2 + StrTab_1 + StrTab_2 + StrFiltro + StrOrden
        DTExi = Conex.LeerLibre(StrLibre)
        '
        wTot = 0
        ' Compute returns DBNull when there are no rows, so wTot stays 0.
        Dim wSuma As Object = DTExi.Compute("Sum(I22Exi)", "")
        If Not IsDBNull(wSuma) Then wTot = wSuma
        LblTotUni.Text = "Total Cia.: " + wTot.ToString
        '
        DG22.AutoGenerateColumns = False
        DG22.DataSource = DTExi
        LblCanReg.Text = "Registros: " + DTExi.Rows.Count.ToString
        '
        Me.Cursor = Cursors.Default
        '
    End Sub
    '
    Private Sub Agregar_Age()
        '
        For i As Integer = DG22.Columns.Count - 1 To 0 Step -1
            ' Removes the per-agency columns from the last search; it walks backward so RemoveAt
            ' does not shift columns not yet checked, and the length test keeps the plain I22Exi
            ' column.
            If DG22.Columns(i).DataPropertyName.StartsWith("I22Exi") AndAlso DG22.Columns(i).DataPropertyName.Length > 6 Then DG22.Columns.RemoveAt(i)
        Next
        If DTAge Is Nothing Then Exit Sub
        Dim I22Age As String
        '
        For Each fila As Object In DTAge.Rows
            ' Agency 0 is skipped, and single digits are padded, so 5 becomes "05".
            If fila("I22Age") > 0 Then
                I22Age = fila("I22Age")
                If I22Age.Length < 2 Then I22Age = "0" + I22Age
                ' A null value fails the conversion and falls back to 0 or the floor date.
                Try
                    Por_Age_Cant = fila("I22Exi")
                Catch ex As Exception
                    Por_Age_Cant = 0
                End Try
                Try
                    Por_Age_Fech = fila("I22Dat2")
                Catch ex As Exception
                    Por_Age_Fech = "0001-01-01"
                End Try
                Agregar_Age_F(I22Age)
            End If
        Next
        '
    End Sub
    '
    Private Sub Agregar_Age_F(ByRef wage As String)
        ' Desplegar este campo si II@@@ tiene algo
        If Por_Age_Cant = 0 And Por_Age_Fech <= "0001-01-01" Then Exit Sub
        ' Receives the values that Agregar_Age stored just before the call.
        Arma_Comando(wage)
    End Sub
    '
    Private Sub Arma_Comando(ByVal wAge As String)
        ' For wAge "05" this yields column I22Exi05, alias e05 and the join condition
        ' e05.I22Age=05.
        Dim cpo1 As String = "I22Exi" + wAge
        Dim str1 As String = "Left Join (Select I22Cia, I22Tip, I22Cod, I22Prv, I22Age, Sum(I22Ex1+I22Ex2+I22Ex3+I22Ex7+I22Ex9) as I22Exi@@ From " + tInv22e + " Group by I22Cia, I22Tip, I22Cod, I22Prv, I22Age) as e@@ On e@@.I22Cia=a.I22Cia and e@@.I22Tip=a.I22Tip and e@@.I22Cod=a.I22Cod and e@@.I22Prv=a.I22Prv and e@@.I22Age=@@ "
        StrCam_2 += ", " + cpo1 + " "
        StrGrupo += ", " + cpo1 + " "
        str1 = str1.Replace("@@", wAge)
        StrTab_2 += str1
        Dim wrknam As String
        Dim column As DataGridViewTextBoxColumn
        ' Agregar_Age already skips agency 0.
        If wAge > "00" Then
            wrknam = FacDTMem.ww02a.UbicarNombreAge(SavCiaNro, wAge)
            ' The header is the code plus up to three letters of the agency name, for example
            ' "05-" followed by three letters.
            If wrknam.Length > 3 Then wrknam = wrknam.Substring(0, 3)
            wrknam = wAge + "-" + wrknam
            column = New DataGridViewTextBoxColumn()
            column.DataPropertyName = cpo1
            column.HeaderText = wrknam
            column.Width = 50
            column.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            ' N0 shows the quantity with group separators and no decimals.
            column.DefaultCellStyle.Format = "N0"
            DG22.Columns.Add(column)
        End If
    End Sub

    ''' <summary>
    ''' Resets the grid first, so an error or empty result leaves the empty layout rather than the
    ''' previous data.
    ''' </summary>
    Private Sub BtnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscar.Click
        Me.Cursor = Cursors.WaitCursor
        ' Dibuja el formato original
        Formato_Original()
        ' Valida y Llena DT
        ValidaTodo()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub BtnLineas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLineas.Click
        '
        Me.Cursor = Cursors.WaitCursor
        ' Parses the current text so the picker opens at that line.
        Valida_Linea()
        '
        Dim win As New MenuFact.IN1106a
        win.PrgIn1106a(SavLinNro)
        Me.Cursor = Cursors.Default
        ' Nothing means no line was chosen; otherwise the box and the label take the chosen line.
        If win.RetornoIN1106a Is Nothing Then Exit Sub
        TxtLinNro.Text = win.RetornoIN1106a.I11Lin
        LblLinNam.Text = win.RetornoIN1106a.I11Nam.Trim
        '
    End Sub

    Private Sub TxtLinNro_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtLinNro.KeyPress
        Dim wKey As Char = e.KeyChar
        ' Only digits and backspace reach the box, which supports the implicit conversion in
        ' Valida_Linea.
        If (wKey >= "0"c AndAlso wKey <= "9"c) Or wKey = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub DG22_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG22.CellClick
        If DG22.RowCount < 1 Then Exit Sub
        '
        Dim ColNro As Integer = e.ColumnIndex
        ' Header clicks have index -1 and are ignored.
        If ColNro < 0 Or e.RowIndex < 0 Then Exit Sub
        Dim wcol As String = DG22.Columns(ColNro).Name.Trim.ToUpper
        '
        If wcol = "I21FAB" Then
            Me.Cursor = Cursors.WaitCursor
            ' Key values are read by column name from the current row and converted through
            ' strings to integers.
            Dim wTip As Integer = DG22.CurrentRow.Cells("I22TIP").Value.ToString
            Dim wCod As Integer = DG22.CurrentRow.Cells("I22COD").Value.ToString
            Dim wPrv As Integer = DG22.CurrentRow.Cells("I22PRV").Value.ToString
            Dim win As New MenuFact.IN2206c
            win.FactIN2206c(wTip, wCod, wPrv)
            Me.Cursor = Cursors.Default
        End If

    End Sub

    Private Sub CBExiSinE_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBExiSinE.CheckedChanged
        ' The two stock options are mutually exclusive, but both may be unchecked.
        If CBExiSinE.Checked Then CBExiConE.Checked = False
    End Sub

    Private Sub CBExiConE_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBExiConE.CheckedChanged
        If CBExiConE.Checked Then CBExiSinE.Checked = False
    End Sub

    Private Sub BtnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    Private Sub CBConVenta_CheckedChanged(sender As Object, e As EventArgs) Handles CBConVenta.CheckedChanged
        ' The date picker is shown only while the date filter is on.
        If CBConVenta.Checked Then DateFrom.Visible = True Else DateFrom.Visible = False
    End Sub
End Class
