Imports LanmedexFact
Public Class In4606a
    Dim ww45p As clInv45p = Nothing
    Dim HayError As Boolean
    Dim TxtError As String = ""
    Dim MiAge As Integer = 0
    Dim wQueVer As Integer = 0
    Dim TodaviaNO As Boolean = True
    Dim wAnterior As String = " "

    Dim wResp As DialogResult

    Public Sub c()
        ' Builds the caption from the operator's name and level, hides the delete button above
        ' level 1, and seeds the requesting agency from the loaded agency record. Setting the
        ' filter combo's index raises SelectedIndexChanged when it changes the selection, which
        ' runs the first search before the modal dialog opens.
        Me.Text = Me.Name & ",  Operador: " & SegLanmedex.Wp03a.P03aNombre.Trim & ", Nivel: " & SegLanmedex.Wp03a.P03aNIV
        If SegLanmedex.Wp03a.P03aNIV > 1 Then BtnEli.Visible = False
        LblCia.Text = FacDTMem.ww01a.I01Nom.Trim
        MiAge = FacDTMem.ww02a.I02Age
        TxtAgeSol.Text = MiAge
        TodaviaNO = False
        ComboQueVer.SelectedIndex = 3
        Me.ShowDialog()
    End Sub
    ''' <summary>
    ''' Refills the combo with a leading "00-Todas" entry and then one I02Ini per agency row, and
    ''' selects the row whose I02Age equals pAge; if none matches, index 0 stays selected. For
    ''' example, with agencies 5 and 7 and pAge 7, wCuenta reaches 2 and index 2 is selected. With
    ''' duplicate ages, the last match wins.
    ''' </summary>
    Private Sub UbicaInv02(ByRef pCombo As ComboBox, ByVal pAge As Integer)
        Dim wCuenta As Integer = 0
        Dim wItem As Integer = 0

        ' Loads the agency table on first use so the loop below has rows to read.
        If FacDTMem.ww02a Is Nothing Then FacDTMem.CargarInv02()

        pCombo.Items.Clear()
        pCombo.Text = ""
        pCombo.Items.Add("00-Todas")
        For Each row In FacDTMem.ww02a.Dt02.Rows
            pCombo.Items.Add(row("I02Ini"))
            wCuenta += 1
            If pAge = row("I02Age") Then
                wItem = wCuenta
            End If
        Next

        pCombo.SelectedIndex = wItem

    End Sub
    ''' <summary>
    ''' Each search starts from a fresh clInv45p, so no filter or detail keys from an earlier search
    ''' carry over. The validators fill its fields in order, each running only if no earlier one
    ''' failed. The query runs only when all pass, and the message shows in every case.
    ''' </summary>
    Private Sub Valida_Todo()

        Me.Cursor = Cursors.WaitCursor

        HayError = False
        ww45p = New clInv45p

        If HayError = False Then Valida_Age()
        If HayError = False Then Valida_Doc()
        If HayError = False Then Valida_Clt()

        If HayError = False Then Ubicar_Pedidos()

        Me.Cursor = Cursors.Default

        MostrarError()

    End Sub
    ''' <summary>
    ''' Resets the label to the title colour and clears TxtError after copying it, so the next
    ''' message does not append to this one. Maroon marks errors only, and an empty message leaves
    ''' the label blank.
    ''' </summary>
    Private Sub MostrarError()
        LblMsg.Text = TxtError.Trim
        LblMsg.BackColor = LblTit.BackColor

        TxtError = ""

        If LblMsg.Text.Length < 1 Then Exit Sub

        If HayError Then
            LblMsg.BackColor = Color.Maroon
        Else
        End If

    End Sub
    ''' <summary>
    ''' Empty or non-numeric agency boxes become 0, and a destination of 0 skips the equality check.
    ''' Operators above level 2 whose security branch is set must name that branch on one side. For
    ''' example, with branch 4, origin 3 and destination 0, the check fails.
    ''' </summary>
    Private Sub Valida_Age()

        ww45p.I45Ag3 = 0
        If IsNumeric(TxtAgeSol.Text) Then ww45p.I45Ag3 = CInt(TxtAgeSol.Text)
        ww45p.I45Age = 0
        If IsNumeric(TxtAgeEnv.Text) Then ww45p.I45Age = CInt(TxtAgeEnv.Text)

        '*** Agencia de Salida y entrada  deben ser distintas 
        If ww45p.I45Age > 0 And ww45p.I45Age = ww45p.I45Ag3 Then
            TxtError = "Agencias de Origen y Destino NO pueden ser iguales"
            HayError = True
            Exit Sub
        End If

        '*** Agencia de entrada o de salida deben ser igual a la de seguridad
        If SegLanmedex.Wp03a.P03aNIV > 2 Then
            If SegLanmedex.Wp03a.Wp05f.P05fSuc > 0 Then

                If ww45p.I45Ag3 = SegLanmedex.Wp03a.Wp05f.P05fSuc Or ww45p.I45Age = SegLanmedex.Wp03a.Wp05f.P05fSuc Then

                    '*** Todo esta bien
                Else
                    TxtError = "Agencia de Origen o de  Destino debe ser: " & SegLanmedex.Wp03a.Wp05f.P05fSuc
                    HayError = True
                End If

            Else
            End If
        Else
        End If

    End Sub
    ''' <summary>
    ''' A 0 document number means no filter, and the box is blanked to show that.
    ''' </summary>
    Private Sub Valida_Doc()
        ww45p.I45Doc = 0
        If IsNumeric(TxtDocSol.Text) Then ww45p.I45Doc = CInt(TxtDocSol.Text)
        If ww45p.I45Doc = 0 Then TxtDocSol.Text = ""
    End Sub
    ''' <summary>
    ''' The same rule applies to the client box: 0 means no filter and the box is emptied.
    ''' </summary>
    Private Sub Valida_Clt()
        ww45p.I45Clt = 0
        If IsNumeric(TxtCltSol.Text) Then ww45p.I45Clt = CInt(TxtCltSol.Text)
        If ww45p.I45Clt = 0 Then TxtCltSol.Text = ""
    End Sub
    ''' <summary>
    ''' LeeReg reads into Dt45p using the fields the validators set plus wQueVer.
    ''' AutoGenerateColumns is off, so only the columns defined on the grid appear, bound by name.
    ''' </summary>
    Private Sub Ubicar_Pedidos()

        ww45p.wQueVer = wQueVer

        Me.Cursor = Cursors.WaitCursor

        ww45p.LeeReg()

        DgInv45.AutoGenerateColumns = False
        DgInv45.DataSource = ww45p.Dt45p

        LblCanReg.Text = "Registros: " & ww45p.Dt45p.Rows.Count

        Me.Cursor = Cursors.Default

    End Sub
    ''' <summary>
    ''' Asks for confirmation before calling the delete on the current clInv45p with the company and
    ''' order number from the clicked row.
    ''' </summary>
    Private Sub Eliminar_Ped(ByVal pCia As Integer, ByVal pDoc As Integer)
        TxtError = "Esta seguro que quiere ELIMINAR la Orden: " & pDoc.ToString & " ?"

        wResp = MessageBox.Show(TxtError, "Transferencias", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If wResp = Windows.Forms.DialogResult.No Then Exit Sub


        Me.Cursor = Cursors.WaitCursor

        ww45p.Elimina_Reg45p(pCia, pDoc)

        Me.Cursor = Cursors.Default

    End Sub
    Private Sub Ver_Inv31(ByVal pCia As Integer, ByVal pAge As Integer, ByVal pQue As Integer, ByVal pAut As Integer)
        Dim f3 As New In3105a
        f3.In3105a_Doc(0, pAge, pQue, pAut)
    End Sub
    ''' <summary>
    ''' Copies the row's keys into ww45p and passes it to the detail screen while this form is
    ''' hidden. Valida_Todo replaces ww45p before the next search, so these overwritten fields do
    ''' not become filters.
    ''' </summary>
    Private Sub Ver_Detalle(ByVal pCia As Integer, ByVal pAge As Integer, ByVal pDoc As Integer)

        Me.Visible = False

        ww45p.I45Cia = pCia
        ww45p.I45Age = pAge
        ww45p.I45Doc = pDoc

        Dim f45 As New In4605a
        f45.In4605a_Doc(ww45p)

        Me.Visible = True

        TxtError = "Si hizo alguna Modificacion a Confirmacion, debe presionar el Boton 'REFRESCAR' para ver los Status actualizados."
        MostrarError()
    End Sub
    Private Sub ComboQueVer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboQueVer.SelectedIndexChanged
        ' Converts the first character of the selected text to the view code, so an item beginning
        ' with "3" gives 3, and then searches again at once.
        wQueVer = ComboQueVer.SelectedItem.substring(0, 1)
        Valida_Todo()
    End Sub
    ''' <summary>
    ''' Accepts only the digits 0 to 9 and Backspace typed into the numeric filter boxes.
    ''' </summary>
    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtDocSol.KeyPress, TxtCltSol.KeyPress, TxtAgeEnv.KeyPress, TxtAgeSol.KeyPress
        Dim wTecla As Char
        wTecla = e.KeyChar
        If (wTecla >= "0"c AndAlso wTecla <= "9"c) Or wTecla = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Replaces the status letters with a blank cell coloured by status. The comparisons are on
    ''' strings, so DBNull becomes " ", which sorts below "B" and is painted yellow.
    ''' </summary>
    Private Sub DgInv45_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DgInv45.CellFormatting
        Dim mForma As String

        mForma = DgInv45.Columns(e.ColumnIndex).Name.Trim.ToUpper

        '*** Status de Envio del Documento
        If mForma = "I45STA" Then
            If IsDBNull(e.Value) Then e.Value = " "
            Dim mStatus As String = e.Value
            ' Keeps the send status so the acknowledgment cell of the same row can use it. This
            ' relies on the I45STA column being formatted before I45STY.
            wAnterior = mStatus
            e.Value = " "

            If mStatus <= "B" Then e.CellStyle.BackColor = Color.Yellow
            If mStatus = "C" Then e.CellStyle.BackColor = Color.Orange
            If mStatus = "D" Then e.CellStyle.BackColor = Color.YellowGreen
            If mStatus > "D" Then e.CellStyle.BackColor = Color.Maroon
        End If

        '*** Acuse de Recibo en Sucursal
        If mForma = "I45STY" Then
            If IsDBNull(e.Value) Then e.Value = " "
            Dim mStatusY As String = e.Value
            ' Turns an empty string into " " so it reaches the missing-acknowledgment branch
            ' below.
            If mStatusY.Length < 1 Then mStatusY = " "
            e.Value = " "
            If mStatusY = "C" Then e.CellStyle.BackColor = Color.YellowGreen
            If mStatusY = "D" Then e.CellStyle.BackColor = Color.Black
            If mStatusY = "R" Then e.CellStyle.BackColor = Color.Maroon

            '*** Pintar acuse Faltante si no leyeron al llegar
            If mStatusY = " " Then
                ' With no acknowledgment, the row's send status picks the colour: "C" paints
                ' yellow and "D" paints pink.
                If wAnterior = "C" Then e.CellStyle.BackColor = Color.Yellow
                If wAnterior = "D" Then e.CellStyle.BackColor = Color.Pink
            End If

        End If


    End Sub

    ''' <summary>
    ''' Dispatches on the clicked column's name, and the keys come from the current row. The first
    ''' authorization opens with the row's I45Age, and the second opens with its I45Ag3.
    ''' </summary>
    Private Sub DgInv45_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgInv45.CellClick
        Dim wCampo As String

        If DgInv45.RowCount < 1 Then Exit Sub

        '*** Que campo fue el presionado
        Dim mCol As Integer = e.ColumnIndex
        ' A click on the row header has a column index of -1, and a click on a column header has a row index of -1.
        If mCol < 0 Or e.RowIndex < 0 Then Exit Sub

        wCampo = DgInv45.Columns(mCol).Name.Trim.ToUpper

        Dim mCia As Integer = DgInv45.CurrentRow.Cells("I45Cia").Value
        Dim mAge As Integer = DgInv45.CurrentRow.Cells("I45Age").Value
        Dim mDoc As Integer = DgInv45.CurrentRow.Cells("I45Doc").Value

        If wCampo = "BTNVER" Then Ver_Detalle(mCia, mAge, mDoc) : Exit Sub
        If wCampo = "BTNELI" Then Eliminar_Ped(mCia, mDoc) : Exit Sub
        If wCampo = "I45AUT1" Then Ver_Inv31(mCia, mAge, DgInv45.CurrentRow.Cells("I45Que1").Value, DgInv45.CurrentRow.Cells("I45Aut1").Value) : Exit Sub
        If wCampo = "I45AUT2" Then Ver_Inv31(mCia, DgInv45.CurrentRow.Cells("I45Ag3").Value, DgInv45.CurrentRow.Cells("I45Que2").Value, DgInv45.CurrentRow.Cells("I45Aut2").Value) : Exit Sub

    End Sub

    ''' <summary>
    ''' This and the following menu handlers hide this form while the other screen's method runs and
    ''' show it again when the call returns.
    ''' </summary>
    Private Sub MenuIn4106h_Click(sender As Object, e As EventArgs) Handles MenuIn4106h.Click
        Me.Visible = False

        Dim f As New In4106a
        f.Prg_In4106a()

        Me.Visible = True
    End Sub

    Private Sub MenuIn4601a_Click(sender As Object, e As EventArgs) Handles MenuIn4601a.Click
        Me.Visible = False

        Dim f01a As New In4601a
        f01a.Prg_In4601_a()

        Me.Visible = True
    End Sub
    Private Sub MenuIn4601d_Click(sender As Object, e As EventArgs) Handles MenuIn4601d.Click
        Me.Visible = False

        Dim f01d As New In4601d
        ' Passes the current destination and origin agency boxes as text, exactly as typed.
        f01d.Prg_In4601_d(TxtAgeEnv.Text, TxtAgeSol.Text)

        Me.Visible = True
    End Sub

    Private Sub MenuIn4646a_Click(sender As Object, e As EventArgs) Handles MenuIn4646a.Click
        Me.Visible = False
        Dim fa As New In4646a
        fa.Prg_In4646a()
        Me.Visible = True
    End Sub


    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        Valida_Todo()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    Private Sub In4606a_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
