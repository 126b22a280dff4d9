' Lets an operator list, create, modify and delete shipment headers between two agencies, using
' one shared clInv45h object (ww45h) both as the grid's filter and as the header being edited.
' Prg_In4601_d fills the screen, loads the grid and opens the form modally. Button and grid events
' then run chains of Valida_* checks that share the HayError/TxtError pair; each check is skipped
' once an earlier one fails. MostrarError shows whatever message the chain left. Valida_Enter
' reloads the grid from the filter boxes after each change.
Imports SaguFact
Imports SagiDep
Imports Agenc
Imports clases

Public Class In4601d
    ''' <summary>
    ''' Holds the grid filter after Valida_Enter and the header being built after Valida_Todo, so
    ''' each of those routines overwrites what the other left.
    ''' </summary>
    Private ww45h As clInv45h
    Private PrgTitulo As String = " Preparacion de Envio de Mercancia "
    ''' <summary>
    ''' Error channel shared by all validators: the first failure sets both fields, and MostrarError
    ''' shows and then clears the text.
    ''' </summary>
    Private HayError As Boolean = False
    Private TxtError As String = ""
    Private wDate As Date
    Private wresp As DialogResult
    Public Sub Prg_In4601_d(pAgeSal As String, pAgeDst As String)
        Text = Name + "  Operador: " + SegSagu.Wp03a.P03aNombre.Trim + ", Nivel: " & SegSagu.Wp03a.P03aNIV
        LblCia.Text = FacDTMem.ww01a.I01Nom.Trim
        TxtI45AgeS.Text = pAgeSal
        LblAgeSal.Text = ""
        TxtI45AgeD.Text = pAgeDst
        LblAgeDst.Text = ""

        ' Operators above level 2 keep the sending agency passed in and cannot type another.
        If SegSagu.Wp03a.P03aNIV > 2 Then
            TxtI45AgeS.ReadOnly = True
        End If
        ' The date range must exist before anything reads the picker. ComboSta must have a
        ' selection before Valida_Enter, because Valida_Enter reads its first letter.
        Arma_Fecha()
        TxtAgeS.Text = pAgeSal
        TxtAgeD.Text = pAgeDst
        ComboSta.SelectedIndex = 0
        Valida_Enter()
        Cargar_DataGrid()
        LblMsg.Text = "Para Generar un Envio NUEVO, Responda las preguntas de la 1 a la 5 y presione el Boton 'CREAR ENVIO'"
        ' Blocks until the form is closed.
        Me.ShowDialog()
    End Sub
    Private Sub Arma_Fecha()
        ' The picker accepts two days back and five days ahead of the system date (-2, then +7).
        ' If I00Hoy is day 10, the range is day 8 to day 15.
        wDate = FacDTMem.ww00a.I00Hoy
        DateTimeHoy.Value = wDate
        wDate = wDate.AddDays(-2)       'Menos 2 dias
        DateTimeHoy.MinDate = wDate
        wDate = wDate.AddDays(+7)       'Mas 7 dias
        DateTimeHoy.MaxDate = wDate
        ' Runs before ww45h exists, which is why Valida_Fech checks for Nothing.
        Valida_Fech()
    End Sub
    Private Sub Valida_Todo()
        HayError = False
        TxtError = ""
        Cursor = Cursors.WaitCursor
        ' A fresh object each time, so filter values left by Valida_Enter never leak into the
        ' header. The order DocS, AgeS, AgeD matters because AgeD compares against the AgeS
        ' already stored.
        ww45h = New clInv45h
        ww45h.I45Cia = FacDTMem.ww01a.I01Cia

        If Not HayError Then
            Valida_DocS()
        End If
        If Not HayError Then
            Valida_AgeS()
        End If
        If Not HayError Then
            Valida_AgeD()
        End If
        If Not HayError Then
            Valida_Fech()
        End If
        If Not HayError Then
            Valida_Trsp()
        End If
        MostrarError()
        Cursor = Cursors.Default
    End Sub
    Private Sub Valida_DocS()    'Numero de Envio
        BtnAdd.Text = "Crear Envio Nuevo"
        ww45h.I45DocS = 0
        If TxtI45DocS.Text.Length > 0 Then
            Try
                ' Implicit string-to-integer conversion; non-numeric text throws
                ' InvalidCastException, since TxtI45DocS is not covered by the digits-only key
                ' filter.
                ww45h.I45DocS = TxtI45DocS.Text
            Catch ex As InvalidCastException
                TxtError = "El ENVIO Numero: " + TxtI45DocS.Text + ", NO Existe"
                TxtI45DocS.Text = ""
                HayError = True
                Exit Sub
            End Try
        End If
        ' Zero or blank means a new shipment, so there is no lookup and the button stays in create
        ' mode.
        If ww45h.I45DocS = 0 Then
            Exit Sub
        End If
        ww45h.Lee_Uno_h()
        If Not ww45h.Existe Then
            TxtError = "El ENVIO Numero: " + TxtI45DocS.Text + ", NO Existe"
            TxtI45DocS.Text = ""
            HayError = True
        Else
            ' Only status A (open) can be edited; the existing record then switches the button to
            ' modify mode.
            If Not ww45h.I45Sta = "A" Then
                TxtError = "El ENVIO Numero: " + TxtI45DocS.Text + ", NO Puede ser Modificado"
                TxtI45DocS.Text = ""
                HayError = True
            Else
                BtnAdd.Text = "Modificar Envio"
                TxtI45AgeS.Text = ww45h.I45AgeS
                TxtI45AgeD.Text = ww45h.I45AgeD
                ' Stored carrier and notes are loaded only when the carrier box is empty, so text
                ' the user already typed is kept.
                If TxtI45Via.Text.Length < 1 Then
                    TxtI45Via.Text = ww45h.I45Via
                    TxtI45TxtA.Text = ww45h.I45TxtA
                    TxtI45TxtB.Text = ww45h.I45TxtB
                End If
            End If
        End If
    End Sub
    Private Sub Valida_AgeS()   'Agencia Que Envia
        ' Each validator focuses its own box first, so focus stays on the field that failed.
        TxtI45AgeS.Focus()
        LblAgeSal.Text = ""
        ww45h.I45AgeS = 0
        If TxtI45AgeS.Text.Length > 0 Then
            ww45h.I45AgeS = TxtI45AgeS.Text
        End If
        ' A blank or zero sender falls back to the operator's own branch from P05fSuc.
        If ww45h.I45AgeS = 0 Then
            ww45h.I45AgeS = SegSagu.Wp03a.Wp05f.P05fSuc
        End If
        If ww45h.I45AgeS = 0 Then
            TxtError = "Debe colocar la Agencia que Envia la Mercancia "
            HayError = True
        Else
            LblAgeSal.Text = FacDTMem.ww02a.UbicarNombreAge(ww45h.I45Cia, ww45h.I45AgeS)
            ' A looked-up name shorter than 3 characters is treated as an agency that was not
            ' found.
            If LblAgeSal.Text.Length < 3 Then
                TxtError = "La Agencia que Envia la Mercancia, No Existe"
                HayError = True
            Else
            End If
        End If
    End Sub
    Private Sub Valida_AgeD()   'Agencia Que Recibe
        TxtI45AgeD.Focus()
        LblAgeDst.Text = ""
        ww45h.I45AgeD = 0
        If TxtI45AgeD.Text.Length > 0 Then
            ww45h.I45AgeD = TxtI45AgeD.Text
        End If
        ' Unlike the sender, the destination has no default.
        If ww45h.I45AgeD = 0 Then
            TxtError = "Debe colocar la Agencia de DESTINO "
            HayError = True
        Else
            LblAgeDst.Text = FacDTMem.ww02a.UbicarNombreAge(ww45h.I45Cia, ww45h.I45AgeD)
            If LblAgeDst.Text.Length < 3 Then
                TxtError = "La Agencia que RECIBE la Mercancia, No Existe"
                HayError = True
            Else
                ' Relies on Valida_AgeS having already stored I45AgeS.
                If ww45h.I45AgeS = ww45h.I45AgeD Then
                    TxtError = "La Agencia que ENVIA y la que RECIBE, no puede ser la misma"
                    HayError = True
                Else

                End If
            End If
        End If
    End Sub
    Private Sub Valida_Fech()   'Fecha de Ingreso
        wDate = DateTimeHoy.Value
        ' Shows the date as month-name text but stores it on the header as yyyy-MM-dd.
        TxtI45FehS.Text = String.Format("{0:MMM-dd-yyyy}", wDate)
        If ww45h Is Nothing Then
        Else
            ww45h.I45FehS = String.Format("{0:yyyy-MM-dd}", wDate)
        End If
    End Sub
    Private Sub Valida_Trsp()
        TxtI45Via.Focus()
        ' The default is set first so that Substring(0, 1) never runs on empty text. A leading "."
        ' also requests the default.
        If TxtI45Via.Text.Length < 1 Then
            TxtI45Via.Text = "Transporte Interno"
        End If
        If TxtI45Via.Text.Substring(0, 1) = "." Then
            TxtI45Via.Text = "Transporte Interno"
        End If
        ww45h.I45Via = TxtI45Via.Text.Trim
        ' Carrier names under 6 characters after trimming are rejected; "Transporte Interno"
        ' passes.
        If ww45h.I45Via.Length < 6 Then
            TxtError = "Debe colocar Nombre Completo del Transportista "
            HayError = True
        Else
            TxtI45Via.Text = ww45h.I45Via   'Retornar Valor
            ww45h.I45TxtA = TxtI45TxtA.Text.Trim
            If ww45h.I45TxtA.Length < 1 Then
                ' Empty notes are saved as a single space.
                ww45h.I45TxtA = " "
            End If
            TxtI45TxtA.Text = ww45h.I45TxtA   'Retornar Valor
            ww45h.I45TxtB = TxtI45TxtB.Text.Trim
            If ww45h.I45TxtB.Length < 1 Then
                ww45h.I45TxtB = " "
            End If
            TxtI45TxtB.Text = ww45h.I45TxtB   'Retornar Valor
        End If
    End Sub
    Private Sub Nuevo_Documento()
        Dim xx As In4601e = New In4601e
        xx.Prg_In4601e(ww45h)
        Borra_Entrada()
    End Sub
    Private Sub Valida_Enter()
        HayError = False
        TxtError = ""
        Cursor = Cursors.WaitCursor

        ' Later calls reuse the existing object and overwrite its key fields with the filter
        ' boxes; a zero stands for an empty filter box.
        If ww45h Is Nothing Then
            ww45h = New clInv45h
        End If
        ww45h.I45Cia = FacDTMem.ww01a.I01Cia
        ww45h.I45AgeS = 0
        ww45h.I45DocS = 0
        ww45h.I45AgeD = 0
        ww45h.I45Sta = ComboSta.SelectedItem.substring(0, 1)
        If TxtAgeS.Text.Length > 0 Then
            ww45h.I45AgeS = TxtAgeS.Text
        End If
        If TxtAgeD.Text.Length > 0 Then
            ww45h.I45AgeD = TxtAgeD.Text
        End If
        If TxtDocS.Text.Length > 0 Then
            ww45h.I45DocS = TxtDocS.Text
        End If
        Cargar_DataGrid()
        MostrarError()
        Cursor = Cursors.Default
    End Sub
    Private Sub MostrarError()
        ' Resets the label to the normal background. It turns maroon only for errors, so
        ' informational messages reuse this routine without the error colour.
        LblMsg.BackColor = LblCia.BackColor
        LblMsg.Text = TxtError
        TxtError = ""
        If HayError And LblMsg.Text.Length > 0 Then
            LblMsg.BackColor = Color.Maroon
        End If
    End Sub
    Private Sub Cargar_DataGrid()
        ww45h.Lee_Reg_h()
        ' Without automatic columns the grid shows only its designer columns.
        DG45a.AutoGenerateColumns = False
        DG45a.DataSource = ww45h.Dt45h
    End Sub
    Private Sub Modifica_Envio(pAgeS, pDocS, pAgeD)
        Borra_Entrada()
        TxtI45AgeS.Text = pAgeS
        TxtI45DocS.Text = pDocS
        TxtI45AgeD.Text = pAgeD
        ' Valida_Todo validates the row's keys and, through Valida_DocS, switches the button to
        ' modify mode and loads the carrier and notes.
        Valida_Todo()
        If Not HayError Then
            TxtError = "Ya Puede Presionar el Boton de 'Modificar Envio'. El Boton 'REFRESCAR' Desmarca. "
            MostrarError()
        End If
    End Sub
    Private Sub Eliminar_Envio(pAgeS As Integer, pDocS As Integer)
        TxtError = "Esta seguro que quiere ELIMINAR el Envio: " + pDocS.ToString + " ? "
        wresp = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        TxtError = ""
        If wresp = DialogResult.No Then
            Exit Sub
        End If

        If TxtI45DocS.Text.Length > 0 Then
            ww45h.I45DocS = TxtI45DocS.Text
        End If
        ww45h.I45AgeS = pAgeS
        ' The record is located by sending agency and number; the destination is zeroed before the
        ' read.
        ww45h.I45DocS = pDocS
        ww45h.I45AgeD = 0
        ww45h.Lee_Uno_h()
        If Not ww45h.Existe Then
            TxtError = "No Pude Localizar el Envio Numero: " + pDocS.ToString + ", Para Eliminarlo"
            MostrarError()
        Else
            If Not ww45h.I45Sta = "A" Then
                TxtError = "No se puede ELIMINAR el Envio Numero: " + pDocS.ToString + ", Debe estar en Situacion: A "
                MostrarError()
            Else
                ' Deletion is allowed only for status A. Valida_Enter runs before the success
                ' message is set, because it clears TxtError and shows its own message.
                ww45h.Elimina_Reg45i(ww45h.I45Cia, ww45h.I45DocS)
                Valida_Enter()
                TxtError = "El Envio Numero: " + pDocS.ToString + ", ha sido Eliminado "
                MostrarError()
            End If
        End If
    End Sub
    Private Sub Borra_Entrada()
        ' Puts the screen back into create mode.
        BtnAdd.Text = "Crear Envio Nuevo"
        TxtI45DocS.Text = ""
        TxtI45Via.Text = ""
        TxtI45TxtA.Text = ""
        TxtI45TxtB.Text = ""
    End Sub
    Private Sub Delete_Inv45a()
    End Sub
    ''' <summary>
    ''' Shared by the numeric boxes so that implicit text-to-integer assignments receive only digits
    ''' from typing.
    ''' </summary>
    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtI45AgeS.KeyPress, TxtI45AgeD.KeyPress, TxtDocS.KeyPress, TxtAgeS.KeyPress, TxtAgeD.KeyPress
        Dim vKey As Char
        vKey = e.KeyChar
        ' Only the digits 0 to 9 and Backspace are accepted.
        If (vKey >= "0"c AndAlso vKey <= "9"c) Or vKey = ChrW(Keys.Back) Then 'Solo Numeros
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub BtnAge_Click(sender As Object, e As EventArgs) Handles BtnAge.Click
        Dim xx As IN0206a = New IN0206a
        xx.PrgIn0206a(Nothing)
        ' A Nothing result means no agency was chosen; otherwise only the destination is filled.
        If xx.RetornoIN0206a Is Nothing Then
        Else
            TxtI45AgeD.Text = xx.RetornoIN0206a.I02AGE
            LblAgeDst.Text = xx.RetornoIN0206a.I02NAM.Trim
        End If
    End Sub
    Private Sub DG45a_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG45a.CellClick
        If DG45a.Rows.Count < 1 Then
            Exit Sub
        End If
        If e.RowIndex < 0 OrElse DG45a.CurrentRow.Index < 0 Then
            Exit Sub
        End If
        Dim wColNdx As Integer = e.ColumnIndex
        If wColNdx < 0 Then
            Exit Sub
        End If
        ' The clicked column's name chooses the action, and the keys come from the bound row.
        ' BTNDOC opens a read-only view by company and number.
        Dim vColNam As String = DG45a.Columns.Item(wColNdx).Name.Trim.ToUpper
        Dim value1 As Integer = DG45a.CurrentRow.DataBoundItem("I45AgeS")
        Dim value2 As Integer = DG45a.CurrentRow.DataBoundItem("I45DocS")
        Dim value3 As Integer = DG45a.CurrentRow.DataBoundItem("I45AgeD")
        Dim wSta As String = DG45a.CurrentRow.DataBoundItem("I45Sta")   'Solo Los que este abierto
        If vColNam = "BTNELI" Then
            wSta = wSta.Substring(0, 1)
            Eliminar_Envio(pAgeS:=value1, pDocS:=value2)
        ElseIf vColNam = "BTNMOD" Then
            Modifica_Envio(value1, value2, value3)
        ElseIf vColNam = "BTNDOC" Then
            Dim xx As In4601e = New In4601e
            xx.Prg_In4601e_Consulta(ww45h.I45Cia, value2)
        End If
    End Sub
    Private Sub Dg45a_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DG45a.CellFormatting
        Dim vColNam As String
        vColNam = DG45a.Columns.Item(e.ColumnIndex).Name.Trim.ToUpper
        If vColNam = "I45STA" Then
            If IsDBNull(e.Value) Then
                e.Value = " "
            End If
            Dim vSta As String = e.Value
            e.Value = " "
            ' Text comparison: a blank status (including DBNull mapped to " ") shows as A. Any
            ' letter from R upward shows as R, and E through Q stay blank and uncoloured.
            If vSta <= "A" Then
                e.Value = "A: Abierto"
                e.CellStyle.BackColor = Color.Yellow
            End If
            If vSta = "B" Then
                e.Value = "B: Viajando"
                e.CellStyle.BackColor = Color.Orange
            End If
            If vSta = "C" Then
                e.Value = "C: Llego Bien"
                e.CellStyle.BackColor = Color.YellowGreen
            End If
            If vSta = "D" Then
                e.Value = "D: Llego Mal"
                e.CellStyle.BackColor = Color.Red
            End If
            If vSta >= "R" Then
                e.Value = "R: Nunca Llego"
                e.CellStyle.BackColor = Color.Maroon
            End If
        End If
    End Sub
    Private Sub BtnAdd_Click(sender As Object, e As EventArgs) Handles BtnAdd.Click
        ' The whole chain must pass before In4601e receives the header, whether new or modified.
        ' The grid is refreshed afterwards.
        Valida_Todo()
        If HayError Then
            Exit Sub
        End If
        Nuevo_Documento()
        Valida_Enter()
    End Sub
    Private Sub BtnEnter_Click(sender As Object, e As EventArgs) Handles BtnEnter.Click
        ' Leaves edit mode and reloads the grid from the current filter boxes.
        Borra_Entrada()
        Valida_Enter()
        MostrarError()
    End Sub
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
    Private Sub ComboSta_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboSta.SelectedIndexChanged
        ' Any status change reloads the grid with the new status filter.
        Valida_Enter()
    End Sub
End Class
