' Runs the billing screen for products and services. PrgIn3301a fills the company, branch, working
' month and sale date from the shared ClinDTMem data, loads the invoice transactions into the
' combo and shows the form modally. The Facturar button runs a chain of checks: it builds a new
' ClInv33a header, sets its date, resolves the customer through ClGes11 from a typed code or a
' directory pick, and takes the transaction code from the combo. Each check runs only while
' HayError is still False. Only a fully valid header is passed to In3301b, and errors travel in
' TxtError and HayError until MostrarError shows them.
Imports SaguComun

Public Class In3301a
    Dim wg11a As ClGes11 = Nothing
    Dim wwI33 As ClInv33a = Nothing
    Dim wwI44 As ClInv34a = Nothing
    Dim DT As DataTable
    Dim Fila As DataRow
    Dim strTabla, strCampos, strFiltro, strOrden As String
    Dim PrgTitulo As String = " - Facturacion de Productos y Servicios"
    Dim TxtError As String = ""
    Dim AreaRetorno As String
    Dim MatrizRetorno() As String
    Dim HayError As Boolean
    Dim In49 As Boolean
    Dim FechaIniMes As String = " "
    Dim FechaWrk As Date
    Dim DTInv05V As DataTable
    Dim P04Caja, P04CajN, P04Prn, P04Nam As String
    Dim V01Sit As String
    Dim V01Age As Integer
    Dim V01Tip As Integer

    ''' <summary>
    ''' This must run first because it creates wg11a, which the customer checks and the double-click
    ''' handlers use. It returns "Ok" only after the dialog closes.
    ''' </summary>
    Public Function PrgIn3301a() As String
        Text = Name + " Operador: " + SegSagu.Wp03a.P03aNombre + ", Nivel: " + CStr(SegSagu.Wp03a.P03aNIV)

        wg11a = New ClGes11

        TxtCIANro.Text = ClinDTMem.wg01.G01CIA.ToString
        LblCiaNam.Text = ClinDTMem.wg01.G01NAM.Trim

        TxtAGENro.Text = ClinDTMem.wg02.G02AGE.ToString
        LblAgeNam.Text = ClinDTMem.wg02.G02NAM.Trim

        ' The open month starts the day after G01FinMes. For example, a month end on the 31st
        ' gives a start on the 1st of the next month.
        FechaWrk = ClinDTMem.wg01.G01FinMes
        FechaWrk = FechaWrk.AddDays(1)
        TxtInicioMes.Text = "Mes en curso: " + String.Format("{0:dd-MM-yyyy}", FechaWrk)
        FechaIniMes = TxtInicioMes.Text
        ' The picker is first pinned to today. If today is later than the month start, its minimum
        ' moves back to that start, so any day from the month start to today can be chosen.
        DtpI33FEH.MaxDate = ClinDTMem.wg00.G00Hoy
        DtpI33FEH.MinDate = ClinDTMem.wg00.G00Hoy
        If CDate(ClinDTMem.wg00.G00Hoy) > FechaWrk Then
            DtpI33FEH.MinDate = FechaWrk
        End If

        DtpI33FEH.Value = ClinDTMem.wg00.G00Hoy

        ArmaTrn()
        HayError = False
        ShowDialog()
        Return "Ok"
    End Function
    Private Sub ValidaTodo()
        ' ValidaTodo1 must come first because it replaces wwI33 with a new header for the current
        ' company and branch, which the later steps fill in. Nothing from an earlier attempt
        ' carries over.
        ValidaTodo1()
        ValidaTodo2()
    End Sub
    Private Sub ValidaTodo1()
        wwI33 = New ClInv33a
        wwI33.I33Cia = ClinDTMem.wg01.G01CIA
        wwI33.I33Age = ClinDTMem.wg02.G02AGE
    End Sub

    Private Sub ValidaTodo2()
        Cursor = Cursors.WaitCursor
        ' HayError is reset so each run starts clean. MostrarError runs at the end whether the
        ' checks pass or fail.
        HayError = False
        If Not HayError Then
            ValidaFechaVta()
        End If
        If Not HayError Then
            ValidaClt()
        End If
        If Not HayError Then
            ValidaTrn()
        End If
        Cursor = Cursors.Default
        MostrarError()
    End Sub

    ''' <summary>
    ''' The message is shown maroon on error and lavender otherwise. TxtError is then emptied, but
    ''' HayError is left unchanged.
    ''' </summary>
    Private Sub MostrarError()
        TxtMsg.Text = TxtError
        If HayError Then
            TxtMsg.BackColor = Color.Maroon
        Else
            TxtMsg.BackColor = Color.Lavender
        End If
        TxtError = ""
    End Sub
    Private Sub ValidaFechaVta()
        ' Operators above level 2 cannot choose the date: the sale is forced to today and the
        ' picker is locked.
        If SegSagu.Wp03a.P03aNIV > 2 Then
            DtpI33FEH.Value = ClinDTMem.wg00.G00Hoy
            DtpI33FEH.Enabled = False
        End If
        FechaWrk = DtpI33FEH.Value.Date
        ' The header keeps the date as text in year-month-day order, separated by dashes.
        wwI33.I33Feh = String.Format("{0:yyyy-MM-dd}", FechaWrk)
        If HayError Then
            DtpI33FEH.Focus()
        Else
        End If
    End Sub
    Private Sub ValidaClt()
        ' A non-numeric or empty code becomes 0, so CInt cannot fail. A code of 0 then blanks the
        ' box.
        If Not IsNumeric(TxtG11Cod.Text) Then
            TxtG11Cod.Text = "0"
        End If
        wg11a.G11Cod = CInt(TxtG11Cod.Text)
        If wg11a.G11Cod = 0 Then
            TxtG11Cod.Text = ""
        End If
        TxtG11Nam.Text = TxtG11Nam.Text.Trim.ToUpper

        ' When a name is typed but there is no code, the directory is searched with that name, and
        ' a pick there sets the code.
        If wg11a.G11Cod = 0 And TxtG11Nam.Text.Length > 0 Then
            wg11a.G11Nam = TxtG11Nam.Text.Trim
            ConsultaCC0106a()
        End If

        ' LeeMaster reads by G10Cod; the last look-up's filter is cleared first. With no code (none
        ' typed, none picked) nothing is read: ArmaComun's filter would hold no code.
        wg11a.G10Cod = wg11a.G11Cod
        wg11a.strFiltro = ""
        If wg11a.G11Cod > 0 Then wg11a.LeeMaster()
        If wg11a.HayError Then
            HayError = True
        Else
            ' A code below 1, or one that LeeMaster did not find, is rejected. Otherwise the boxes
            ' show the stored code and name, and the customer goes into the header.
            If wg11a.G11Cod < 1 OrElse Not wg11a.Existe Then
                TxtError = "NO existe un CLIENTE con el codigo señalado. " +
                    "Para INCORPORAR haga click en el menu 'INCOPORAR CLIENTE'"
                HayError = True
            Else
                TxtG11Cod.Text = CStr(wg11a.G11Cod)
                TxtG11Nam.Text = wg11a.G11Nam.Trim
                wwI33.I33Clt = wg11a.G11Cod
            End If
        End If
        ' On any failure both customer boxes are cleared and focus returns to the code box.
        If HayError Then
            TxtG11Cod.Focus()
            TxtG11Cod.Text = ""
            TxtG11Nam.Text = ""
        End If
    End Sub
    Private Sub ValidaTrn()
        ' With nothing selected the check stops here. Otherwise the first three characters of the
        ' item become the code, and any non-empty text returned by UbicarEnDt is treated as the
        ' error message. Ir_a_Facturar reads wp05.I05NOM after this call.
        If ComboTrnV.SelectedItem Is Nothing Then
            TxtError = "Usted NO selecciono ninguna Transaccion"
            HayError = True
            ComboTrnV.Focus()
            Exit Sub
        End If
        wwI33.I33Trn = ComboTrnV.SelectedItem.substring(0, 3)
        TxtError = ClinDTMem.wp05.UbicarEnDt(wwI33.I33Trn)
        If TxtError.Length > 0 Then
            HayError = True
        End If
    End Sub
    Private Sub ArmaTrn()
        ' Las transacciones de facturas (grupo 2), como en Cc1101b.
        If ClinDTMem.wp05 Is Nothing Then ClinDTMem.CargarInv05()
        ' Each group-2 row becomes an item of the form code-name. A code of 101 named VENTA, for
        ' example, gives "101-VENTA", which ValidaTrn cuts back to "101". The first item is
        ' preselected when there is any.
        ClinDTMem.wp05.Dt05v = ClinDTMem.wp05.UbicarGrupoTransacciones(2)
        ComboTrnV.Items.Clear()
        For Each row As DataRow In ClinDTMem.wp05.Dt05v.Rows
            ComboTrnV.Items.Add(row("I05Trn") & "-" & row("I05Nom").trim)
        Next
        If ComboTrnV.Items.Count > 0 Then ComboTrnV.SelectedIndex = 0
    End Sub

    Private Sub ConsultaCC0106a()
        ' The customers directory, as Ge2201a's VerDirectorio; the picked customer fills the boxes.
        Dim Dir As Ge1106a = New Ge1106a
        ' The current wg11a.G11Nam is passed as the search text. The code box's double-click
        ' empties it first, while the name box's double-click keeps it. If nothing is picked, the
        ' code and the boxes stay as they were.
        Dir.PrgGe1106a(82, wg11a.G11Nam, "")
        If Dir.RetornoGe1106a IsNot Nothing Then
            wg11a.G11Cod = Dir.RetornoGe1106a.G10Cod
            TxtG11Cod.Text = CStr(wg11a.G11Cod)
            TxtG11Nam.Text = Dir.RetornoGe1106a.G11Nam.Trim
        End If
    End Sub

    Private Sub ConsultaFacturas()
    End Sub
    Private Sub Ir_a_Facturar()
        ' In3301b writes the header (INV33h) with its first line.
        wwI33.G11NamApe = wg11a.G11Nam.Trim & " " & wg11a.G11Ape.Trim
        wwI33.I05Nom = ClinDTMem.wp05.I05NOM
        Dim wIn3301b As New In3301b
        wIn3301b.FacturacionIn4301a(wwI33)
    End Sub

    Private Sub TxtVenNro_DoubleClick(sender As Object, e As EventArgs)
    End Sub

    Private Sub BtnFactura_Click(sender As Object, e As EventArgs) Handles BtnFactura.Click
        ValidaTodo()
        If Not HayError Then
            Ir_a_Facturar()
        End If
    End Sub

    Private Sub BtnCotizacion_Click(sender As Object, e As EventArgs) Handles BtnCotizacion.Click
    End Sub

    Private Sub BtnCliente_Click(sender As Object, e As EventArgs) Handles BtnCliente.Click
        ' The customer entry, as the main menu's Work with Customers.
        Dim MiPrg As Ge1001 = New Ge1001
        MiPrg.PrgCG1001()
    End Sub

    ''' <summary>
    ''' Typing a name clears the code, so ValidaClt searches by the name instead.
    ''' </summary>
    Private Sub TxtG11Nam_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtG11Nam.KeyPress
        If TxtG11Cod.Text.Length > 0 Then
            TxtG11Cod.Text = ""
        End If
    End Sub

    Private Sub TxtVenNro_KeyPress(sender As Object, e As KeyPressEventArgs)
        Dim teclas As Char = e.KeyChar
        If Char.IsNumber(teclas) Or teclas = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Only digits and backspace reach the code box. Any key press, even a rejected one, clears the
    ''' name, so the code alone identifies the customer.
    ''' </summary>
    Private Sub TxtG11Cod_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtG11Cod.KeyPress
        Dim teclas As Char = e.KeyChar
        If (teclas >= "0"c AndAlso teclas <= "9"c) Or teclas = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        If TxtG11Nam.Text.Length > 0 Then
            TxtG11Nam.Text = ""
        End If
    End Sub

    Private Sub TxtG11Cod_DoubleClick(sender As Object, e As EventArgs) Handles TxtG11Cod.DoubleClick
        wg11a.G11Nam = ""
        ConsultaCC0106a()
    End Sub

    Private Sub TxtG11Nam_DoubleClick(sender As Object, e As EventArgs) Handles TxtG11Nam.DoubleClick
        ConsultaCC0106a()
    End Sub

    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        ' Runs the same checks as Facturar without billing. On success focus moves to the name
        ' box.
        ValidaTodo()
        If Not HayError Then

            TxtG11Nam.Focus()
        End If
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    Private Sub MenuIn2206a_Click(sender As Object, e As EventArgs) Handles MenuIn2206a.Click
    End Sub

    Private Sub MenuIn4306a_Click(sender As Object, e As EventArgs) Handles MenuIn4306a.Click
        ConsultaFacturas()
    End Sub

    Private Sub BtnIn4301p_Click(sender As Object, e As EventArgs) Handles BtnIn4301p.Click
        ConsultaFacturas()
        HayError = False
        ' A document is required: wwI33 must exist with an I33IDE of 1 or more, and LeeReg must
        ' then find it. The message is shown only when one of these fails.
        If wwI33 Is Nothing OrElse wwI33.I33IDE < 1 Then
            TxtError = "Usted NO selecciono ningun Documento"
            HayError = True
        Else
            wwI33.LeeReg()
            If Not wwI33.Existe Then
                TxtError = "No existe el Documento que quiere modificar"
                HayError = True
            Else
            End If
        End If
        If HayError Then
            MostrarError()
        End If
    End Sub

    Private Sub MenuIn0501a_Click(sender As Object, e As EventArgs) Handles MenuIn0501a.Click
        'Llamado al programa In0501a
        Dim myprogram As New In0501a
        myprogram.PrgIn0501a()
    End Sub

    Private Sub MenuIn2001a_Click(sender As Object, e As EventArgs) Handles MenuIn2001a.Click
        'Llamado al programa In2001a
        Dim myprogram As New In2001a
        myprogram.PrgIn2001a()
    End Sub
End Class
