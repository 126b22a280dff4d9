Imports SaguFact

''' <summary>
''' New transfer request (Inv45Ped header, Inv46Ped lines): the requesting agency asks the
''' sending agency for products. The request then follows In4606a / In4605a (send, receive).
''' </summary>
Public Class In4601a
    ''' <summary>
    ''' Product read by the last Agregar_Producto; its keys, name and I22Ex1 value are copied into
    ''' Dt46, so nothing reads it after a line is added.
    ''' </summary>
    Dim ww21 As clInv21 = Nothing
    Dim Dt46 As DataTable = Nothing
    Dim PrgTitulo As String = "In4601a - Nueva Solicitud de Transferencia "
    ''' <summary>
    ''' HayError and TxtError carry the result of the last check; Mostrar_Error shows and clears
    ''' TxtError, and callers test HayError right after Valida_Header.
    ''' </summary>
    Dim HayError As Boolean = False
    Dim TxtError As String = ""
    ''' <summary>
    ''' Header values parsed by Valida_Header; Agregar_Producto and Grabar_Solicitud read them right
    ''' after calling it, so they match the text boxes at that moment.
    ''' </summary>
    Dim wAgeSol As Integer = 0
    Dim wAgeEnv As Integer = 0
    Dim wDiv As Integer = 0
    Dim wClt As Integer = 0
    ''' <summary>
    ''' Number given by Nuevo_Numero in Grabar_Solicitud, shared by the header and all of its lines.
    ''' </summary>
    Dim wDoc As Integer = 0
    ''' <summary>
    ''' Table name for the header insert, which Prg_In4601_a may prefix.
    ''' </summary>
    Dim tInv45p As String = "INV45PED "

    ''' <summary>
    ''' Entry point: fills the requesting agency and division from the session, starts an empty line
    ''' table and blocks in ShowDialog until the form closes.
    ''' </summary>
    Public Sub Prg_In4601_a()
        Me.Text = Me.Name & ",  Operador: " & SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SegSagu.Wp03a.P03aNIV
        ' With Conex.parCualMotor 3 the header table gets P01LInvD and a dot in front of its name;
        ' any other value keeps the bare name.
        If Conex.parCualMotor = 3 Then tInv45p = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv45p
        LblCia.Text = FacDTMem.ww01a.I01Nom.Trim
        ' The requesting agency defaults to the session agency; the sending agency is left for the
        ' operator.
        TxtAgeSol.Text = FacDTMem.ww02a.I02Age
        LblAgeSol.Text = NombreAge(FacDTMem.ww02a.I02Age)
        ' When wwD01 is Nothing, TxtDiv stays empty and so does the product type copied from it.
        If FacDTMem.wwD01 IsNot Nothing Then TxtDiv.Text = FacDTMem.wwD01.D01Nro
        TxtTip.Text = TxtDiv.Text
        Crear_Dt46()
        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' The lines are kept in memory until the request is saved.
    ''' </summary>
    Private Sub Crear_Dt46()
        ' A new table is bound on each call, so calling this after a save empties the grid and
        ' resets the counter.
        Dt46 = New DataTable
        Dt46.Columns.Add("I46Tip", GetType(Integer))
        Dt46.Columns.Add("I46Cod", GetType(Integer))
        Dt46.Columns.Add("I46Prv", GetType(Integer))
        Dt46.Columns.Add("I46Fab", GetType(String))
        Dt46.Columns.Add("I21Nam", GetType(String))
        Dt46.Columns.Add("I22Ex1", GetType(Integer))
        Dt46.Columns.Add("I46Can", GetType(Integer))
        DgInv46.AutoGenerateColumns = False
        DgInv46.DataSource = Dt46
        LblCanReg.Text = "Items: 0"
    End Sub

    ''' <summary>
    ''' Agency name from a copy of the session's agency list ("*" when it does not exist), so the
    ''' session's own agency is left as it is.
    ''' </summary>
    Private Function NombreAge(pAge As Integer) As String
        Dim w02 As New clInv02
        w02.DtCB = FacDTMem.ww02a.DtCB
        ' Valida_Header treats the returned "*" as a missing agency.
        Return w02.UbicarNombreAge(FacDTMem.ww01a.I01Cia, pAge)
    End Function

    Private Sub Mostrar_Error()
        ' Nothing is shown when TxtError is empty; the icon is Error when HayError is set and
        ' Information otherwise, as for the success message after a save.
        If TxtError.Length > 0 Then MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, IIf(HayError, MessageBoxIcon.Error, MessageBoxIcon.Information))
        TxtError = ""
    End Sub

    Private Sub Valida_Header()
        ' Each check exits at its first failure, so one call produces one message and one focused
        ' field.
        HayError = False
        wAgeSol = 0
        ' Empty or non-numeric text leaves the agency at 0, which the checks below reject.
        If IsNumeric(TxtAgeSol.Text) Then wAgeSol = CInt(TxtAgeSol.Text)
        wAgeEnv = 0
        If IsNumeric(TxtAgeEnv.Text) Then wAgeEnv = CInt(TxtAgeEnv.Text)
        ' Both names are looked up before any check, so a label shows "*" for a missing agency
        ' even when the other agency's check fails first.
        LblAgeSol.Text = NombreAge(wAgeSol)
        LblAgeEnv.Text = NombreAge(wAgeEnv)
        If wAgeSol = 0 Or LblAgeSol.Text = "*" Then
            TxtError = "La Agencia que Solicita NO existe"
            HayError = True
            TxtAgeSol.Focus()
            Exit Sub
        End If
        If wAgeEnv = 0 Or LblAgeEnv.Text = "*" Then
            TxtError = "La Agencia que Envia NO existe"
            HayError = True
            TxtAgeEnv.Focus()
            Exit Sub
        End If
        '*** Agencia de Salida y entrada  deben ser distintas
        If wAgeSol = wAgeEnv Then
            TxtError = "Agencias de Origen y Destino NO pueden ser iguales"
            HayError = True
            TxtAgeEnv.Focus()
            Exit Sub
        End If
        '*** Agencia de entrada o de salida deben ser igual a la de seguridad (como en In4606a)
        If SegSagu.Wp03a.P03aNIV > 2 AndAlso SegSagu.Wp03a.Wp05f.P05fSuc > 0 Then
            If wAgeSol <> SegSagu.Wp03a.Wp05f.P05fSuc And wAgeEnv <> SegSagu.Wp03a.Wp05f.P05fSuc Then
                TxtError = "Agencia de Origen o de  Destino debe ser: " & SegSagu.Wp03a.Wp05f.P05fSuc
                HayError = True
                Exit Sub
            End If
        End If
        wDiv = 0
        ' The division is not checked against any list here; a blank box gives 0.
        If IsNumeric(TxtDiv.Text) Then wDiv = CInt(TxtDiv.Text)
        wClt = 0
        If IsNumeric(TxtClt.Text) Then wClt = CInt(TxtClt.Text)
        LblCltNam.Text = " "
        ' The client is optional: 0 skips the lookup and leaves the name label blank.
        If wClt > 0 Then
            Dim ww01 As New clClt01
            ww01.C01Cod = wClt
            ww01.LeeReg()
            If Not ww01.Existe Then
                TxtError = "NO existe un CLIENTE con el codigo: " & wClt
                HayError = True
                TxtClt.Focus()
                Exit Sub
            End If
            LblCltNam.Text = ww01.C01NamL.Trim
        End If
        ' Lengths are counted on the trimmed text; no Exit Sub is needed because this is the last
        ' check.
        If TxtTx3a.Text.Trim.Length > 80 Or TxtTx3b.Text.Trim.Length > 80 Then
            TxtError = "Largo Maximo de las Observaciones es 80 Caracteres "
            HayError = True
            TxtTx3a.Focus()
        End If
    End Sub

    Private Sub Agregar_Producto()
        ' The header is validated first because the stock lookup below needs wAgeEnv.
        Valida_Header()
        If HayError Then Mostrar_Error() : Exit Sub
        Dim wTip As Integer = 0
        If IsNumeric(TxtTip.Text) Then wTip = CInt(TxtTip.Text)
        Dim wFab As String = TxtFab.Text.Trim.ToUpper
        If wFab = "" Then
            TxtError = " Debe colocar el Codigo de Fabrica del PRODUCTO"
            HayError = True
            TxtFab.Focus()
            Mostrar_Error()
            Exit Sub
        End If
        Dim wCan As Integer = 0
        If IsNumeric(TxtCan.Text) Then wCan = CInt(TxtCan.Text)
        ' SoloNumeros_KeyPress accepts only digits, so this mostly catches a blank or zero
        ' quantity.
        If wCan < 1 Then
            TxtError = "La Cantidad Solicitada NO puede ser Cero"
            HayError = True
            TxtCan.Focus()
            Mostrar_Error()
            Exit Sub
        End If
        ' Product with its stock in the sending agency.
        ww21 = New clInv21
        ww21.I21Cia = FacDTMem.ww01a.I01Cia
        ww21.I21Tip = wTip
        ww21.I21Fab = wFab
        ' The product is found by company, type and factory code, read against the sending agency;
        ' its code and supplier come back in I21Cod and I21Prv.
        ww21.Lee_Prd_Exi_PVP(wAgeEnv, 1)
        If Not ww21.Existe Then
            TxtError = "El Producto Tipo: " & wTip & ", Cod. Fabrica: " & wFab & " NO existe"
            HayError = True
            TxtFab.Focus()
            Mostrar_Error()
            Exit Sub
        End If
        ' Duplicates are matched on type, code and supplier, the keys read above, not on the typed
        ' factory code.
        If Dt46.Select("I46Tip = " & ww21.I21Tip & " and I46Cod = " & ww21.I21Cod & " and I46Prv = " & ww21.I21Prv).Count > 0 Then
            TxtError = "El Producto " & wFab & " ya esta en la Solicitud"
            HayError = True
            TxtFab.Focus()
            Mostrar_Error()
            Exit Sub
        End If
        ' Values follow the column order of Crear_Dt46; I21Nam and I22Ex1 are not written by
        ' Grabar_Solicitud.
        Dt46.Rows.Add(ww21.I21Tip, ww21.I21Cod, ww21.I21Prv, ww21.I21Fab.Trim, ww21.I21Nam.Trim, ww21.I22Ex1, wCan)
        LblCanReg.Text = "Items: " & Dt46.Rows.Count
        TxtFab.Text = ""
        TxtCan.Text = ""
        TxtFab.Focus()
    End Sub

    ''' <summary>
    ''' Writes the request header with a new document number (INV00 I00IDE5) and one line per
    ''' product; the quantity to send starts as the quantity asked. The request is saved closed
    ''' (I45Sta 'C'), the state the send (In4601e) lists.
    ''' </summary>
    Private Sub Grabar_Solicitud()
        Valida_Header()
        If HayError Then Mostrar_Error() : Exit Sub
        ' This test comes after the header check, so an empty request never reaches the question
        ' or takes a document number.
        If Dt46.Rows.Count < 1 Then
            TxtError = "La Solicitud no tiene Productos"
            HayError = True
            Mostrar_Error()
            Exit Sub
        End If
        TxtError = "¿Graba la Solicitud de " & Dt46.Rows.Count & " Productos a la Agencia " & wAgeEnv & "?"
        ' A No answer clears the question text so that Mostrar_Error does not show it later.
        If MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then TxtError = "" : Exit Sub
        TxtError = ""
        Me.Cursor = Cursors.WaitCursor
        Dim wCia As Integer = FacDTMem.ww01a.I01Cia
        Dim wHoy As String = FacDTMem.ww00a.I00Hoy
        Dim wCla As String = SegSagu.Wp03a.P03aNombre.Trim
        ' The operator name is cut to 20 characters before it goes into I45Cla2 and I45Cla.
        If wCla.Length > 20 Then wCla = wCla.Substring(0, 20)
        wDoc = 0
        ' wDoc is cleared first; the number Nuevo_Numero leaves in it keys the header and every
        ' line.
        FacDTMem.ww00a.Nuevo_Numero(wDoc, "I00IDE5")
        Dim strCampos As String = "(I45Cia, I45Age, I45Doc, I45Ci3, I45Ag3, I45Div, I45Feh, I45Trn, I45Clt, I45Vi3, " &
            "I45Tx3a, I45Tx3b, I45Tx3c, I45Doc1, I45Via, I45Txta, I45Txtb, I45Txtc, I45Cla2, " &
            "I45Que1, I45Aut1, I45Dat1, I45Que2, I45Aut2, I45Dat2, I45Itm, I45Sta, I45Sty, I45Cla)"
        ' The 29 values follow strCampos by position: I45Age gets the sending agency, I45Ag3 the
        ' requesting one and I45Itm the line count, while texts pass through Txt so quotes are
        ' doubled.
        Dim strValores As String = "(" & wCia & "; " & wAgeEnv & "; " & wDoc & "; " & wCia & "; " & wAgeSol & "; " & wDiv & "; '" & wHoy & "'; 0; " & wClt & "; ' '; " &
            "'" & Txt(TxtTx3a.Text) & "'; '" & Txt(TxtTx3b.Text) & "'; ' '; 0; ' '; ' '; ' '; ' '; '" & Txt(wCla) & "'; " &
            "0; 0; ' '; 0; 0; 'A'; " & Dt46.Rows.Count & "; 'C'; ' '; '" & Txt(wCla) & "')"
        ' Same swap as the data classes: commas outside the quoted texts become periods, then ';' separates.
        strValores = Separadores(strValores)
        ' A True result from WritDatos is handled as a failed write, and then no line is written.
        If Conex.WritDatos(tInv45p, strCampos, strValores) Then
            Me.Cursor = Cursors.Default
            TxtError = "No se pudo Grabar la Solicitud"
            HayError = True
            Mostrar_Error()
            Exit Sub
        End If
        ' Each line copies the header keys, and I46CanP starts equal to the requested I46Can.
        For Each wr As DataRow In Dt46.Rows
            Dim ww46 As New clInv46p
            ww46.I46Cia = wCia
            ww46.I46Age = wAgeEnv
            ww46.I46Doc = wDoc
            ww46.I46Feh = wHoy
            ww46.I46Ci3 = wCia
            ww46.I46Ag3 = wAgeSol
            ww46.I46Tip = wr("I46Tip")
            ww46.I46Cod = wr("I46Cod")
            ww46.I46Prv = wr("I46Prv")
            ww46.I46Fab = wr("I46Fab")
            ww46.I46Can = wr("I46Can")
            ww46.I46CanP = wr("I46Can")
            ww46.GrabaReg()
            ' A failed line neither stops the loop nor undoes the header; if several lines fail,
            ' the last failure's message is the one shown.
            If ww46.IOerror Then
                TxtError = "No se pudo Grabar el Producto " & ww46.I46Fab & " de la Solicitud " & wDoc
                HayError = True
            End If
        Next
        Me.Cursor = Cursors.Default
        If Not HayError Then TxtError = "Solicitud de Transferencia Grabada, Numero: " & wDoc
        Mostrar_Error()
        ' The table is reset even after a line error, so the next request starts empty.
        Crear_Dt46()
    End Sub

    Private Function Txt(pTexto As String) As String
        ' Example: " o'neil " becomes "O''NEIL"; blank text becomes a single space, so the quoted
        ' literal is never empty.
        Dim w As String = pTexto.Trim.ToUpper
        If w = "" Then w = " "
        Return w.Replace("'", "''")
    End Function

    Private Sub DgInv46_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgInv46.CellClick
        ' Clicks on the column header row (-1) and on the row headers (-1) are ignored.
        If e.RowIndex < 0 Or e.ColumnIndex < 0 Then Exit Sub
        If DgInv46.Columns(e.ColumnIndex).Name.Trim.ToUpper <> "BTNELI" Then Exit Sub
        ' AcceptChanges right after Delete removes the row for good, so Rows.Count drops and the
        ' save loop never meets a deleted row, whose fields could not be read.
        CType(DgInv46.Rows(e.RowIndex).DataBoundItem, DataRowView).Row.Delete()
        Dt46.AcceptChanges()
        LblCanReg.Text = "Items: " & Dt46.Rows.Count
    End Sub

    Private Sub BtnPrd_Click(sender As Object, e As EventArgs) Handles BtnPrd.Click
        Dim wTip As Integer = 0
        If IsNumeric(TxtTip.Text) Then wTip = CInt(TxtTip.Text)
        Dim mForma As New IN2206a
        ' Opens the product search with the current type and factory code; when it returns
        ' Nothing, the fields are left as they were.
        mForma.FactIN2206a(wTip, TxtFab.Text, 1, " ")
        If mForma.RetornoIn2206a Is Nothing Then Exit Sub
        TxtTip.Text = mForma.RetornoIn2206a.I21Tip
        TxtFab.Text = mForma.RetornoIn2206a.I21FAB
        TxtCan.Focus()
    End Sub

    Private Sub BtnAgregar_Click(sender As Object, e As EventArgs) Handles BtnAgregar.Click
        Agregar_Producto()
    End Sub

    Private Sub BtnGrabar_Click(sender As Object, e As EventArgs) Handles BtnGrabar.Click
        Grabar_Solicitud()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtAgeSol.KeyPress, TxtAgeEnv.KeyPress, TxtDiv.KeyPress, TxtClt.KeyPress, TxtTip.KeyPress, TxtCan.KeyPress
        ' Only digits and Backspace get through; minus signs, decimal points and letters are
        ' discarded as they are typed.
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) Or e.KeyChar = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
End Class
