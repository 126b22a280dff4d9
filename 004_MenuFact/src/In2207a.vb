''' <summary>
''' Searches a company's products and their stock, filtered by type, line, whether they have stock,
''' and an optional last-sale date. The query results are shown in grid DG22, with extra columns for
''' each agency. PrgIn2207a sets the defaults and opens the form as a dialog. Each search goes
''' through Formato_Original and then ValidaTodo. ValidaTodo reads the filters into the Sav* fields
''' and runs two queries: Lee_Tot_Age gets totals per agency into DTAge, and Lee_Tot_Prd uses DTAge,
''' through Agregar_Age and Arma_Comando, to add one join and two grid columns per agency before it
''' fills DTExi.
''' </summary>
Public Class In2207a
#Region "Declarar Variables del Programa"
    Dim PrgTitulo As String = " IN2207a - Consulta Productos Y su Existencia "
    ''' <summary>
    ''' Cached result of Formato_Original's query, loaded once and reused by later searches.
    ''' </summary>
    Dim DTFormato As DataTable = Nothing
    Dim DTAge As DataTable = Nothing
    Dim DTExi As DataTable = Nothing
    Dim Fila As DataRow
    Dim SavCiaNro As Integer = 0
    Dim SavTipNro As Integer = 0
    Dim SavLinNro As Integer = 0
    Dim SavSubNam As String
    ''' <summary>
    ''' Set by Agregar_Age for each agency row and read by Agregar_Age_F straight after, so the two
    ''' must run as a pair.
    ''' </summary>
    Dim Por_Age_Cant As Integer
    Dim Por_Age_Fech As String
    Dim In49 As Boolean = False
    Dim HayError As Boolean = False
    Dim SinData As Boolean = True
    Dim TxtError As String
    Dim wrkDate As Date
    Dim FechaMax As String

#Region "Declarar Variables Comando Select"
    Dim StrCam_1 As String
    Dim StrCam_2 As String
    Dim StrTab_1 As String
    Dim StrTab_2 As String
    Dim StrFil_1 As String
    Dim StrFil_2 As String
    Dim StrTabla As String
    Dim StrCampos As String
    Dim StrFiltro As String
    Dim StrGrupo As String
    Dim StrOrden As String
    Dim StrLibre As String
    Dim StrInv22 As String
    Dim StrInv34 As String
#End Region
#End Region

    ''' <summary>
    ''' The trailing space matters because later code appends aliases such as "a " or "b " straight
    ''' after the table name.
    ''' </summary>
    Dim tInv21f As String = "INV21FAB "
    Dim tInv22e As String = "INV22Exi "
    Public Sub PrgIn2207a()
        Me.Text = Me.Name + ", Operador:" + SegLanmedex.Wp03a.P03aNombre.Trim + ", Nivel:" & SegLanmedex.Wp03a.P03aNIV
        PrgTitulo = Me.Name + PrgTitulo
        ' When parCualMotor is 3, both table names get the P01LInvD value and a dot in front of
        ' them.
        If Conex.parCualMotor = 3 Then
            tInv21f = SegLanmedex.Wp01a.P01LInvD.Trim + "." + tInv21f
            tInv22e = SegLanmedex.Wp01a.P01LInvD.Trim + "." + tInv22e
        End If

        'Entrar a Revisar Fecha de Ultima Transaccion con Existencia 
        StrLibre = FacDTMem.ww00a.I00Hoy.Substring(0, 8) + "01"
        ' The first eight characters of I00Hoy plus "01" make a string that Visual Basic converts
        ' implicitly to a Date; that date is the picker's upper limit, and the default start is
        ' three years before it.
        wrkDate = StrLibre

        DateFrom.MaxDate = wrkDate
        wrkDate = wrkDate.AddYears(-3)
        DateFrom.Value = wrkDate

        SavCiaNro = FacDTMem.ww01a.I01Cia
        LblCia.Text = FacDTMem.ww01a.I01Nom.Trim
        SavTipNro = FacDTMem.wwD01.D01Nro
        ComboTipoPrd.SelectedIndex = SavTipNro


        ' The form opens modally, so this call returns only after the form closes.
        Me.ShowDialog()    'Desplegar forma

    End Sub
    Private Sub Formato_Original()
        ' Nothing happens until a search has filled DTExi, so on the first search the grid keeps
        ' its designer layout.
        If DTExi Is Nothing Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        If DTFormato Is Nothing Then
            StrCampos = "I21Tip as I22Tip , I21Cod as I22Cod, I21Prv as I22Prv, I21Fab, I21Nam, 0 as I22Exi, ' ' as I22Dat2 "
            StrTabla = tInv21f + "a "
            ' The company 0 and sort 0 filter gives the column layout of the product grid, with
            ' I22Exi forced to 0 and I22Dat2 blank; turning AutoGenerateColumns on lets the grid
            ' rebuild its columns from that table.
            StrFiltro = "I21Cia = 0 And I21Sor = 0 "
            StrOrden = ""
            DTFormato = Conex.LeerDatos(StrTabla, StrCampos, StrFiltro, StrOrden)
        End If
        DG22.AutoGenerateColumns = True
        DG22.DataSource = DTFormato
        LblCanReg.Text = "Registros: 0"
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ValidaTodo()
        HayError = False
        ' Each step runs only while HayError is False, and the order matters: DTAge must be filled
        ' by Lee_Tot_Age before Lee_Tot_Prd builds the per-agency columns from it.
        If HayError = False Then Valida_Fecha()
        If HayError = False Then Valida_Tipo()
        If HayError = False Then Valida_Linea()
        If HayError = False Then Lee_Tot_Age()
        If HayError = False Then Lee_Tot_Prd()
    End Sub

    Private Sub Valida_Fecha()

        If CBConVenta.Checked = False Then
            ' The minimum date string means no last-sale limit; otherwise FechaMax becomes the
            ' lower bound of I22Dat2 in Lee_Tot_Prd.
            FechaMax = "0001-01-01"
        Else
            wrkDate = DateFrom.Value.Date
            FechaMax = String.Format("{0:yyyy-MM-dd}", wrkDate)
        End If

    End Sub

    Private Sub Valida_Tipo()

        ' The first two characters of the selected item are converted to Integer, so an item
        ' starting "03" gives type 3; in the queries a value of 0 adds no type filter.
        SavTipNro = ComboTipoPrd.SelectedItem.substring(0, 2)
    End Sub

    Private Sub Valida_Linea()
        SavLinNro = 0
        ' An empty box leaves SavLinNro at 0, which means all lines.
        If TxtLinNro.Text.Length < 1 Then Exit Sub

        SavLinNro = TxtLinNro.Text
        If SavLinNro = 0 Then
            TxtLinNro.Text = ""
            LblLinNam.Text = "Todas las Lineas"
        Else
            ' The line table ww11a is loaded the first time it is needed; the line is then looked
            ' up with LblLinNam.Text and SavSubNam as arguments.
            If FacDTMem.ww11a Is Nothing Then FacDTMem.CargarInv11()
            FacDTMem.ww11a.UbicarEnDt(SavLinNro, 0, LblLinNam.Text, SavSubNam)

        End If

    End Sub

    Private Sub Lee_Tot_Age()

        Me.Cursor = Cursors.WaitCursor
        ' StrFil_1 holds only the company and type filters and is applied again outside the
        ' grouped subquery; StrFil_2 adds the line and stock filters inside it.
        StrFil_1 = "Where I22Cia = " & SavCiaNro
        If SavTipNro > 0 Then StrFil_1 &= " And I22Tip = " & SavTipNro
        StrFil_2 = StrFil_1

        If SavLinNro > 0 Then StrFil_2 &= " And I21Lin = " & SavLinNro

        If CBExiSinE.Checked Then
            ' The "no stock" option keeps rows where all five stock columns are zero but a sale
            ' date later than the minimum exists; the "with stock" option keeps rows with any
            ' nonzero column or such a date.
            StrFil_2 += " And I22Ex1=0 And I22Ex2=0 And I22Ex3=0 And I22Ex7=0 And I22Ex9=0 and I22Dat2 > '0001-01-01' "
        End If

        If CBExiConE.Checked Then
            StrFil_2 += " And (I22Ex1<>0 or I22Ex2<>0 or I22Ex3<>0 or I22Ex7<>0 or I22Ex9<>0 or I22Dat2 > '0001-01-01') "
        End If

        StrCam_1 = "Select a.I22Cia, a.I22Tip, a.I22Age, I22Exi, I22Dat2 " +
                    "From" +
                    "(Select I22Cia, I22Tip, I22Age, Sum(I22Ex1+I22Ex2+I22Ex3+I22Ex7+I22Ex9) As I22Exi, Max(I22Dat2) as I22Dat2 "
        StrTab_1 = "From " + tInv22e
        StrTab_2 = ""

        ' The product master is joined only when a line filter is used, because I21Lin exists only
        ' in INV21FAB.
        If SavLinNro > 0 Then
            StrTab_2 = "Left Join " + tInv21f + "b " +
                "On b.I21Cia=I22Cia And b.I21Tip=I22Tip And b.I21Cod=I22Cod And b.I21Prv=I22Prv And b.I21sor=0 "
        End If

        ' The result is one row per company, type and agency, with the total stock and the latest
        ' I22Dat2.
        StrFiltro = " Group by I22Cia, I22Tip, I22Age) as a " + StrFil_1
        StrOrden = " Order by a.I22Cia, a.I22Age"
        StrLibre = StrCam_1 + StrTab_1 + StrTab_2 + StrFil_2 + StrFiltro + StrOrden

        DTAge = Conex.LeerLibre(StrLibre)

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub Lee_Tot_Prd()
        Dim CanTotal As Integer
        Me.Cursor = Cursors.WaitCursor
        StrCam_1 = "Select a.I22Cia, a.I22Tip, a.I22Cod, a.I22Prv, a.I22Exi, a.I22Dat2, b.I21Nam, b.I21Fab "
        StrCam_2 = ""
        ' The inner query adds up the five stock columns for each product across all agencies; the
        ' left join to the master gives the name and I21Fab, taken from the row where I21sor is 0.
        StrTab_1 = "From (Select I22Cia, I22Tip, I22Cod, I22Prv, " +
                    "Sum(I22Ex1+I22Ex2+I22Ex3+I22Ex7+I22Ex9) as I22Exi, " +
                    "Max(I22Dat2) as I22Dat2 " +
                "From " + tInv22e + "Group by I22Cia, I22Tip, I22Cod, I22Prv) as a "
        StrTab_2 = "Left Join " + tInv21f + "b " +
                        "On b.I21Cia=a.I22Cia and b.I21Tip=a.I22Tip and b.I21Cod=a.I22Cod and b.I21Prv=a.I22Prv and b.I21sor=0 "

        StrFiltro = "Where a.I22Cia = " & SavCiaNro
        If SavTipNro > 0 Then StrFiltro &= " And a.I22Tip = " & SavTipNro
        If SavLinNro > 0 Then StrFiltro &= " And b.I21Lin = " & SavLinNro
        If CBExiSinE.Checked Then
            StrFiltro += " And I22Exi = 0"
            If CBConVenta.Checked = False Then StrFiltro += " And I22Dat2 > '0001-01-01'"
        End If
        If CBExiConE.Checked Then
            StrFiltro += " And I22Exi<>0"
        End If
        ' With neither stock option checked and no date filter, only products that have stock or
        ' at least one recorded sale are listed.
        If CBExiSinE.Checked = False And CBExiConE.Checked = False Then
            If CBConVenta.Checked = False Then StrFiltro += " And (I22Exi<>0 or I22Dat2 > '0001-01-01')"
        End If
        If CBConVenta.Checked Then StrFiltro += " And I22Dat2 >= '" + FechaMax + "'"
        StrFiltro += " "
        StrOrden = " Order by a.I22Cia, b.I21Nam, b.I21Fab "


        ' This call must come after StrTab_2 is set and before StrLibre is built, because it
        ' appends the agency columns to StrCam_2 and the agency joins to StrTab_2.
        Agregar_Age()

        StrLibre = StrCam_1 + StrCam_2 + StrTab_1 + StrTab_2 + StrFiltro + StrOrden

        DTExi = Conex.LeerLibre(StrLibre)
        CanTotal = 0
        ' Compute returns DBNull when DTExi has no rows, so CanTotal then stays 0.
        Dim SumaExi As Object = DTExi.Compute("Sum(I22Exi)", "")
        If Not IsDBNull(SumaExi) Then CanTotal = SumaExi
        LblTotUni.Text = "Total Cia.: " & CanTotal

        ' With AutoGenerateColumns off, only the designer columns and the agency columns added by
        ' Arma_Comando are shown.
        DG22.AutoGenerateColumns = False
        DG22.DataSource = DTExi

        LblCanReg.Text = "Registros: " & DTExi.Rows.Count
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Agregar_Age()
        ' Removing from the end backwards keeps the indexes of columns not yet visited valid; only
        ' columns tagged "AgeCol" from the previous search are removed.
        For i As Integer = DG22.Columns.Count - 1 To 0 Step -1
            If "AgeCol".Equals(DG22.Columns(i).Tag) Then DG22.Columns.RemoveAt(i)
        Next
        If DTAge Is Nothing Then Exit Sub

        Dim Crt As String
        For Each row As Object In DTAge.Rows
            If row("I22Age") > 0 Then
                Crt = row("I22Age")
                ' Agency codes are padded to two digits, so 5 becomes "05"; the padded code is
                ' used in column names and in the query alias.
                If Crt.Length < 2 Then Crt = "0" + Crt
                Try
                    ' If a value can't be converted, for example a DBNull total or date, it falls
                    ' back to 0 or the minimum date.
                    Por_Age_Cant = row("I22Exi")
                Catch ex As Exception
                    Por_Age_Cant = 0
                End Try
                Try
                    Por_Age_Fech = row("I22Dat2")
                Catch ex As Exception
                    Por_Age_Fech = "0001-01-01"
                End Try

                Agregar_Age_F(Crt)
            End If
        Next
    End Sub

    Private Sub Agregar_Age_F(ByRef wage As String)

        ' Agencies with zero stock and no sale date after the minimum get no join and no columns;
        ' the date test is a string comparison.
        If Por_Age_Cant = 0 And Por_Age_Fech <= "0001-01-01" Then Exit Sub
        'no los agrego 

        Arma_Comando(wage)

    End Sub
    Private Sub Arma_Comando(wAge As String)

        ' For agency "05" this gives the columns I22Exi05 and I22Dat205 and the alias e05, joined
        ' on e05.I22Age=05.
        Dim wcoln_exi As String = "I22Exi" + wAge
        Dim wcoln_dat As String = "I22Dat2" + wAge
        Dim TpJoin As String = "Left Join " +
            "(Select I22Cia, I22Tip, I22Cod, I22Prv, I22Age, " +
                "Sum(I22Ex1+I22Ex2+I22Ex3+I22Ex7+I22Ex9) as I22Exi@@, " +
                "Max(I22Dat2) as I22Dat2@@ " +
            "From " + tInv22e +
                " Group by I22Cia, I22Tip, I22Cod, I22Prv, I22Age) as e@@ " +
            "On e@@.I22Cia=a.I22Cia and e@@.I22Tip=a.I22Tip and e@@.I22Cod=a.I22Cod " +
            "and e@@.I22Prv=a.I22Prv and e@@.I22Age=@@ "

        StrCam_2 += ", " + wcoln_exi + ", " + wcoln_dat + " "
        StrGrupo += ", " + wcoln_exi + ", " + wcoln_dat + " "
        TpJoin = TpJoin.Replace("@@", wAge)
        StrTab_2 += TpJoin
        Dim wnomage As String
        ' The header is the agency code, a dash, and the first three characters of the agency
        ' name. Both columns are tagged "AgeCol" so the next search can remove them.
        If wAge > "00" Then
            wnomage = FacDTMem.ww02a.UbicarNombreAge(SavCiaNro, wAge)
            If wnomage.Length > 3 Then wnomage = wnomage.Substring(0, 3)
            wnomage = wAge + "-" + wnomage
            Dim DG_1 As DataGridViewTextBoxColumn = New DataGridViewTextBoxColumn()
            DG_1.DataPropertyName = wcoln_exi
            DG_1.Tag = "AgeCol"
            DG_1.HeaderText = wnomage
            DG_1.Width = 50
            DG_1.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            DG_1.DefaultCellStyle.Format = "N0"
            DG22.Columns.Add(DG_1)

            Dim DG_2 As DataGridViewTextBoxColumn = New DataGridViewTextBoxColumn()
            DG_2.DataPropertyName = wcoln_dat
            DG_2.Tag = "AgeCol"
            DG_2.HeaderText = "Ult.Vta"
            DG_2.Width = 64
            DG_2.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            DG22.Columns.Add(DG_2)
        End If

    End Sub

    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        Me.Cursor = Cursors.WaitCursor

        Formato_Original()
        ValidaTodo()

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub BtnLineas_Click(sender As Object, e As EventArgs) Handles BtnLineas.Click
        Me.Cursor = Cursors.WaitCursor
        Valida_Linea()
        ' The line picker starts at the typed line; if it returns a line, that line's number and
        ' name fill the box and the label.
        Dim F = New IN1106a
        F.PrgIn1106a(SavLinNro)
        Me.Cursor = Cursors.Default
        If F.RetornoIN1106a Is Nothing Then Exit Sub
        TxtLinNro.Text = F.RetornoIN1106a.I11Lin
        LblLinNam.Text = F.RetornoIN1106a.I11Nam.Trim
    End Sub

    Private Sub TxtLinNro_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtLinNro.KeyPress
        Dim wTecla As Char
        wTecla = e.KeyChar
        ' Only digits and backspace are accepted from the keyboard, so Valida_Linea can normally
        ' convert the text to an integer.
        If (wTecla >= "0"c AndAlso wTecla <= "9"c) = True Or wTecla = vbBack Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub DG22_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG22.CellClick
        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex < 0 Then Exit Sub
        If DG22.RowCount < 1 Then Exit Sub

        Dim NumCol As Integer = e.ColumnIndex
        Dim NamCol As String = DG22.Columns.Item(NumCol).Name.Trim.ToUpper

        ' Only the I21FAB and I22EXI columns open the detail form; the agency columns have no Name
        ' set, so clicks on them exit here.
        If NamCol = "I21FAB" Or
            NamCol = "I22EXI" Then
            Me.Cursor = Cursors.WaitCursor

            ' The cells' text values are converted implicitly to Integer before being passed to
            ' the detail form.
            Dim Tip As Integer = DG22.CurrentRow.Cells("I22TIP").Value.ToString
            Dim Cod As Integer = DG22.CurrentRow.Cells("I22COD").Value.ToString
            Dim Prv As Integer = DG22.CurrentRow.Cells("I22PRV").Value.ToString
            Dim F = New IN2206c
            F.FactIN2206c(Tip, Cod, Prv)
            Me.Cursor = Cursors.Default

        Else

            Exit Sub

        End If
    End Sub

    Private Sub CBExiSinE_CheckedChanged(sender As Object, e As EventArgs) Handles CBExiSinE.CheckedChanged
        ' These two handlers make the stock options exclusive of each other, but both can still be
        ' unchecked.
        If CBExiSinE.Checked Then
            CBExiConE.Checked = False
        End If
    End Sub

    Private Sub CBExiConE_CheckedChanged(sender As Object, e As EventArgs) Handles CBExiConE.CheckedChanged
        If CBExiConE.Checked Then
            CBExiSinE.Checked = False
        End If
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    Private Sub CBConVenta_CheckedChanged(sender As Object, e As EventArgs) Handles CBConVenta.CheckedChanged
        ' The date picker is shown only while the last-sale filter is on, which matches how
        ' Valida_Fecha reads it.
        If CBConVenta.Checked Then
            DateFrom.Visible = True
        Else
            DateFrom.Visible = False
        End If
    End Sub
End Class
