''' <summary>
''' Lists, for one company, each product with nonzero stock up to a chosen end date, with stock and
''' cost totals, and opens detail screens from the grid. FactIN2208b checks the operator level,
''' fills the header fields and shows the form modally. Searching runs Valida_Todo, which reads the
''' date, type and line into the Sav fields, then Ubica_Prd builds one SQL text with three summary
''' subqueries, loads it into Dt22 and keeps grid totals in the w fields. Mostrar_Columnas then
''' shows either the cost columns without the D suffix or those with it, chosen by CBTasa, using
''' those stored totals.
''' </summary>
Public Class IN2208b
    Dim PrgTitulo As String = "Existencia Valorizada a Nivel Nacional (Seleccione la Fecha Fin)"
    Dim DtWk As DataTable = Nothing
    Dim Dt22 As DataTable = Nothing

    Dim Fila As DataRow

    ''' <summary>
    ''' Company is read once, when the form object is built, and used in every part of the query.
    ''' </summary>
    Dim SavCia As Integer = SaguFact.FacDTMem.ww01a.I01Cia
    Dim SavTip As Integer = 0
    Dim SavLin As Integer = 0
    Dim SavSit As String = "T"
    Dim SavFeh As String = ""

    Dim wrkFecha As Date
    Dim wCanCompra As Integer
    Dim wBsTotCmpa, wUsTotCmpa As Decimal
    Dim wBsCosReal, wBsCosProm As Decimal
    Dim wUsCosReal, wUsCosProm As Decimal

    Dim Largo As Integer = 0
    Dim HayError As Boolean = False
    Dim SinData As Boolean = True
    Dim TxtError As String
    Dim wResp As DialogResult = DialogResult.None
    Dim TasaUSD As Decimal = 0

    Dim StrLibre As String = ""
    Dim StrTabla As String = ""
    Dim StrCampos As String
    Dim StrFiltro As String
    Dim StrOrden As String
    Dim StrFilExi As String = ""

    ''' <summary>
    ''' Trailing spaces matter: these names are joined directly to "Where" and to alias letters in
    ''' the SQL text.
    ''' </summary>
    Dim tInv20Prd As String = "Inv20Prd "
    Dim tInv21Fab As String = "Inv21Fab "
    Dim tInv22Exi As String = "Inv22Exi "
    Dim tInv32Mov As String = "Inv32Mov "
    Dim tInv34Mov As String = "Inv34Mov "

    Public Sub FactIN2208b()

        'Titulo en Pantalla
        Text = Name & ",  Operador: " & SaguFact.SegSagu.Wp03a.P03aNombre.Trim() & ", Nivel: " & SaguFact.SegSagu.Wp03a.P03aNIV
        ' Levels are compared as strings, so "3" and above are rejected and the form closes before
        ' it is ever shown.
        If SaguFact.SegSagu.Wp03a.P03aNIV > "2" Then
            TxtError = "Su Nivel de Clave NO le permite Utilizar este Modulo"
            MessageBox.Show(TxtError, Me.Name, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
        Else
            'Coloca la Libreria de Inventario
            TxtLibInv.Text = SaguFact.SegSagu.Wp01a.P01LInvD.Trim
            If SaguFact.SegSagu.Wp03a.P03aNIV > "0" Then TxtLibInv.ReadOnly = True

            'Titulo en Pantalla
            LblTit.Text = PrgTitulo & vbCrLf & SavCia.ToString & " - " & SaguFact.FacDTMem.ww01a.I01Nom.Trim
            ' For an I00Hoy laid out as yyyy-MM-dd, the three substrings give dd, -MM- and yyyy,
            ' so the title shows dd-MM-yyyy.
            LblTit.Text = LblTit.Text.Trim() & " Al: " & SaguFact.FacDTMem.ww00a.I00Hoy.Substring(8, 2) & SaguFact.FacDTMem.ww00a.I00Hoy.Substring(4, 4) & SaguFact.FacDTMem.ww00a.I00Hoy.Substring(0, 4)
            TxtTip.Text = SaguFact.FacDTMem.wwD01.D01Nro

            If SaguFact.FacDTMem.ww04p Is Nothing Then SaguFact.FacDTMem.CargarInv04p()
            ' Blocks here until the form is closed; all searching happens through the event
            ' handlers below.
            Me.ShowDialog()
        End If

    End Sub

    Private Sub Coloca_Libreria()

        ' Only engine 3 prefixes the tables with the library text. If the text fails the pattern,
        ' the table names keep their earlier values, which start out unqualified.
        If SaguFact.Conex.parCualMotor = 3 Then
            If Not System.Text.RegularExpressions.Regex.IsMatch(TxtLibInv.Text.Trim.ToUpper, "^[A-Z0-9_#$@]+$") Then Exit Sub
            tInv20Prd = TxtLibInv.Text.Trim.ToUpper & ".Inv20Prd "
            tInv21Fab = TxtLibInv.Text.Trim.ToUpper & ".Inv21Fab "
            tInv22Exi = TxtLibInv.Text.Trim.ToUpper & ".Inv22Exi "
            tInv32Mov = TxtLibInv.Text.Trim.ToUpper & ".Inv32Mov "
            tInv34Mov = TxtLibInv.Text.Trim.ToUpper & ".Inv34Mov "
        End If

    End Sub

    ''' <summary>
    ''' Each step runs only while HayError is still False. Ubica_Prd must come last because it uses
    ''' SavFeh, SavTip and SavLin set by the steps before it.
    ''' </summary>
    Private Sub Valida_Todo()

        HayError = False
        TxtError = ""

        If HayError = False Then Valida_Feh()
        If HayError = False Then Valida_Tip()
        If HayError = False Then Valida_Lin()
        If HayError = False Then Ubica_Prd()

    End Sub

    Private Sub Valida_Feh()
        wrkFecha = DateHasta.Value.Date
        ' The date becomes a yyyy-MM-dd literal so the SQL "<=" keeps every movement up to and
        ' including that day.
        SavFeh = (String.Format("{0:yyyy-MM-dd}", wrkFecha))

    End Sub

    Private Sub Valida_Tip()
        SavTip = 0
        ' Empty or non-numeric text leaves 0, which later means no type filter.
        If IsNumeric(TxtTip.Text) Then SavTip = CInt(TxtTip.Text)
    End Sub

    Private Sub Valida_Lin()
        SavLin = 0
        If Not IsNumeric(TxtI21Lin.Text) Then Exit Sub
        SavLin = CInt(TxtI21Lin.Text)

    End Sub

    Private Sub Ubica_Prd()

        Me.Cursor = Cursors.WaitCursor
        Coloca_Libreria()

        ' With neither filter, the operator must confirm. Answering Yes continues with only the
        ' company filter, and No sets HayError so nothing is loaded.
        If SavTip = 0 And SavLin = 0 Then
            SinData = True
            TxtError = "Debe colocar Minimo un Criterio de Busqueda, " & vbCrLf &
                    "de lo contrario le mostraria TODOS los DATOS del Archivo. " & vbCrLf &
                    "1. Coloque el Tipo de Producto " & vbCrLf &
                    "2. Coloque una LINEA Valida. . " & vbCrLf &
                    "Quiere Continuar sin agregar nuevos filtros ?"
            wResp = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Information)
            If wResp = DialogResult.No Then
                HayError = True
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

        End If

        ' Keeps only rows whose combined stock, moves plus sales, is not zero. Zero type or line
        ' adds no condition.
        StrFiltro = "Where f.I21Cia = " & SavCia & " And I21Sor = 0 And (Coalesce(b.CanMov, 0)+Coalesce(c.CanVta, 0)) <> 0 "
        If SavTip > 0 Then StrFiltro &= " And f.I21Tip = " & SavTip
        If SavLin > 0 Then StrFiltro &= " And f.I21Lin = " & SavLin

        StrLibre = ""
        ' Cpa_32 totals quantity and both cost columns only for I32 rows with I32Trn up to 103.
        ' Mov_32 totals every I32 quantity, and Mov_34 totals I34 quantity and cost. All are
        ' cumulative through SavFeh.
        StrLibre &= "With Cpa_32 As " &
                    " (Select I32Cia, I32Tip, I32Cod, I32Prv, Sum(I32Can) As CanCpa, Sum(I32Cot) As I32CosB, Sum(I32CotD) as I32CosD " &
                    "From " & tInv32Mov & "Where I32Cia = " & SavCia & " And I32Feh <= '" & SavFeh & "' And I32Trn <= 103 " &
                    "Group By I32Cia, I32Tip, I32Cod, I32Prv), " &
                    "Mov_32 As " &
                    " (Select I32Cia, I32Tip, I32Cod, I32Prv, Sum(I32Can) As CanMov " &
                    "From " & tInv32Mov & "Where I32Cia = " & SavCia & " And I32Feh <= '" & SavFeh & "' " &
                    "Group By I32Cia, I32Tip, I32Cod, I32Prv), " &
                    "Mov_34 As " &
                    " (Select I34Cia, I34Tip, I34Cod, I34Prv, Sum(I34Can) As CanVta, Sum(I34Cot) As I34CosB, Sum(I34CotD) As I34CosD " &
                    "From " & tInv34Mov & "Where I34Cia = " & SavCia & " And I34Feh <= '" & SavFeh & "' " &
                    "Group By I34Cia, I34Tip, I34Cod, I34Prv) "

        StrLibre &= "Select I21Cia, I21Tip, I21Cod, I21Prv, I21Fab, Trim(I21Nam) as I21Nam, I21Lin, Coalesce(a.CanCpa, 0) As CanCpa, Coalesce(b.CanMov, 0) As CanMov, " &
                    "Coalesce(c.CanVta, 0) As CanVta, (Coalesce(b.CanMov, 0)+Coalesce(c.CanVta, 0)) As TotExi, "
        ' NullIf turns a zero purchase quantity into null, so the division yields null and
        ' Coalesce gives 0 instead of failing. Example: CanCpa 10 and I32CosB 250 give BsCosUni
        ' 25; with TotExi 4, BsCosTot is 100. BsCosPro uses the stored I21Cop instead.
        StrLibre &= "Coalesce(a.I32CosB, 0) As I32CosB, Coalesce(a.I32CosB / NullIf(a.CanCpa, 0), 0) As BsCosUni, " &
                    "(Coalesce(a.I32CosB / NullIf(a.CanCpa, 0), 0) * (Coalesce(b.CanMov, 0)+Coalesce(c.CanVta, 0))) As BsCosTot, " &
                    "I21Cop, (I21Cop * (Coalesce(b.CanMov, 0)+Coalesce(c.CanVta, 0))) As BsCosPro, "
        StrLibre &= "Coalesce(a.I32CosD, 0) As I32CosD, Coalesce(a.I32CosD / NullIf(a.CanCpa, 0), 0) As UsCosUni, " &
                    "(Coalesce(a.I32CosD / NullIf(a.CanCpa, 0), 0) * (Coalesce(b.CanMov, 0)+Coalesce(c.CanVta, 0))) As UsCosTot, " &
                    "I21CopD, (I21CopD * (Coalesce(b.CanMov, 0)+Coalesce(c.CanVta, 0))) As UsCosPro "
        ' Left joins keep every Inv21Fab row. The b and c joins skip zero sums, which then read as
        ' 0 through Coalesce, and the Where clause drops rows whose total is 0.
        StrLibre &= "From " & tInv21Fab & "f Left Join " &
                    vbTab & "Cpa_32 a On a.I32Cia = f.I21Cia And a.I32Tip=f.I21Tip And a.I32Cod=f.I21Cod And a.I32Prv=f.I21Prv Left Join " &
                    vbTab & "Mov_32 b On b.I32Cia = f.I21Cia And b.I32Tip=f.I21Tip And b.I32Cod=f.I21Cod And b.I32Prv=f.I21Prv And b.CanMov<>0 Left Join " &
                    vbTab & "Mov_34 c On c.I34Cia = f.I21Cia And c.I34Tip=f.I21Tip And c.I34Cod=f.I21Cod And c.I34Prv=f.I21Prv And c.CanVta<>0  "
        StrLibre &= $"{StrFiltro} Order By f.I21Cia, f.I21Tip, f.I21Lin, f.I21Fab "

        Dt22 = SaguFact.Conex.LeerLibre(StrLibre)

        ' Only designer-defined columns appear; they bind to result columns by their
        ' DataPropertyName.
        DG21.AutoGenerateColumns = False
        DG21.DataSource = Dt22
        LblCanReg.Text = "Registros: " & CStr(Dt22.Rows.Count)
        ' Totals are reset first so an empty result shows zeros rather than the previous search's
        ' values.
        wCanCompra = 0 : wBsTotCmpa = 0 : wUsTotCmpa = 0 : wBsCosReal = 0 : wBsCosProm = 0 : wUsCosReal = 0 : wUsCosProm = 0
        If Dt22.Rows.Count > 0 Then
            ' Compute sums over all loaded rows; CInt rounds the quantity sum to a whole number.
            wCanCompra = CInt(Dt22.Compute("Sum(CanCpa)", ""))
            wBsTotCmpa = CDec(Dt22.Compute("Sum(I32CosB)", ""))
            wUsTotCmpa = CDec(Dt22.Compute("Sum(I32CosD)", ""))
            wBsCosReal = CDec(Dt22.Compute("Sum(BsCosTot)", ""))
            wBsCosProm = CDec(Dt22.Compute("Sum(BsCosPro)", ""))
            wUsCosReal = CDec(Dt22.Compute("Sum(UsCosTot)", ""))
            wUsCosProm = CDec(Dt22.Compute("Sum(UsCosPro)", ""))
        End If
        Mostrar_Columnas()

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub Mostrar_Columnas()

        ' All ten cost columns are hidden first, then exactly one set of five is shown.
        I32CosB.Visible = False : BsCosUni.Visible = False : I21Cop.Visible = False : BsCosTot.Visible = False : BsCosPro.Visible = False
        I32CosD.Visible = False : UsCosUni.Visible = False : I21CopD.Visible = False : UsCosTot.Visible = False : UsCosPro.Visible = False

        LblCanCpa.Text = Format(wCanCompra, "N0")
        If CBTasa.Checked = False Then
            I32CosB.Visible = True : BsCosUni.Visible = True : I21Cop.Visible = True : BsCosTot.Visible = True : BsCosPro.Visible = True
            LblTotCpa.Text = Format(wBsTotCmpa, "N2")
            TotCosReal.Text = Format(wBsCosReal, "N2")
            TotCosProm.Text = Format(wBsCosProm, "N2")
        Else
            I32CosD.Visible = True : UsCosUni.Visible = True : I21CopD.Visible = True : UsCosTot.Visible = True : UsCosPro.Visible = True
            LblTotCpa.Text = Format(wUsTotCmpa, "N2")
            TotCosReal.Text = Format(wUsCosReal, "N2")
            TotCosProm.Text = Format(wUsCosProm, "N2")
        End If

    End Sub

    ''' <summary>
    ''' Header clicks give negative indexes and are ignored.
    ''' </summary>
    Private Sub DG21_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG21.CellClick

        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex < 0 Then Exit Sub

        Dim SelCol As Integer = e.ColumnIndex
        Dim SelCampo As String = DG21.Columns(SelCol).Name.Trim.ToUpper

        If DG21.RowCount > 0 Then
            If DG21.CurrentRow.Index >= 0 Then
                ' This local SavTip hides the form field, so clicking leaves the search filter
                ' unchanged. Keys are taken from the current row.
                Dim SavTip As Integer = CInt(DG21.CurrentRow.Cells("I21TIP").Value.ToString)
                Dim SavCod As Integer = CInt(DG21.CurrentRow.Cells("I21COD").Value.ToString)
                Dim SavPrv As Integer = CInt(DG21.CurrentRow.Cells("I21PRV").Value.ToString)


                ' Cost columns open IN2901a, and quantity columns open IN2206c, both for the
                ' clicked product. Other columns do nothing.
                If SelCampo = "BSCOSTOT" Or SelCampo = "USCOSTOT" Or SelCampo = "BSCOSPRO" Or SelCampo = "USCOSPRO" Then
                    Me.Cursor = Cursors.WaitCursor
                    Dim mDet = New IN2901a
                    mDet.FactIN2901a(SavTip, SavCod, SavPrv)
                    Me.Cursor = Cursors.Default
                ElseIf SelCampo = "CANMOV" Or SelCampo = "CANVTA" Or SelCampo = "TOTEXI" Then
                    Me.Cursor = Cursors.WaitCursor
                    Dim mDet = New IN2206c
                    mDet.FactIN2206c(SavTip, SavCod, SavPrv)
                    Me.Cursor = Cursors.Default
                End If
            End If
        End If

    End Sub

    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtTip.KeyPress, TxtI21Lin.KeyPress

        Dim Key As Char = e.KeyChar

        ' Verificar si la tecla pulsada no es un digito
        If (Key >= "0"c AndAlso Key <= "9"c) Or Key = Convert.ToChar(Keys.Back) Then

            e.Handled = False

        Else
            e.Handled = True

        End If

    End Sub

    Private Sub BtnLinea_Click(sender As Object, e As EventArgs) Handles BtnLinea.Click

        Me.Cursor = Cursors.WaitCursor
        Dim mDet = New IN1106a
        Dim IN11Lin As Integer = 0

        ' The picker starts from the line already typed, or 0 when none is.
        If IsNumeric(TxtI21Lin.Text) Then IN11Lin = CInt(TxtI21Lin.Text)
        mDet.PrgIn1106a(IN11Lin)
        Me.Cursor = Cursors.Default

        ' A Nothing result leaves the line and the grid as they were. A chosen line replaces the
        ' text and reruns the whole search.
        If mDet.RetornoIN1106a Is Nothing Then
        Else
            TxtI21Lin.Text = CStr(mDet.RetornoIN1106a.I11Lin)
            Valida_Todo()
        End If
    End Sub

    Private Sub CBTasa_CheckedChanged(sender As Object, e As EventArgs) Handles CBTasa.CheckedChanged

        ' Switching columns uses the totals already stored and does not requery the database.
        Mostrar_Columnas()

    End Sub

    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click

        Valida_Todo()

    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        ' Nos salimos 
        Me.Close()

    End Sub

End Class
