' A modal invoicing form that builds the product lines of one sales document held in a clInv43
' header, shows them in a grid and saves the whole document. Fact_In4301a loads the client, the
' price list and any saved lines before the form opens. The operator enters a factory code and a
' quantity, and ValidaTodo then runs a chain of checks and calculations on the shared ww43.ww44
' line object; each step runs only while HayError is still False. Prices, discounts, tax and
' totals are kept both in Bs. and in USD. Salvar_Documento rewrites the header, lines and note
' record, then reserves units. The PuedoSalir flag makes sure the exit or save logic runs only
' once per close.
Partial Public Class In4301a
    Dim ww21 As clInv21 = Nothing
    Dim ww22 As clInv22 = Nothing
    Dim ww43 As clInv43 = Nothing

    ''' <summary>
    ''' Created on first use and reused, so every product lookup goes through the same lookup form
    ''' instance.
    ''' </summary>
    Dim Prg_IN2206a As IN2206a = Nothing

    Dim PrgTitulo As String = Me.Name & " - FACTURACION DE PRODUCTOS Y SERVICIOS"
    Dim wDr1 As DataRow = Nothing
    ''' <summary>
    ''' Holds the matches from the last Ubicar_En_Dt call; Eliminar_44 deletes element 0 of it.
    ''' </summary>
    Dim wDr2() As DataRow = Nothing

    ''' <summary>
    ''' w44PvpM is scratch space: Valida_PVP_Manual keeps the typed price in it, and Calcular_Neto
    ''' reuses it for the rounding remainder.
    ''' </summary>
    Dim w44PvpM As Decimal, w44PvpL As Decimal, w44MnyS As String = ""
    Dim wResp As DialogResult

    Dim P04Caja As String, P04Prn As String

    ''' <summary>
    ''' HayError and TxtError are the single error channel: each validation step sets them, and
    ''' MostrarError shows TxtError and clears it.
    ''' </summary>
    Dim HayError As Boolean = False, Existe As Boolean = False, PuedoSalir As Boolean = False
    Dim QuiereIncorporar As Boolean = False
    Dim TxtError As String = ""

    Dim wFecha As Date = Date.Now

    ''' <summary>
    ''' Shown only the first time a code is not found, because Valida_Prd sets it to empty after
    ''' showing it.
    ''' </summary>
    Dim Msg_Err1 As String = "No hay un Producto con ese Codigo de Fabrica. " & vbCrLf &
                             "Si usted ve el Codigo en el Directorio, Verifique lo siguiente " & vbCrLf &
                             "1. Que tenga PRECIO en la Lista de Precio Asignada a este Cliente. " & vbCrLf &
                             "2. Que tenga Existencia aunque sea en CERO. " & vbCrLf &
                             "   Presione ENTER y le muestro la lista de Productos. "

    ''' <summary>
    ''' The trailing spaces let the names be joined straight into the SQL text; Pon_Lib may add a
    ''' library prefix in front.
    ''' </summary>
    Dim tInv20p As String = "INV20PRD ", tInv21f As String = "INV21FAB ", tInv22e As String = "INV22EXI ", tInv52l As String = "INV52LPR "

    ''' <summary>
    ''' Entry point. It has to run before the form is used, because every handler reads ww43 and the
    ''' line object that Arma44 creates. If the client record cannot be read, it returns without
    ''' showing the form. A price list number of 0 is replaced by list 1 before any price query
    ''' runs.
    ''' </summary>
    Public Sub Fact_In4301a(ByRef pww43 As clInv43)
        Me.Text = Me.Name & ",  Operador: " & LanmedexFact.SegLanmedex.Wp03a.P03aNombre.Trim & ", Nivel: " & LanmedexFact.SegLanmedex.Wp03a.P03aNIV
        PrgTitulo = Me.Name & PrgTitulo
        Pon_Lib()

        BtnCotizaExp.Enabled = False
        BtnIn4701d.Enabled = False
        ww43 = pww43
        If ww43.Existe Then
            If ww43.I43Mda = "N" Then
                CbFacUsd.Checked = False
            Else
                CbFacUsd.Checked = True
            End If
        End If
        If ww43.wc01 Is Nothing Then
            ww43.wc01 = New clClt01
            ww43.wc01.C01Cod = ww43.I43Clt
            ww43.wc01.LeeReg()
            If Not ww43.wc01.Existe Then Exit Sub
        End If
        If ww43.wc01.wc04 Is Nothing Then
            ww43.wc01.wc04 = New clClt04
            ww43.wc01.wc04.C04Cia = ww43.I43Cia
            ww43.wc01.wc04.C04Cod = ww43.I43Clt
            ww43.wc01.wc04.LeeReg()
        End If
        If ww43.wc01.wc04.C04Lpr = 0 Then ww43.wc01.wc04.C04Lpr = 1

        Arma44()

        Arma_Titulos()
        Ubicar_Inv35()
        Perte1()
        Me.ShowDialog()
    End Sub
    Private Sub Pon_Lib()
        ' Only when parCualMotor is 3 do the table names get the P01LInvD qualifier; this method
        ' must run only once, or the prefix is added twice.
        If LanmedexFact.Conex.parCualMotor = 3 Then
            tInv20p = LanmedexFact.SegLanmedex.Wp01a.P01LInvD.Trim & "." & tInv20p
            tInv21f = LanmedexFact.SegLanmedex.Wp01a.P01LInvD.Trim & "." & tInv21f
            tInv22e = LanmedexFact.SegLanmedex.Wp01a.P01LInvD.Trim & "." & tInv22e
            tInv52l = LanmedexFact.SegLanmedex.Wp01a.P01LInvD.Trim & "." & tInv52l
        End If
    End Sub
    ''' <summary>
    ''' Fills the header labels from ww43. When I43Pag is 1 the document carries no credit terms:
    ''' credit days, instalment fields and due date are reset, with the due date set equal to the
    ''' issue date, and the credit days box is locked.
    ''' </summary>
    Private Sub Arma_Titulos()
        wFecha = ww43.I43Feh
        LblFeh.Text = " Fecha: " & String.Format("{0:dd-MMM-yyyy}", wFecha) & "  "
        LblTasa.Text = " Tasa: " & Format(ww43.I43Taz, "N2")
        LblCia.Text = LanmedexFact.FacDTMem.ww01a.I01Nom.Trim()
        LblAge.Text = " Agencia: " & LanmedexFact.FacDTMem.ww02a.I02Ini
        LblDiv.Text = "Div.: " & ww43.I43Div & "-" & LanmedexFact.FacDTMem.wwD01.D01Nam.Trim()
        LblCltNro.Text = ww43.I43Clt
        LblCltNam.Text = "  " & ww43.C01Nam.Trim()
        LblDocNro.Text = " Documento: " & ww43.I43Doc.ToString()
        LblVenNro.Text = ww43.I43Ven
        LblVenNam.Text = "  " & ww43.V01Nom.Trim()
        LblTrnNam.Text = " Trn: " & ww43.I43Trn.ToString() & "-" & LanmedexFact.FacDTMem.ww05a.I05NOM.Trim()
        If ww43.I43Pag = 1 Then
            ww43.I43Cut = 0
            ww43.I43Dec = 0
            ww43.I43Vcm = ww43.I43Feh
            ww43.I43Fpi = 1
            TxtI43Dec.Enabled = False
        Else
            TxtI43Dec.Enabled = True
        End If
        TxtI43Dec.Text = ww43.I43Dec
    End Sub
    ''' <summary>
    ''' Clears the error flag and totals, puts the document division into the type box, and loads
    ''' the document's text records once through Arma36.
    ''' </summary>
    Private Sub Perte1()
        HayError = False
        TxtI44Tip.Text = ww43.I43Div
        LblVtaBruta.Text = ""
        LblVtaIva.Text = ""
        LblVtaNeta.Text = ""
        TxtI44Fab.Focus()
        Arma36()
    End Sub
    ''' <summary>
    ''' Credit days are checked first so the due date is up to date even when no product is typed.
    ''' If both code and quantity are blank, only that check's message is shown. Calcular_Neto runs
    ''' twice: once before Valida_IVA, which needs I44Sub, and once after it, so that I44Net
    ''' includes the tax.
    ''' </summary>
    Private Sub ValidaTodo()
        Me.Cursor = Cursors.WaitCursor
        HayError = False
        If HayError = False Then Valida_Dias_Cred()
        If TxtI44Fab.Text.Length < 1 And TxtI44Can.Text.Length < 1 Then
            MostrarError()
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        If HayError = False Then Valida_Prd()
        If HayError = False Then Valida_Can()
        If HayError = False Then Valida_PVP()
        If HayError = False Then Valida_Descuento()
        If HayError = False Then Calcular_Neto()
        If HayError = False Then Valida_IVA()
        If HayError = False Then Calcular_Neto()
        If HayError = False Then Insertar44()
        MostrarError()
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' TxtError is cleared after it is shown, so the next validation run starts with no message; an
    ''' empty message restores the form's own background colour.
    ''' </summary>
    Private Sub MostrarError()
        LblMsg.Text = TxtError
        If TxtError.Length < 1 Then
            LblMsg.BackColor = BackColor
        Else
            LblMsg.BackColor = Color.Maroon
            TxtError = ""
        End If
    End Sub
    ''' <summary>
    ''' Passes the division, typed code, client price list and typed name to the lookup form. Only
    ''' when it returns a selection are the product keys copied into the line. The code box is then
    ''' refilled either way, so a cancelled lookup keeps what was typed.
    ''' </summary>
    Private Sub Consulta_In2206a()
        Me.Cursor = Cursors.WaitCursor
        If Prg_IN2206a Is Nothing Then
            Prg_IN2206a = New IN2206a
        End If
        ww43.ww44.I44Tip = ww43.I43Div
        ww43.ww44.I44Fab = TxtI44Fab.Text.Trim.ToUpper
        ww43.ww44.I21Nam = TxtI21Nam.Text.Trim.ToUpper
        Prg_IN2206a.FactIN2206a(ww43.ww44.I44Tip, ww43.ww44.I44Fab, ww43.wc01.wc04.C04Lpr, ww43.ww44.I21Nam)
        TxtI21Nam.Text = ""
        If Prg_IN2206a.RetornoIn2206a IsNot Nothing Then
            ww43.ww44.I44Tip = Prg_IN2206a.RetornoIn2206a.I21Tip
            ww43.ww44.I44Cod = Prg_IN2206a.RetornoIn2206a.I21COD
            ww43.ww44.I44Prv = Prg_IN2206a.RetornoIn2206a.I21PRV
            ww43.ww44.I44Fab = Prg_IN2206a.RetornoIn2206a.I21FAB
        End If
        TxtI44Fab.Text = ww43.ww44.I44Fab
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Deletes the text rows in Dt36 whose type, code and supplier match the current line. An
    ''' exception on any row is swallowed and the loop goes on.
    ''' </summary>
    Private Sub EliminaDt36()
        If ww43.ww36 Is Nothing Then Exit Sub
        If ww43.ww36.Dt36.Rows.Count < 1 Then Exit Sub
        Dim strFiltro As String = "I36Tip=" & ww43.ww44.I44Tip & " and I36Cod=" & ww43.ww44.I44Cod & " and I36Prv=" & ww43.ww44.I44Prv
        Dim wDr36() As DataRow = ww43.ww36.Dt36.Select(strFiltro)
        For I = 0 To wDr36.GetUpperBound(0)
            Try
                wDr36(I).Delete()
                ww43.ww36.Dt36.AcceptChanges()
            Catch ex As Exception

            End Try
        Next
    End Sub
    ''' <summary>
    ''' PuedoSalir is set first so that the FormClosing fired by Me.Close does not run this again.
    ''' With an empty grid an existing header is deleted. With lines on an unnumbered document
    ''' (I43Doc below 1), answering Yes leaves without saving; answering No, or any numbered
    ''' document, goes on to save.
    ''' </summary>
    Private Sub BtnSalir_1()
        PuedoSalir = True
        If Not (DG44n.RowCount > 0) Then
            If ww43.Existe Then ww43.Elimina_Reg43()
        Else
            If ww43.I43Doc < 1 Then
                TxtError = " Tiene  Productos  en  el  Recipiente " & vbCrLf &
                           " Esta seguro que quiere salir y perder " & vbCrLf &
                           " la Lista de Productos a Facturar ?"
                wResp = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If wResp = Windows.Forms.DialogResult.Yes Then Exit Sub
            End If
            Salvar_Documento()
        End If
    End Sub
    ''' <summary>
    ''' For credit documents the days must be a positive number. The due date is the issue date plus
    ''' those days; for example, a date of the 10th with 30 days gives the 9th or 10th of the next
    ''' month, depending on the month's length. The date is stored as yyyy-MM-dd text.
    ''' </summary>
    Private Sub Valida_Dias_Cred()
        If ww43.I43Pag = 1 Then
            ww43.I43Dec = 0
            TxtI35Tx4.Text = ""
            Exit Sub
        End If
        ww43.I43Dec = 0
        If TxtI43Dec.Text.Length > 0 Then ww43.I43Dec = TxtI43Dec.Text
        If ww43.I43Dec < 1 Then
            TxtError = " Esta es una Factura a Credito. Debe colocar los Dias de Credito. "
            HayError = True
            TxtI44Fab.Focus()
            Exit Sub
        End If
        TxtI43Dec.Text = ww43.I43Dec
        wFecha = ww43.I43Feh
        wFecha = wFecha.AddDays(ww43.I43Dec)
        ww43.I43Vcm = String.Format("{0:yyyy-MM-dd}", wFecha)
        TxtI35Tx4.Text = "Fecha de Vencimiento: " & ww43.I43Vcm
    End Sub
    ''' <summary>
    ''' Resolves the typed factory code into a single product row. A typed name first opens the
    ''' lookup form. The query reads product, stock for this agency and price for the client's list.
    ''' It is limited to the current company, type and I21Sor 0, and any single quotes in the code
    ''' are doubled.
    ''' </summary>
    Private Sub Valida_Prd()
        Valida_Tip()
        TxtI21Nam.Text = TxtI21Nam.Text.Trim.ToUpper
        If TxtI21Nam.Text.Length > 0 Then Consulta_In2206a()
        TxtI21Nam.Text = ""
        ww43.ww44.I44Fab = TxtI44Fab.Text.Trim.ToUpper
        If ww43.ww44.I44Fab = "" Then
            TxtError = " Debe colocar el Codigo de Fabrica del PRODUCTO"
            HayError = True
            TxtI44Fab.Focus()
            Exit Sub
        End If
        TxtI44Fab.Text = ww43.ww44.I44Fab
        If ww21 Is Nothing Then ww21 = New clInv21
        ww21.I21Cia = ww43.ww44.I44Cia
        ww21.I21Tip = ww43.ww44.I44Tip
        ww21.I21Fab = ww43.ww44.I44Fab.Trim
        ww21.I21Sor = 0
        ' Left joins with Coalesce turn a missing price or stock row into 0, so a product with no
        ' price still comes back and fails later in Valida_PVP instead of here.
        ww21.StrLibre = "Select I21CIA, I21TIP, I21COD, I21PRV, I21FAB, Trim(I21NAM) as I21Nam, I20FX2, I20TDA, " &
                        "Coalesce(I52USDF, 0) as I52USDF, Coalesce(I52PVP, 0) as I52PVP, Coalesce(I52IMP, 0) as I52IMP, I52DCP, I52DCC, " &
                        "Coalesce(I22EX1, 0) as I22EX1 From " & tInv21f & "f " &
                        "Left Join " & tInv20p & "ON I20CIA = f.I21CIA AND I20TIP = f.I21TIP AND I20COD = f.I21Cod " &
                        "Left Join " & tInv22e & "ON I22CIA = f.I21CIA AND I22TIP = f.I21TIP AND I22COD = f.I21Cod and I22PRV = f.I21PRV AND I22AGE = " & ww43.I43Age &
                        " Left Join " & tInv52l & "ON I52CIA = f.I21CIA AND I52TIP = f.I21TIP AND I52COD = f.I21Cod and I52PRV = f.I21PRV AND I52NRO=" & ww43.wc01.wc04.C04Lpr &
                        " Where f.I21CIA = " & ww21.I21Cia & " AND f.I21TIP = " & ww21.I21Tip &
                        " and f.I21Fab = '" & ww21.I21Fab.Replace("'", "''") & "' and f.I21Sor = 0" &
                        " Order by f.I21Sor, f.I21Fab "
        ww21.Dt21 = LanmedexFact.Conex.LeerLibre(ww21.StrLibre)
        ' When nothing is found, the lookup form is opened so the operator can pick a product, but
        ' the step still fails; the chosen code has to be confirmed on a new run.
        If ww21.Dt21.Rows.Count < 1 Then
            If Msg_Err1.Length > 0 Then
                MessageBox.Show(Msg_Err1, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Msg_Err1 = ""
            End If
            Consulta_In2206a()
            HayError = True
            TxtI44Fab.Focus()
            Exit Sub
        End If
        ' A code that is already in the grid stops the entry here. Ubicar_En_Dt has also loaded
        ' that row into ww44.
        Ubicar_En_Dt(ww43.ww44.I44Fab)
        If HayError = True Then Exit Sub
        wDr1 = ww21.Dt21.Rows(0)
        ' Only the first row is used; the query's Order By decides which one that is if the code
        ' matches more than once.
        ww43.ww44.I44Lpr = ww43.wc01.wc04.C04Lpr
        ww43.ww44.I44Tip = wDr1("I21TIP")
        ww43.ww44.I44Cod = wDr1("I21COD")
        ww43.ww44.I44Prv = wDr1("I21PRV")
        ww43.ww44.I21Nam = wDr1("I21NAM")
        ww43.ww44.I44Fx2 = wDr1("I20Fx2")
        ww43.ww44.I44Tda = wDr1("I20Tda")
        ww43.ww44.I52USDf = wDr1("I52USDF")
        ww43.ww44.I52PVP = wDr1("I52PVP")
        ww43.ww44.I52Imp = wDr1("I52IMP")
        ww43.ww44.I52DCP = wDr1("I52DCP")
        ww43.ww44.I52DCC = wDr1("I52DCC")
        ww43.ww44.I22Ex1 = wDr1("I22Ex1")
    End Sub
    ''' <summary>
    ''' The line type may only be the document's division or 99. Anything else, like an empty box,
    ''' is replaced by the division.
    ''' </summary>
    Private Sub Valida_Tip()
        If TxtI44Tip.Text.Length < 1 Then TxtI44Tip.Text = ww43.I43Div
        ww43.ww44.I44Tip = TxtI44Tip.Text
        If ww43.ww44.I44Tip = ww43.I43Div Or ww43.ww44.I44Tip = 99 Then Exit Sub
        TxtI44Tip.Text = ww43.I43Div
        ww43.ww44.I44Tip = TxtI44Tip.Text
    End Sub
    ''' <summary>
    ''' Looks up a factory code in the loaded lines. On a match it sets Existe, loads the row into
    ''' ww44 and raises the "already listed" error. Eliminar_44 uses the same method just to find
    ''' the row, and clears that error afterwards.
    ''' </summary>
    Public Sub Ubicar_En_Dt(ByRef pFab As String)
        Existe = False
        If ww43.ww44.Dt44 Is Nothing Then Exit Sub
        If ww43.ww44.Dt44.Rows.Count < 1 Then Exit Sub
        Dim strFiltro As String = "I44Fab='" & pFab.Trim.Replace("'", "''") & "'"
        wDr2 = ww43.ww44.Dt44.Select(strFiltro)
        If wDr2.Count > 0 Then
            Existe = True
            ww43.ww44.CargarRegistro(wDr2(0))
            TxtError = "Ese PRODUCTO ya esta en la Lista para ser FACTURADO "
            HayError = True
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Minus signs are removed from the text, so the typed quantity is never negative. I44Cpe keeps
    ''' the requested amount. When I44Tda is below 9, the quantity is checked against stock I22Ex1;
    ''' that error does not stop the sign change below.
    ''' </summary>
    Private Sub Valida_Can()
        TxtI44Can.Focus()
        ww43.ww44.I44Can = 0
        If TxtI44Can.Text.Length > 0 Then
            TxtI44Can.Text = TxtI44Can.Text.Replace("-", "")
            ww43.ww44.I44Can = TxtI44Can.Text
        End If
        If ww43.ww44.I44Can = 0 Then
            TxtError = "Debe colocar la Cantidad."
            HayError = True
            TxtI44Can.Focus()
        Else
            If ww43.ww44.I44Can < 0 Then
                ww43.ww44.I44Can = ww43.ww44.I44Can * -1
            End If
            ww43.ww44.I44Cpe = ww43.ww44.I44Can
            If ww43.ww44.I44Tda < 9 Then
                If ww43.ww44.I44Can > ww43.ww44.I22Ex1 Then
                    TxtError = "La Cantidad Solicitada NO la tenemos en existencia en este momento."
                    If ww43.ww44.I22Ex1 > 0 Then TxtError &= vbCrLf & "Solo Tenemos: " & ww43.ww44.I22Ex1.ToString() & " Unidades"
                    HayError = True
                End If
            End If
            ' When the transaction type's I05ISG is "-", the quantity is stored negative.
            ' Calcular_M_Bruto negates it again, so for example price 10 and quantity 3 give a
            ' gross of 30.
            If LanmedexFact.FacDTMem.ww05a.I05ISG = "-" Then ww43.ww44.I44Can = ww43.ww44.I44Can * -1
        End If
    End Sub
    ''' <summary>
    ''' Starts from the list prices in both currencies and resets all discounts and the I44Inv flag,
    ''' so nothing carries over from the previous line. A zero list price in either currency fails.
    ''' The gross amounts are computed after any manual price has been applied.
    ''' </summary>
    Private Sub Valida_PVP()
        ww43.ww44.I44Mda = ww43.I43Mda
        ww43.ww44.I44PvpB = ww43.ww44.I52PVP
        ww43.ww44.I44PvpD = ww43.ww44.I52USDf
        ww43.ww44.I44PvpBN = ww43.ww44.I52PVP
        ww43.ww44.I44PvpDN = ww43.ww44.I52USDf
        ww43.ww44.I44Pvp = ww43.ww44.I52PVP
        ww43.ww44.I44Pvu = ww43.ww44.I52USDf
        ww43.ww44.I44Inv = 0
        ww43.ww44.I44Dc1P = 0
        ww43.ww44.I44Dc2P = 0
        ww43.ww44.I44Dc1 = 0
        ww43.ww44.I44Dc2 = 0
        ww43.ww44.I44Dc1D = 0
        ww43.ww44.I44Dc2D = 0
        If ww43.ww44.I44Pvp = 0 Then
            TxtError = " En la Lista de PRECIO el PVP en Bs. Esta en CERO. "
            HayError = True
            Exit Sub
        End If
        If ww43.ww44.I44Pvu = 0 Then
            TxtError = " En la Lista de PRECIO el PVP en USD Esta en CERO. "
            HayError = True
            Exit Sub
        End If
        If HayError = False Then Valida_PVP_Manual()
        Calcular_M_Bruto(ww43.ww44.I44Bru, ww43.ww44.I44PvpB, ww43.ww44.I44Can)
        Calcular_M_Bruto(ww43.ww44.I44BruD, ww43.ww44.I44PvpD, ww43.ww44.I44Can)
    End Sub
    ''' <summary>
    ''' A manual price goes into the currency chosen by CBUsd, and the other currency is zeroed. If
    ''' it is above the list price and the operator confirms it, it becomes the base price, so no
    ''' price-difference discount arises. If it equals the list price, the list prices are restored.
    ''' If it is lower, the other currency is derived and Calcular_Dcto_1 books the gap as a
    ''' discount.
    ''' </summary>
    Private Sub Valida_PVP_Manual()
        If TxtPVP.Text.Length < 1 Then Exit Sub
        LanmedexFact.FacDTMem.Recibe_Monto(w44PvpM, TxtPVP.Text)
        If w44PvpM <= 0 Then Exit Sub
        If CBUsd.Checked = True Then
            w44MnyS = "USD"
            w44PvpL = ww43.ww44.I44PvpD
            ww43.ww44.I44Pvu = w44PvpM
            ww43.ww44.I44Pvp = 0
        Else
            w44MnyS = "Bs."
            w44PvpL = ww43.ww44.I44PvpB
            ww43.ww44.I44Pvp = w44PvpM
            ww43.ww44.I44Pvu = 0
        End If
        If w44PvpM > w44PvpL Then
            TxtError = "El PVP en " & w44MnyS & " que usted ha colocado, es MAYOR al Precio de LISTA: " & w44PvpL & vbCrLf &
                       "Verifique el TILDE en 'Entrada en USD'" & vbCrLf &
                       "El Monto es correcto ? "
            wResp = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If wResp = Windows.Forms.DialogResult.No Then
                HayError = True : TxtError = "P.V.P. Manual esta Errado"
            Else
                TxtError = ""
                Calcular_PVP()
                ww43.ww44.I44PvpB = ww43.ww44.I44Pvp
                ww43.ww44.I44PvpD = ww43.ww44.I44Pvu
            End If
            Exit Sub
        End If
        If w44PvpM = w44PvpL Then
            ww43.ww44.I44Pvp = ww43.ww44.I44PvpB
            ww43.ww44.I44Pvu = ww43.ww44.I44PvpD
            Exit Sub
        End If
        Calcular_PVP()
    End Sub
    Private Sub Calcular_PVP()
        Calcular_PVP_USD()
        Calcular_PVP_Bs()
    End Sub
    ''' <summary>
    ''' Runs only when Bs. is set and USD is zero. For example, 100.00 at a rate of 36.50 gives
    ''' 2.7397, rounded to 2.74.
    ''' </summary>
    Private Sub Calcular_PVP_USD()
        If ww43.ww44.I44Pvp > 0 And ww43.ww44.I44Pvu = 0 Then
            ww43.ww44.I44Pvu = ww43.ww44.I44Pvp / ww43.I43Taz
            ww43.ww44.I44Pvu = Math.Round(ww43.ww44.I44Pvu, 2)
        End If
    End Sub
    ''' <summary>
    ''' The reverse of Calcular_PVP_USD: a USD price of 2.50 at a rate of 40 gives 100.00 Bs. Each
    ''' of the two methods runs only when its target is zero, so at most one of them does any work.
    ''' </summary>
    Private Sub Calcular_PVP_Bs()
        If ww43.ww44.I44Pvp = 0 And ww43.ww44.I44Pvu > 0 Then
            ww43.ww44.I44Pvp = ww43.ww44.I44Pvu * ww43.I43Taz
            ww43.ww44.I44Pvp = Math.Round(ww43.ww44.I44Pvp, 2)
        End If
    End Sub
    ''' <summary>
    ''' The quantity is negated, so a quantity stored negative by Valida_Can gives a positive
    ''' amount, and a positive one gives a negative amount. The result is rounded to 2 decimals.
    ''' </summary>
    Private Sub Calcular_M_Bruto(ByRef mBruto As Decimal, ByRef mPVP As Decimal, ByRef mCanti As Decimal)
        mBruto = mPVP * (mCanti * -1)
        mBruto = Math.Round(mBruto, 2)
    End Sub
    ''' <summary>
    ''' A price-difference discount (I44Dc1) rules out the percentage discount. Otherwise the typed
    ''' percent is applied to both currencies' gross amounts; above 100 is refused.
    ''' </summary>
    Private Sub Valida_Descuento()
        Calcular_Dcto_1()
        If ww43.ww44.I44Dc1 <> 0 Then Exit Sub
        If TxtDc2.Text.Length > 0 Then LanmedexFact.FacDTMem.Recibe_Monto(ww43.ww44.I44Dc2P, TxtDc2.Text)
        If ww43.ww44.I44Dc2P > 0 Then
            If ww43.ww44.I44Dc2P > 100 Then
                TxtError = " El DESCUENTO en Porcentaje no puede ser mayor a 100 % "
                HayError = True
            Else
                ' mRata is passed by reference, so the cap applied inside Calcular_Dcto_2 is
                ' written back to I44Dc2P before the USD call uses it.
                Calcular_Dcto_2(ww43.ww44.I44Dc2P, ww43.ww44.I44Bru, ww43.ww44.I44Dc2)
                Calcular_Dcto_2(ww43.ww44.I44Dc2P, ww43.ww44.I44BruD, ww43.ww44.I44Dc2D)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs only when a manual price changed the USD price. Example: list 10.00 Bs. and 1.00 USD,
    ''' manual 8.00 Bs. and 0.80 USD, quantity -3. Gross is 30 and 3, net is 24 and 2.40, so Dc1 is
    ''' -6 and Dc1D is -0.60. The percent is (-0.60*100/3)*-1, which is 20. TxtDc2 is cleared
    ''' because the two kinds of discount exclude each other.
    ''' </summary>
    Private Sub Calcular_Dcto_1()
        If ww43.ww44.I44Pvu = ww43.ww44.I44PvpD Then Exit Sub
        Calcular_M_Bruto(ww43.ww44.I44Net, ww43.ww44.I44Pvp, ww43.ww44.I44Can)
        ww43.ww44.I44Dc1 = ww43.ww44.I44Net - ww43.ww44.I44Bru

        Calcular_M_Bruto(ww43.ww44.I44NetD, ww43.ww44.I44Pvu, ww43.ww44.I44Can)
        ww43.ww44.I44Dc1D = ww43.ww44.I44NetD - ww43.ww44.I44BruD

        ww43.ww44.I44Dc1P = 0
        ww43.ww44.I44Dc2P = 0
        TxtDc2.Text = ""
        If ww43.ww44.I44Dc1D <> 0 And ww43.ww44.I44BruD <> 0 Then
            ww43.ww44.I44Dc1P = ((ww43.ww44.I44Dc1D * 100) / ww43.ww44.I44BruD) * -1
            ww43.ww44.I44Dc1P = Math.Round(ww43.ww44.I44Dc1P, 2)
        End If
    End Sub
    ''' <summary>
    ''' The rate is capped at I52DCP when I43Pag is 1, and at I52DCC otherwise. The discount has the
    ''' opposite sign to the gross: for example, a gross of 30 at 10% gives -3.00.
    ''' </summary>
    Private Sub Calcular_Dcto_2(ByRef mRata As Decimal, ByRef mBruto As Decimal, ByRef mDcto As Decimal)
        mDcto = 0
        If mRata = 0 Then Exit Sub
        If mBruto = 0 Then Exit Sub
        If ww43.I43Pag = 1 Then
            If mRata > ww43.ww44.I52DCP Then mRata = ww43.ww44.I52DCP
        Else
            If mRata > ww43.ww44.I52DCC Then mRata = ww43.ww44.I52DCC
        End If
        mDcto = ((mBruto * (mRata / 100)) * -1)
        mDcto = Math.Round(mDcto, 2)
    End Sub
    ''' <summary>
    ''' The tax rate comes from the price list unless CBSinIva is ticked. For example, a subtotal of
    ''' 29.01 at 16 percent gives 4.6416, rounded to 4.64. Tax is computed only on a nonzero
    ''' subtotal.
    ''' </summary>
    Private Sub Valida_IVA()
        ww43.ww44.I44ImvP = ww43.ww44.I52Imp
        ww43.ww44.I44Imv = 0
        ww43.ww44.I44ImvD = 0
        If CBSinIva.Checked = True Then
            ww43.ww44.I44ImvP = 0
        Else
            If ww43.ww44.I44ImvP > 0 And ww43.ww44.I44Sub <> 0 Then
                ww43.ww44.I44Imv = (ww43.ww44.I44Sub * (ww43.ww44.I44ImvP / 100))
                ww43.ww44.I44Imv = Math.Round(ww43.ww44.I44Imv, 2)
                ww43.ww44.I44ImvD = (ww43.ww44.I44SubD * (ww43.ww44.I44ImvP / 100))
                ww43.ww44.I44ImvD = Math.Round(ww43.ww44.I44ImvD, 2)
            End If
        End If
    End Sub
    ''' <summary>
    ''' When discounts change the subtotal, the net unit price is rounded to 2 decimals and the
    ''' rounding remainder is added to Dc1. This keeps unit price times quantity exactly equal to
    ''' the subtotal. Example: gross 30, Dc2 -1, quantity -3 gives a subtotal of 29; the unit price
    ''' is 9.67; 9.67*3 is 29.01, so Dc1 gains 0.01 and the subtotal becomes 29.01.
    ''' </summary>
    Private Sub Calcular_Neto()
        ww43.ww44.I44Sub = ww43.ww44.I44Bru + ww43.ww44.I44Dc1 + ww43.ww44.I44Dc2
        ww43.ww44.I44SubD = ww43.ww44.I44BruD + ww43.ww44.I44Dc1D + ww43.ww44.I44Dc2D

        If ww43.ww44.I44Sub <> ww43.ww44.I44Bru Then
            ww43.ww44.I44PvpBN = ww43.ww44.I44Sub / ww43.ww44.I44Can * -1
            ww43.ww44.I44PvpBN = Math.Round(ww43.ww44.I44PvpBN, 2)
            w44PvpM = ww43.ww44.I44PvpBN * ww43.ww44.I44Can * -1
            w44PvpM -= ww43.ww44.I44Sub
            ww43.ww44.I44Dc1 += w44PvpM
        Else
            ww43.ww44.I44PvpBN = ww43.ww44.I44PvpB
        End If

        If ww43.ww44.I44SubD <> ww43.ww44.I44BruD Then
            ww43.ww44.I44PvpDN = ww43.ww44.I44SubD / ww43.ww44.I44Can * -1
            ww43.ww44.I44PvpDN = Math.Round(ww43.ww44.I44PvpDN, 2)
            w44PvpM = ww43.ww44.I44PvpDN * ww43.ww44.I44Can * -1
            w44PvpM -= ww43.ww44.I44SubD
            ww43.ww44.I44Dc1D += w44PvpM
        Else
            ww43.ww44.I44PvpDN = ww43.ww44.I44PvpD
        End If


        ww43.ww44.I44Sub = ww43.ww44.I44Bru + ww43.ww44.I44Dc1 + ww43.ww44.I44Dc2
        ww43.ww44.I44Net = ww43.ww44.I44Sub + ww43.ww44.I44Imv

        ww43.ww44.I44SubD = ww43.ww44.I44BruD + ww43.ww44.I44Dc1D + ww43.ww44.I44Dc2D
        ww43.ww44.I44NetD = ww43.ww44.I44SubD + ww43.ww44.I44ImvD

        ' I44Inv is set to 6 when the price-difference percent is above the allowed maximum for
        ' this payment type; the grid paints that cell orange.
        If ww43.I43Pag = 1 Then
            If ww43.ww44.I44Dc1P > ww43.ww44.I52DCP Then ww43.ww44.I44Inv = 6
        Else
            If ww43.ww44.I44Dc1P > ww43.ww44.I52DCC Then ww43.ww44.I44Inv = 6
        End If
    End Sub
    ''' <summary>
    ''' Loads the document's text records only the first time; later calls keep the loaded table.
    ''' </summary>
    Private Sub Arma36()
        If ww43.ww36 Is Nothing Then
            ww43.ww36 = New clInv36
            ww43.ww36.I36Cia = ww43.I43Cia
            ww43.ww36.I36Age = ww43.I43Age
            ww43.ww36.I36Doc = ww43.I43Doc
            ww43.ww36.LeeReg()
        End If
    End Sub
    ''' <summary>
    ''' Lists every Dt36 row in a message box. Each row's values are copied into the shared ww36
    ''' fields in turn, so the last row's values remain there afterwards.
    ''' </summary>
    Private Sub Ver36a()
        TxtError = "Tip:" & ww43.ww36.I36Tip.ToString & " Cod:" & ww43.ww36.I36Cod.ToString & " Prv:" & ww43.ww36.I36Prv.ToString
        For Each wDr As DataRow In ww43.ww36.Dt36.Rows
            ww43.ww36.I36Tip = wDr("I36Tip")
            ww43.ww36.I36Cod = wDr("I36Cod")
            ww43.ww36.I36Prv = wDr("I36Prv")
            ww43.ww36.I36Seq = wDr("I36Seq")
            ww43.ww36.I36Nam = wDr("I36Nam")
            TxtError &= vbCrLf & " Seq:" & ww43.ww36.I36Seq.ToString & " Nam:" & ww43.ww36.I36Nam
        Next
        MessageBox.Show(TxtError, "Dt36 Normal ", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    ''' <summary>
    ''' Creates a fresh line object carrying the header's keys and loads the saved lines for this
    ''' company, agency, document and client. A copy of the loaded rows is kept in Dt44Sav.
    ''' </summary>
    Private Sub Arma44()
        ww43.ww44 = New clInv44
        ww43.ww44.I44IDER = ww43.I43IDER
        ww43.ww44.I44Cia = ww43.I43Cia
        ww43.ww44.I44Age = ww43.I43Age
        ww43.ww44.I44Doc = ww43.I43Doc
        ww43.ww44.I44Que = ww43.I43Que
        ww43.ww44.I44Aut = ww43.I43Aut
        ww43.ww44.I44Feh = ww43.I43Feh
        ww43.ww44.I44Vcm = ww43.I43Feh
        ww43.ww44.I44Trn = ww43.I43Trn
        ww43.ww44.I44Rel = ww43.I43Rel
        ww43.ww44.I44Clt = ww43.I43Clt
        ww43.ww44.I44Ven = ww43.I43Ven
        ww43.ww44.I44Div = ww43.I43Div
        ww43.ww44.I44Mda = ww43.I43Mda


        ww43.ww44.strFiltro = "I44CIA=" & ww43.ww44.I44Cia & " and I44AGE=" & ww43.ww44.I44Age & " and I44Doc=" & ww43.ww44.I44Doc & " and I44Clt=" & ww43.ww44.I44Clt
        ww43.ww44.LeeReg()
        If ww43.ww44.Dt44.Rows.Count > 0 Then
            ww43.ww44.Dt44Sav = ww43.ww44.Dt44.Copy
        End If
        Mostrar_Comun()
    End Sub
    Private Sub Insertar44()
        ww43.ww44.AgregaRegistro()
        Mostrar_Comun()
    End Sub
    ''' <summary>
    ''' Fills the text record keys from the header and the line picked in the grid, then opens the
    ''' text entry form for that product.
    ''' </summary>
    Private Sub Agregar_Texto()
        If ww43.ww36 Is Nothing Then ww43.ww36 = New clInv36
        ww43.ww36.I36IDER = ww43.I43IDER
        ww43.ww36.I36IDER1 = ww43.ww44.I44IDER1
        ww43.ww36.I36Cia = ww43.I43Cia
        ww43.ww36.I36Age = ww43.I43Age
        ww43.ww36.I36Tip = ww43.ww44.I44Tip
        ww43.ww36.I36Cod = ww43.ww44.I44Cod
        ww43.ww36.I36Prv = ww43.ww44.I44Prv
        Dim ForAgregaTexto As New In4301t
        ForAgregaTexto.Fact_In4301t(ww43.ww36, ww43.ww44.I44Fab, ww43.ww44.I21Nam)
    End Sub
    ''' <summary>
    ''' The line's quantity is negated back into the quantity box, so a stored -3 shows as 3. When
    ''' the line's I44St2 is 3, its reserved units are released before the row is removed. The
    ''' remaining lines are then renumbered from 1 and the totals are recomputed.
    ''' </summary>
    Private Sub Eliminar_44(pFab As String)
        Ubicar_En_Dt(pFab)
        If Not Existe Then Exit Sub
        Existe = False
        TxtError = ""
        TxtI44Can.Text = -ww43.ww44.I44Can
        wDr2(0).Delete()
        ww43.ww44.Dt44.AcceptChanges()
        If ww43.ww44.I44St2 = 3 Then
            If ww22 Is Nothing Then ww22 = New clInv22
            ww22.Reversa_Uni_Venta(ww43)
        End If
        ww43.ww44.EliminaReg()
        Numerar44()
        ww43.SumaDt44()
        Muestra44enDg()
    End Sub
    ''' <summary>
    ''' A new clInv22 is used for each save; its error text is shown and raised as this form's
    ''' error.
    ''' </summary>
    Private Sub Separar_Unidades()
        ww22 = New clInv22
        ww22.Separa_Uni_Venta(ww43)
        If ww22.HayError Then
            TxtError = ww22.TxtError
            MessageBox.Show(TxtError, Me.Name & " Separar_Unidades", MessageBoxButtons.OK, MessageBoxIcon.Error)
            HayError = True
        End If
    End Sub
    ''' <summary>
    ''' Recomputes the header totals, refreshes the grid and clears the entry boxes, ready for the
    ''' next product.
    ''' </summary>
    Private Sub Mostrar_Comun()
        ww43.SumaDt44()
        Muestra44enDg()
        TxtI44Tip.Text = ww43.I43Div
        TxtI44Fab.Text = ""
        TxtI44Can.Text = ""
        TxtDc2.Text = ""
        TxtPVP.Text = ""
        TxtI44Fab.Focus()
    End Sub
    Private Sub Muestra44enDg()
        ' Automatic column generation is turned off, so only the grid's predefined columns show
        ' the table.
        DG44n.AutoGenerateColumns = False
        DG44n.DataSource = ww43.ww44.Dt44
        Mostrar_Bs_Usd()
    End Sub
    Private Sub Numerar44()
        ww43.ww44.I44Seq = 0
        For Each wDr As DataRow In ww43.ww44.Dt44.Rows
            ww43.ww44.I44Seq += 1
            wDr("I44Seq") = ww43.ww44.I44Seq
        Next
        ww43.ww44.Dt44.AcceptChanges()
    End Sub
    ''' <summary>
    ''' Shows either the Bs. or the USD set of columns and totals, depending on CBUsd. With no lines
    ''' it only blanks the totals and leaves the column visibility as it was.
    ''' </summary>
    Private Sub Mostrar_Bs_Usd()
        LblVtaBruta.Text = ""
        LblVtaIva.Text = ""
        LblVtaNeta.Text = ""
        If ww43.ww44.Dt44.Rows.Count < 1 Then Exit Sub

        I44PvP.Visible = False
        I44DctB.Visible = False
        I44Sub.Visible = False
        I44IMV.Visible = False
        I44Net.Visible = False

        I44PVU.Visible = False
        I44DctD.Visible = False
        I44SubD.Visible = False
        I44IMVD.Visible = False
        I44NetD.Visible = False

        If CBUsd.Checked = False Then
            LblVtaBruta.Text = Format(ww43.I43Sub, "N2")
            LblVtaIva.Text = Format(ww43.I43Imv, "N2")
            LblVtaNeta.Text = Format(ww43.I43Net, "N2")

            I44PvP.Visible = True
            I44DctB.Visible = True
            I44Sub.Visible = True
            I44IMV.Visible = True
            I44Net.Visible = True
        Else
            LblVtaBruta.Text = Format(ww43.I43SubD, "N2")
            LblVtaIva.Text = Format(ww43.I43ImvD, "N2")
            LblVtaNeta.Text = Format(ww43.I43NetD, "N2")

            I44PVU.Visible = True
            I44DctD.Visible = True
            I44SubD.Visible = True
            I44IMVD.Visible = True
            I44NetD.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' The header is deleted and written again rather than updated, with the currency taken from
    ''' CbFacUsd. The lines, the note record and the unit reservation follow in that order. An
    ''' invalid credit term stops the save before anything is deleted.
    ''' </summary>
    Private Sub Salvar_Documento()
        Me.Cursor = Cursors.WaitCursor
        If ww43.ww44.Dt44.Rows.Count < 1 Then
            If ww43.Existe Then ww43.Elimina_Reg43()
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        ww43.SumaDt44()

        HayError = False
        Valida_Dias_Cred()
        If HayError Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
            TxtError = ""
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        If ww43.Existe Then ww43.Elimina_Reg43()

        If CbFacUsd.Checked = True Then
            ww43.I43Mda = "E"
        Else
            ww43.I43Mda = "N"
        End If
        ' Calcular_St_Doc_Nuevo sets the header status that GrabaReg then writes; an I43St1 of 7
        ' leads to the message about approval below.
        ww43.Calcular_St_Doc_Nuevo()
        ww43.GrabaReg()
        ww43.ww44.GrabaFromDt(ww43)
        ' The lines tell a services-only sale (I43Srv), whose picking GrabaReg approves.
        If ww43.I43Srv = "S" Then ww43.Elimina_Reg43() : ww43.GrabaReg()
        ww43.Colocar_I43IdeR()
        Salvar_Inv35()
        Separar_Unidades()
        Me.Cursor = Cursors.Default
        TxtError = " Su DOCUMENTO ha sido enviado a RECOLECTA en Almacen "
        If ww43.I43St1 = 7 Then
            TxtError = " Su DOCUMENTO Tiene PVP Manual y debe ser Aprobado en COSTOS "
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    ''' <summary>
    ''' Only a document that already exists can have a saved order number and note lines to show.
    ''' </summary>
    Private Sub Ubicar_Inv35()
        If Not ww43.Existe Then Exit Sub
        ww43.ww35 = New clInv35c
        ww43.ww35.I35IdeR = ww43.I43IDER
        ww43.ww35.I35Cia = ww43.I43Cia
        ww43.ww35.I35Age = ww43.I43Age
        ww43.ww35.I35Doc = ww43.I43Doc
        ww43.ww35.I35Que = ww43.I43Que
        ww43.ww35.I35Aut = ww43.I43Aut
        ww43.ww35.LeeReg()
        TxtI35Odc.Text = ww43.ww35.I35Odc
        TxtI35Tx1.Text = ww43.ww35.I35Tx1
        TxtI35Tx2.Text = ww43.ww35.I35Tx2
        TxtI35Tx3.Text = ww43.ww35.I35Tx3
    End Sub
    ''' <summary>
    ''' If all four boxes are blank, the saved note record is deleted. Otherwise it is deleted and
    ''' written again under the header's keys.
    ''' </summary>
    Private Sub Salvar_Inv35()
        TxtI35Odc.Text = TxtI35Odc.Text.Trim
        TxtI35Tx1.Text = TxtI35Tx1.Text.Trim
        TxtI35Tx2.Text = TxtI35Tx2.Text.Trim
        TxtI35Tx3.Text = TxtI35Tx3.Text.Trim
        If TxtI35Odc.Text.Length < 1 And TxtI35Tx1.Text.Length < 1 And TxtI35Tx2.Text.Length < 1 And TxtI35Tx3.Text.Length < 1 Then
            Eliminar_Inv35()
            Exit Sub
        End If
        If ww43.ww35 Is Nothing Then ww43.ww35 = New clInv35c
        ww43.ww35.I35IdeR = ww43.I43IDER
        ww43.ww35.I35Cia = ww43.I43Cia
        ww43.ww35.I35Age = ww43.I43Age
        ww43.ww35.I35Doc = ww43.I43Doc
        ww43.ww35.I35Que = ww43.I43Que
        ww43.ww35.I35Aut = ww43.I43Aut
        ww43.ww35.Eliminar_Doc()
        ww43.ww35.I35Odc = TxtI35Odc.Text
        ww43.ww35.I35Tx1 = TxtI35Tx1.Text
        ww43.ww35.I35Tx2 = TxtI35Tx2.Text
        ww43.ww35.I35Tx3 = TxtI35Tx3.Text
        ww43.ww35.GrabaReg()
    End Sub
    Private Sub Eliminar_Inv35()
        If ww43.ww35 Is Nothing Then Exit Sub
        If ww43.ww35.Dt35 Is Nothing Then Exit Sub
        If Not ww43.ww35.Existe Then Exit Sub
        ww43.ww35.Eliminar_Doc()
    End Sub
    ''' <summary>
    ''' Header clicks are ignored. The text button opens notes for the row and the delete button
    ''' removes it. Clicking the sequence or code cell copies the row's values back into the entry
    ''' boxes, but that row stays in the table, so ValidaTodo reports it as already listed until it
    ''' is deleted.
    ''' </summary>
    Private Sub DG44n_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG44n.CellClick
        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex < 0 Then Exit Sub

        If DG44n.RowCount < 1 Then Exit Sub
        If DG44n.CurrentRow.Index < 0 Then Exit Sub
        Dim ColAct As String = ""
        Dim wColInd As Integer = e.ColumnIndex
        ColAct = DG44n.Columns(wColInd).Name.Trim().ToUpper
        Select Case ColAct
            Case "BTNTEXTO"
                ww43.ww44.I44Tip = DG44n.CurrentRow.Cells("I44Tip").Value.ToString
                ww43.ww44.I44Cod = DG44n.CurrentRow.Cells("I44Cod").Value.ToString
                ww43.ww44.I44Prv = DG44n.CurrentRow.Cells("I44Prv").Value.ToString
                ww43.ww44.I44Fab = DG44n.CurrentRow.Cells("I44Fab").Value.ToString
                ww43.ww44.I21Nam = DG44n.CurrentRow.Cells("I21Nam").Value.ToString
                Agregar_Texto()
                Exit Sub
            Case "BTNDELETE"
                TxtI44Fab.Text = DG44n.CurrentRow.Cells("I44Fab").Value.Trim()
                Eliminar_44(TxtI44Fab.Text)
                Exit Sub
            Case "I44SEQ", "I44FAB"
                TxtI44Fab.Text = DG44n.CurrentRow.Cells("I44Fab").Value.ToString
                TxtI44Can.Text = DG44n.CurrentRow.Cells("I44Can").Value.ToString
                ww43.ww44.I44Dc2P = DG44n.CurrentRow.Cells("I44Dc2P").Value.ToString
                TxtDc2.Text = Format(ww43.ww44.I44Dc2P, "N2")
                ww43.ww44.I44Pvp = DG44n.CurrentRow.Cells("I44pvp").Value.ToString
                TxtPVP.Text = Format(ww43.ww44.I44Pvp, "N2")
            Case Else
        End Select
    End Sub
    ''' <summary>
    ''' These boxes accept only the digits 0 to 9 and backspace.
    ''' </summary>
    Private Sub TxtNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtI43Dec.KeyPress, TxtI44Tip.KeyPress, TxtI44Can.KeyPress
        Dim wCar As Char = e.KeyChar
        If (wCar >= "0"c AndAlso wCar <= "9"c) Or wCar = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Also accepts the user's decimal sign. Typing a manual price clears the percentage discount
    ''' box, so only one of the two is ever entered.
    ''' </summary>
    Private Sub TxtPVP_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtPVP.KeyPress
        Dim wCar As Char = e.KeyChar
        If (wCar >= "0"c AndAlso wCar <= "9"c) Or wCar = ChrW(Keys.Back) Or wCar = LanmedexFact.SegLanmedex.Signo_Dec_User Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        If TxtDc2.Text.Length > 0 Then TxtDc2.Text = ""
    End Sub
    ''' <summary>
    ''' Mirrors TxtPVP_KeyPress: typing a percentage discount clears the manual price.
    ''' </summary>
    Private Sub TxtDc2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtDc2.KeyPress
        Dim wCar As Char = e.KeyChar
        If (wCar >= "0"c AndAlso wCar <= "9"c) Or wCar = ChrW(Keys.Back) Or wCar = LanmedexFact.SegLanmedex.Signo_Dec_User Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        If TxtPVP.Text.Length > 0 Then TxtPVP.Text = ""
    End Sub
    ''' <summary>
    ''' Besides the colour, this switches the grid and totals between Bs. and USD, and
    ''' Valida_PVP_Manual reads it to decide which currency a typed price is in.
    ''' </summary>
    Private Sub CBUsd_CheckedChanged(sender As Object, e As EventArgs) Handles CBUsd.CheckedChanged
        If CBUsd.Checked Then
            CBUsd.BackColor = Color.Maroon
        Else
            CBUsd.BackColor = Color.Navy
        End If
        Mostrar_Bs_Usd()
    End Sub
    ''' <summary>
    ''' Only the colour changes here; Salvar_Documento reads the checked state when it sets I43Mda.
    ''' </summary>
    Private Sub CBFacUsd_CheckedChanged(sender As Object, e As EventArgs) Handles CbFacUsd.CheckedChanged
        If CbFacUsd.Checked Then
            CbFacUsd.BackColor = Color.Maroon
        Else
            CbFacUsd.BackColor = Color.Navy
        End If
    End Sub
    Private Sub BtnDetalle_Click(sender As Object, e As EventArgs) Handles BtnDetalle.Click
        Dim ForDetallefant As New In4406a
        ForDetallefant.FactIn4406b(ww43, ww43.ww44)
    End Sub
    Private Sub BtnContinuar_Click(sender As Object, e As EventArgs) Handles BtnContinuar.Click
        ValidaTodo()
    End Sub
    Private Sub BtnIn4701d_Click(sender As Object, e As EventArgs) Handles BtnIn4701d.Click

    End Sub
    ''' <summary>
    ''' Credit days are checked only when there are lines, because Salvar_Documento with no lines
    ''' just deletes the header.
    ''' </summary>
    Private Sub BtnFacturar_Click(sender As Object, e As EventArgs) Handles BtnFacturar.Click
        HayError = False
        If ww43.ww44.Dt44.Rows.Count > 0 Then Valida_Dias_Cred()
        If HayError Then
            MostrarError()
            Exit Sub
        End If
        Salvar_Documento()
        PuedoSalir = True
        Me.Close()
    End Sub

    Private Sub BtnIn2206a_Click(sender As Object, e As EventArgs) Handles BtnIn2206a.Click
        Consulta_In2206a()
    End Sub
    ''' <summary>
    ''' BtnSalir_1 sets PuedoSalir, so the closing event raised by Me.Close skips the exit logic.
    ''' </summary>
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        If PuedoSalir = False Then
            BtnSalir_1()
        End If
        Me.Close()
    End Sub
    ''' <summary>
    ''' Closing from the window frame runs the same exit logic as the exit button, but only if it
    ''' has not already run.
    ''' </summary>
    Private Sub IN4301a_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If PuedoSalir = True Then
            Exit Sub
        End If
        BtnSalir_1()
    End Sub
    ''' <summary>
    ''' Only I44INV cells are changed: 0, 1 and 6 are blanked, with 1 shown in yellow-green and 6 in
    ''' orange; other values show unchanged.
    ''' </summary>
    Private Sub DG44n_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DG44n.CellFormatting
        Dim ColAct As String = ""
        Dim wColInd As Integer = e.ColumnIndex
        ColAct = DG44n.Columns(wColInd).Name.Trim().ToUpper
        Select Case ColAct
            Case "I44INV"
                If IsDBNull(e.Value) Then e.Value = " "
                Dim wVal As String = e.Value
                If wVal = "0" Then
                    e.Value = " "
                ElseIf wVal = "1" Then
                    e.Value = " "
                    e.CellStyle.BackColor = Color.YellowGreen
                ElseIf wVal = "6" Then
                    e.Value = " "
                    e.CellStyle.BackColor = Color.Orange
                Else
                    Exit Sub
                End If
            Case Else

        End Select
    End Sub
End Class
