''' <summary>
''' A read-only dialog that shows one product record's basic data. FactIn2005a is the entry point:
''' it loads the record by company, type and code, and stops with an error message if the record
''' does not exist. Otherwise it loads the descriptions, binds the factory codes to a grid, fills
''' the labels and shows the form modally. The ww20a field holds the loaded record, and every helper
''' reads it, so the helpers depend on LeeReg having run first.
''' </summary>
Public Class IN2005a
    Dim ww20a As clInv20 = Nothing
    Dim PrgTitulo As String = Me.Name & " - PRODUCTO (Datos Basicos)"
    Dim HayError As Boolean = False
    Dim TxtError As String = ""
    Dim wDate As Date
    Public Sub FactIn2005a(ByVal pCia As Integer, pTip As Integer, pCod As Integer)
        Me.Text = Me.Name & ",  Operador: " & LanmedexFact.SegLanmedex.Wp03a.P03aNombre.Trim & ", Nivel: " & LanmedexFact.SegLanmedex.Wp03a.P03aNIV
        PrgTitulo = Me.Name & PrgTitulo
        ww20a = New clInv20
        ww20a.I20Cia = pCia
        ww20a.I20Tip = pTip
        ww20a.I20Cod = pCod

        ' LeeReg looks the record up by the three keys just assigned, and Existe reports whether
        ' it was found.
        ww20a.LeeReg()
        If NOT ww20a.Existe Then
            HayError = True
            TxtError = "NO existe el Producto solicitado: " & pCia.ToString & "-" & pTip.ToString & "-" & pCod.ToString
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Exit Sub returns before ShowDialog, so the form is never displayed for a missing
            ' product.
            Me.Close() : Exit Sub
        End If
        ww20a.Ubicar_Descripcion()
        Codigos_De_Fabrica()
        MostrarRegistro()
        ' ShowDialog blocks the caller until BtnSalir or the window's own close ends the dialog.
        Me.ShowDialog()
    End Sub
    Private Sub Codigos_De_Fabrica()
        ww20a.Leer_Fabrica(ww20a.I20Cia, ww20a.I20Tip, ww20a.I20Cod)
        ' With AutoGenerateColumns off, the grid shows only its designer-defined columns, bound to
        ' the Dt20 table that Leer_Fabrica fills.
        DG21f.AutoGenerateColumns = False
        DG21f.DataSource = ww20a.Dt20
    End Sub
    Private Sub MostrarRegistro()
        LblI20Cia.Text = ww20a.I20Cia & "  "
        LblCiaNam.Text = LanmedexFact.FacDTMem.ww01a.I01Nom.Trim
        LblI20Tip.Text = ww20a.I20Tip & "  "
        LblTipNam.Text = ww20a.I10Nam.Trim
        LblI20Cod.Text = ww20a.I20Cod & "  "
        LblI20Nam.Text = ww20a.I20Nam.Trim
        LblI20Sit.Text = ww20a.I20Sit & "  "
        ' If reading the creation date throws, today's date from ww00a is shown instead, so the
        ' label always carries a date.
        Try
            wDate = ww20a.I20Inc
        Catch ex As Exception
            wDate = LanmedexFact.FacDTMem.ww00a.I00Hoy
        End Try
        LblI20SitN.Text = "Creado el: " & String.Format("{0:dd-MMM-yyyy}", wDate)
        ' The retirement date is appended only when the situation is not "A", giving for example
        ' "Creado el: ..., Retirado el: ...".
        If ww20a.I20Sit <> "A" Then
            Try
                wDate = ww20a.I20Ret
            Catch ex As Exception
                wDate = LanmedexFact.FacDTMem.ww00a.I00Hoy
            End Try
            LblI20SitN.Text &= ", Retirado el: " & String.Format("{0:dd-MMM-yyyy}", wDate)
        End If

        LblI20Prv.Text = ww20a.I20Prv & "  "
        LblE10Nam.Text = ww20a.E10Nam.Trim

        LblI20Tda.Text = ww20a.I20Tda & "  "
        ' Class codes 1 through 9 map to fixed names and any other value shows an error text. The
        ' tariff code is appended in every case.
        Select Case ww20a.I20Tda
            Case 1 : LblI20TdaNam.Text = "Terminado"
            Case 2 : LblI20TdaNam.Text = "Armado"
            Case 3 : LblI20TdaNam.Text = "Equipo con Serial"
            Case 4 : LblI20TdaNam.Text = "Repuesto"
            Case 5 : LblI20TdaNam.Text = "Semi-Terminado"
            Case 6 : LblI20TdaNam.Text = "Materia Prima"
            Case 7 : LblI20TdaNam.Text = "Producto Bruto"
            Case 8 : LblI20TdaNam.Text = "Otros Tangibles"
            Case 9 : LblI20TdaNam.Text = "Servicio"
            Case Else : LblI20TdaNam.Text = "** Error Clase"
        End Select
        LblI20TdaNam.Text &= ",    Codigo Arancelario: " & ww20a.I20Ara

        LblI20Lin.Text = ww20a.I20Lin & "  "
        LblLinNam.Text = ww20a.I11Nam.Trim

        LblI20Sln.Text = ww20a.I20Sln & "  "
        LblSubNam.Text = ww20a.I12Nam.Trim


        LblI20Fx2.Text = ww20a.I20Fx2 & "  "
        LblFracXu.Text = "Producto Entero (Sin Fracciones) " & ww20a.I20Fra.Trim
        ' An Fx2 of exactly 1 keeps the whole-unit text, below 1 replaces it with an error, and
        ' above 1 shows the fractions, e.g. Fx2 = 12 gives "Fracciones: " plus I20Fra.
        If ww20a.I20Fx2 < 1 Then LblFracXu.Text = "** Error en Cantidad de Fracciones x Unidad"
        If ww20a.I20Fx2 > 1 Then LblFracXu.Text = "Fracciones: " & ww20a.I20Fra.Trim

        LblI20Pak.Text = ww20a.I20Pak.Trim
        If ww20a.I20Vcm = "S" Then
            LblI20Pak.Text &= " (Tiene Fecha Vcmto.)"
        End If
        ' Weight is shown only when it is nonzero. Unit codes 1, 2, 4, 5 and 6 add a suffix and
        ' other codes leave the bare number, e.g. Ps2 = 3 with Ps1 = 2 gives "(Peso: 3 Ton.)".
        If ww20a.I20Ps2 <> 0 Then
            '(Peso: I20Ps2 Kgs.)
            LblPeso.Text = "(Peso: " & ww20a.I20Ps2
            If ww20a.I20Ps1 = 1 Then LblPeso.Text &= " Kgs."
            If ww20a.I20Ps1 = 2 Then LblPeso.Text &= " Ton."
            If ww20a.I20Ps1 = 4 Then LblPeso.Text &= " Lts."
            If ww20a.I20Ps1 = 5 Then LblPeso.Text &= " Onzas"
            If ww20a.I20Ps1 = 6 Then LblPeso.Text &= " Gal."
            LblPeso.Text &= ")"
        End If

        ' Measurements are appended to the same label when any dimension is nonzero. If there is
        ' no weight, the text begins with the leading spaces.
        If ww20a.I20Tm2 <> 0 Or ww20a.I20Tm3 <> 0 Or ww20a.I20Tm4 <> 0 Then
            '(Medidas: I20Tm2 x I20Tm3 x I20Tm4)
            LblPeso.Text &= "   (Medidas: " & ww20a.I20Tm2 & " x " & ww20a.I20Tm3 & " x " & ww20a.I20Tm4
            If ww20a.I20Tm1 = 1 Then LblPeso.Text &= " Mts.3"
            If ww20a.I20Tm1 = 2 Then LblPeso.Text &= " Pul.3"
            LblPeso.Text &= ")"
        End If

        RtI20xNam.Text = ww20a.ww20t.I20XNam
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
