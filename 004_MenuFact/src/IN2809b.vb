' Modal form that lists, for the session company, each product's latest inventory snapshot on or
' before the last day of a chosen month, along with that month's purchases and sales. It also
' totals these figures in the B-suffixed cost columns or, when CBVerUsd is checked, the D-suffixed
' ones. Callers open it through one of the two public entry points, which seed the type, date and
' library and then run a shared setup that checks the operator level and shows the dialog. A
' search runs through Valida_Todo, which fixes the date and reads the numeric filters into the Sav
' fields before Ubica_Prd builds and runs the query. Clicking grid cells then opens other forms
' for the clicked row.
Imports LanmedexFact

Public Class IN2809b

    Dim PrgTitulo As String = "Existencia Valorizada a Nivel Nacional (Seleccione la Fecha Fin)"
    Dim DtWk As DataTable = Nothing
    Dim Dt22 As DataTable = Nothing
    Dim Fila As DataRow
    ''' <summary>
    ''' Taken from the session company when the form is constructed; every query and filter is
    ''' restricted to it.
    ''' </summary>
    Dim SavCia As Int32 = FacDTMem.ww01a.I01Cia
    Dim SavTip As Int32 = 0
    Dim SavCod As Int32 = 0
    Dim SavLin As Int32 = 0
    Dim SavSit As String = "T"
    ''' <summary>
    ''' Month-end date as yyyy-MM-dd text, set by Valida_Feh and placed as a literal in both CTEs
    ''' and the filter.
    ''' </summary>
    Dim FechaHas As String = ""
    Dim wrkFecha As Date
    ''' <summary>
    ''' Grand totals of the current result, reset before each query and kept so Mostrar_Columnas can
    ''' switch currency without querying again.
    ''' </summary>
    Dim wCanCpa As Int32
    Dim wBsMonCpa As Decimal
    Dim wUsMonCpa As Decimal
    Dim wCanVta As Int32
    Dim wCanFin As Int32
    Dim wBsCosFin As Decimal
    Dim wUsCosFin As Decimal
    ''' <summary>
    ''' Keys of the last clicked grid row, handed to the detail forms.
    ''' </summary>
    Dim wTIP As Int32
    Dim wCod As Int32
    Dim wPrv As Int32
    Dim wFeh As String


    Dim Largo As Int32 = 0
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
    ''' The trailing space lets the name be joined directly to an alias or a Where clause;
    ''' Coloca_Libreria may prefix a library.
    ''' </summary>
    Dim tInv21Fab As String = "Inv21Fab "
    Dim tInv28Acu As String = "Inv28a "

    ''' <summary>
    ''' Default entry: no type filter, today's date and the operator's default library.
    ''' </summary>
    Public Sub FactIN2809b()
        SavTip = 0
        wrkFecha = Date.Now
        DateHasta.Value = wrkFecha
        TxtLibInv.Text = SegLanmedex.Wp01a.P01LInvD
        Comun()
    End Sub

    ''' <summary>
    ''' Entry used to open the form preset; wFeh must be text convertible to Date.
    ''' </summary>
    Public Sub FactIN2809b_From(ByVal wTip As Int32, ByVal wFeh As String, ByVal wLib As String)
        SavTip = wTip
        wrkFecha = wFeh
        DateHasta.Value = wrkFecha
        TxtLibInv.Text = wLib
        Comun()
    End Sub

    Private Sub Comun()
        Me.Text = Me.Name + ",  Operador: " + SegLanmedex.Wp03a.P03aNombre.Trim +
                            ", Nivel: " & SegLanmedex.Wp03a.P03aNIV

        ' The level is compared as text, so operators above "2" are refused and the form closes
        ' before it is shown.
        If SegLanmedex.Wp03a.P03aNIV > "2" Then
            TxtError = "Su Nivel de Clave NO le permite Utilizar este Modulo"
            MessageBox.Show(TxtError, Me.Name, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
            Exit Sub
        End If

        TxtLibInv.Text = TxtLibInv.Text.Trim
        ' Only level "0" may change the library.
        If SegLanmedex.Wp03a.P03aNIV > "0" Then TxtLibInv.ReadOnly = True
        LblTit.Text = PrgTitulo + vbCrLf +
                      SavCia.ToString + " - " + FacDTMem.ww01a.I01Nom.Trim
        ' Puts the day, middle and year parts of I00Hoy in that order; if it holds yyyy-MM-dd, the
        ' result reads dd-MM-yyyy, with the middle substring supplying "-MM-".
        LblTit.Text = LblTit.Text.Trim + " Al: " +
                      FacDTMem.ww00a.I00Hoy.Substring(8, 2) +
                      FacDTMem.ww00a.I00Hoy.Substring(4, 4) +
                      FacDTMem.ww00a.I00Hoy.Substring(0, 4)
        TxtTip.Text = SavTip
        ' Modal, so both entry points return only after the form closes.
        Me.ShowDialog()
    End Sub

    Private Sub Coloca_Libreria()
        ' Only engine 3 qualifies tables with a library; other engines keep bare names. Only
        ' letters, digits and _#@$ are kept, so spaces or punctuation typed in the box never reach
        ' the SQL text.
        If Conex.parCualMotor = 3 Then
            Dim wLib As String = ""
            For Each wChr As Char In TxtLibInv.Text.Trim.ToUpper()
                If Char.IsLetterOrDigit(wChr) OrElse "_#@$".IndexOf(wChr) >= 0 Then wLib &= wChr
            Next
            tInv21Fab = wLib + ".Inv21Fab "
            tInv28Acu = wLib + ".Inv28a "
        End If

    End Sub

    ''' <summary>
    ''' HayError is reset first so a search cancelled earlier does not block this one. The order
    ''' matters because Valida_Producto may clear the line text that Valida_Lin then reads.
    ''' </summary>
    Private Sub Valida_Todo()

        HayError = False
        TxtError = ""

        If Not HayError Then Call Valida_Feh()
        If Not HayError Then Call Valida_Tip()
        If Not HayError Then Call Valida_Producto()
        If Not HayError Then Call Valida_Lin()

        If Not HayError Then Call Ubica_Prd()
    End Sub

    ''' <summary>
    ''' Snaps the chosen date to the last day of its month by setting the day to 01, adding a month
    ''' and removing a day, so the 10th of a 30-day month becomes the 30th and February ends on 28
    ''' or 29. The result is written back so the picker shows the date actually queried.
    ''' </summary>
    Private Sub Valida_Feh()

        wrkFecha = DateHasta.Value.Date
        FechaHas = String.Format("{0:yyyy-MM-dd}", wrkFecha)
        FechaHas = FechaHas.Substring(0, 8) + "01"
        wrkFecha = FechaHas
        wrkFecha = wrkFecha.AddMonths(1)
        wrkFecha = wrkFecha.AddDays(-1)

        FechaHas = String.Format("{0:yyyy-MM-dd}", wrkFecha)

        DateHasta.Value = wrkFecha

    End Sub

    Private Sub Valida_Tip()
        SavTip = 0
        ' Empty text gives 0, meaning no type filter.
        If TxtTip.Text.Length > 0 Then SavTip = TxtTip.Text
    End Sub

    Private Sub Valida_Producto()
        SavCod = 0
        If TxtI21Cod.Text.Length > 0 Then SavCod = TxtI21Cod.Text
        ' A product code supersedes the line filter: the line box is emptied, so Valida_Lin yields
        ' 0.
        If SavCod > 0 Then
            TxtI21Lin.Text = ""
        End If

    End Sub

    Private Sub Valida_Lin()

        SavLin = 0
        If TxtI21Lin.Text.Length < 1 Then Exit Sub
        SavLin = TxtI21Lin.Text

    End Sub

    Private Sub Ubica_Prd()
        Cursor = Cursors.WaitCursor


        Coloca_Libreria()

        ' With neither a type nor a line, the query covers the whole company, and a product code
        ' alone still triggers this question. Answering No sets HayError and leaves the grid as it
        ' was.
        If SavTip = 0 And SavLin = 0 Then
            SinData = True
            TxtError = "Debe colocar Minimo un Criterio de Busqueda, " + vbCrLf +
                       "de lo contrario le mostraria TODOS los DATOS del Archivo. " + vbCrLf +
                       "1. Coloque el Tipo de Producto " + vbCrLf +
                       "2. Coloque una LINEA Valida. . " + vbCrLf +
                       "Quiere Continuar sin agregar nuevos filtros ?"

            wResp = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Information)
            If wResp = DialogResult.No Then
                HayError = True
                Cursor = Cursors.Default
                Exit Sub
            End If
        End If

        ' rn = 1 keeps only the newest snapshot per product and provider; I21Sor = 0 is a fixed
        ' condition on the product table.
        StrFiltro = "Where f.I21Cia = " + SavCia.ToString +
            " And I21Sor = 0 And a.rn =1"

        ' When checked, only nonzero final stock is shown; otherwise, zero-stock rows also appear
        ' when their newest snapshot falls exactly on the chosen month end.
        If CBVerExi.Checked Then
            StrFiltro += " And a.I28ExiFin <> 0 "
        Else
            StrFiltro += " And (a.I28ExiFin <> 0 Or a.I28aFeh = '" + FechaHas + "') "
        End If

        If SavTip > 0 Then
            StrFiltro = StrFiltro + " And f.I21Tip = " + SavTip.ToString
        End If

        If SavCod > 0 Then
            StrFiltro = StrFiltro + " And f.I21Cod = " + SavCod.ToString
        End If

        If SavLin > 0 Then
            StrFiltro = StrFiltro + " And f.I21Lin = " + SavLin.ToString
        End If

        ' Código Producto, Tipo, Totat solo mes Actual, Filtra Fabricas.


        StrLibre = ""
        ' Exi_28 ranks each company, type, code and provider's snapshots newest first among those
        ' on or before the month end. Rank 1 is therefore the stock standing at that date, even
        ' when the product had no entry that month.
        StrLibre += "With Exi_28 As  (SELECT I28aCia, I28aTip, I28aCod, I28aPrv, I28aFeh, " +
                                       "I28ExiFin, I28CosFinB, I28CosFinD, I28CosUniB, I28CosUniD, " +
                                       "ROW_NUMBER() OVER (PARTITION By I28aCia, I28aTip, I28aCod, I28aPrv ORDER By I28aFeh DESC) as rn " +
                    "FROM  " + tInv28Acu + "Where I28aCia = " + SavCia.ToString +
                                 " And I28aFeh <= '" + FechaHas + "'), "
        ' Exi_29 holds only the row dated exactly at month end, supplying that month's opening
        ' stock, purchases and sales.
        StrLibre += "Exi_29 As  (SELECT I28aCia, I28aTip, I28aCod, I28aPrv, I28aFeh, " +
                                       "I28ExiIni, I28CosIniB, I28CosIniD, " +
                                       "I28CanCpa, I28MonCpaB, I28MonCpaD, I28CanMov, I28CanVta, " +
                                       " I28CanTot, I28CosMesB, I28CosMesD " +
                    "FROM  " + tInv28Acu + "Where I28aCia = " + SavCia.ToString +
                                 " And I28aFeh = '" + FechaHas + "') "


        StrLibre += "Select f.I21Cia, f.I21Tip, f.I21Cod, f.I21Prv, f.I21Fab, " +
                          "Trim(f.I21Nam) as I21Nam, f.I21Lin, " +
                          "a.I28aFeh, " +
                          "  b.I28ExiIni,  b.I28CosIniB, b.I28CosIniD, " +
                          "Coalesce(b.I28CanCpa, 0) as I28CanCpa, " +
                          "Coalesce(b.I28MonCpaB, 0) as I28MonCpaB, " +
                          "Coalesce(b.I28MonCpaD, 0) as I28MonCpaD, " +
                          " Coalesce(b.I28CanMov, 0) as I28CanMov, " +
                          "Coalesce(b.I28CanVta, 0) as I28CanVta, " +
                          "Coalesce(b.I28CanTot, 0) as I28CanTot, " +
                          "a.I28ExiFin, a.I28CosFinB, a.I28CosFinD, a.I28CosUniB, a.I28CosUniD "
        ' The inner join drops products with no snapshot up to the date. The left join keeps
        ' products that have no row for the month, and the Coalesce calls above turn their missing
        ' movement into 0.
        StrLibre += "FROM " + tInv21Fab + "f " +
                          "INNER JOIN Exi_28 a On a.I28aCia = f.I21Cia And a.I28aTip = f.I21Tip " +
                                  "And a.I28aCod = f.I21Cod And a.I28aPrv = f.I21Prv " +
                          "Left  JOIN Exi_29 b On b.I28aCia = f.I21Cia And b.I28aTip = f.I21Tip " +
                                  "And b.I28aCod = f.I21Cod And b.I28aPrv = f.I21Prv "

        ' StrFiltro begins with Where, so it applies to the final select after the joins.
        StrLibre += StrFiltro + " Order By f.I21Cia, f.I21Tip, f.I21Lin, f.I21Fab "
        Dt22 = Conex.LeerLibre(StrLibre)

        DG21.AutoGenerateColumns = False
        DG21.DataSource = Dt22
        LblCanReg.Text = "Registros: " & Dt22.Rows.Count
        wCanCpa = 0 : wBsMonCpa = 0 : wUsMonCpa = 0 : wCanVta = 0
        wCanFin = 0 : wBsCosFin = 0 : wUsCosFin = 0
        ' Compute on an empty table returns DBNull, which cannot be assigned to the numeric
        ' totals, so they stay at 0 when nothing is found.
        If Dt22.Rows.Count > 0 Then
            wCanCpa = Dt22.Compute("Sum(I28CanCpa)", "")
            wBsMonCpa = Dt22.Compute("Sum(I28MonCpaB)", "")
            wUsMonCpa = Dt22.Compute("Sum(I28MonCpaD)", "")
            wCanVta = Dt22.Compute("Sum(I28CanVta)", "")
            wCanFin = Dt22.Compute("Sum(I28ExiFin)", "")
            wBsCosFin = Dt22.Compute("Sum(I28CosFinB)", "")
            wUsCosFin = Dt22.Compute("Sum(I28CosFinD)", "")

        End If
        Call Mostrar_Columnas()


        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Hides both currency sets, then shows the B columns or, with CBVerUsd checked, the D columns
    ''' together with the matching money totals. Quantity totals do not depend on the currency.
    ''' </summary>
    Private Sub Mostrar_Columnas()

        I28CosIniB.Visible = False
        I28CosIniD.Visible = False

        I28MonCpaB.Visible = False
        I28MonCpaD.Visible = False

        I28CosFinB.Visible = False
        I28CosFinD.Visible = False
        I28CosUniB.Visible = False
        I28CosUniD.Visible = False

        LblCanCpa.Text = wCanCpa

        LblCanVta.Text = wCanVta

        LblCanFin.Text = wCanFin

        If CBVerUsd.Checked = False Then
            I28CosIniB.Visible = True
            I28MonCpaB.Visible = True
            I28CosFinB.Visible = True
            I28CosUniB.Visible = True
            LblMonCpa.Text = Format(wBsMonCpa, "N2")
            TotCosFin.Text = Format(wBsCosFin, "N2")
        Else
            I28CosIniD.Visible = True
            I28MonCpaD.Visible = True
            I28CosFinD.Visible = True
            I28CosUniD.Visible = True
            LblMonCpa.Text = Format(wUsMonCpa, "N2")
            TotCosFin.Text = Format(wUsCosFin, "N2")
        End If

    End Sub

    ''' <summary>
    ''' Opens IN2809c for the stored row keys, its snapshot date and the current library.
    ''' </summary>
    Private Sub Ver_Detalle()
        Dim MD As New IN2809c
        MD.FactIN2809c(SavCia, wTIP, wCod, wPrv, wFeh, TxtLibInv.Text)
    End Sub

    Private Sub DG21_CellClick(sender As Object,
                               e As DataGridViewCellEventArgs) Handles DG21.CellClick

        ' Header clicks carry index -1 and are ignored.
        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex < 0 Then Exit Sub
        Dim PosCol As Int32 = e.ColumnIndex
        Dim NomCol As String = DG21.Columns(PosCol).Name.Trim.ToUpper

        If DG21.RowCount <= 0 Then Exit Sub
        If DG21.CurrentRow.Index < 0 Then Exit Sub

        ' The row keys are stored on any cell click, even when the column opens nothing.
        wTIP = DG21.CurrentRow.Cells.Item("I21TIP").Value.ToString
        wCod = DG21.CurrentRow.Cells.Item("I21COD").Value.ToString
        wPrv = DG21.CurrentRow.Cells.Item("I21PRV").Value.ToString
        wFeh = DG21.CurrentRow.Cells.Item("I28AFEH").Value.ToString

        ' Cost cells open IN2901a, the opening stock cell opens IN2206c, and product, manufacturer
        ' or final stock cells go through Ver_Detalle. Column names are upper-cased before the
        ' comparison.
        If NomCol = "I28COSINIB" Or NomCol = "I28COSINID" Or
                NomCol = "I28COSFINB" Or NomCol = "I28COSFIND" Then
            Cursor = Cursors.WaitCursor
            Dim MD As New IN2901a
            MD.FactIN2901a(wTIP, wCod, wPrv)
            Cursor = Cursors.Default
        ElseIf NomCol = "I28EXIINI" Then
            Cursor = Cursors.WaitCursor
            Dim MD As New IN2206c
            MD.FactIN2206c(wTIP, wCod, wPrv)
            Cursor = Cursors.Default

        ElseIf NomCol = "I21FAB" Or NomCol = "I28EXIFIN" Or NomCol = "I21COD" Then
            ' This form is hidden during the detail call and shown again when the call returns.
            Me.Visible = False
            Call Ver_Detalle()
            Me.Visible = True
        Else
            Exit Sub

        End If

    End Sub

    ''' <summary>
    ''' Only digits and backspace are accepted, so the later string-to-Int32 assignments
    ''' get numeric text.
    ''' </summary>
    Private Sub SoloNumeros_KeyPress(sender As Object,
                                     e As KeyPressEventArgs) Handles TxtI21Cod.KeyPress, TxtI21Lin.KeyPress, TxtTip.KeyPress
        Dim Key As Char = e.KeyChar
        If (Key >= "0"c AndAlso Key <= "9"c) Or Key = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub BtnLinea_Click(sender As Object, e As EventArgs) Handles BtnLinea.Click
        Cursor = Cursors.WaitCursor
        Dim MD As New IN1106a

        Dim wValor As Int32 = 0
        ' The current line is passed as the picker's starting value.
        If TxtI21Lin.Text.Length > 0 Then wValor = TxtI21Lin.Text
        MD.PrgIn1106a(wValor)
        Cursor = Cursors.Default
        ' Nothing returned means the picker closed without a choice, so the search is not rerun.
        If MD.RetornoIN1106a Is Nothing Then Exit Sub
        TxtI21Lin.Text = MD.RetornoIN1106a.I11Lin
        ' Reruns the search at once; if a product code is entered, Valida_Producto clears the
        ' chosen line again.
        Call Valida_Todo()
    End Sub

    Private Sub CBTasa_CheckedChanged(sender As Object,
                                      e As EventArgs) Handles CBVerUsd.CheckedChanged
        ' Switches only the visible columns and totals, using the last query's results.
        Call Mostrar_Columnas()
    End Sub


    Private Sub BtnBuscar_Click(sender As Object,
                                  e As EventArgs) Handles BtnBuscar.Click
        Call Valida_Todo()
    End Sub

    Private Sub BtnSalir_Click(sender As Object,
                                 e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    Private Sub IN2809b_Load(sender As Object,
                                e As EventArgs)

    End Sub

End Class
