' Windows form that lists a client's account-statement entries, filtered by agency, invoice,
' document and transaction number, with local and dollar balance totals. PrgCC1106b loads the
' parameters, runs Valida_Todo and then shows the form modally. Valida_Todo rebuilds the shared
' clClt11 query object ww11a through the Val_ steps and then Buscar_Edo_Cta reads and binds it.
' The radio buttons, client picker, refresh button and grid clicks all rerun that same chain. A
' click on the BTNSEL column fills RetornoCC1106b and closes the form, so a caller reads it after
' the dialog returns.
Imports ClaseMensaje
Imports ClaseMensajes
Imports HsBusSys
Imports SaguFact

Public Class CC1106b
    '-----------------------------------
    ' Verifica el Estado de Cuenta
    ' Facturas C.C. Consulta
    '-----------------------------------
    '----------
    ' Clases
    Public RetornoCC1106b As RetornoCC1106b = Nothing
    '-----------------------------------

    Dim ww01c As clClt01 = Nothing
    ''' <summary>
    ''' Replaced by a new instance on every Valida_Todo run and Nothing before the first run, which
    ''' the radio handlers use as their guard.
    ''' </summary>
    Dim ww11a As clClt11 = Nothing

    '------
    ' LLAVE
    Dim wIde As Integer = 0
    ''' <summary>
    ''' Key of the grid row whose invoices Ver_Facturas opens; set from the row just before that
    ''' call.
    ''' </summary>
    Dim wSeq As Integer = 0
    '--------------------------
    ' CLIENTE Y CLIENTE SAGEFACT
    Dim wCia As Integer = 0
    Dim wAge As Integer = 0
    Dim wClt As Integer = 0
    Dim wCltNam As String = " "
    ''' <summary>
    ''' First character of a row's C11QFac value, written during cell formatting.
    ''' </summary>
    Dim wDoc As String = "1"

    '----------------
    ' TOTALES PROGRAMA
    Dim wMonBs As Decimal = 0.00
    Dim wMonUs As Decimal = 0.00


    '********************
    Dim HayError As Boolean = False
    '*******************************************************************************************************************
    Public Sub PrgCC1106b(ByVal pCia As Integer, ByVal pAge As Integer, ByVal pClt As Integer, Optional pCltNam As String = " ", Optional pVer As String = " ")
        '-------------------------
        ' Varibles Traidas del Form Anterior
        Me.Text = Me.Text & ",  Operador: " & SegSagu.Wp03a.P03aNombre.Trim & ", Nivel:" & SegSagu.Wp03a.P03aNIV
        LblCia.Text = FacDTMem.ww01a.I01Nom.Trim
        ' 
        wCia = pCia
        ' The agency goes into the text box so Val_Age reads it back like typed input; passing 0
        ' leaves the box blank after validation.
        TxtAge.Text = pAge
        wClt = pClt
        wCltNam = pCltNam
        '

        If pVer = "T" Then
            RadioB1.Checked = False
            RadioB2.Checked = True
        End If
        '
        Call Valida_Todo()
        ' The grid is already filled before this blocking call, so the form opens with data.
        Me.ShowDialog()
        '
    End Sub

    ''' <summary>
    ''' The Val_ steps only copy screen values into ww11a, and Buscar_Edo_Cta reads what they set,
    ''' so this order matters. Each step runs only while HayError is False.
    ''' </summary>
    Private Sub Valida_Todo()

        '-------------------
        ' variable para Error
        HayError = False

        '----------------------------
        ' Iniciar la clase Cliente 11
        ww11a = New clClt11
        ww11a.C11Cia = wCia
        '
        '-------------------
        ' Validar los Campos
        If Not HayError Then
            Call Val_Clt()
        End If

        If Not HayError Then
            Call Val_Age()
        End If

        If Not HayError Then
            Call Val_Fac()
        End If

        If Not HayError Then
            Call Val_Doc()
        End If

        If Not HayError Then
            Call Val_Trn()
        End If

        '-----------------
        ' Buscar Est. Cta.
        If Not HayError Then
            Call Buscar_Edo_Cta()
        End If

        '
    End Sub

    Private Sub Val_Clt()
        ww11a.C11Clt = wClt
        ' C11Cod carries the same client number and is what the label and the name lookup in
        ' Clt_Sin_Fac use.
        ww11a.C11Cod = wClt


        ww11a.C01Nam = wCltNam


        ' RadioB1 means pending entries only and RadioB2 means all of them. If neither is checked,
        ' SoloPendientes keeps the new object's default.
        If RadioB1.Checked Then
            ww11a.SoloPendientes = True
        End If
        If RadioB2.Checked Then
            ww11a.SoloPendientes = False
        End If

        '
    End Sub

    Private Sub Val_Age()

        '---------------
        ' Valida Agencia
        ww11a.C11Age = 0
        '--------------------------
        ' 01. La Agencia esta llena
        If TxtAge.Text.Length > 0 Then
            ' Text converts implicitly to the integer field, and the KeyPress handler keeps it to
            ' digits; for example "007" gives 7.
            ww11a.C11Age = TxtAge.Text
        End If
        ' A zero value clears the box, so "0" is shown as blank.
        If ww11a.C11Age = 0 Then
            TxtAge.Text = ""
        End If

        '
    End Sub

    Private Sub Val_Fac()

        '---------------
        ' Valida Factura
        ww11a.C11Que = 0
        ww11a.C11Fac = 0
        '
        '--------------------------
        ' 01. Llena el Nro Fact.
        If TxtFac.Text.Length > 0 Then
            ww11a.C11Fac = TxtFac.Text
        End If
        If ww11a.C11Fac = 0 Then
            TxtFac.Text = ""
        End If

    End Sub

    Private Sub Val_Doc()

        '---------------
        ' Valida Docmtos
        ww11a.C11Ped = 0
        '
        '--------------------------
        ' 01. Llena el Nro Docmto.
        If TxtDoc.Text.Length > 0 Then
            ' Same pattern as the agency: digit text becomes the number, and zero blanks the box.
            ww11a.C11Ped = TxtDoc.Text
        End If
        If ww11a.C11Ped = 0 Then
            TxtDoc.Text = ""
        End If

        '
    End Sub

    Private Sub Val_Trn()

        '---------------
        ' Validar Transacc
        ww11a.C11Trn = 0
        '
        '--------------------------
        ' 01. Llena el Nro Trn.
        If TxtTrn.Text.Length > 0 Then
            ' Same digit-to-number conversion; zero empties the box.
            ww11a.C11Trn = TxtTrn.Text
        End If
        If ww11a.C11Trn = 0 Then
            TxtTrn.Text = ""
        End If

        '
    End Sub


    Private Sub Buscar_Edo_Cta()

        Me.Cursor = Cursors.WaitCursor

        '-----------------
        ' Order by para la Data
        ww11a.strOrden = "Order by C11Femi desc, C11Age, C11Ider"

        ww11a.LeeReg()

        '----------
        ' Cargar Dg
        DGClt11.AutoGenerateColumns = False
        ' With auto-generation off, only the designer's columns appear, bound by their data
        ' property names.
        DGClt11.DataSource = ww11a.Dt11
        '---
        ' Total Registros
        LblCanReg.Text = "Registros: " & ww11a.Dt11.Rows.Count

        '---------------------
        ' Totales del Programa
        wMonBs = 0
        wMonUs = 0
        ' Compute is used only when rows exist, because a sum over an empty table returns DBNull,
        ' which cannot become a Decimal. Example: C11Sal values 100.50 and 20 give 120.50. With no
        ' rows the client name is fetched separately.
        If ww11a.Dt11.Rows.Count > 0 Then
            wMonBs = ww11a.Dt11.Compute("sum(C11Sal)", "")
            wMonUs = ww11a.Dt11.Compute("sum(C11SalD)", "")
        Else
            Call Clt_Sin_Fac()
        End If

        '-----------------
        ' Nombre del Cliente
        LblClt.Text = "Cliente: " & ww11a.C11Cod & " - " & ww11a.C01Nam


        '-----------------
        ' Moneda Local y Dolar
        LblSaldoBs.Text = Format(wMonBs, "N2")
        ' N2 gives two decimals with group separators, such as 1234.5 shown as "1,234.50" under an
        ' English culture.
        LblSaldoUs.Text = Format(wMonUs, "N2")

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub Clt_Sin_Fac()

        If ww01c Is Nothing Then
            ww01c = New clClt01
        End If
        ' When the cached record already holds this code, its earlier result is reused without
        ' another LeeReg.
        If ww11a.C11Cod = ww01c.C01Cod Then
            If ww01c.Existe = True Then
                ww11a.C01Nam = ww01c.C01NamL.Trim
            End If
            Exit Sub
        End If
        ww01c.C01Cod = ww11a.C11Cod
        ww01c.LeeReg()
        If ww01c.Existe = True Then
            ww11a.C01Nam = ww01c.C01NamL.Trim
        End If
    End Sub

    Private Sub Ver_Facturas()

        ' The form is hidden while the invoice screen runs and shown again when PrgCC1105b
        ' returns.
        Me.Visible = False
        Dim Fac1105a As New CC1105a
        Fac1105a.PrgCC1105b(wIde, wSeq)
        Me.Visible = True
    End Sub

    Private Sub SoloNumeros_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtTrn.KeyPress, TxtFac.KeyPress, TxtDoc.KeyPress, TxtAge.KeyPress
        '------------------------------------
        'Validamos que solo se introduzcan numeros
        Dim ch As Char
        ch = e.KeyChar
        ' Only digits and backspace get through; every other key is swallowed.
        If (ch >= "0"c AndAlso ch <= "9"c) Or ch = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub RadioB1_Click(sender As Object, e As EventArgs) Handles RadioB1.Click
        '---------
        ' Por Aqui
        If ww11a Is Nothing Then
            Exit Sub
        End If
        Call Valida_Todo()
    End Sub

    Private Sub RadioB2_Click(sender As Object, e As EventArgs) Handles RadioB2.Click
        '---------
        ' Por Aqui
        If ww11a Is Nothing Then
            Exit Sub
        End If
        Call Valida_Todo()
    End Sub

    Private Sub BtnClt_Click(sender As Object, e As EventArgs) Handles BtnClt.Click
        '-----------------------------------
        ' Llamada para ver Directorio Clts.
        Dim Dir1 = New CC0106b
        Dir1.FactCC0106b(" ")
        ' Nothing means the directory returned no client, so the current client and grid stay
        ' unchanged.
        If Dir1.RetornoCC0106b Is Nothing Then
            Exit Sub
        End If
        wClt = Dir1.RetornoCC0106b.C01COD
        '
        LblClt.Text = "Cliente: " & wClt & " - " & Dir1.RetornoCC0106b.C01NAML.Trim
        '
        TxtAge.Text = ""
        Call Valida_Todo()
        '
    End Sub

    Private Sub BtnRef_Click(sender As Object, e As EventArgs) Handles BtnRef.Click
        Call Valida_Todo()
    End Sub

    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click

        Me.Close()

    End Sub

    Private Sub DgClt11_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGClt11.CellClick
        '
        '--------------------------------
        ' Devolver Datos de la Grill
        If DGClt11.RowCount < 1 Then
            Exit Sub
        End If
        '
        '--------------
        ' Fila Negativa
        If e.RowIndex < 0 Then
            Exit Sub
        End If
        '
        '--------------
        ' Columna Negativa
        If e.ColumnIndex < 0 Then
            Exit Sub
        End If
        '
        Dim IdxC As Integer = e.ColumnIndex

        ' Clicks on column 0 are ignored.
        If IdxC > 0 Then

            Dim COl As String = DGClt11.Columns(IdxC).Name.Trim.ToUpper

            ' Columna de Facturas
            If COl = "C11QFAC" Then
                ' Filters by the clicked invoice and clears the document and transaction boxes, so
                ' only one of these three filters is active before the requery.
                TxtFac.Text = DGClt11.CurrentRow.DataBoundItem("C11FAC")
                TxtDoc.Text = ""
                TxtTrn.Text = ""
                Call Valida_Todo()
                Exit Sub
            End If

            ' Columna de Pedidos 
            If COl = "C11PED" Then
                TxtDoc.Text = DGClt11.CurrentRow.DataBoundItem("C11PED")
                TxtFac.Text = ""
                TxtTrn.Text = ""
                Call Valida_Todo()
                Exit Sub
            End If

            ' Columna de Tipo de Operacion 
            If COl = "C11TRN" Then
                TxtTrn.Text = DGClt11.CurrentRow.DataBoundItem("C11TRN")
                TxtFac.Text = ""
                TxtDoc.Text = ""
                Call Valida_Todo()
                Exit Sub
            End If

            ' Boton Ver Facturas
            If COl = "BTNVER" Then

                ' The row's keys go into wIde and wSeq for the invoice screen; the grid stays as
                ' it is.
                wIde = DGClt11.CurrentRow.DataBoundItem("C11IdeR")
                wSeq = DGClt11.CurrentRow.DataBoundItem("C11Seq")

                Call Ver_Facturas()

                Exit Sub
            End If

            If COl = "BTNSEL" Then
                ' A new return object is built for every selection and filled from the current
                ' bound row before the form closes.
                RetornoCC1106b = New RetornoCC1106b
                RetornoCC1106b.C11Ider = DGClt11.CurrentRow.DataBoundItem("C11IdeR")
                RetornoCC1106b.C11Seq = DGClt11.CurrentRow.DataBoundItem("C11Seq")
                RetornoCC1106b.C11Que = DGClt11.CurrentRow.DataBoundItem("C11Que")
                RetornoCC1106b.C11Fac = DGClt11.CurrentRow.DataBoundItem("C11Fac")
                Me.Close()
                Exit Sub
            End If

        End If

    End Sub

    Private Sub DgClt11_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGClt11.CellFormatting
        '
        '-----------------
        ' pintar d=Columna
        Dim wCol As String
        '
        '-------------------------------
        ' nombre de columna para trabajo
        wCol = DGClt11.Columns(e.ColumnIndex).Name.Trim.ToUpper
        '
        If wCol = "C11QFAC" Then
            ' A missing C11QFac is shown as "1".
            If IsDBNull(e.Value) Then
                e.Value = "1"
            End If
            ' Keeps the first character of this row's C11QFac value. The C11Trn cell reads it
            ' again from its own row.
            wDoc = e.Value
            ' Substring(0,1) fails on an empty value.
            wDoc = wDoc.Substring(0, 1)
        End If

        If wCol = "C11TRN" Then
            wDoc = "1"
            ' The C11Trn cell reads its own row's C11QFAC value rather than wDoc, so its color
            ' does not depend on which cell was formatted last.
            Dim wQFac As Object = DGClt11.Rows(e.RowIndex).Cells("C11QFAC").Value
            If wQFac IsNot Nothing AndAlso Not IsDBNull(wQFac) Then
                wDoc = Strings.Left(wQFac.ToString, 1)
            End If
            ' "2" paints the cell red, "3" yellow and "4" pink; any other value keeps the default
            ' style.
            If wDoc = "2" Then
                e.CellStyle.BackColor = Color.Red
            End If
            If wDoc = "3" Then
                e.CellStyle.BackColor = Color.Yellow
            End If
            If wDoc = "4" Then
                e.CellStyle.BackColor = Color.Pink
            End If

        End If
        '
    End Sub

End Class
