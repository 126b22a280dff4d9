' Shows one stock transfer document between agencies in a modal form: a header record (clInv45p)
' and its product lines (clInv46p, bound to the DgInv46 grid). Either In4605a_Doc overload loads
' the header, loads the lines only if the header exists, then Entrada_Comun fills the screen and
' blocks in ShowDialog until the form closes. The header's I45Sta and I45Sty letters decide, in
' Analizar_Status, which quantity box can be edited and whether receipt can be confirmed. A grid
' click copies the row into the w* fields, which the edit and validation steps then read, while
' TxtError and HayError carry the message that Mostrar_Error puts on LblMsg. Confirming receipt
' sets I45Sty, confirms the header and updates inventory through clInv22.
Imports cn_Tablas
Imports SagiW_Ctb
Imports cn_Empresarial
Imports MenuFact.InvMem

Public Class In4605a
    ''' <summary>
    ''' ww45p is the header and ww46p its lines; every display and edit step reads them, and
    ''' Ubicar_Header and Ubicar_Productos replace them with new instances on each reload. ww22e is
    ''' created only while confirming receipt.
    ''' </summary>
    Dim ww22e As clInv22 = Nothing
    Dim ww45p As clInv45p = Nothing
    Dim ww46p As clInv46p = Nothing

    ''' <summary>
    ''' Mostrar_Error clears TxtError once shown. HayError stays as it is until Validar_Mod_Can,
    ''' Confirmar_Recibido or BtnBuscar_Click resets it, so it still decides the colour of later
    ''' messages.
    ''' </summary>
    Dim TxtError As String = ""
    Dim HayError As Boolean = False

    ''' <summary>
    ''' wDate and wText are scratch values for the date formatting in Mostrar_45p.
    ''' </summary>
    Dim wDate As Date, wText As String
    Private wResp As Windows.Forms.DialogResult
    ''' <summary>
    ''' Snapshot of the clicked grid row, set by DgInv46_CellClick. wTip, wCod and wPrv are the keys
    ''' Validar_Mod_Can uses to find the line again, and wCanT is the requested quantity it compares
    ''' against.
    ''' </summary>
    Dim wTip As Integer, wCod As Integer, wPrv As Integer, wFab As String, wNam As String, wCanT As Integer, wCanP As Integer, wCanC As Integer, wCanF As Integer
    Dim wrkCn As Integer

#Region "  ENTRADAS "
    ''' <summary>
    ''' ww45p points to the caller's object, so the trimming in Mostrar_45p and the I45Sty change
    ''' made on confirmation are visible to the caller. If no record is found, the error is shown
    ''' but the form still opens, with no product lines.
    ''' </summary>
    Public Sub In4605a_Doc(ByRef pW45 As clInv45p)
        ww45p = pW45           'Envio la Solicitud
        ww45p.Ubicar_En_Dt(ww45p.I45Cia, ww45p.I45Age, ww45p.I45Doc)
        If ww45p.Existe = False Then
            TxtError = "No existe Registro de Transferencia"
            HayError = True
            Mostrar_Error()
        Else
            Ubicar_Productos()
        End If
        Entrada_Comun()
    End Sub

    Public Sub In4605a_Doc(ByVal pCia As Integer, ByVal pAge As Integer, ByVal pDoc As Integer)
        ' Ubicar_Header reads the header and reports a missing one. The lines below read the same
        ' keys again into a fresh object, and the lines are loaded only if it exists. The form
        ' opens in either case.
        Ubicar_Header(pCia, pAge, pDoc)           'Ubico el Header
        ww45p = New clInv45p
        ww45p.I45Cia = pCia
        ww45p.I45Age = pAge
        ww45p.I45Doc = pDoc
        ww45p.LeeReg()
        If ww45p.Existe Then
            Ubicar_Productos()
        End If

        Entrada_Comun()
    End Sub

    ''' <summary>
    ''' ShowDialog makes the call modal, so the caller of In4605a_Doc continues only after the form
    ''' closes. The header is filled in before the form is shown.
    ''' </summary>
    Private Sub Entrada_Comun()
        Me.Text = Me.Name & ",  Operador: " & SaguFact.SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SaguFact.SegSagu.Wp03a.P03aNIV
        Mostrar_45p()

        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' Replaces ww45p. If the record is missing, HayError is set and the message is shown right
    ''' away; Repetir_Busqueda relies on that flag.
    ''' </summary>
    Private Sub Ubicar_Header(ByVal pCia As Integer, ByVal pAge As Integer, ByVal pDoc As Integer)
        ww45p = New clInv45p           'Me traigo el header (45p)
        ww45p.I45Cia = pCia
        ww45p.I45Age = pAge
        ww45p.I45Doc = pDoc

        ww45p.LeeReg()
        If ww45p.Existe = False Then
            TxtError = "No existe Registro de Transferencia"
            HayError = True
            Mostrar_Error()
        End If
    End Sub

    ''' <summary>
    ''' Because AutoGenerateColumns is False, only columns already defined on DgInv46 are shown and
    ''' none are created from Dt46p. LblCanReg shows the number of lines loaded.
    ''' </summary>
    Private Sub Ubicar_Productos()
        ww46p = New clInv46p
        ww46p.I46Cia = ww45p.I45Cia
        ww46p.I46Age = ww45p.I45Age
        ww46p.I46Doc = ww45p.I45Doc

        ww46p.LeeReg()

        DgInv46.AutoGenerateColumns = False
        DgInv46.DataSource = ww46p.Dt46p

        LblCanReg.Text = "Productos: " & ww46p.Dt46p.Rows.Count
    End Sub
#End Region

#Region "  DOCUMENTO "
    Private Sub Mostrar_45p()
        'Muestro el Encabezado
        If ww45p.I45Doc1 = 0 Then
            BtnVerGuia.Visible = False
        Else
            BtnVerGuia.Visible = True
        End If

        ' If I45Feh cannot be converted to a Date, the exception is caught and the raw value is
        ' shown with "??" appended, so a bad date never stops the form from loading.
        Try
            wDate = ww45p.I45Feh
            wText = Format(wDate, "dd-MMM-yyyy")
        Catch ex As Exception
            wText = ww45p.I45Feh & "??"
        End Try
        LblDocu.Text = "Solicitud: " & ww45p.I45Doc.ToString
        LblFecha.Text = "Fecha: " & wText
        RichSoli.Text = ""
        If ww45p.I45Clt > 0 Then
            Me.RichSoli.Text &= "  Los Productos son para el Cliente: " & ww45p.I45Clt.ToString & vbCrLf & "  " & ww45p.C01Nam.Trim
        End If

        ' The trimmed texts are written back into ww45p. Only non-empty ones add a line, so blank
        ' fields leave no empty lines in RichSoli.
        ww45p.I45Vi3 = ww45p.I45Vi3.Trim
        ww45p.I45Tx3a = ww45p.I45Tx3a.Trim
        ww45p.I45Tx3b = ww45p.I45Tx3b.Trim
        ww45p.I45Tx3c = ww45p.I45Tx3c.Trim
        If ww45p.I45Vi3.Length > 0 Then
            Me.RichSoli.Text &= vbCrLf & "  Transporte: " & ww45p.I45Vi3
        End If
        If ww45p.I45Tx3a.Length > 0 Then
            Me.RichSoli.Text &= vbCrLf & "  " & ww45p.I45Tx3a
        End If
        If ww45p.I45Tx3b.Length > 0 Then
            Me.RichSoli.Text &= vbCrLf & "  " & ww45p.I45Tx3b
        End If
        If ww45p.I45Tx3c.Length > 0 Then
            Me.RichSoli.Text &= vbCrLf & "  " & ww45p.I45Tx3c
        End If
        Me.RichSoli.Text &= vbCrLf & "  Elaborado por: " & ww45p.I45Cla.Trim

        ' I45Ag3 is paired with the second authorization (Aut2, Que2, Dat2). An Aut2 of 0 means
        ' there is none, and its boxes are blanked. BTnDocAut2 opens the same three values.
        Me.TxtI45Ag3.Text = ww45p.I45Ag3
        Me.TxtI45Ag3Nam.Text = SaguFact.FacDTMem.ww02a.UbicarNombreAge(ww45p.I45Cia, ww45p.I45Ag3)
        If ww45p.I45Aut2 = 0 Then
            Me.TxtI45Dat2.Text = ""
            Me.TxtI45Que2.Text = ""
            Me.TxtI45Aut2.Text = ""
        Else
            Try
                wDate = ww45p.I45Dat2
                wText = Format(wDate, "dd-MMM-yyyy")
            Catch ex As Exception
                wText = ww45p.I45Dat2 & "??"
            End Try
            Me.TxtI45Dat2.Text = wText
            Me.TxtI45Que2.Text = ww45p.I45Que2
            Me.TxtI45Aut2.Text = ww45p.I45Aut2
        End If

        ' I45Age is paired with the first authorization (Aut1, Que1, Dat1), which BTnDocAut1
        ' opens.
        Me.TxtI45Age.Text = ww45p.I45Age
        Me.TxtI45AgeNam.Text = SaguFact.FacDTMem.ww02a.UbicarNombreAge(ww45p.I45Cia, ww45p.I45Age)
        If ww45p.I45Aut1 = 0 Then
            Me.TxtI45Dat1.Text = ""
            Me.TxtI45Que1.Text = ""
            Me.TxtI45Aut1.Text = ""
        Else
            Try
                wDate = ww45p.I45Dat1
                wText = Format(wDate, "dd-MMM-yyyy")
            Catch ex As Exception
                wText = ww45p.I45Dat1 & "??"
            End Try
            Me.TxtI45Dat1.Text = wText
            Me.TxtI45Que1.Text = ww45p.I45Que1
            Me.TxtI45Aut1.Text = ww45p.I45Aut1
        End If

        ww45p.I45Via = ww45p.I45Via.Trim
        ww45p.I45Txta = ww45p.I45Txta.Trim
        ww45p.I45Txtb = ww45p.I45Txtb.Trim
        ww45p.I45Txtc = ww45p.I45Txtc.Trim
        ww45p.I45Cla2 = ww45p.I45Cla2.Trim
        RichEnvi.Text = ""
        If ww45p.I45Via.Length > 0 Then
            RichEnvi.Text = "  Transporte: " & ww45p.I45Via
        End If
        If ww45p.I45Txta.Length > 0 Then
            Me.RichEnvi.Text &= vbCrLf & "  " & ww45p.I45Txta.Trim
        End If
        If ww45p.I45Txtb.Length > 0 Then
            Me.RichEnvi.Text &= vbCrLf & "  " & ww45p.I45Txtb
        End If
        If ww45p.I45Txtc.Length > 0 Then
            Me.RichEnvi.Text &= vbCrLf & "  " & ww45p.I45Txtc
        End If
        If ww45p.I45Cla2.Length > 0 Then
            Me.RichEnvi.Text &= vbCrLf & "  Despachador: " & ww45p.I45Cla2
        End If

        ' Analizar_Status leaves a hint in TxtError, and the following Mostrar_Error shows it and
        ' then clears it.
        Analizar_Status()

        Mostrar_Error()

    End Sub

    ''' <summary>
    ''' The letters are compared as strings and each branch returns, so only one applies. Trace: Sta
    ''' "A" or empty is &lt;= "B", so only the requested quantity is editable. Sta "C" unlocks the
    ''' quantity to send. Sta "D" with Sty "A" unlocks the missing quantity and enables
    ''' BtnConfirmar. Sty "C" shows "Confirmada Ok". Sty "R", which Confirmar_Recibido sets when
    ''' items are short, reaches the red "Errores" label.
    ''' </summary>
    Private Sub Analizar_Status()

        'Status 1
        If ww45p.I45Sta <= "B" Then
            LblI45Sta.BackColor = Color.Yellow
            LblI45Sta.ForeColor = Color.Black
            LblI45Sta.Text = "En Construccion"

            TxtI46Can.ReadOnly = False

            'Status 2 
            LblI45Sty.Visible = False
            Panel2.Visible = False
            TxtError = "Puede Modificar la Cantidad Solicitada"
            Return
        End If

        If ww45p.I45Sta = "C" Then
            LblI45Sta.BackColor = Color.Orange
            LblI45Sta.Text = "Orden Lista"

            LblI45Sty.BackColor = Color.Yellow
            LblI45Sty.Text = "Esperando Envio"
            'Debe Ingresar la Cantidad son la que Sale
            TxtI46CanP.ReadOnly = False
            TxtError = "Puede Modificar la Cantidad a ENVIAR"
            Return
        End If

        If ww45p.I45Sta = "D" Then
            LblI45Sta.BackColor = Color.YellowGreen
            LblI45Sta.Text = "Despachada"
            If ww45p.I45Sty < "C" Then
                LblI45Sty.BackColor = Color.Pink
                LblI45Sty.Text = "Esperando Confirmacion"
                TxtI46CanF.ReadOnly = False           'Puede Ingresar la Cantida que se Recibe
                BtnConfirmar.Enabled = True
                TxtError = "Puede REPORTAR Cantidad Faltante o en Mal estado"
                Return
            End If

            If ww45p.I45Sty = "C" Then
                LblI45Sty.BackColor = Color.YellowGreen
                LblI45Sty.Text = "Confirmada Ok"
                BtnMod.Visible = False
                Return
            End If

            LblI45Sty.BackColor = Color.Red
            LblI45Sty.Text = "Errores"
        End If

        If ww45p.I45Sta > "D" Then
            LblI45Sta.BackColor = Color.Red
            LblI45Sta.Text = "Error Status"
            LblI45Sty.Text = "Avise Error"
            BtnMod.Visible = False
        End If
    End Sub
#End Region


#Region "  SUBRUTINAS COMUNES "
    'Comunes
    Private Sub Mostrar_Error()
        ' Shown maroon on white when HayError is set, otherwise in LblTit's background. TxtError
        ' is cleared afterwards, so each message is shown once.
        LblMsg.Text = TxtError
        If HayError = True Then
            LblMsg.BackColor = Color.Maroon
            LblMsg.ForeColor = Color.White
        Else
            LblMsg.BackColor = LblTit.BackColor
            LblMsg.ForeColor = Color.Black
        End If
        TxtError = ""
    End Sub

    Private Sub Modificar_Cantidad()
        'Muesto la Linea a Modicar
        TxtI46Fab.Text = wFab
        TxtI20Nam.Text = wNam

        TxtI46Can.Text = wCanT
        TxtI46CanP.Text = wCanP
        TxtI46CanF.Text = wCanF
        BtnModCan.Visible = True
    End Sub

    Private Sub Validar_Mod_Can()
        ' Trace: a line has requested 8, to send 8 and missing 0, and the user types 10 as
        ' requested. Since 10 differs from 8, TxtI46CanP is overwritten with 10; 10 <= 10 passes,
        ' and missing 3 <= 10 passes. A missing quantity of 12 would fail and move focus to
        ' TxtI46CanF. Non-numeric or empty boxes count as 0, so an empty requested quantity is
        ' rejected while empty send and missing boxes pass.
        HayError = False
        TxtError = ""

        ' Finds the line again using the snapshot keys. The values checked below are written onto
        ' ww46p's current fields as each check runs.
        ww46p.Ubicar_En_Dt(ww45p.I45Cia, ww45p.I45Age, ww45p.I45Doc, wTip, wCod, wPrv)
        If ww46p.Existe = False Then
            TxtError = "No pude Ubicar el Producto a Modificar"
            HayError = True
            Return
        End If

        ww46p.I46Can = 0
        If IsNumeric(TxtI46Can.Text) Then ww46p.I46Can = CInt(TxtI46Can.Text)
        If ww46p.I46Can = 0 Then
            TxtError = "La Cantidad Solicitada NO puede ser Cero"
            HayError = True
            TxtI46Can.Focus()
            Return
        End If
        If ww46p.I46Can <> wCanT Then
            TxtI46CanP.Text = ww46p.I46Can
        End If

        ww46p.I46CanP = 0
        If IsNumeric(TxtI46CanP.Text) Then ww46p.I46CanP = CInt(TxtI46CanP.Text)
        If ww46p.I46CanP > ww46p.I46Can Then
            TxtError = "La Cantidad Por ENVIAR (o ENVIADA), NO puede ser Mayor a la Solicitada"
            HayError = True
            TxtI46CanP.Focus()
            Return
        End If

        ww46p.I46CanF = 0
        If IsNumeric(TxtI46CanF.Text) Then ww46p.I46CanF = CInt(TxtI46CanF.Text)
        If ww46p.I46CanF > ww46p.I46CanP Then
            TxtError = "La Cantidad FALTANTE, NO puede ser Mayor a la Cantidad ENVIADA"
            HayError = True
            TxtI46CanF.Focus()
            Return
        End If
    End Sub

    Private Sub Limpia_Input()
        ' Clearing the boxes and hiding BtnModCan means nothing can be saved until another BTNMOD
        ' click loads a row.
        TxtI46Fab.Text = ""
        TxtI20Nam.Text = ""

        TxtI46Can.Text = ""
        TxtI46CanP.Text = ""
        TxtI46CanF.Text = ""
        BtnModCan.Visible = False
    End Sub

    Private Sub Repetir_Busqueda(ByVal pCia As Integer, ByVal pAge As Integer, ByVal pDoc As Integer)
        ' On a missing header, Ubicar_Header has already shown the text on LblMsg and cleared
        ' TxtError, which is why the message box reads LblMsg.Text.
        Ubicar_Header(pCia, pAge, pDoc)           'Ubico el Header
        If HayError Then
            MessageBox.Show(LblMsg.Text, "Transferencias", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        Ubicar_Productos()

        Mostrar_45p()
    End Sub

    Private Sub Ver_Inv22(ByVal pTip As Integer, ByVal pCod As Integer, ByVal pPrv As Integer)
        Me.Cursor = Cursors.WaitCursor

        Dim InvMto As New IN2206c
        InvMto.FactIN2206c(pTip, pCod, pPrv)

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Ver_Inv31(ByVal pAge As Integer, ByVal pQue As Integer, ByVal pAut As Integer)
        ' A zero in any key means there is no authorization document, so nothing is opened.
        If pAge = 0 Or pQue = 0 Or pAut = 0 Then Return

        Me.Cursor = Cursors.WaitCursor

        Dim InvMto As New In3105a
        InvMto.In3105a_Doc(0, pAge, pQue, pAut)

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Confirmar_Recibido()
        ' The warning goes on LblMsg before the Yes/No question, so it is visible while the user
        ' decides.
        TxtError = "Si la Cantidad Recibida NO esta COMPLETA, antes de confirmar, debe colocar la cantidad Faltante en cada Producto"
        HayError = True
        Mostrar_Error()

        TxtError = "Esta seguro que quiere confirmar que la mercancia ha sido recibida ?"
        wResp = MessageBox.Show(TxtError, "Transferencias", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        TxtError = ""
        HayError = False
        If wResp = Windows.Forms.DialogResult.No Then
            Mostrar_Error()
            Return
        End If

        Me.Cursor = Cursors.WaitCursor
        ' With no lines, the method returns without confirming and restores the cursor.
        If ww46p.Dt46p.Rows.Count < 1 Then
            Me.Cursor = Cursors.Default
            Return
        End If

        'Analizo el Status de la Confirmacion
        ww46p.strFiltro = "I46CanF > 0 "
        ' DataTable.Select picks the lines with a reported missing quantity. None gives "C" and
        ' any gives "R"; for example, two lines with I46CanF 0 and 2 give "R".
        ww46p.wra = ww46p.Dt46p.Select(ww46p.strFiltro)
        If ww46p.wra.Count < 1 Then
            'Ningun Producto Faltante
            ww45p.I45Sty = "C"
        Else
            'Hay Producto Faltante
            ww45p.I45Sty = "R"
        End If
        ' The header is confirmed before inventory is updated. If clInv22 then reports an error,
        ' the message is shown and the form stays open, and this method does not reverse
        ' Confirmar_Documento.
        ww45p.Confirmar_Documento()

        'Actualizo el Input de Salida
        ww22e = New clInv22
        ' Passes the agency I45Ag3 with the second authorization keys, the same values BTnDocAut2
        ' opens.
        ww22e.Confirma_Mercancia_Recibida(0, ww45p.I45Cia, ww45p.I45Ag3, ww45p.I45Que2, ww45p.I45Aut2)
        If ww22e.HayError = True Then
            TxtError = ww22e.TxtError
            Me.Cursor = Cursors.Default
            MessageBox.Show(TxtError, "Transferencias", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return

        End If
        Me.Cursor = Cursors.Default
        Me.Close()
    End Sub
#End Region

#Region "  DE INTERFASE "
    Private Sub CBCanF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBCanF.CheckedChanged
        ' Shows or hides the grid's missing-quantity column. CBCanC does the same for I46CanC.
        If CBCanF.Checked Then
            I46CanF.Visible = True
        Else
            I46CanF.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Shared by the three quantity boxes: only digits and backspace get through. Every
    ''' other key is swallowed.
    ''' </summary>
    Private Sub SoloNumeros_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtI46Can.KeyPress, TxtI46CanP.KeyPress, TxtI46CanF.KeyPress
        Dim vKey As Char = e.KeyChar
        If (vKey >= "0"c AndAlso vKey <= "9"c) Or vKey = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub CBCanC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBCanC.CheckedChanged
        If CBCanC.Checked Then
            I46CanC.Visible = True
        Else
            I46CanC.Visible = False
        End If
    End Sub

    Private Sub DgInv46_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DgInv46.CellClick
        ' Clicks on header cells (index -1) are ignored. The column name is trimmed and
        ' upper-cased, so the button names match regardless of case. A click on any data cell
        ' refreshes the row snapshot, even outside the two button columns.
        If DgInv46.RowCount < 1 Then Return

        Dim ColIdx As Integer = e.ColumnIndex
        If ColIdx < 0 Then Return
        If e.RowIndex < 0 Then Return
        Dim ColNam As String = DgInv46.Columns(ColIdx).Name.Trim.ToUpper

        wTip = CInt(DgInv46.CurrentRow.Cells("I46Tip").Value)
        wCod = CInt(DgInv46.CurrentRow.Cells("I46Cod").Value)
        wPrv = CInt(DgInv46.CurrentRow.Cells("I46Prv").Value)
        wFab = CStr(DgInv46.CurrentRow.Cells("I46Fab").Value)
        wNam = CStr(DgInv46.CurrentRow.Cells("I20Nam").Value)
        wCanT = CInt(DgInv46.CurrentRow.Cells("I46Can").Value)
        wCanP = CInt(DgInv46.CurrentRow.Cells("I46CanP").Value)
        wCanC = CInt(DgInv46.CurrentRow.Cells("I46CanC").Value)
        wCanF = CInt(DgInv46.CurrentRow.Cells("I46CanF").Value)

        'Si es boton Existencia
        If ColNam = "BTNEXI" Then
            Ver_Inv22(wTip, wCod, wPrv)
        End If

        If ColNam = "BTNMOD" Then
            BtnModCan.Visible = True
            Modificar_Cantidad()
        End If

    End Sub

    Private Sub BtnModCan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnModCan.Click
        ' After a passing validation, HayError is False, so the success message is shown in normal
        ' colours. The lines are reloaded so the grid reflects the change.
        Validar_Mod_Can()
        If HayError Then
            Mostrar_Error()
            Exit Sub
        End If

        ww46p.Modificar_Cantidad()
        Limpia_Input()
        Ubicar_Productos()
        TxtError = "Su Registro ha sido Modificado"
        Mostrar_Error()
    End Sub

    Private Sub BtnVerGuia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVerGuia.Click
        ' This guard matches the visibility rule set in Mostrar_45p.
        If ww45p.I45Doc1 = 0 Then Return

        Dim verIn4601e As New In4601e
        verIn4601e.Prg_In4601e_Consulta(ww45p.I45Cia, ww45p.I45Doc1)
    End Sub

    Private Sub BTnDocAut1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTnDocAut1.Click
        Ver_Inv31(ww45p.I45Age, ww45p.I45Que1, ww45p.I45Aut1)
    End Sub

    Private Sub BTnDocAut2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTnDocAut2.Click
        Ver_Inv31(ww45p.I45Ag3, ww45p.I45Que2, ww45p.I45Aut2)
    End Sub

    Private Sub BtnConfirmar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnConfirmar.Click
        Confirmar_Recibido()
    End Sub

    Private Sub BtnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscar.Click
        ' Reloads using the current keys. HayError is then reset and the edit boxes cleared, so an
        ' old row snapshot cannot be saved after the reload.
        Repetir_Busqueda(ww45p.I45Cia, ww45p.I45Age, ww45p.I45Doc)
        Mostrar_Error()
        HayError = False
        Limpia_Input()
    End Sub

    Private Sub BtnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
#End Region


End Class
