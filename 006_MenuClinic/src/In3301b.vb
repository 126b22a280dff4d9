''' <summary>
''' Runs a modal window that adds product lines to an existing invoice header and saves them.
''' FacturacionIn4301a takes the header, loads its lines into Dt34 and binds them to the grid. Each
''' Continue click checks the product, then the quantity, then the price, prices the line with
''' discount and tax, and appends it. The header totals are recomputed from the lines each time the
''' grid is rebound, and again before saving. Form fields carry the product's stock, tax rate and
''' discount cap from ValidaPrd to the later checks, while HayError and TxtError carry each check's
''' outcome to MostrarError.
''' </summary>
Public Class In3301b
    Dim ww33 As ClInv33a
    Dim ww34 As ClInv34a

    Dim DTw As DataTable, Fila As DataRow
    Dim PrgTitulo As String
    Dim strTabla As String, strCampos As String, strFiltro As String, strOrden As String, strValores As String
    ''' <summary>
    ''' Stock of the product last found by ValidaPrd, which ValidaCan uses as the upper limit for
    ''' the quantity.
    ''' </summary>
    Dim I22Ex1 As Integer = 0
    Dim SubTotal As Decimal, w44PvpM As Decimal
    ''' <summary>
    ''' I52DCP caps the discount rate and I52Imp is the tax rate; both come from the price-list row
    ''' that ValidaPrd read.
    ''' </summary>
    Dim I52Tasa As Decimal = 0, I52DCP As Decimal = 0, I52DCC As Decimal = 0, I52Imp As Decimal = 0, I52Imt As Integer = 0
    Dim P04Caja As String, P04Prn As String
    Dim HayError As Boolean = False, BtnClose As Boolean = False, HayInv43 As Boolean = False, QuiereIncorporar As Boolean = False
    Dim TxtError As String = ""
    Dim wFecha As Date

    ''' <summary>
    ''' Stores the header, loads its lines, fills the identification text, resets the entry boxes
    ''' and then blocks until the window closes. It returns "Ok" whether or not an invoice was
    ''' saved.
    ''' </summary>
    Public Function FacturacionIn4301a(ByRef pww33 As ClInv33a) As String
        PrgTitulo = Me.Name + " - FACTURACION DE PRODUCTOS Y SERVICIOS"
        Me.Text = Me.Name + ",  Operador: " + SaguComun.SegSagu.Wp03a.P03aNombre.Trim + ", Nivel: " + CStr(SaguComun.SegSagu.Wp03a.P03aNIV)

        ww33 = pww33
        wFecha = ww33.I33Feh

        ' Runs before the identification text and Perte1, so the grid and the totals already
        ' reflect any lines the header has.
        Arma44()


        TxtIde.Text = " " + vbCrLf
        TxtIde.Text += vbTab + SaguComun.ClinDTMem.wg01.G01NAM.Trim + vbTab + vbTab + SaguComun.ClinDTMem.wg02.G02NAM.Trim + vbCrLf
        TxtIde.Text += vbTab + "Fecha: " + (String.Format("{0:dd-MMM-yyyy}", wFecha)) + vbCrLf
        TxtIde.Text += vbTab + "Transaccion:" + vbTab + CStr(ww33.I33Trn) + "-" + ww33.I05Nom.Trim + vbCrLf
        TxtIde.Text += vbTab + "Cliente:" + Chr(32) + Chr(32) + Chr(32) + Chr(32) + vbTab + ww33.G11NamApe.Trim

        Perte1()

        ShowDialog()
        Return "Ok"
    End Function
    Private Sub Perte1()
        HayError = False

        TxtI43Doc.Text = "Modificando el Documento: " + CStr(ww33.I33IDE)
        TxtI43SubT.Text = ""
        TxtI43IMV.Text = ""
        TxtI43Net.Text = ""

        TxtI34Prd.Focus()
        ' Index 0 makes CalcularDcto read the typed discount as a percentage; only index 1
        ' converts an amount into a rate.
        ComboDcto.SelectedIndex = 0
        HayInv43 = False

    End Sub

    ''' <summary>
    ''' Each check runs only if the earlier ones passed, so a line is appended only when product,
    ''' quantity and price are all valid. The message is shown on every path.
    ''' </summary>
    Private Sub ValidaTodo()
        Cursor = Cursors.WaitCursor
        HayError = False

        If Not HayError Then ValidaPrd()
        If Not HayError Then ValidaCan()

        If Not HayError Then ValidaPVP()

        If Not HayError Then Insertar44()

        MostrarError()
        Cursor = Cursors.Default
    End Sub
    Private Sub MostrarError()
        TxtMsg.Text = TxtError

        If HayError Then
            TxtMsg.BackColor = Color.Maroon
        Else
            TxtMsg.BackColor = Color.Lavender
        End If

        ' Clearing the message here means the next validation round starts with empty text. The
        ' not-found path in ValidaPrd already empties it, so the box turns maroon with no text.
        TxtError = ""
    End Sub
    Private Sub ConsultaIn2206a()

    End Sub


    Private Sub BtnContinuar_Click(sender As Object, e As EventArgs) Handles BtnContinuar.Click
        ValidaTodo()
    End Sub

    Private Sub BtnIn4701d_Click(sender As Object, e As EventArgs) Handles BtnIn4701d.Click

    End Sub
    Private Sub EliminaDt36()
        ' As In4301a's Eliminar_44: the clicked product leaves the list, which is numbered again.
        ww34.Dt34.Select("I34Prd = " & DG44n.CurrentRow.Cells("I44Cod").Value)(0).Delete()
        ww34.Dt34.AcceptChanges()
        Numerar44()
        Muestra44enDg()
    End Sub

    Private Sub BtnFacturar_Click(sender As Object, e As EventArgs) Handles BtnFacturar.Click
        ' With an empty grid the window only closes and nothing is written.
        If DG44n.RowCount > 0 Then
            Cursor = Cursors.WaitCursor
            ' The totals are recomputed first so that the saved header carries the sums of the
            ' lines being saved.
            SumaDt44()

            ww33.GrabaReg()
            ww34.GrabaFromDt()
            Cursor = Cursors.Default
            TxtError = " Su Factura ha sido enviada a RECOLECTA en Almacen "
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        Me.Close()
    End Sub


    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        BtnSalir_1()
    End Sub
    Private Sub BtnSalir_1()
        ' Confirmation is asked only when lines would be lost.
        If DG44n.RowCount <= 0 Then
            Close()
        Else
            TxtError = " Tiene  Productos  en  el  Recipiente " + vbCrLf
            TxtError += " Esta seguro que quiere salir y perder " + vbCrLf
            TxtError += " la Lista de Productos a Facturar ?"
            Dim Respuesta As DialogResult
            Respuesta = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If Respuesta = Windows.Forms.DialogResult.Yes Then
                Close()
            End If
        End If
    End Sub
    Private Sub ValidaPrd()
        ' These selected names are aliased back to I52Dcp and I52Dcc, so the reads further down
        ' use fixed column names.
        Dim strDcp As String = "I52DCP"
        Dim strDcc As String = "I52DCC"

        ' The box takes any key, so text that is no number (a factory code such as ZZ1) counts as
        ' an empty box.
        If Not IsNumeric(TxtI34Prd.Text) Then
            ww34.I34Prd = 0
        Else
            ww34.I34Prd = TxtI34Prd.Text
        End If
        ' The zero set above for non-numeric text lands here as a missing product.
        If ww34.I34Prd = Nothing Then
            TxtError = " Debe colocar el Número del PRODUCTO "
            HayError = True
        Else
            ' A stock row (even at zero) and a price-list row are required, as the message below
            ' says, so a product lacking either is not found instead of read with null stock or price.
            strTabla = "Inv21Fab Left Join Inv20Prd ON I20CIA=I21CIA AND I20TIP=I21TIP AND I20COD=I21Cod Join INV22EXI ON I22CIA=I21CIA AND I22TIP=I21TIP AND I22COD=I21Cod and I22PRV=I21PRV AND I22AGE=" + CStr(ww33.I33Age) + " Join INV52LPR ON I52CIA=I21CIA AND I52TIP=I21TIP AND I52COD=I21Cod and I52PRV=I21PRV "
            strCampos = "I21Tip, I21Cod, I21Prv, I21Nam, I20Fx2, I20Tda, I52USD, I52Tasa, I52PVP, I52Imp, " + strDcp + " as I52Dcp, " + strDcc + " as I52Dcc, I22Ex1"
            ' Only rows of this company whose I21Sor is zero are matched. The stock join also
            ' limits rows to the header's I33Age.
            strFiltro = "I21CIA =" + CStr(ww33.I33Cia) + " and I21Cod =" + CStr(ww34.I34Prd) + " and I21Sor=0"
            DTw = SaguComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, "")

            If DTw.Rows.Count < 1 Then
                TxtError = "No hay un Producto con ese Codigo de Fabrica. " + vbCrLf
                TxtError += "Si usted ve el Codigo en el Directorio, Verifique lo siguiente: " + vbCrLf
                TxtError += "1. Que tenga PRECIO en la Lista de Precio Asignada a este Cliente. " + vbCrLf
                TxtError += "2. Que tenga Existencia aunque sea en CERO. " + vbCrLf
                TxtError += "Presione ENTER y le muestro la lista de Productos. "
                MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)

                ConsultaIn2206a()

                TxtError = ""
                HayError = True
            Else
                ' The duplicate check runs before any field of ww34 is overwritten, so a refused
                ' product leaves the pending values untouched.
                ValidaPrdDup()
                If Not HayError Then
                    ' Only the first matching row is used. Besides the line fields, it keeps the
                    ' tax rate, the discount cap and the stock for CalcularDcto and ValidaCan.
                    Dim Fila As DataRow = DTw.Rows(0)
                    ww34.I34Prd = Fila.Item("I21COD")
                    ww34.I34Tip = Fila.Item("I21TIP")
                    ww34.I21Nam = Fila.Item("I21NAM")
                    I52Tasa = Fila.Item("I52Tasa")
                    ww34.I34Pvp = Fila.Item("I52PVP")
                    I52Imp = Fila.Item("I52IMP")
                    I52DCP = Fila.Item("I52DCP")
                    I52DCC = Fila.Item("I52DCC")
                    I22Ex1 = Fila.Item("I22Ex1")
                End If
            End If
        End If

        If HayError Then
            TxtI34Prd.Focus()
        Else
            ' On success the cursor moves to the quantity, the next value the user must fill in.
            TxtI44Can.Focus()
        End If
    End Sub
    Private Sub ValidaPrdDup()
        ' As In4301a's Ubicar_En_Dt: a product already in the list is refused.
        If ww34.Dt34.Select("I34Prd = " & ww34.I34Prd).Length > 0 Then
            TxtError = "Ese PRODUCTO ya esta en la Lista para ser FACTURADO "
            HayError = True
        End If
    End Sub
    Private Sub ValidaCan()
        ' A blank quantity, or pasted text that is no number, becomes "0" so the conversion below
        ' has text to read; zero is then rejected as a missing quantity.
        If Not IsNumeric(TxtI44Can.Text) Then TxtI44Can.Text = "0"
        ww34.I34Can = TxtI44Can.Text
        If ww34.I34Can < 0 Then
            ' A negative quantity has its sign dropped, so -5 becomes 5.
            ww34.I34Can = ww34.I34Can * -1
        End If
        If ww34.I34Can = Nothing Then
            TxtError = "Debe colocar la cantidad."
            HayError = True
            TxtI44Can.Focus()
        ElseIf ww34.I34Can > I22Ex1 Then
            TxtError = "La Cantidad Solicitada NO la tenemos en existencia en este momento."
            If I22Ex1 > 0 Then
                TxtError += vbCrLf + "Solo Tenemos: " + I22Ex1.ToString + " Unidades"
            End If
            HayError = True
            TxtI44Can.Focus()
        End If

    End Sub
    Private Sub ValidaPVP()
        ' Example: a list price of 12.3456 becomes 12.35. A typed price replaces it only if it is
        ' positive and higher: "11,50" is read as 11.5 and ignored, while "13,00" is read as 13
        ' and used.
        ww34.I34Pvp = Math.Round(ww34.I34Pvp, 2)
        If TxtI44PVP.Text <> "" Then
            w44PvpM = Val(Replace(TxtI44PVP.Text, ",", "."))
            If w44PvpM > 0 And w44PvpM > ww34.I34Pvp Then
                ww34.I34Pvp = w44PvpM
            End If
        End If
        If ww34.I34Pvp = 0 Then
            TxtError = " El PRECIO DEL PRODUCTO Esta en CERO en la Base de Datos. "
            HayError = True
        Else
            ' Gross is the final price times the quantity, rounded to cents, and it is the base
            ' for the discount.
            ww34.I34Bru = ww34.I34Pvp * ww34.I34Can
            ww34.I34Bru = Math.Round(ww34.I34Bru, 2)
            CalcularDcto()
        End If
    End Sub
    ''' <summary>
    ''' Example: gross 200, amount 10 with index 1 gives 10*100/200 = 5%; a cap of 4 lowers that to
    ''' 4%, so the discount is -8.00 and the subtotal 192.00. A tax of 16 then gives 30.72, and the
    ''' net is 222.72.
    ''' </summary>
    Private Sub CalcularDcto()
        ' As In4301a's Calcular_Dcto_2, Valida_IVA and Calcular_Neto: the discount is kept negative and
        ' its rate capped at the list's I52DCP; "B" takes the typed amount as a rate of the gross.
        ww34.I34DctP = 0
        If TxtI44Dc2.Text <> "" Then ww34.I34DctP = Val(Replace(TxtI44Dc2.Text, ",", "."))
        If ComboDcto.SelectedIndex = 1 Then ww34.I34DctP = Math.Round(ww34.I34DctP * 100 / ww34.I34Bru, 2)
        If ww34.I34DctP > I52DCP Then ww34.I34DctP = I52DCP
        ww34.I34Dct = Math.Round(ww34.I34Bru * (ww34.I34DctP / 100) * -1, 2)
        ww34.I34Sub = ww34.I34Bru + ww34.I34Dct
        ww34.I34TaxP = I52Imp
        ww34.I34Tax = Math.Round(ww34.I34Sub * (ww34.I34TaxP / 100), 2)
        ww34.I34Net = ww34.I34Sub + ww34.I34Tax
    End Sub

    Private Sub Arma44()
        ' As In4301a's Arma44: the lines of this header (none for a new invoice) give Dt34 its columns.
        ww34 = New ClInv34a
        ww34.ww33 = ww33
        ww34.strFiltro = "I34IDE33 = " & ww33.I33IDE
        ww34.LeeReg()
        ' The lines read lack a product-name column, so I21Nam is added to hold the name for the
        ' grid.
        ww34.Dt34.Columns.Add("I21Nam")
        Muestra44enDg()
    End Sub
    Private Sub Muestra44enDg()

        ' With automatic columns off, only the grid's designed columns are shown, whatever Dt34
        ' contains.
        DG44n.AutoGenerateColumns = False
        DG44n.DataSource = ww34.Dt34
        Suma44()
    End Sub


    Private Sub Insertar44()
        ' Appends a line built from the values the checks left in ww34, then clears the entry
        ' boxes so the next product starts blank.
        ww34.AgregaRegistro()
        Muestra44enDg()

        TxtI34Prd.Text = ""
        TxtI44Can.Text = ""
        TxtI44Dc2.Text = ""
        TxtI44PVP.Text = ""

        TxtI34Prd.Focus()

    End Sub
    Private Sub Suma44()
        ' With no lines the total boxes are left blank rather than showing zeros.
        If ww34.Dt34.Rows.Count > 0 Then
            SumaDt44()
            TxtI43SubT.Text = Format(SubTotal, "#,##0.00")
            TxtI43IMV.Text = Format(ww33.I33Tax, "#,##0.00")
            TxtI43Net.Text = Format(ww33.I33Net, "#,##0.00")
        Else
            TxtI43SubT.Text = ""
            TxtI43IMV.Text = ""
            TxtI43Net.Text = ""
        End If
    End Sub
    Private Sub SumaDt44()
        If ww34.Dt34.Rows.Count > 0 Then
            ' As clInv43.SumaDt44: the header's totals are the sums of the lines.
            ww33.I33Bru = ww34.Dt34.Compute("Sum(I34Bru)", "") : ww33.I33Dct = ww34.Dt34.Compute("Sum(I34Dct)", "")
            ' The discounts are stored as negatives, so they are added. Example: gross 250 with
            ' discounts -8 and 0 gives a subtotal of 242.
            ww33.I33Sub = ww33.I33Bru + ww33.I33Dct : ww33.I33Tax = ww34.Dt34.Compute("Sum(I34Tax)", "")
            ww33.I33Net = ww33.I33Sub + ww33.I33Tax
            SubTotal = ww33.I33Sub
        End If
    End Sub
    Private Sub Numerar44()
        ' As In4301a's Numerar44: the lines are numbered 1..n in table order.
        ww34.I34IDE34 = 0
        For Each wDr As DataRow In ww34.Dt34.Rows
            ww34.I34IDE34 += 1
            wDr("I34IDE34") = ww34.I34IDE34
        Next
        ww34.Dt34.AcceptChanges()
    End Sub

    Private Sub BtnIn2206a_Click(sender As Object, e As EventArgs) Handles BtnIn2206a.Click
        ConsultaIn2206a()
    End Sub


    Private Sub DG44n_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG44n.CellClick
        ' Clicks on the header row or header column carry index -1 and are ignored.
        If e.RowIndex < 0 Or e.ColumnIndex < 0 Then Exit Sub
        ' The column name is trimmed and upper-cased before comparing, so the match does not
        ' depend on case or spaces.
        If DG44n.Columns(e.ColumnIndex).Name.Trim().ToUpper = "BTNDELETE" Then EliminaDt36()
    End Sub

    Private Sub TxtNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtI44Can.KeyPress
        Dim tecla = e.KeyChar
        ' Backspace stays. Only digits are accepted, so a quantity cannot be typed with a sign
        ' or decimals.
        If (tecla >= "0"c AndAlso tecla <= "9"c) Or tecla = ControlChars.Back Then
            e.Handled = False
        Else
            ' Marking the key handled discards it, so it never reaches the box.
            e.Handled = True
        End If
    End Sub
    Private Sub TxtDecimales_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtI44Dc2.KeyPress, TxtI44PVP.KeyPress
        Dim tecla = e.KeyChar
        ' Both '.' and ',' are accepted here, and ValidaPVP and CalcularDcto read either as the
        ' decimal point.
        If (tecla >= "0"c AndAlso tecla <= "9"c) Or tecla = ControlChars.Back Or tecla = "." Or tecla = "," Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub


End Class
