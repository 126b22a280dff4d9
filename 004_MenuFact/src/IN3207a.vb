' Loads inventory movement summary rows, filtered by client, owning agency, alternate agency,
' type, product, supplier and factory code, into a grid and totals their quantity columns.
' PrgIn3207a fills the filter boxes from its arguments, and Entrada_Comun runs ValidaTodo before
' showing the form modally. ValidaTodo builds a new clInv32 and runs the Valida_ steps in order,
' skipping the later steps once HayError is set, and then BuscarInv32 queries Dt32m and binds it
' to the grid. Grid clicks, the client search and the Buscar button all feed back into ValidaTodo,
' while the movement button and Print pass the saved row keys or the current clInv32 to other
' forms.
Imports LanmedexFact

Public Class IN3207a
    ''' <summary>
    ''' Holds the filters and the result table; ValidaTodo replaces it on each run, so Print always
    ''' receives the object from the latest search.
    ''' </summary>
    Dim ww32m As clInv32 = Nothing
    Dim Programa As String = "IN3207a"

    Dim DT32 As DataTable
    Dim DTw As DataTable

    Dim PrgTitulo As String = "Mov. Interno de Productos"
    Dim TxtError As String

    Dim HayError As Boolean = False
    ''' <summary>
    ''' Set by the checkbox handler and read only in BuscarInv32, so a change takes effect on the
    ''' next search.
    ''' </summary>
    Dim Consolidado As Boolean = False
    Dim wDate As Date
    Dim wresp As DialogResult

    ''' <summary>
    ''' SavClt through SavFab hold the keys of the row whose movement button was clicked, and
    ''' SavCan, SavSum and SavRes hold the grid totals.
    ''' </summary>
    Dim SavClt As Integer = 0
    Dim SavAge As Integer = 0
    Dim SavTip As Integer = 0
    Dim SavCod As Integer = 0
    Dim SavPrv As Integer = 0
    Dim SavFab As String = ""
    Dim SavCan As Integer = 0
    Dim SavSum As Integer = 0
    Dim SavRes As Integer = 0
    Dim FechaHoy As String

    Dim CualVer As String = "P"

    ''' <summary>
    ''' A zero or negative argument leaves its box empty, which later means no filter; for example
    ''' PrgIn3207a(5, 0, 0, 0) fills only the client box.
    ''' </summary>
    Public Sub PrgIn3207a(ByVal pClt As Integer, ByVal pAge As Integer, ByVal pOri As Integer, ByVal pDiv As Integer, Optional ByVal pDoc As Integer = 0)
        TxtCltNro.Text = ""
        TxtAgeNro.Text = ""
        TxtAgeAlt.Text = ""
        TxtTipNro.Text = ""
        TxtDocNro.Text = ""

        If pClt > 0 Then
            TxtCltNro.Text = pClt
        End If
        If pAge > 0 Then
            TxtAgeNro.Text = pAge
        End If
        If pOri > 0 Then
            TxtAgeAlt.Text = pOri
        End If
        If pDiv > 0 Then
            TxtTipNro.Text = pDiv
        End If
        If pDoc > 0 Then
            TxtDocNro.Text = pDoc
        End If

        Entrada_Comun()

    End Sub

    Private Sub Entrada_Comun()
        Me.Text = Name & ", Operador: " & SegLanmedex.Wp03a.P03aNombre.Trim & ", Nivel: " & SegLanmedex.Wp03a.P03aNIV
        LblCia.Text = FacDTMem.ww01a.I01Nom.Trim

        wDate = FacDTMem.ww00a.I00Hoy
        FechaHoy = "Fecha: " & String.Format("{0:MMM-dd-yyyy}", wDate)

        ' The search runs before ShowDialog, so the grid is already loaded when the form appears,
        ' and ShowDialog blocks until the form is closed.
        ValidaTodo()
        ShowDialog()

    End Sub

    Private Sub ValidaTodo()
        HayError = False
        TxtError = ""
        Cursor = Cursors.WaitCursor

        'Aqui preparamos un NUEVO mov. de Inventario
        ww32m = New clInv32

        If Not HayError Then
            Valida_Clt()
        End If
        If Not HayError Then
            Valida_Doc()
        End If
        If Not HayError Then
            Valida_Age()
        End If
        If Not HayError Then
            Valida_Tip()
        End If
        If Not HayError Then
            Valida_Prd()
        End If
        If Not HayError Then
            Valida_Prv()
        End If
        If Not HayError Then
            Valida_Fab()
        End If
        If Not HayError Then
            BuscarInv32()
        End If

        ' Shows any message that a step left and then clears it, so the next run starts with an
        ' empty message.
        MostrarError()

        Cursor = Cursors.Default

    End Sub

    Private Sub MostrarError()
        If TxtError.Length > 0 Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        TxtError = ""
    End Sub

    Private Sub Valida_Clt()
        ' Creates the shared client reader on first use.
        If FacDTMem.wwC01 Is Nothing Then
            FacDTMem.wwC01 = New MenuFact.clClt01
        End If

        LblCliente.Text = ""
        ww32m.I32Clt = 0
        ww32m.C01Cod = 0
        ww32m.C01NamL = "Todos los Clientes de Esta Agencia"
        LblCliente.Text = ww32m.C01NamL

        'Valida el CLIENTE
        If TxtCltNro.Text.Length > 0 Then
            ww32m.I32Clt = TxtCltNro.Text
        End If
        ' An empty or zero client means all clients of the agency, so I32Clt is made visible to
        ' tell the rows apart.
        If ww32m.I32Clt = 0 Then
            I32Clt.Visible = True
            Exit Sub
        End If

        I32Clt.Visible = False
        FacDTMem.wwC01.C01Cod = ww32m.I32Clt
        FacDTMem.wwC01.LeeReg()
        ' An unknown client stops validation before BuscarInv32, so the grid keeps its previous
        ' rows.
        If Not FacDTMem.wwC01.Existe Then
            TxtError = "El Codigo del Cliente NO Existe. Use el Boton de Buscar"
            HayError = True
            Exit Sub
        End If

        ww32m.C01Cod = FacDTMem.wwC01.C01Cod
        ww32m.C01NamL = FacDTMem.wwC01.C01NamL.Trim
        LblCliente.Text = ww32m.C01NamL

    End Sub

    Private Sub Valida_Doc()
        'Valida el DOCUMENTO
        ww32m.I32Doc = 0
        If TxtDocNro.Text.Length > 0 Then
            ww32m.I32Doc = TxtDocNro.Text
        End If

    End Sub

    Private Sub Valida_Age()
        'Valida la AGENCIA Dueña de los ARTICULOS
        ww32m.I32Age = 0
        If TxtAgeNro.Text.Length > 0 Then
            ww32m.I32Age = TxtAgeNro.Text
        End If

        'Valida la AGENCIA ORIGEN o Alterna
        ww32m.I32Ag3 = 0
        If TxtAgeAlt.Text.Length > 0 Then
            ww32m.I32Ag3 = TxtAgeAlt.Text
        End If

        ' An alternate agency equal to the owning agency is dropped; with 3 and 3 the alternate
        ' becomes 0 and its box is cleared.
        If ww32m.I32Age > 0 And ww32m.I32Age = ww32m.I32Ag3 Then
            ww32m.I32Ag3 = 0
            TxtAgeAlt.Text = ""
        End If

    End Sub

    Private Sub Valida_Tip()
        'Valida el TIPO de Producto
        ww32m.I32Tip = 0
        If TxtTipNro.Text.Length > 0 Then
            ww32m.I32Tip = TxtTipNro.Text
        End If

    End Sub

    Private Sub Valida_Prd()
        'Valida el Producto
        ww32m.I32Cod = 0
        If TxtPrdNro.Text.Length > 0 Then
            ww32m.I32Cod = TxtPrdNro.Text
        End If
        ' Without a product, the supplier box is cleared, so Valida_Prv then stores 0.
        If ww32m.I32Cod = 0 Then
            TxtPrvNro.Text = ""
            Exit Sub
        End If

        ' With a product, the factory code box is cleared, so Valida_Fab stores an empty code and
        ' the factory filter applies only when no product is given.
        TxtPrdFab.Text = ""

    End Sub

    Private Sub Valida_Prv()
        ww32m.I32Prv = 0
        If TxtPrvNro.Text.Length > 0 Then
            ww32m.I32Prv = TxtPrvNro.Text
        End If

    End Sub

    Private Sub Valida_Fab()
        'Valida Codigo Fabrica
        ww32m.I32Fab = ""
        If TxtPrdFab.Text.Length < 1 Then
            Exit Sub
        End If
        ' Stored trimmed and upper-cased.
        ww32m.I32Fab = TxtPrdFab.Text.Trim.ToUpper

    End Sub

    Private Sub BuscarInv32()

        ww32m.Consolidado = False
        ' A consolidated view discards the agency that Valida_Age set.
        If Consolidado Then
            ww32m.Consolidado = True
            ww32m.I32Age = 0
        End If

        ww32m.CualVer = "T"
        ' "P" asks for pending rows only and "T" asks for all rows, taken straight from the
        ' checkbox.
        If CBPendientes.Checked Then
            ww32m.CualVer = "P"
        End If

        ww32m.Lee_Can_Clt()

        ' Only the designer columns appear, so their bound property names must match the columns
        ' of Dt32m.
        DGInv32.AutoGenerateColumns = False
        DGInv32.DataSource = ww32m.Dt32m

        LblCanReg.Text = "Registros: " & ww32m.Dt32m.Rows.Count
        LblCanTot.Text = ""
        LblCanSum.Text = ""
        LblCanRes.Text = ""

        ' With no rows, the totals stay blank and the message is shown by MostrarError.
        If ww32m.Dt32m.Rows.Count < 1 Then
            TxtError = "No se encontro ningun registro." & vbNewLine &
                       "Revise las fechas DESDE-HASTA." & vbNewLine &
                       "Revise el resto de los filtros."
            HayError = True
            Exit Sub
        End If

        ' An empty filter string makes Compute sum over every row of the table.
        SavSum = ww32m.Dt32m.Compute("Sum(I32CanSum)", "")
        SavRes = ww32m.Dt32m.Compute("Sum(I32CanRes)", "")
        SavCan = ww32m.Dt32m.Compute("Sum(I32CanTot)", "")

        LblCanSum.Text = SavSum
        LblCanRes.Text = SavRes
        LblCanTot.Text = SavCan

    End Sub

    Private Sub Ver_Mov()
        Dim rr As New In3206c2
        ' Passes 0 as the first argument, followed by the keys saved from the clicked row.
        rr.PrgIn3206a_Prd(0, SavTip, SavCod, SavPrv, SavFab, SavClt)

    End Sub

    ''' <summary>
    ''' Accepts only digits and backspace in the numeric filter boxes.
    ''' </summary>
    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCltNro.KeyPress, TxtAgeNro.KeyPress, TxtAgeAlt.KeyPress, TxtPrdNro.KeyPress, TxtPrvNro.KeyPress, TxtTipNro.KeyPress, TxtDocNro.KeyPress
        Dim car As Char = e.KeyChar
        If ((car >= "0"c AndAlso car <= "9"c) = True) Or (car = ChrW(Keys.Back)) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub CBPendientes_CheckedChanged(sender As Object, e As EventArgs) Handles CBPendientes.CheckedChanged
        CualVer = "T"
        If CBPendientes.Checked Then
            CualVer = "P"
        End If

    End Sub

    Private Sub CBConsolidado_CheckedChanged(sender As Object, e As EventArgs) Handles CBConsolidado.CheckedChanged
        Consolidado = False


        If CBConsolidado.Checked Then
            Consolidado = True

        End If

    End Sub

    Private Sub DGInv32_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGInv32.CellClick

        ' Header clicks report row -1 and are ignored.
        If DGInv32.Rows.Count < 1 OrElse e.RowIndex < 0 Then Exit Sub
        If DGInv32.CurrentRow.Index < 0 Then Exit Sub

        Dim xCol As Integer = e.ColumnIndex
        If xCol < 0 Then Exit Sub
        Dim xColNam As String = DGInv32.Columns(xCol).Name.Trim.ToUpper


        If xColNam = "BTNMOV" Then
            SavClt = DGInv32.CurrentRow.DataBoundItem("I32CLT")
            ' A failed agency read leaves SavAge at 0 instead of stopping the click.
            Try
                SavAge = DGInv32.CurrentRow.DataBoundItem("I32AGE")
            Catch ex As Exception
                SavAge = 0
            End Try

            SavTip = DGInv32.CurrentRow.DataBoundItem("I32TIP")
            SavCod = DGInv32.CurrentRow.DataBoundItem("I32COD")
            SavPrv = DGInv32.CurrentRow.DataBoundItem("I32PRV")
            SavFab = DGInv32.CurrentRow.DataBoundItem("I21FAB")

            Ver_Mov()
            Exit Sub

        End If

        ' Clicking a client cell narrows the filter to that client and runs the search again.
        If xColNam = "I32CLT" Then
            TxtCltNro.Text = DGInv32.CurrentRow.DataBoundItem("I32CLT")
            ValidaTodo()
            Exit Sub
        End If

    End Sub

    Private Sub BtnClt_Click(sender As Object, e As EventArgs) Handles BtnClt.Click
        Cursor = Cursors.WaitCursor
        ' The form is hidden while the client search runs, and a Nothing return means no client
        ' was chosen.
        Visible = False
        Dim quien As New CC0106b
        quien.FactCC0106b(" ")

        Visible = True
        Cursor = Cursors.Default

        If quien.RetornoCC0106b Is Nothing Then
            Exit Sub
        End If

        TxtCltNro.Text = quien.RetornoCC0106b.C01COD
        ValidaTodo()

    End Sub

    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        ValidaTodo()
        ' The message label is cleared after the search.
        LblMsg.Text = ""
    End Sub

    Private Sub BtnPrint_Click(sender As Object, e As EventArgs) Handles BtnPrint.Click
        Dim rr As New In3207p
        rr.Prg_In3207p(ww32m)

    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click

        ' Closing ends ShowDialog in Entrada_Comun and returns control to the caller of
        ' PrgIn3207a.
        Me.Close()


    End Sub

End Class
