' Records payments received from a payer against its pending invoices, in a modal form. Either
' entry point fills wc12a, the payment template with company, client and date. It then loads
' pending invoices into DgC11 and that day's payments into DgC12, and ParteComun fills the
' transaction combos and opens the dialog. Saving validates the invoice, up to three
' amount/transaction pairs and the customer filter, then writes one payment record per non-zero
' amount and refreshes that invoice's paid totals. Deleting a payment reverses those totals, and
' both grids reload after every change.
Imports LanmedexComun

Public Class Cc1201b

    ''' <summary>
    ''' Its Dt11a backs DgC11 and it is replaced on every reload, so ValidaFactura and the delete
    ''' handler work against the most recently loaded invoice table.
    ''' </summary>
    Dim wc11a As ClClt11a = Nothing
    Dim wc12a As ClClt12a = Nothing
    ''' <summary>
    ''' Separate reader for the payments grid, so loading it never disturbs the wc12a fields the
    ''' next save uses.
    ''' </summary>
    Dim wc12b As ClClt12a = Nothing
    Dim PrgTitulo As String = "Collection Records From Payer: "
    Dim TxtError As String = ""
    Dim HayError As Boolean
    Dim wDate As Date = ClinDTMem.wg00.G00Hoy
    Dim SavCus As Integer = 0
    ''' <summary>
    ''' Signed amounts from the three amount boxes, set by ValidaMon and read by BtnGrabar_Click to
    ''' decide which records to write.
    ''' </summary>
    Dim w12Mon1, w12Mon2, w12Mon3, w12MonT As Decimal

    Public Sub PrgCc1201b(ByRef pC12 As ClClt12a)


        wc12a = pC12
        wc12a.C12Trn = 0
        wDate = wc12a.C12Feh
        CargarDataGrid()
        ParteComun()
    End Sub
    ''' <summary>
    ''' When the invoice id is not found, nothing is shown. Otherwise a new template dated today
    ''' takes company, age and client from the invoice, and DgC11 shows that one-invoice table
    ''' instead of a pending-invoice search.
    ''' </summary>
    Public Sub PrgCc1201b_SoloUna(ByVal pC11Ide As Integer)
        wc11a = New ClClt11a
        wc11a.C11Ide = pC11Ide
        wc11a.LeeReg()
        If Not wc11a.Existe Then
            Exit Sub
        End If

        wc12a = New ClClt12a
        wc12a.C12Cia = wc11a.C11Cia
        wc12a.C12Age = wc11a.C11Age
        wc12a.C12Clt = wc11a.C11Clt
        wc12a.C12Feh = ClinDTMem.wg00.G00Hoy

        TxtC11Cus.Text = wc11a.C11Cus

        BuscarFacturasPendientes_Comun2()
        BuscarCobranzaDelDia()

        ParteComun()

    End Sub
    ''' <summary>
    ''' ShowDialog blocks until the form closes, so all later work runs from the form's event
    ''' handlers.
    ''' </summary>
    Private Sub ParteComun()

        Me.Text = Me.Name & " Operador: " & SegLanmedex.Wp03a.P03aNombre & ", Nivel: " & SegLanmedex.Wp03a.P03aNIV

        ArmaTrn()
        LblC12Feh.Text = "Payment Date: " & wDate.ToString("MMM-dd-yyyy")
        HayError = False
        Me.ShowDialog()

    End Sub
    Private Sub CargarDataGrid()
        BuscarFacturasPendientes()
        BuscarCobranzaDelDia()
    End Sub
    ''' <summary>
    ''' Checks run in order and stop at the first failure, so one message shows and focus stays on
    ''' the failing box.
    ''' </summary>
    Private Sub ValidaTodo()
        Me.Cursor = Cursors.WaitCursor
        HayError = False

        If Not HayError Then
            ValidaFactura()
        End If

        If Not HayError Then
            ValidaMon()
        End If

        If Not HayError Then
            ValidaCus()
        End If

        Me.Cursor = Cursors.Default

        MostrarError()
    End Sub
    Private Sub MostrarError()
        LblMsg.Text = TxtError
        If HayError Then
            LblMsg.BackColor = Color.Maroon
        Else
            LblMsg.BackColor = LblTitulo.BackColor
        End If
        TxtError = ""
    End Sub
    ''' <summary>
    ''' The id must be positive and is then looked up in wc11a; that lookup's message becomes
    ''' TxtError and its HayError flag decides the outcome.
    ''' </summary>
    Private Sub ValidaFactura()
        wc12a.C12Ide = 0
        wc12a.C12Id11 = 0
        If TxtC12Id11.Text.Length < 1 Then
            TxtError = "Enter the Invoice number to pay"
            HayError = True
            TxtC12Id11.Focus()
            Exit Sub
        End If
        wc12a.C12Id11 = TxtC12Id11.Text

        If wc12a.C12Id11 < 1 Then
            TxtError = "Enter the Invoice number to pay"
            HayError = True
            TxtC12Id11.Focus()
            Exit Sub
        End If

        TxtError = wc11a.UbicarEnDtIde(wc12a.C12Id11)
        If wc11a.HayError Then
            HayError = True
            TxtC12Id11.Focus()
            Exit Sub
        End If

    End Sub
    Private Sub ValidaMon()

        If Not HayError Then
            ValidaMonComun(TxtC12Mon1.Text, TxtC12Trn1.Text, w12Mon1)

        End If
        If Not HayError Then
            ValidaMonComun(TxtC12Mon2.Text, TxtC12Trn2.Text, w12Mon2)
        End If
        If Not HayError Then
            ValidaMonComun(TxtC12Mon3.Text, TxtC12Trn3.Text, w12Mon3)
        End If
        wc12a.C12Mon = 0

        If HayError Then
            Exit Sub
        End If

        ' A single box may be 0, but at least one of the three must hold an amount.
        If w12Mon1 = 0 And w12Mon2 = 0 And w12Mon3 = 0 Then
            TxtError = "Debe Colocar el Monto Cobrado"
            HayError = True
            TxtC12Mon1.Focus()
            Exit Sub
        End If

        w12MonT = w12Mon1 + w12Mon2 + w12Mon3

    End Sub
    ''' <summary>
    ''' Box Text properties are passed ByRef, so VB copies pMon back into the box after the call,
    ''' and a zero amount empties its box.
    ''' </summary>
    Private Sub ValidaMonComun(ByRef pMon As String, ByRef pTrn As String, ByRef wMon As Decimal)
        wMon = 0
        ' An empty box counts as 0. Any other text is converted to Decimal, and text that is not a
        ' number is reported as an error.
        If pMon.Length > 0 Then
            Try
                wMon = pMon
            Catch ex As InvalidCastException
                TxtError = "Enter a valid amount"
                HayError = True
                Exit Sub
            End Try
        End If
        If wMon = 0 Then
            pMon = ""
            Exit Sub
        End If

        ' Must run before the sign and document checks, since both read ClinDTMem.wp05, which
        ' ValidaTrn leaves on the chosen transaction.
        ValidaTrn(pTrn)
        If HayError Then
            Exit Sub
        End If

        ' The sign follows the transaction, not the typing: 50 entered with an I05Sig other than
        ' "+" becomes -50, while with "+" it stays 50.
        If ClinDTMem.wp05.I05Sig = "+" Then
            If wMon < 0 Then wMon *= -1
        Else
            If wMon > 0 Then wMon *= -1
        End If
        ValidaDoc()
    End Sub
    Private Sub ValidaTrn(ByRef pTrn As String)

        ' Exactly three characters, which is what the combo handlers copy from the start of each
        ' item.
        If pTrn.Length <> 3 Then
            TxtError = "Use the box above the Transaction and select the one you need"
            HayError = True
            ComboTrn1.Focus()
            Exit Sub
        End If

        wc12a.C12Trn = pTrn
        ' Skips the lookup when wp05 is already on this code.
        If ClinDTMem.wp05.I05TRN = pTrn Then
            Exit Sub
        End If

        TxtError = ClinDTMem.wp05.UbicarEnDt(wc12a.C12Trn)
        If ClinDTMem.wp05.HayError Then

            TxtError = "Can't find the Transaction in files !!! "
            HayError = True
            ' Cleared so the check above can't match a leftover code and the next attempt looks it
            ' up again.
            ClinDTMem.wp05.I05TRN = 0
            ComboTrn1.Focus()
            Exit Sub
        End If

    End Sub
    ''' <summary>
    ''' A positive document number always passes. With none, an I05Que from 12 to 16 inclusive (say
    ''' 14) requires one, while any other value lets the save proceed. The value stays in
    ''' wc12a.C12Doc for every record of the same save.
    ''' </summary>
    Private Sub ValidaDoc()
        wc12a.C12Doc = 0
        If TxtC12Doc.Text.Length > 0 Then
            wc12a.C12Doc = TxtC12Doc.Text
        End If
        If wc12a.C12Doc > 0 Then
            Exit Sub
        End If

        If ClinDTMem.wp05.I05Que >= 12 And ClinDTMem.wp05.I05Que <= 16 Then

            TxtError = "Coloque Un numero de de Documento O Referencia al Cobro de Dinero"

            HayError = True
            TxtC12Doc.Focus()
            Exit Sub

        End If
    End Sub
    Private Sub ValidaCus()

        SavCus = 0
        If TxtC11Cus.Text.Length > 0 Then
            SavCus = TxtC11Cus.Text
        End If
    End Sub

    ''' <summary>
    ''' Group 6 transactions are split: I05Que below 20 goes to the first combo, code 622 to the
    ''' second, and everything else to the third. Items read "code-name", so the change handlers can
    ''' take the first three characters as the code.
    ''' </summary>
    Private Sub ArmaTrn()

        ClinDTMem.wp05.Dt05v = ClinDTMem.wp05.UbicarGrupoTransacciones(6)

        ComboTrn1.Items.Clear()
        ComboTrn2.Items.Clear()
        ComboTrn3.Items.Clear()

        For Each row As Object In ClinDTMem.wp05.Dt05v.Rows

            If row("I05Que") < 20 Then
                ComboTrn1.Items.Add(row("I05Trn") & "-" & row("I05Nom").trim)
            Else
                If row("I05Trn") = 622 Then
                    ComboTrn2.Items.Add(row("I05Trn") & "-" & row("I05Nom").trim)
                Else
                    ComboTrn3.Items.Add(row("I05Trn") & "-" & row("I05Nom").trim)
                End If
            End If
        Next


        ' Setting SelectedIndex raises SelectedIndexChanged, which fills the transaction boxes.
        ' The first combo needs at least five items and the others one each, or the assignment
        ' throws.
        ComboTrn1.SelectedIndex = 4
        ComboTrn2.SelectedIndex = 0
        ComboTrn3.SelectedIndex = 0

    End Sub
    ''' <summary>
    ''' Searches with the customer filter first. If nothing is found and a customer was set, the
    ''' filter is cleared in the box and in SavCus, and the search repeats for the whole payer.
    ''' </summary>
    Private Sub BuscarFacturasPendientes()
        BuscarFacturasPendientes_Comun1()
        If wc11a.Dt11a.Rows.Count >= 1 Then
            BuscarFacturasPendientes_Comun2()
            Exit Sub
        End If

        If SavCus <= 0 Then
            BuscarFacturasPendientes_Comun2()
            Exit Sub
        End If

        TxtC11Cus.Text = ""
        LblNamCus.Text = ""
        ValidaCus()
        BuscarFacturasPendientes_Comun1()
        BuscarFacturasPendientes_Comun2()
    End Sub
    Private Sub BuscarFacturasPendientes_Comun1()

        ' A fresh reader each time, so no filter or row from an earlier search carries over; only
        ' pending invoices are read, with wFehHas set to the payment date.
        wc11a = New ClClt11a
        wc11a.C11Cia = ClinDTMem.wg01.G01CIA
        wc11a.C11Clt = wc12a.C12Clt
        wc11a.C11Cus = SavCus
        wc11a.wFehHas = wc12a.C12Feh
        wc11a.LeeSoloPendientes = True
        wc11a.LeeReg()

    End Sub
    Private Sub BuscarFacturasPendientes_Comun2()

        DgC11.AutoGenerateColumns = False
        DgC11.DataSource = wc11a.Dt11a

        Dim iFac As Decimal = 0
        Dim iPay As Decimal = 0
        Dim iSal As Decimal = 0

        ' DataTable.Compute returns DBNull when summing no rows, which can't convert to Decimal,
        ' so totals are only summed when rows exist.
        If wc11a.Dt11a.Rows.Count > 0 Then
            LblTitulo.Text = PrgTitulo & wc11a.C11Clt & " - " & wc11a.G11NamClt.Trim
            iFac = wc11a.Dt11a.Compute("Sum(C11Net)", "")
            iPay = wc11a.Dt11a.Compute("Sum(C11Mov)", "")
            iSal = wc11a.Dt11a.Compute("Sum(C11Sal)", "")
        End If

        LblNet.Text = "Net.:  " & Format(iFac, "N2")
        LblMov.Text = "Pay.:  " & Format(iPay, "N2")
        LblSal.Text = "Bal.:  " & Format(iSal, "N2")

    End Sub
    Private Sub BuscarCobranzaDelDia()

        wc12b = New ClClt12a
        wc12b.C12Cia = ClinDTMem.wg01.G01CIA
        wc12b.C12Clt = wc12a.C12Clt
        ' The same start and end date lists only payments on the payment date.
        wc12b.wFehDes = wc12a.C12Feh
        wc12b.wFehHas = wc12a.C12Feh
        wc12b.LeeReg()
        DgC12.AutoGenerateColumns = False
        DgC12.DataSource = wc12b.Dt12a

        Dim iPay As Decimal = 0

        If wc12b.Dt12a.Rows.Count > 0 Then
            iPay = wc12b.Dt12a.Compute("Sum(C12Mon)", "")
        End If

        LblPay.Text = "Sum.:  " & Format(iPay, "N2")

    End Sub
    Private Sub VerDetalle(ByRef pIde As Integer)
        Dim CC1105 As New Cc1105a
        CC1105.PrgCc1105a(pIde)
    End Sub
    Private Sub TxtSoloNumeros_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
    TxtC12Id11.KeyPress,
    TxtC12Trn1.KeyPress, TxtC12Doc.KeyPress,
    TxtC12Trn2.KeyPress,
    TxtC12Trn3.KeyPress

        Dim KeyAscii As Short = Asc(e.KeyChar)

        ' Backspace stays allowed so the user can edit.
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) = True Or KeyAscii = Keys.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub TxtC11Cus_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtC11Cus.KeyPress

        Dim KeyAscii As Short = Asc(e.KeyChar)

        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) = True Or KeyAscii = Keys.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        ' The shown name may no longer match the number being typed.
        If LblNamCus.Text.Length > 0 Then LblNamCus.Text = ""
    End Sub
    Private Sub TxtSoloMontos_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
    TxtC12Mon1.KeyPress,
    TxtC12Mon2.KeyPress,
    TxtC12Mon3.KeyPress

        Dim KeyAscii As Short = Asc(e.KeyChar)

        ' No minus sign is accepted because the sign comes from the transaction.
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) = True Or KeyAscii = 8 Or e.KeyChar = "." Then
            e.Handled = False
        Else
            e.Handled = True
        End If

    End Sub

    Private Sub ComboTrn1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboTrn1.SelectedIndexChanged
        TxtC12Trn1.Text = ComboTrn1.Text.Substring(0, 3)
    End Sub
    Private Sub ComboTrn2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboTrn2.SelectedIndexChanged
        TxtC12Trn2.Text = ComboTrn2.Text.Substring(0, 3)
    End Sub
    Private Sub ComboTrn3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboTrn3.SelectedIndexChanged
        TxtC12Trn3.Text = ComboTrn3.Text.Substring(0, 3)
    End Sub

    Private Sub DgC11_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgC11.CellClick
        If DgC11.RowCount <= 0 Then
            Exit Sub
        End If

        Dim ColIdx As Integer = e.ColumnIndex
        If ColIdx < 0 OrElse e.RowIndex < 0 Then
            Exit Sub
        End If

        ' Buttons here are matched by upper-cased column Name, while DgC12 matches by
        ' DataPropertyName.
        Dim wColumn As String = DgC11.Columns(ColIdx).Name.Trim.ToUpper

        If wColumn = "BTNMOD" Then
            Dim cc1104 As New Cc1104a
            cc1104.PrgCc1104a(DgC11.CurrentRow.Cells("C11Fac").Value, 0)
            BuscarFacturasPendientes()
            Exit Sub
        End If

        ' Copies the invoice id, its balance as the first amount and its customer into the boxes,
        ' then reloads the list filtered to that customer.
        If wColumn = "BTNSEL" Then
            TxtC12Id11.Text = DgC11.CurrentRow.Cells("C11Ide").Value
            TxtC12Mon1.Text = DgC11.CurrentRow.Cells("C11Sal").Value
            TxtC11Cus.Text = DgC11.CurrentRow.Cells("C11Cus").Value
            LblNamCus.Text = DgC11.CurrentRow.Cells("G11NamCus").Value

            ValidaCus()
            BuscarFacturasPendientes()
            Exit Sub
        End If

        If wColumn = "BTNVER" Then
            VerDetalle(DgC11.CurrentRow.Cells("C11Ide").Value)
            Exit Sub
        End If

    End Sub
    Private Sub DgC12_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgC12.CellClick
        If DgC12.RowCount <= 0 OrElse e.RowIndex < 0 Then
            Exit Sub
        End If

        If DgC12.CurrentRow.Index < 0 Then
            Exit Sub
        End If

        Dim wColumn As String = DgC12.Columns(DgC12.CurrentCell.ColumnIndex).DataPropertyName

        If wColumn = "BtnDel" Then
            wc12a.C12Ide = DgC12.CurrentRow.Cells("C12Ide").Value
            wc12a.C12Id11 = DgC12.CurrentRow.Cells("C12Id11").Value
            ' Deletes the payment first, then removes and recomputes the invoice's paid totals, so
            ' the reloaded grids show the new balance.
            wc12a.EliminaReg()
            wc11a.EliminarPagosDeClt11a(wc12a.C12Id11)
            wc11a.ActualizarPagosEnClt11a(wc12a.C12Id11)
            CargarDataGrid()
            Exit Sub
        End If

    End Sub

    Private Sub BtnGrabar_Click(sender As Object, e As EventArgs) Handles BtnGrabar.Click

        ValidaTodo()
        If HayError Then
            Exit Sub
        End If

        ' One record per non-zero amount, each with its own transaction code, all sharing the
        ' invoice and document set during validation; amounts 100, 0 and 20 write two records.
        If w12Mon1 <> 0 Then
            GrabarCobranza(w12Mon1, TxtC12Trn1.Text)
        End If
        If w12Mon2 <> 0 Then
            GrabarCobranza(w12Mon2, TxtC12Trn2.Text)
        End If
        If w12Mon3 <> 0 Then
            GrabarCobranza(w12Mon3, TxtC12Trn3.Text)
        End If
        TxtC12Mon1.Text = ""
        TxtC12Mon2.Text = ""
        TxtC12Mon3.Text = ""

        CargarDataGrid()
        TxtC12Mon1.Focus()

    End Sub
    Private Sub GrabarCobranza(ByRef pMon As Decimal, ByVal pTrn As String)
        ' Set to 0 so every write in one save starts from the same id.
        wc12a.C12Ide = 0
        wc12a.C12Mon = pMon
        wc12a.C12Trn = pTrn
        wc12a.GrabaReg()
        ' A failed write leaves the invoice totals untouched.
        If wc12a.IOerror Then
            Exit Sub
        End If

        wc11a.ActualizarPagosEnClt11a(wc12a.C12Id11)

    End Sub

    ''' <summary>
    ''' Re-reads the customer filter, clears the message line and reloads both grids.
    ''' </summary>
    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        ValidaCus()
        MostrarError()
        HayError = False
        CargarDataGrid()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

End Class
