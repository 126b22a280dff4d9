' Maintains the per-product-type and per-line exchange rates attached to one rate header, shown as
' a modal dialog. PrgIn5202b fills the header fields, then Cargar_Dg loads the detail grid by
' rebuilding ww52t2 from the header's company and number. Insert validates the entry fields into
' ww52t2 and saves it, grid delete buttons locate and remove a row, and Calcular runs the price
' recalculation and closes the form. Each path that changes data reloads the grid afterwards. The
' validation steps share HayError and TxtError, and each step runs only while no earlier one has
' failed.
Imports System.Windows.Forms
Public Class In5202b
    ''' <summary>
    ''' Header record received from the caller; its company and number key every detail read.
    ''' </summary>
    Private ww52t1 As ClInv52t1 = Nothing
    ''' <summary>
    ''' Detail object, replaced by a fresh instance on each Cargar_Dg, so values set on it are lost
    ''' after every reload until validation fills them again.
    ''' </summary>
    Private ww52t2 As ClInv52t2 = Nothing
    Dim PrgTitulo As String = " In5202a - Mantenimiento Tasa de Cambio "
    ''' <summary>
    ''' Holds the pending message that Mostrar_Error shows; it is cleared after display.
    ''' </summary>
    Dim TxtError = ""
    ''' <summary>
    ''' Set by the Valida_ steps; BtnInsertar aborts the save while it is True.
    ''' </summary>
    Dim HayError As Boolean = False
    Dim StatusValida As Boolean = False
    Dim SiExiste As Boolean = False
    Dim QueItem As Integer = 0
    '-----------------------
    Public Sub PrgIn5202b(ByVal pWW52 As ClInv52t1)
        ' The caller passes the header, and the form is shown modally only after the grid is
        ' loaded, so the caller resumes once the dialog closes.
        LblCia.Text = Me.Name & ", Usuario: " & SegSagu.Wp03a.P03aNombre.Trim & _
            ", Nivel:" & SegSagu.Wp03a.P03aNIV
        ww52t1 = pWW52
        LblCia.Text = FacDTMem.ww01a.I01Nom.Trim
        TxtNro.Text = ww52t1.I521Nro
        Lbl51Nam.Text = ww52t1.I51Nam
        ' Both rates are shown with two decimals (N2); these boxes also act as click sources that
        ' copy their value into the detail rate.
        TxtI521TasaC.Text = Format(ww52t1.I521TasaC, "N2")
        TxtI521TasaH.Text = Format(ww52t1.I521TasaH, "N2")
        Cargar_Dg()
        Limpia_Datos()
        ShowDialog()
    End Sub
    '-----------------------
    Private Sub Cargar_Dg()
        ' I522Cia and I522Nro copied here are the keys Eliminar_Reg later uses together with the
        ' clicked type and line.
        ww52t2 = New ClInv52t2
        ww52t2.I522Cia = ww52t1.I521Cia
        ww52t2.I522Nro = ww52t1.I521Nro
        ww52t2.LeeReg()
        ' With no detail rows there is nothing to recalculate, so the calculate button is hidden.
        If ww52t2.Dt52t2.Rows.Count < 1 Then
            Btn_Calcular.Visible = False
        Else
            Btn_Calcular.Visible = True
        End If
        ' Columns come from the designer; Dg52b_CellClick reads cells by the names I522Tip and
        ' I522Lin.
        Dg52b.AutoGenerateColumns = False
        Me.Dg52b.DataSource = ww52t2.Dt52t2
    End Sub
    '-----------------------
    Private Sub Valida_Todo()
        ' Existe is reset before every validation pass.
        ww52t2.Existe = False
        HayError = False
        ' The order is type, then line, then rate; the first failure stops the chain, so only one
        ' message and one focus move result.
        If Not HayError Then Valida_Tip()
        If Not HayError Then Valida_Lin()
        If Not HayError Then Valida_Tasa()
        Mostrar_Error()
    End Sub
    '-----------------------
    Private Sub Mostrar_Error()
        ' Shows a message only when text is pending, then clears it so the next message starts
        ' empty.
        If Me.TxtError.Length > 0 Then
            MessageBox.Show(TxtError, PrgTitulo, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
            TxtError = ""
        End If
    End Sub
    '-----------------------
    Private Sub Valida_Tip()
        ' An empty box leaves the type at 0, which is rejected; the KeyPress filter keeps this box
        ' to digits.
        ww52t2.I522Tip = 0
        If TxtTip.Text.Length > 0 Then
            ww52t2.I522Tip = TxtTip.Text
        End If
        If ww52t2.I522Tip = 0 Then
            TxtError = " Debe Colocar el Código del Tipo de Producto "
            HayError = True : TxtTip.Focus()
        Else
            ' UbicarTip returns an error text, empty when the type is found, and fills Lbl10Nam
            ' with the type's name.
            TxtError = FacDTMem.UbicarTip(TxtTip.Text, Lbl10Nam.Text)
            If TxtError.Length > 0 Then
                HayError = True
                TxtTip.Focus()
            Else
            End If
        End If
    End Sub
    '-----------------------
    Private Sub Valida_Lin()
        ww52t2.I522Lin = 0
        If Me.TxtLin.Text.Length > 0 Then
            ww52t2.I522Lin = TxtLin.Text
        End If
        If ww52t2.I522Lin = 0 Then
            TxtLin.Text = ""
            Lbl11Nam.Text = "Vale Para TODAS las Lineas "
        Else
            ' The line table is loaded on first use only.
            If FacDTMem.ww11a Is Nothing Then
                FacDTMem.CargarInv11()
            End If
            FacDTMem.ww11a.Ubica_Linea_EnDt(ww52t2.I522Lin, Lbl11Nam.Text)
            Lbl11Nam.Text = Lbl11Nam.Text.Trim
            ' An empty name after the lookup means the line was not found.
            If Lbl11Nam.Text.Length < 1 Then
                TxtError = "La Linea NO existe "
                HayError = True : TxtLin.Focus()
            End If
        End If
    End Sub
    '-----------------------
    Private Sub Valida_Tasa()
        ww52t2.I522Tasa = 0
        ' Recibe_Monto parses the typed amount into I522Tasa, which stays 0 when nothing is
        ' parsed.
        FacDTMem.Recibe_Monto(ww52t2.I522Tasa, TxtI522Tasa.Text)
        TxtI522Dia.Text = TxtI522Dia.Text.Trim.ToUpper
        ' Dia is normalized: " s" becomes "S", "F" stays, and anything else, such as blank or "x",
        ' becomes "N".
        If TxtI522Dia.Text = "S" Or TxtI522Dia.Text = "F" Then
        Else
            TxtI522Dia.Text = "N"
        End If
        ww52t2.I522Dia = TxtI522Dia.Text
        If ww52t2.I522Tasa = 0 Then
            Dim TxtError2 As String = "1. Puede colocar la Global,  haciendo CLICK en la tasa Global " & vbCrLf &
                            "2. Puede colocar la del Dia, haciendo CLICK en la tasa del Dia " & vbCrLf &
                            "3. Puede colocar otro valor, siempre que NO sea CERO "
            If ww52t2.I522Lin = 0 Then
                TxtError = "Debe Colocar la tasa para TODO este Tipo de Producto " & vbCrLf & TxtError2
            Else
                TxtError = "Debe Colocar la tasa para TODA esta LINEA de Productos. " &
                    "Si NO le crea una Tasa a la Linea, tomara la del Tipo de Producto. " & vbCrLf & TxtError2
            End If
            ' Focus goes to the global rate box, one of the click options the message lists.
            HayError = True : TxtI521TasaC.Focus()
        Else
        End If
    End Sub
    '----------------
    Private Sub Mostrar_Datos()
        ' cia y numero no debe ir
        TxtTip.Text = ww52t2.I522Tip
        ' Copies the located record back into the entry fields so the user sees what is about to
        ' be deleted.
        Lbl10Nam.Text = ww52t2.I10Nam
        TxtLin.Text = ww52t2.I522Lin
        ' Same line-label logic as Valida_Lin.
        If ww52t2.I522Lin = 0 Then
            Lbl11Nam.Text = "Vale Para TODAS las Lineas "
        Else
            If FacDTMem.ww11a Is Nothing Then
                FacDTMem.CargarInv11()
            End If
            FacDTMem.ww11a.Ubica_Linea_EnDt(ww52t2.I522Lin, Lbl11Nam.Text)
            Lbl11Nam.Text = Lbl11Nam.Text.Trim
        End If
        TxtI522Tasa.Text = ww52t2.I522Tasa
        TxtI522Dia.Text = ww52t2.I522Dia
    End Sub
    '------------------
    Private Sub Limpia_Datos()

    End Sub

    Private Sub BtnInsertar_Click(sender As Object, e As EventArgs) Handles BtnInsertar.Click
        ' Validation fills ww52t2 from the fields, and GrabaReg saves those values.
        Valida_Todo()
        If HayError Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        ' The button is hidden during the save and reload so it cannot be pressed twice.
        BtnInsertar.Visible = False
        LblHoy.Text = ""
        ww52t2.GrabaReg()
        ' The reload shows the new row and re-evaluates whether Calcular is visible.
        Cargar_Dg()
        Me.Cursor = Cursors.Default
        BtnInsertar.Visible = True
    End Sub
    '-------------------
    Private Sub Btn_Calcular_Click(sender As Object, e As EventArgs) Handles Btn_Calcular.Click
        LblHoy.Text = ""

        ' The message has only an OK button, so it informs without asking; Modificar_Precios runs
        ' after it in every case, then the form closes.
        TxtError = "   SE PROCEDE A CALCULAR EL PVP EN BS. SEGUN PARAMETROS " & vbCrLf &
            "1. Selecciona los parametros en el Orden LA LISTA anexa" & vbCrLf &
            "2. Selecciona solo los PRODUCTOS indicados en parametro" & vbCrLf &
            "   (Tipo Producto y Linea).  Si la LINEA es CERO, se le" & vbCrLf &
            "   aplica a TODAS las LINEAS de ese tipo de Producto.  " & vbCrLf &
            "3. Crea (PVP-Bs.) = (PVP-USD) x (Tasa del Parametro)   " & vbCrLf &
            "4. Finalmente se crea  el  PVP-USD-FAC que se obtiene: " & vbCrLf &
            vbTab & "   Dividiendo el (PVP-Bs) entre (tasa-BCV) del dia. "
        TxtError = TxtError.Trim
        Mostrar_Error()
        Me.Cursor = Cursors.WaitCursor
        ww52t2.Modificar_Precios()
        Me.Cursor = Cursors.Default
        Me.Close()
    End Sub
    '-------------------- ELIMINAR REGISTRO
    Private Sub Eliminar_Reg()
        LblHoy.Text = ""
        ' The lookup uses the company and number from Cargar_Dg and the type and line from the
        ' grid click, and sets Existe.
        ww52t2.Ubicar_En_Dt(ww52t2.I522Cia, ww52t2.I522Nro, ww52t2.I522Tip, ww52t2.I522Lin)
        If ww52t2.Existe = False Then
            TxtError = "No pude ubicar el Registro a Eliminar: " & vbCrLf & " Cia.: " & ww52t2.I522Cia & " Nro.: " & ww52t2.I522Nro & " Tip.: " & ww52t2.I522Tip & " Lin.: " & ww52t2.I522Lin
            Mostrar_Error()
            Exit Sub
        End If
        Mostrar_Datos()
        TxtError = "Esta seguro que quiere Eliminar El Registro:  " & vbCrLf &
            " Cia.: " & ww52t2.I522Cia & " Nro.: " & ww52t2.I522Nro & " Tip.: " & ww52t2.I522Tip & " Lin.: " & ww52t2.I522Lin & " ? "
        Dim Resp As System.Windows.Forms.DialogResult = MessageBox.Show(TxtError, PrgTitulo,
            System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Question)
        TxtError = ""
        ' The buttons are YesNo, so anything but No means Yes and the deletion proceeds.
        If Resp = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        ww52t2.Elimina_Reg()
        ' Reloads the grid so the deleted row disappears.
        Cargar_Dg()
    End Sub

    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtNro.KeyPress, TxtTip.KeyPress, TxtLin.KeyPress
        Dim tecla As Char = e.KeyChar
        ' Only digits and backspace pass; a key such as "a" or "-" sets Handled and is discarded.
        If (tecla >= "0"c AndAlso tecla <= "9"c) Or tecla = vbBack Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub SoloMontos_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtI522Tasa.KeyPress
        Dim tecla As Char = e.KeyChar
        ' Amounts also allow "." and "," as decimal separators.
        If (tecla >= "0"c AndAlso tecla <= "9"c) Or tecla = vbBack Or tecla = "." Or tecla = "," Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TxtI521TasaC_Click(sender As Object, e As EventArgs) Handles TxtI521TasaC.Click
        ' Clicking the global rate copies it and marks Dia "N"; clicking the daily rate below
        ' marks it "S".
        TxtI522Tasa.Text = TxtI521TasaC.Text
        TxtI522Dia.Text = "N"
    End Sub

    Private Sub TxtI521TasaH_Click(sender As Object, e As EventArgs) Handles TxtI521TasaH.Click
        TxtI522Tasa.Text = TxtI521TasaH.Text
        TxtI522Dia.Text = "S"
    End Sub

    Private Sub Dg52b_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles Dg52b.CellClick
        ' Clicks on an empty grid or on headers, which give negative indexes, are ignored.
        If Dg52b.RowCount < 1 Then Exit Sub
        Dim Col As Integer = e.ColumnIndex
        If Col >= 0 And e.RowIndex >= 0 Then
        Else
            Exit Sub
        End If
        ' Column names are compared in upper case, so the case of the designer name does not
        ' matter.
        Dim Campo As String = Dg52b.Columns(Col).Name.Trim.ToUpper
        If Campo = "BTNELI" Then
            ' Btn Eliminar
            ww52t2.I522Tip = Dg52b.CurrentRow.Cells("I522Tip").Value
            ww52t2.I522Lin = Dg52b.CurrentRow.Cells("I522Lin").Value
            Eliminar_Reg()
        Else
        End If
    End Sub

    Private Sub Btn_Enter_Click(sender As Object, e As EventArgs) Handles Btn_Enter.Click
        LblHoy.Text = ""
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
