''' <summary>
''' Modal form that selects products by type and by line, previews them in a grid, and changes their
''' USD sale price by a percentage. The caller passes a ClInv51 header to PrgIn5202d, which fills in
''' defaults and shows the form. The Enter button runs Valida_Todo. It builds a new ClInv52l keyed
''' by the header's company and number, then runs the validators in order. Any validator can stop
''' the chain by setting HayError and leaving its message in TxtError. Calcular appears only after
''' Cargar_Dg has loaded rows, and it applies the change through that same ClInv52l instance, so it
''' must follow a successful Enter.
''' </summary>
Public Class In5202d

#Region "Variables Privadas"
    Private ww51 As ClInv51 = Nothing
    Private ww52 As ClInv52l = Nothing

    Private PrgTitulo As String = " In5202a - Mantenimiento Tasa de Cambio "
    Private TxtError As String = ""
    Private HayError As Boolean = False
    Private StatusValida As Boolean = False
    Private SiExiste As Boolean = False
    Private QueItem As Integer = 0

    Private wResp As DialogResult

    Private FiltroOmit As String = ""
    ''' <summary>
    ''' Holds the excluded line numbers in the order they were entered; x1 counts how many are
    ''' filled and is also the next free index.
    ''' </summary>
    Private wLin(5) As Integer
    Private x1 As Integer 'Indicador de Lineas para Re-Calcular 

#End Region

    Public Sub PrgIn5202d(ByVal pWW51 As ClInv51)

        LblCia.Text = Me.Name + ", Usuario: " + LanmedexFact.SegLanmedex.Wp03a.P03aNombre.Trim + ", Nivel:" + CStr(LanmedexFact.SegLanmedex.Wp03a.P03aNIV)

        ww51 = pWW51

        LblCia.Text = LanmedexFact.FacDTMem.ww01a.I01Nom.Trim
        LblI51Nro.Text += vbCrLf + CStr(ww51.I51Nro)
        LblTasaHoy.Text += vbCrLf + Format(ww51.TasaBCV, "N2")

        TxtTip.Text = "01"
        TxtLin1.Text = "29"
        TxtLin2.Text = "88"
        TxtLin3.Text = "93"
        Btn_Calcular.Visible = False

        Me.ShowDialog()


    End Sub

    Private Sub Valida_Todo()
        Me.Cursor = Cursors.WaitCursor

        ' A fresh object on each Enter keeps rows and filters from an earlier attempt out of the
        ' new query.
        ww52 = New ClInv52l
        ww52.I52Cia = ww51.I51Cia
        ww52.I52Nro = ww51.I51Nro
        ' Hidden until Cargar_Dg succeeds, so Calcular can only act on a list built from the
        ' current inputs.
        Btn_Calcular.Visible = False

        HayError = False
        If HayError = False Then
            Valida_Tip()
        End If
        If HayError = False Then
            Valida_Lin()
        End If
        If HayError = False Then
            Valida_Lin_Omit()
        End If
        If HayError = False Then
            Valida_Rata()
        End If

        If HayError = False Then
            Cargar_Dg()
        End If

        Me.Cursor = Cursors.Default

        Mostrar_Error()
    End Sub

    Private Sub Mostrar_Error()
        If TxtError.Length > 0 Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            TxtError = ""
        End If
    End Sub

    Private Sub Valida_Tip()
        ww52.I52Tip = 0
        If TxtTip.Text.Length > 0 Then
            ww52.I52Tip = TxtTip.Text
        End If

        If ww52.I52Tip = 0 Then
            TxtError = " Debe Colocar el Código del Tipo de Producto "
            HayError = True
            TxtTip.Focus()
            Exit Sub
        End If

        ' The lookup returns an error text, which is empty when the type exists, and receives the
        ' label so it can show the type's name.
        TxtError = LanmedexFact.FacDTMem.UbicarTip(TxtTip.Text, Lbl10Nam.Text)
        If TxtError.Length > 0 Then
            HayError = True
            TxtTip.Focus()
            Exit Sub 'Mostrar el error
        End If


    End Sub

    Private Sub Valida_Lin()
        ww52.I52Lin = 0
        If TxtLin.Text.Length > 0 Then
            ww52.I52Lin = TxtLin.Text
        End If
        ' A blank or zero line means every line applies, and the exclusion boxes are kept.
        If ww52.I52Lin = 0 Then
            TxtLin.Text = ""
            Lbl11Nam.Text = "Vale Para TODAS las Lineas "
            Exit Sub
        End If

        ' A single chosen line and an exclusion list cannot both be used, so choosing one line
        ' clears the exclusions.
        TxtLin1.Text = ""
        TxtLin2.Text = ""
        TxtLin3.Text = ""
        TxtLin4.Text = ""
        TxtLin5.Text = ""

        ' The line table is loaded on first use only.
        If LanmedexFact.FacDTMem.ww11a Is Nothing Then
            LanmedexFact.FacDTMem.CargarInv11()
        End If
        LanmedexFact.FacDTMem.ww11a.Ubica_Linea_EnDt(ww52.I52Lin, Lbl11Nam.Text)
        Lbl11Nam.Text = Lbl11Nam.Text.Trim
        ' An empty name after the lookup means the line was not found.
        If Lbl11Nam.Text.Length < 1 Then
            TxtError = "La Linea NO existe "
            HayError = True
            TxtLin.Focus()
            Exit Sub  'Mostrar error 
        End If

    End Sub

    Private Sub Valida_Lin_Omit()
        FiltroOmit = ""
        Dim I As Integer

        x1 = 0
        For I = 0 To 4
            wLin(I) = 0
        Next

        ' Blank boxes are skipped, so the exclusions may be typed into any of the five boxes, with
        ' gaps.
        Valida_Lin_Omitir(TxtLin1.Text)
        Valida_Lin_Omitir(TxtLin2.Text)
        Valida_Lin_Omitir(TxtLin3.Text)
        Valida_Lin_Omitir(TxtLin4.Text)
        Valida_Lin_Omitir(TxtLin5.Text)

        If x1 > 0 Then
            If ww52.I52Lin > 0 Then
                TxtError = "Si usa LINEAS a OMITIR, debe dejar en BLANCO La Linea UNICA "
                HayError = True
                TxtLin.Focus()
                Exit Sub
            Else
                FiltroOmit += ")"
                ' Example: exclusions 29 and 88 build " And I52Lin NOT IN (29, 88, ". Appending
                ' ")" and then removing the trailing ", " gives " And I52Lin NOT IN (29, 88)".
                FiltroOmit = FiltroOmit.Replace(", )", ")")
            End If
        End If
    End Sub

    Private Sub Valida_Lin_Omitir(ByRef pLin As String)
        If pLin.Length < 1 Then
            Exit Sub
        End If
        Dim LinOmit As Integer = pLin

        ' Zero is ignored, so a box holding 0 adds nothing to the filter.
        If LinOmit > 0 Then
            If FiltroOmit.Length < 1 Then FiltroOmit = " And I52Lin NOT IN ("
            FiltroOmit += LinOmit.ToString + ", "
            wLin(x1) = LinOmit
            x1 += 1
        End If

    End Sub

    Private Sub Valida_Rata()
        ww52.PorcIncr = 0
        ' Recibe_Monto turns the typed text into the percentage. Zero or a negative result is
        ' rejected.
        LanmedexFact.FacDTMem.Recibe_Monto(ww52.PorcIncr, TxtPorcIncr.Text)
        If ww52.PorcIncr <= 0 Then
            TxtError = "Debe colocar el Porcentaje de Incremento" + vbCrLf + "Formula: NuevoPVP = (PVP_USD x Porcentaje) "
            HayError = True
            TxtPorcIncr.Focus()
            Exit Sub  'Mostrar error 
        End If
        ' The box is rewritten with six decimals so the user sees the value that will be used.
        TxtPorcIncr.Text = Format(ww52.PorcIncr, "N6")

    End Sub

    Private Sub Cargar_Dg()
        Me.Cursor = Cursors.WaitCursor

        ' The exclusion filter is empty when there are no exclusions, and then only the type and
        ' line held in ww52 limit the query.
        ww52.Lee_PVP_52_ModUSD(FiltroOmit)
        If ww52.Dt52.Rows.Count > 0 Then Btn_Calcular.Visible = True

        Dg52b.AutoGenerateColumns = False
        Dg52b.DataSource = ww52.Dt52
        LblCanReg.Text = "Registros: " + CStr(ww52.Dt52.Rows.Count)

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub SoloTipo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtTip.KeyPress
        Dim Key As Char = e.KeyChar

        ' These handlers run on every keypress, even a rejected one, so the clearing below always
        ' happens.
        If (Key >= "0"c AndAlso Key <= "9"c) = True Or Key = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If

        ' Changing the type makes any earlier line choices invalid, so all line boxes are emptied.
        If TxtLin.Text.Length > 0 Then TxtLin.Text = ""
        If TxtLin1.Text.Length > 0 Then TxtLin1.Text = ""
        If TxtLin2.Text.Length > 0 Then TxtLin2.Text = ""
        If TxtLin3.Text.Length > 0 Then TxtLin3.Text = ""
        If TxtLin4.Text.Length > 0 Then TxtLin4.Text = ""
        If TxtLin5.Text.Length > 0 Then TxtLin5.Text = ""

    End Sub


    Private Sub SoloLinea_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtLin.KeyPress
        Dim Key As Char = e.KeyChar

        If (Key >= "0"c AndAlso Key <= "9"c) = True Or Key = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If

        ' Typing a single line clears the exclusion boxes, which keeps the two mutually exclusive.
        If TxtLin1.Text.Length > 0 Then TxtLin1.Text = ""
        If TxtLin2.Text.Length > 0 Then TxtLin2.Text = ""
        If TxtLin3.Text.Length > 0 Then TxtLin3.Text = ""
        If TxtLin4.Text.Length > 0 Then TxtLin4.Text = ""
        If TxtLin5.Text.Length > 0 Then TxtLin5.Text = ""

    End Sub

    Private Sub SoloOmitir_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtLin1.KeyPress, TxtLin2.KeyPress, TxtLin3.KeyPress, TxtLin4.KeyPress, TxtLin5.KeyPress
        Dim Key As Char = e.KeyChar

        If (Key >= "0"c AndAlso Key <= "9"c) = True Or Key = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If

        ' Typing an exclusion clears the single line and its shown name.
        If TxtLin.Text.Length > 0 Then
            TxtLin.Text = ""
            Lbl11Nam.Text = ""
        End If
        If TxtLin.Text.Length > 0 Then TxtLin.Text = ""

    End Sub

    Private Sub SoloMontos_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtPorcIncr.KeyPress
        Dim Key As Char = e.KeyChar

        ' Both the dot and the comma are accepted as decimal separators. Recibe_Monto does the
        ' actual parsing.
        If (Key >= "0"c AndAlso Key <= "9"c) = True Or Key = ChrW(Keys.Back) Or Key = "." Or Key = "," Then
            e.Handled = False
        Else
            e.Handled = True
        End If

    End Sub

    Private Sub Btn_Calcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Calcular.Click

        ' The button is hidden before the question is asked. Answering No leaves it hidden, so
        ' Enter must be pressed again before recalculating.
        Btn_Calcular.Visible = False
        TxtError = "Esta Ud. seguro de querer modificar el PVP de forma Porcentual, " + vbCrLf + _
                   "a los productos seleccionados en la lista ?"
        wResp = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        TxtError = ""
        If wResp = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor

        ' Changes the prices of the rows loaded by Cargar_Dg, using the percentage that
        ' Valida_Rata stored.
        ww52.Incremento_Porcentual()
        Me.Cursor = Cursors.Default

        TxtError = "La Modificacion del PVP en USD se ha ejecutado. " + _
            vbCrLf + "Recuerde que debe Ejecutar el paso de Calcular el PVP en BS. " + _
            vbCrLf + "Revise el resultado."
        HayError = True
        ' Mostrar_Error shows any non-empty TxtError, so it also serves to show this completion
        ' message.
        Mostrar_Error()

    End Sub

    Private Sub Btn_Enter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Enter.Click
        Valida_Todo()
    End Sub

    Private Sub BtnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub


End Class
