' Shows a searchable grid of products for the current company, with their summed existence and
' their price from the active price list, and lets the user pick one. FactIN2208a checks the
' operator level, sets the titles and table names, then opens the form modally. The search button,
' the line picker and the existence checkbox all run Valida_Todo, which reads the criteria boxes
' into the Sav fields; Ubica_Prd then builds one SQL statement from those fields, loads it into
' DG21 and sets which columns show. Cell clicks open related screens or copy values back into the
' criteria, and a double-click fills RetornoIn2208a before closing.
Imports HsUtil
Public Class IN2208a
    ''' <summary>
    ''' Stays Nothing unless a row is double-clicked, so after ShowDialog returns the caller can
    ''' tell a selection from a plain close.
    ''' </summary>
    Public RetornoIn2208a As RetornoIn2208a = Nothing
    Dim PrgTitulo As String = "Existencia de PRODUCTOS a Nivel Nacional"

    Dim DtWk As DataTable = Nothing
    Dim Dt22 As DataTable = Nothing
    Dim Fila As DataRow
    ''' <summary>
    ''' The Sav fields carry the parsed criteria from the Valida_* steps into Ubica_Prd and its
    ''' filter builders.
    ''' </summary>
    Dim SavTip As Integer = 0, SavCod As Integer = 0
    Dim SavNam As String = " ", SavPrv As Integer = 0, SavFab As String = "", SavSit As String = "T", SavLin As Integer = 0, SavSub As Integer = 0
    Dim w21Cos As Decimal, w21Cus As Decimal, wMon2d As Decimal
    Dim Largo As Integer = 0
    Dim HayError As Boolean = False, SinData As Boolean = True, TxtError As String
    Dim wResp As DialogResult = DialogResult.None
    Dim TasaUSD As Decimal = 0
    Dim StrLibre As String = "", StrTabla As String = "", StrCampos As String, StrFiltro As String, StrOrden As String, StrFilExi As String = ""
    ''' <summary>
    ''' Each table name ends in a space because the SQL text appends an alias or a keyword straight
    ''' after it, as in "Inv21Fab a Left Join".
    ''' </summary>
    Private tInv20Prd As String = "Inv20Prd "
    Private tInv21Fab As String = "Inv21Fab "
    Private tInv22Exi As String = "Inv22Exi "
    Private tInv52Lpr As String = "Inv52Lpr "

    Public Sub FactIN2208a()
        Me.Text = Me.Name + ",  Operador: " + SaguFact.SegSagu.Wp03a.P03aNombre.Trim() + ", Nivel: " + CStr(SaguFact.SegSagu.Wp03a.P03aNIV)
        ' Builds the date from fixed positions of I00Hoy: characters 8-9, then 4-7, then 0-3.
        LblTit.Text = LblTit.Text.Trim + " Al: " + SaguFact.FacDTMem.ww00a.I00Hoy.Substring(8, 2) + SaguFact.FacDTMem.ww00a.I00Hoy.Substring(4, 4) + SaguFact.FacDTMem.ww00a.I00Hoy.Substring(0, 4)
        Coloca_Libreria()
        ' Operators whose level compares above "2" get a message and the form closes before
        ' ShowDialog is reached.
        If SaguFact.SegSagu.Wp03a.P03aNIV > "2" Then
            TxtError = "Su Nivel de Clave NO le permite Utilizar este Modulo"
            MessageBox.Show(TxtError, Me.Name, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close() : Exit Sub
        End If
        LblTit.Text = SaguFact.FacDTMem.ww01a.I01Cia.ToString + " - " + SaguFact.FacDTMem.ww01a.I01Nom.Trim() + "         " + PrgTitulo + " Al: " + SaguFact.FacDTMem.ww00a.I00Hoy.Substring(8, 2) + SaguFact.FacDTMem.ww00a.I00Hoy.Substring(4, 4) + SaguFact.FacDTMem.ww00a.I00Hoy.Substring(0, 4)
        TxtTip.Text = CStr(SaguFact.FacDTMem.wwD01.D01Nro)
        ' The price-list record is loaded on demand, because its list number is needed both for
        ' the label and for the join in Ubica_Prd.
        If SaguFact.FacDTMem.ww04p Is Nothing Then SaguFact.FacDTMem.CargarInv04p()
        LblNroLista.Text = "Nro. de Lista PVP: " + CStr(SaguFact.FacDTMem.ww04p.I04LprN)
        ShowDialog()
    End Sub

    ''' <summary>
    ''' With engine 3 the table names are qualified as library.table using P01LInvD. The fields are
    ''' prefixed in place, so a second call would prefix them twice.
    ''' </summary>
    Private Sub Coloca_Libreria()

        If SaguFact.Conex.parCualMotor = 3 Then
            tInv20Prd = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + tInv20Prd
            tInv21Fab = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + tInv21Fab
            tInv22Exi = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + tInv22Exi
            tInv52Lpr = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + tInv52Lpr
        End If
    End Sub

    ''' <summary>
    ''' Each step runs only while HayError is False. Of these steps, only Ubica_Prd sets HayError,
    ''' when the user declines an unfiltered search.
    ''' </summary>
    Private Sub Valida_Todo()
        HayError = False : TxtError = ""

        If Not HayError Then Call Valida_Tip()
        If Not HayError Then Call Valida_Fab()
        If Not HayError Then Call Valida_Lin()
        If Not HayError Then Call Ubica_Prd()
    End Sub

    Private Sub Valida_Tip()
        SavTip = 0
        If IsNumeric(TxtTip.Text) Then SavTip = CInt(TxtTip.Text)
    End Sub

    ''' <summary>
    ''' Sets the precedence among the criteria. A numeric product code wins and clears the
    ''' factory-code and name boxes; otherwise a factory code clears the name box; only when both
    ''' are absent is the name read.
    ''' </summary>
    Private Sub Valida_Fab()
        SavCod = 0
        If IsNumeric(TxtI21Cod.Text) Then SavCod = CInt(TxtI21Cod.Text)
        If SavCod > 0 Then TxtI21Fab.Text = "" : TxtI21Nam.Text = "" : Exit Sub
        SavFab = TxtI21Fab.Text.Trim.ToUpper
        If SavFab.Length > 0 Then TxtI21Nam.Text = "" : Exit Sub
        SavNam = TxtI21Nam.Text.Trim.ToUpper
    End Sub

    ''' <summary>
    ''' A subline only counts when a numeric line is present. A non-numeric line clears the subline
    ''' box, and both values are left at 0.
    ''' </summary>
    Private Sub Valida_Lin()
        SavLin = 0 : SavSub = 0
        If Not IsNumeric(TxtI21Lin.Text) Then TxtI21Sln.Text = "" : Exit Sub
        SavLin = CInt(TxtI21Lin.Text)
        If Not IsNumeric(TxtI21Sln.Text) Then Exit Sub
        SavSub = CInt(TxtI21Sln.Text)
    End Sub

    Private Sub Ubica_Prd()
        Me.Cursor = Cursors.WaitCursor

        ' With no type, code, factory code, name or line, the query would return the whole company
        ' file, so the user must confirm before continuing.
        If SavTip = 0 And SavCod = 0 And SavFab = "" And SavNam = "" And SavLin = 0 Then
            SinData = True
            TxtError = "Debe colocar Minimo un Criterio de Busqueda, " + vbCrLf +
                       "de lo contrario le mostraria TODOS los DATOS del Archivo. " + vbCrLf +
                       "1. Coloque el Codigo de Fabrica o Parte del Codigo de Fabrica. " + vbCrLf +
                       "2. Coloque la Descripcion del Producto o Parte de ella. " + vbCrLf +
                       "3. Coloque una LINEA Valida. " + vbCrLf +
                       "Puede utilizar TODAS o alguna de estas opciones." + vbCrLf +
                       "Quiere Continuar sin agregar nuevos filtros ?"
            wResp = MessageBox.Show(TxtError, PrgTitulo, System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Information)
            If wResp = DialogResult.No Then HayError = True : Me.Cursor = Cursors.Default : Exit Sub
        End If

        StrFiltro = "" 'Genero el Filtro para buscar por Criterio del Codigo y/o Nombre del Producto
        FiltroCodFab()
        FiltroNombre()

        ' Cal_Exi adds the five existence columns per company, type, code and Prv. Ubi_PVP exposes
        ' the price-list columns that the main select joins to.
        StrLibre =
                    "With Cal_Exi As" & "(" &
                        "Select I22Cia, I22Tip, I22Cod, I22Prv, Sum(I22Ex1+I22Ex2+I22Ex3+I22Ex7+I22Ex9) as I22Exi " &
                        "From " + tInv22Exi + "Group by I22Cia, I22Tip, I22Cod, I22Prv" &
                    "), Ubi_PVP As" & "(" &
                        "Select I52Cia, I52Nro, I52Tip, I52Cod, I52Prv, I52PvP, I52USD, I52USDF, I52Tasa, I52FehC " &
                        "From " + tInv52Lpr + ")"

        ' Both joins are left joins, so products with no existence rows still appear with I22Exi
        ' coalesced to 0. I52Rata divides the USD price by I21CopD, and NullIf turns a zero cost
        ' into a null result instead of a division by zero.
        StrLibre += " Select a.I21Cia, a.I21Tip, a.I21Cod, a.I21Prv, a.I21Fab, Trim(a.I21Nam) as I21Nam, a.I21Lin, a.I21Sln, a.I21Cop, " &
                    "a.I21CopD, a.I21Cos, a.I21Cus, a.I21Cpa, Coalesce(e.I22Exi, 0) As I22Exi, p.I52PVP, p.I52USD, p.I52USDF, p.I52Tasa, p.I52FehC, " &
                    "(p.I52USD / NullIf(a.I21CopD, 0)) as I52Rata " &
                    "From " + tInv21Fab + "a Left Join Cal_Exi e On e.I22Cia = a.I21Cia and e.I22Tip = a.I21Tip and e.I22Cod = a.I21Cod and " &
                                     "e.I22Prv = a.I21Prv Left Join Ubi_PVP p On p.I52Cia = a.I21Cia and " &
                                     "p.I52Nro = " + CStr(SaguFact.FacDTMem.ww04p.I04LprN) + " and p.I52Tip = a.I21Tip and " &
                                     "p.I52Cod = a.I21Cod and p.I52Prv = a.I21Prv " &
                    "Where a.I21CIA=" + CStr(SaguFact.FacDTMem.ww01a.I01Cia) + " And a.I21Sor = 0"

        ' A specific code skips every other filter and jumps to the ordering. Only company, I21Sor
        ' = 0 and the code then restrict the rows.
        If SavCod <> 0 Then StrLibre += " And I21Cod = " + CStr(SavCod) : GoTo OtroFiltro

        If CBExist.Checked Then StrLibre += " And I22Exi <> 0 "
        ' In either branch, a product with no row in the selected price list has a null I52USD.
        ' Neither comparison is true for null, so such products drop out.
        If CBPVPCero.Checked Then StrLibre += " And p.I52USD = 0 " Else StrLibre += " And p.I52USD <> 0 "

        If SavTip <> 0 Then StrLibre += " and I21Tip = " + CStr(SavTip)
        If SavLin <> 0 Then StrLibre += " and I21Lin = " + CStr(SavLin)
        If SavSub <> 0 Then StrLibre += " and I21Sln = " + CStr(SavSub)

        ' Appends the factory-code and name Like conditions that FiltroCodFab and FiltroNombre
        ' built earlier in this call.
        StrLibre += " " + StrFiltro

OtroFiltro:
        StrLibre += " Order By a.I21Lin, a.I21Sln, a.I21Fab"

        ' DG21 uses its designer columns rather than generated ones, so only columns defined in
        ' the grid whose names match the query fields show data.
        Dt22 = SaguFact.Conex.LeerLibre(StrLibre)
        DG21.AutoGenerateColumns = False : DG21.DataSource = Dt22
        LblCanReg.Text = "Registros: " + CStr(Dt22.Rows.Count)
        Mostrar_Columnas()
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Turns the factory-code text into a Like condition, where a leading or trailing asterisk
    ''' anchors the match. For example, "ABC*" gives Like 'ABC%', "*ABC" gives Like '%ABC', and
    ''' "ABC" gives Like '%ABC%'. Single quotes are doubled so the text stays inside the SQL
    ''' literal. A factory code also clears the line, subline and saved name.
    ''' </summary>
    Private Sub FiltroCodFab()
        If SavFab.Length < 1 Then Exit Sub
        SavLin = 0 : SavSub = 0 : SavNam = ""

        'Primero reviso si Busco parecidos
        Largo = SavFab.Length
        ' A one-character value, even a lone "*", always becomes a contains search: "*" gives Like
        ' '%*%'.
        If Largo <= 1 Then StrFiltro += " and I21Fab Like '%" + SavFab.Replace("'", "''") + "%'" : Exit Sub
        If SavFab.Substring(0, 1) = "*" Then SavFab = SavFab.Remove(0, 1) : StrFiltro += " and I21Fab Like '%" + SavFab.Replace("'", "''") + "'" : Exit Sub
        If SavFab.Substring(Largo - 1, 1) = "*" Then SavFab = SavFab.Remove(Largo - 1, 1) : StrFiltro += " and I21Fab Like '" + SavFab.Replace("'", "''") + "%'" : Exit Sub
        StrFiltro += " and I21Fab Like '%" + SavFab.Replace("'", "''") + "%'"
    End Sub

    ''' <summary>
    ''' Rereads the name box rather than trusting SavNam. When Valida_Fab saw a factory code, it has
    ''' already emptied that box, so no name filter is added. The asterisk rules match FiltroCodFab.
    ''' </summary>
    Private Sub FiltroNombre()
        SavNam = TxtI21Nam.Text.Trim.ToUpper()
        If SavNam.Length < 1 Then Exit Sub
        'Primero Valido si Busca parecidos
        Largo = SavNam.Length
        If Largo <= 1 Then StrFiltro += " and I21Nam Like '%" + SavNam.Replace("'", "''") + "%'" : Exit Sub
        If SavNam.Substring(0, 1) = "*" Then SavNam = SavNam.Remove(0, 1) : StrFiltro += " and I21Nam Like '%" + SavNam.Replace("'", "''") + "'" : Exit Sub
        If SavNam.Substring(Largo - 1, 1) = "*" Then SavNam = SavNam.Remove(Largo - 1, 1) : StrFiltro += " and I21Nam Like '" + SavNam.Replace("'", "''") + "%'" : Exit Sub
        StrFiltro += " and I21Nam Like '%" + SavNam.Replace("'", "''") + "%'"
    End Sub

    ''' <summary>
    ''' Runs after every query and on each checkbox change. Each checkbox shows or hides its own
    ''' group: rate and rate date, dollar cost columns and I52Rata, or local cost columns.
    ''' </summary>
    Private Sub Mostrar_Columnas()
        If Not CBTasa.Checked Then : I52Tasa.Visible = False : I52FehC.Visible = False : Else : I52Tasa.Visible = True : I52FehC.Visible = True : End If

        If CBCostoP.Checked = False Then : I21CopD.Visible = False : I21Cus.Visible = False : I52Rata.Visible = False : Else : I21CopD.Visible = True : I21Cus.Visible = True : I52Rata.Visible = True : End If
        If CBCostoPBs.Checked = False Then : I21Cop.Visible = False : I21Cos.Visible = False : Else : I21Cop.Visible = True : I21Cos.Visible = True : End If
    End Sub

    ''' <summary>
    ''' Hides this form while the price editor runs for the chosen product on the active list, then
    ''' shows it again. The grid is not reloaded afterwards.
    ''' </summary>
    Private Sub Modificar_PVP(ByVal pTip As Integer, ByVal pCod As Integer, ByVal pPrv As Integer)
        Me.Visible = False
        Me.Cursor = Cursors.WaitCursor
        Dim MyPrg As New In5201a
        MyPrg.PrgIn5201a(SaguFact.FacDTMem.ww04p.I04LprN, pTip, pCod, pPrv)
        Me.Cursor = Cursors.Default
        Me.Visible = True
    End Sub

    ''' <summary>
    ''' Header clicks come with a negative row or column index and are ignored. For real cells, the
    ''' clicked column name decides the action.
    ''' </summary>
    Private Sub DG21_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG21.CellClick
        Dim wTip As Integer, wCod As Integer, wPrv As Integer, WK_Suma As Decimal = 0
        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex < 0 Then Exit Sub
        Dim ColClick As Integer = e.ColumnIndex
        Dim Col_Name As String = DG21.Columns(ColClick).Name.Trim.ToUpper

        If DG21.RowCount <= 0 Then Exit Sub
        If DG21.CurrentRow.Index < 0 Then Exit Sub
        ' The cell text is converted implicitly to Integer when it is assigned.
        wTip = DG21.CurrentRow.Cells("I21TIP").Value.ToString
        wCod = DG21.CurrentRow.Cells("I21COD").Value.ToString
        wPrv = DG21.CurrentRow.Cells("I21PRV").Value.ToString

        ' The factory-code column opens the product screen, and the existence column opens the
        ' detail screen for that product and Prv.
        If Col_Name = "I21FAB" Then Me.Cursor = Cursors.WaitCursor : Dim MyPrg As New IN2006a : MyPrg.FactIn2006b(wTip, wCod) : Me.Cursor = Cursors.Default : Exit Sub
        If Col_Name = "I22EXI" Then Me.Cursor = Cursors.WaitCursor : Dim MyPrg As New IN2206c : MyPrg.FactIN2206c(wTip, wCod, wPrv) : Me.Cursor = Cursors.Default : Exit Sub
        ' Name and line clicks copy the value into the criteria and clear the competing boxes.
        ' This prepares a new search but does not run it.
        If Col_Name = "I21NAM" Then TxtI21Nam.Text = DG21.CurrentRow.Cells("I21NAM").Value.ToString : TxtI21Fab.Text = "" : TxtI21Lin.Text = "" : TxtI21Sln.Text = "" : TxtI21Nam.Focus() : Exit Sub
        If Col_Name = "I21LIN" Or Col_Name = "I21SLN" Then TxtI21Lin.Text = DG21.CurrentRow.Cells("I21LIN").Value.ToString : TxtI21Sln.Text = DG21.CurrentRow.Cells("I21SLN").Value.ToString : TxtI21Nam.Text = "" : TxtI21Fab.Text = "" : TxtI21Lin.Focus() : Exit Sub
        If Col_Name = "I52PVP" Or Col_Name = "I52USD" Or Col_Name = "I52USDF" Then : Modificar_PVP(wTip, wCod, wPrv) : Exit Sub : End If

    End Sub

    Private Sub Dg21_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DG21.DoubleClick
        If DG21.RowCount > 0 Then
            If Not DG21.CurrentRow.Index < 0 Then
                ' A new object is created on every double-click. It is filled only when a current
                ' row exists, but the form closes either way.
                RetornoIn2208a = New RetornoIn2208a
                RetornoIn2208a.I21Tip = DG21.CurrentRow.Cells("I21TIP").Value.ToString
                RetornoIn2208a.I21COD = DG21.CurrentRow.Cells("I21COD").Value.ToString
                RetornoIn2208a.I21PRV = DG21.CurrentRow.Cells("I21PRV").Value.ToString
                RetornoIn2208a.I21FAB = DG21.CurrentRow.Cells("I21FAB").Value.ToString
                RetornoIn2208a.I21NAM = DG21.CurrentRow.Cells("I21NAM").Value.ToString
            End If
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Typing a factory code clears the code and name boxes, keeping the precedence that Valida_Fab
    ''' expects.
    ''' </summary>
    Private Sub TxtI21Fab_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtI21Fab.KeyPress
        If TxtI21Cod.Text.Length > 0 Then TxtI21Cod.Text = ""
        If TxtI21Nam.Text.Length > 0 Then TxtI21Nam.Text = ""
    End Sub

    Private Sub TxtI21Cod_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtI21Cod.KeyPress
        Dim wKey As Char = e.KeyChar
        ' Only digits and Backspace get through. Any keystroke, even a rejected one, still clears
        ' all the other criteria boxes.
        If (wKey >= "0"c AndAlso wKey <= "9"c) Or wKey = ChrW(Keys.Back) Then : e.Handled = False : Else : e.Handled = True : End If

        If TxtI21Fab.Text.Length > 0 Then TxtI21Fab.Text = ""
        If TxtI21Nam.Text.Length > 0 Then TxtI21Nam.Text = ""
        If TxtI21Lin.Text.Length > 0 Then TxtI21Lin.Text = ""
        If TxtI21Sln.Text.Length > 0 Then TxtI21Sln.Text = ""
    End Sub

    Private Sub TxtI21Lin_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtI21Lin.KeyPress
        Dim wKey As Char = e.KeyChar
        If (wKey >= "0"c AndAlso wKey <= "9"c) Or wKey = ChrW(Keys.Back) Then : e.Handled = False : Else : e.Handled = True : End If
        ' Changing the line clears the subline, because a subline belongs to a line.
        If TxtI21Sln.Text.Length > 0 Then TxtI21Sln.Text = ""

    End Sub

    Private Sub SoloNumeros_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtI21Sln.KeyPress, TxtTip.KeyPress
        Dim wKey As Char = e.KeyChar
        If (wKey >= "0"c AndAlso wKey <= "9"c) Or wKey = ChrW(Keys.Back) Then : e.Handled = False : Else : e.Handled = True : End If
    End Sub

    Private Sub BtnLinea_Click(sender As Object, e As EventArgs) Handles BtnLinea.Click
        Me.Cursor = Cursors.WaitCursor
        Dim wLin As Integer = 0, MyLin As New IN1106a
        ' Opens the line picker starting at the current line, or 0 when the box is not numeric. A
        ' cancelled pick leaves the criteria unchanged.
        If IsNumeric(TxtI21Lin.Text) Then wLin = CInt(TxtI21Lin.Text)
        MyLin.PrgIn1106a(wLin)
        Me.Cursor = Cursors.Default
        If MyLin.RetornoIN1106a Is Nothing Then Exit Sub

        TxtI21Lin.Text = MyLin.RetornoIN1106a.I11Lin
        TxtI21Sln.Text = MyLin.RetornoIN1106a.I12Sub
        ' A picked line and subline re-run the whole search immediately.
        Call Valida_Todo()
    End Sub

    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Dim NomHoja As String
        Me.Cursor = Cursors.WaitCursor
        NomHoja = Me.Name + "-Existencia¬"
        Dim ExportDgToExcel As DgToExcel = New DgToExcel
        ' Exports DG21 as it is displayed, so hidden columns follow the grid's current visibility.
        Call DgToExcel.HojaDeExcel(SaguFact.Conex.parSistema, Me.DG21, NomHoja)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        Call Valida_Todo()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Hides this form while the general price-list program runs, then shows it again.
    ''' </summary>
    Private Sub BtnPVP_Click(sender As Object, e As EventArgs) Handles BtnPVP.Click
        Me.Visible = False
        Me.Cursor = Cursors.WaitCursor
        Dim MyPVP As New In5202a
        MyPVP.PrgIn5202a()
        Me.Cursor = Cursors.Default
        Me.Visible = True
    End Sub

    Private Sub CBExist_CheckedChanged(sender As Object, e As EventArgs) Handles CBExist.CheckedChanged
        ' Before the first search Dt22 is Nothing, so toggling the checkbox does not start a
        ' query. After that, each toggle repeats the search with the current criteria.
        If Dt22 Is Nothing Then Exit Sub
        Call Valida_Todo()
    End Sub

    Private Sub CBTasa_CheckedChanged(sender As Object, e As EventArgs) Handles CBTasa.CheckedChanged
        Mostrar_Columnas()
    End Sub

    Private Sub CBCostoP_CheckedChanged(sender As Object, e As EventArgs) Handles CBCostoP.CheckedChanged
        Mostrar_Columnas()
    End Sub

    Private Sub CBCostoPBs_CheckedChanged(sender As Object, e As EventArgs) Handles CBCostoPBs.CheckedChanged
        Mostrar_Columnas()
    End Sub
End Class
