''' <summary>
''' New Accounts Receivable document (2 Invoice, 3 Debit note, 4 Credit note) in Clt11a; the
''' transaction sign (INV05t.I05Sig) gives the sign of the amount, the notes go to Clt11b.
''' </summary>
Public Class Cc1101b
    ''' <summary>
    ''' A new instance is created on every ValidaTodo, so values written by a previous save (such as
    ''' the C11Ide it received) never carry into the next document.
    ''' </summary>
    Dim wc11a As ClClt11a = Nothing
    Dim wc11b As ClClt11b = Nothing
    Dim wg10b As ClGes10 = Nothing
    Dim PrgTitulo As String = "NEW DOCUMENT"
    Dim TxtError As String = ""
    Dim HayError As Boolean = False
    ''' <summary>
    ''' The document kind passed to PrgCc1101New chooses both the title and the transaction group
    ''' offered in ComboTrn.
    ''' </summary>
    Dim SavDoc As Integer = 0
    ''' <summary>
    ''' The signed gross amount left by ValidaMon, which the save writes to C11Bru and uses for the
    ''' VAT.
    ''' </summary>
    Dim wMon As Decimal = 0
    Dim wIvaP As Decimal = 0

    ''' <summary>
    ''' Any value other than 2, 3 or 4 keeps the "NEW DOCUMENT" title but is still used as the group
    ''' in ArmaTrn. Setup must finish before ShowDialog, because that call blocks until the form
    ''' closes.
    ''' </summary>
    Public Sub PrgCc1101New(ByRef pQueDoc As Integer)
        SavDoc = pQueDoc
        Select Case SavDoc
            Case 2 : PrgTitulo = "NEW INVOICE"
            Case 3 : PrgTitulo = "NEW DEBIT NOTE"
            Case 4 : PrgTitulo = "NEW CREDIT NOTE"
        End Select
        Me.Text = Me.Name & ",  Operator: " & SegLanmedex.Wp03a.P03aNombre.Trim & ", Level: " & SegLanmedex.Wp03a.P03aNIV
        LblTitulo.Text = ClinDTMem.wg01.G01NAM.Trim & vbCrLf & PrgTitulo
        LblFeh.Text = "Date: " & ClinDTMem.wg00.G00Hoy
        ArmaTrn()
        Me.ShowDialog()
    End Sub

    Private Sub ArmaTrn()
        ' Inv05 is loaded on first use only. The group lookup replaces Dt05v on the shared
        ' ClinDTMem.wp05 object, so any other user of it sees this group afterwards.
        If ClinDTMem.wp05 Is Nothing Then ClinDTMem.CargarInv05()
        ClinDTMem.wp05.Dt05v = ClinDTMem.wp05.UbicarGrupoTransacciones(SavDoc)
        ComboTrn.Items.Clear()
        For Each row As DataRow In ClinDTMem.wp05.Dt05v.Rows
            ' ValidaTrn parses the first three characters of the selected text back into the
            ' transaction code, so this item format and that parse depend on each other.
            ComboTrn.Items.Add(row("I05Trn") & "-" & row("I05Nom").trim)
        Next
        ' When the group is empty, no item is preselected.
        If ComboTrn.Items.Count > 0 Then ComboTrn.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Clears TxtError after showing it, so the next validation starts from an empty message.
    ''' Success messages use the title's background colour, errors use maroon.
    ''' </summary>
    Private Sub MostrarError()
        TxtMsg.Text = TxtError
        If HayError Then
            TxtMsg.BackColor = Color.Maroon
        Else
            TxtMsg.BackColor = LblTitulo.BackColor
        End If
        TxtError = ""
    End Sub

    ''' <summary>
    ''' Each check runs only while HayError is still False, so only the first failure is reported,
    ''' and the failing check has already focused its field. Company and agency always come from the
    ''' session.
    ''' </summary>
    Private Sub ValidaTodo()
        HayError = False
        wc11a = New ClClt11a
        wc11a.C11Cia = ClinDTMem.wg01.G01CIA
        wc11a.C11Age = ClinDTMem.wg02.G02AGE
        If Not HayError Then ValidaClt()
        If Not HayError Then ValidaCus()
        If Not HayError Then ValidaTrn()
        If Not HayError Then ValidaMon()
        MostrarError()
    End Sub

    Private Sub ValidaClt()
        wg10b = New ClGes10
        LblNamClt.Text = ""
        ' Empty or non-numeric text leaves G10Cod as the new ClGes10 has it, and the zero test
        ' below rejects that. CInt rounds a decimal entry, so "12.7" becomes payer 13.
        If TxtC11Clt.Text.Trim.Length > 0 And IsNumeric(TxtC11Clt.Text) Then wg10b.G10Cod = CInt(TxtC11Clt.Text)
        If wg10b.G10Cod = 0 Then
            TxtError = "Enter The Payer Code Please"
            HayError = True
            TxtC11Clt.Focus()
            Exit Sub
        End If
        wg10b.LeeReg()
        If Not wg10b.Existe Then
            TxtError = "The Payer Code Does Not Exist."
            HayError = True
            TxtC11Clt.Focus()
            Exit Sub
        End If
        ' The payer code is stored only after the record is found. ValidaCus falls back to it when
        ' the customer field is empty.
        wc11a.C11Clt = wg10b.G10Cod
        LblNamClt.Text = wg10b.G11NamApe.Trim
    End Sub

    Private Sub ValidaCus()
        ' Sin cliente, el documento es del mismo pagador.
        If TxtC11Cus.Text.Trim.Length < 1 Then TxtC11Cus.Text = wc11a.C11Clt
        wg10b = New ClGes10
        LblNamCus.Text = ""
        ' A non-numeric customer leaves the code unset. LeeReg still runs, and the combined test
        ' below rejects both a zero code and a missing record with the same message.
        If IsNumeric(TxtC11Cus.Text) Then wg10b.G10Cod = CInt(TxtC11Cus.Text)
        wg10b.LeeReg()
        If wg10b.G10Cod = 0 Or Not wg10b.Existe Then
            TxtError = "The Customer Code Does Not Exist."
            HayError = True
            TxtC11Cus.Focus()
            Exit Sub
        End If
        wc11a.C11Cus = wg10b.G10Cod
        LblNamCus.Text = wg10b.G11NamApe.Trim
    End Sub

    ''' <summary>
    ''' Runs before ValidaMon because wp05 stays positioned on the chosen transaction, and ValidaMon
    ''' reads its I05Sig.
    ''' </summary>
    Private Sub ValidaTrn()
        If ComboTrn.Text.Length < 3 Then
            TxtError = "Select the Transaction"
            HayError = True
            ComboTrn.Focus()
            Exit Sub
        End If
        ' TxtError takes whatever UbicarEnDt returns, even on success, and MostrarError later
        ' shows it. Only wp05.HayError decides whether the check fails.
        TxtError = ClinDTMem.wp05.UbicarEnDt(CInt(ComboTrn.Text.Substring(0, 3)))
        If ClinDTMem.wp05.HayError Then
            HayError = True
            ComboTrn.Focus()
            Exit Sub
        End If
        wc11a.C11Trn = ClinDTMem.wp05.I05TRN
    End Sub

    Private Sub ValidaMon()
        wMon = 0
        If IsNumeric(TxtC11Bru.Text) Then wMon = CDec(TxtC11Bru.Text)
        If wMon = 0 Then
            TxtError = "Debe Colocar el Monto del Documento"
            HayError = True
            TxtC11Bru.Focus()
            Exit Sub
        End If
        ' El signo lo da la transaccion: "+" suma a la deuda, otro signo la rebaja.
        If ClinDTMem.wp05.I05Sig = "+" Then
            ' The user's sign is ignored: with "+" an entry of -150 is saved as 150, and with any
            ' other sign 150 is saved as -150.
            If wMon < 0 Then wMon *= -1
        Else
            If wMon > 0 Then wMon *= -1
        End If
        ' The VAT percent and the external document number are optional. Blank or non-numeric text
        ' gives 0.
        wIvaP = 0
        If IsNumeric(TxtC11IVAp.Text) Then wIvaP = CDec(TxtC11IVAp.Text)
        wc11a.C11Doc = 0
        If IsNumeric(TxtC11Doc.Text) Then wc11a.C11Doc = CInt(TxtC11Doc.Text)
    End Sub

    Private Sub BtnGrabar_Click(sender As Object, e As EventArgs) Handles BtnGrabar.Click
        ValidaTodo()
        If HayError Then Exit Sub
        ' Ide and Fac start at 0 before GrabaReg. The confirmation below reads C11Ide, C11Fac and
        ' C11Net back from wc11a after the save.
        wc11a.C11Ide = 0
        wc11a.C11Fac = 0
        wc11a.C11Feh = ClinDTMem.wg00.G00Hoy
        wc11a.C11Bru = wMon
        wc11a.C11IVAp = wIvaP
        ' VAT follows the sign of the gross: -150 at 12% gives -18.00.
        wc11a.C11IVA = Math.Round(wMon * wIvaP / 100, 2)
        wc11a.C11Mov = 0
        wc11a.C11UPag = " "
        wc11a.C11Cpb = 0
        wc11a.GrabaReg()
        ' If either flag is set the document is treated as not saved, and no notes are written.
        If wc11a.HayError Or wc11a.IOerror Then
            TxtError = "The Document was Not Saved"
            HayError = True
            MostrarError()
            Exit Sub
        End If
        ' Notes are saved only after the header, linked to it by the C11Ide the save produced.
        If TxtC11Tex.Text.Trim.Length > 0 Then
            wc11b = New ClClt11b
            wc11b.Arma_y_Graba(wc11a.C11Ide, TxtC11Tex.Text)
        End If
        TxtError = "Saved. I.D.: " & wc11a.C11Ide & ",  Nro: " & wc11a.C11Fac & ",  Net: " & Format(wc11a.C11Net, "N2")
        MostrarError()
        ' Payer, customer, transaction and VAT percent stay filled for the next document; only the
        ' amount, document number and text are cleared.
        TxtC11Bru.Text = ""
        TxtC11Doc.Text = ""
        TxtC11Tex.Text = ""
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
