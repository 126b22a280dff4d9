' Maintains a company's exchange-rate records. It lists them in a grid, lets the user edit the
' global rate (TasaC) of a chosen row, and opens the In5202b and In5202d forms for further
' calculations. All steps share one ClInv52t1 object, ww52t1. Grid clicks set its I51 keys, the
' locate step and the text boxes fill its I521 fields, and saving writes them back. HayError and
' TxtError carry the result of validation and lookup, so callers can stop early. PrgIn5202a must
' be the entry call, because it loads today's rate and the grid before showing the form.
Imports MenuFact.LanmedexFact


Public Class In5202a
    Private ww51 As ClInv51 = Nothing
    Private ww52t1 As ClInv52t1 = Nothing
    ''' <summary>
    ''' Used as the caption of every message box shown by this form.
    ''' </summary>
    Private PrgTitulo As String = " In5202a - Mantenimiento Tasa de Cambio "
    Private TxtError As String = ""
    Private HayError As Boolean = False
    Private StatusValida As Boolean = False
    Private SiExiste As Boolean = False
    Private QueItem As Integer = 0
    ''' <summary>
    ''' Set once when the form opens; Mostrar_Datos reuses it and BtnPorcentual_Click passes it on
    ''' as TasaBCV.
    ''' </summary>
    Private TasaDeHoy As Decimal = 0

    ''' <summary>
    ''' A user whose level is above 2, such as 3, gets the form closed before any data is loaded.
    ''' ShowDialog blocks until the user leaves.
    ''' </summary>
    Public Sub PrgIn5202a()
        Me.Text = Me.Name + ", " + "Usuario: " + SegLanmedex.Wp03a.P03aNombre.Trim() + ", " + "Nivel:" + CStr(SegLanmedex.Wp03a.P03aNIV)
        Me.LblCia.Text = FacDTMem.ww01a.I01Nom.Trim()
        If SegLanmedex.Wp03a.P03aNIV > 2 Then
            Me.Close()
            Exit Sub
        End If
        FacDTMem.Cargar_Nu67Mny()
        FacDTMem.Dame_Usd_Hoy(TasaDeHoy)
        TxtI521TasaH.Text = CStr(TasaDeHoy)
        TxtI521Dat.Text = FacDTMem.ww00a.I00Hoy

        Cargar_Dg()
        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' Builds a fresh ww52t1 on every reload, so earlier row keys and the Existe flag are dropped.
    ''' The buttons are hidden because no row is selected yet.
    ''' </summary>
    Private Sub Cargar_Dg()
        ww52t1 = New ClInv52t1()
        ww52t1.I521Cia = FacDTMem.ww01a.I01Cia
        ww52t1.LeeReg()
        Dg52a.AutoGenerateColumns = False
        Dg52a.DataSource = ww52t1.Dt52t1
        Apaga_Botones()
    End Sub

    Private Sub Apaga_Botones()
        Btn_Modificar.Visible = False
        Btn_Calcular.Visible = False
    End Sub


    ''' <summary>
    ''' Clears Existe, so after saving, Calcular_PVP_Bs stays inactive until another row is located.
    ''' </summary>
    Private Sub Valida_Todo()
        ww52t1.Existe = False
        HayError = False
        If HayError = False Then Valida_Tasa_C()
        Mostrar_Error()
    End Sub


    ''' <summary>
    ''' Shows the pending message once, then clears it so it does not appear again on a later call.
    ''' </summary>
    Private Sub Mostrar_Error()
        If TxtError.Length > 0 Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            TxtError = ""
        End If
    End Sub

    ''' <summary>
    ''' Both rates are zeroed before Recibe_Monto reads the text boxes. Only a zero TasaC is
    ''' rejected; TasaH is taken from its box with no check.
    ''' </summary>
    Private Sub Valida_Tasa_C()
        ww52t1.I521TasaC = 0
        FacDTMem.Recibe_Monto(ww52t1.I521TasaC, TxtI521TasaC.Text)
        ww52t1.I521TasaH = 0
        FacDTMem.Recibe_Monto(ww52t1.I521TasaH, TxtI521TasaH.Text)
        If ww52t1.I521TasaC = 0 Then
            TxtError = "Debe Colocar el Valor de la Tasa Global "
            HayError = True
            TxtI521TasaC.Focus()
        End If
    End Sub


    Private Sub Limpia_Datos()
        TxtI521Nro.Text = ""
        TxtI521TasaC.Text = ""
    End Sub

    ''' <summary>
    ''' TasaH and the date always show today's values, not the values stored in the record.
    ''' </summary>
    Private Sub Mostrar_Datos()
        TxtI521Nro.Text = CStr(ww52t1.I51Nro)
        TxtI521TasaC.Text = CStr(ww52t1.I521TasaC)
        TxtI521TasaH.Text = CStr(TasaDeHoy)
        TxtI521Dat.Text = FacDTMem.ww00a.I00Hoy
    End Sub


    Private Sub Modificar_Lista()
        Ubicar_En_Dt()
        If HayError = True Then Exit Sub
        Mostrar_Datos()
        Btn_Modificar.Visible = True
    End Sub


    ''' <summary>
    ''' Runs only if the last lookup found the record, and only when the I51 keys equal the I521
    ''' keys. Modifica_New runs first, then this form hides until PrgIn5202b returns.
    ''' </summary>
    Private Sub Calcular_PVP_Bs()
        If ww52t1.Existe = False Then Exit Sub
        Mostrar_Datos()
        If ww52t1.I51Cia <> ww52t1.I521Cia Or ww52t1.I51Nro <> ww52t1.I521Nro Then Exit Sub
        Me.Cursor = Cursors.WaitCursor

        ww52t1.Modifica_New()
        Me.Visible = False
        Dim PrgCal As New In5202b
        PrgCal.PrgIn5202b(ww52t1)
        Me.Visible = True
        Me.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' Searches using the I51 keys that the grid click placed in ww52t1, and reports a failure
    ''' right away.
    ''' </summary>
    Private Sub Ubicar_En_Dt()
        HayError = False

        ww52t1.Ubicar_En_Dt(ww52t1.I51Cia, ww52t1.I51Nro)

        If ww52t1.Existe = False Then
            TxtError = "No pude Ubicar el Registro: " + vbCrLf + "Cia.: " + CStr(ww52t1.I51Cia) + ", Nro.: " + CStr(ww52t1.I51Nro)
            HayError = True
            Mostrar_Error()
            Exit Sub
        End If
    End Sub


    ''' <summary>
    ''' A zero I521Cia or I521Nro marks a new record. For example, a row with I51Cia 1, I51Nro 5 and
    ''' I521Nro 0 is saved through Graba_Reg as Cia 1, Nro 5.
    ''' </summary>
    Private Sub BtnModificar_Click(sender As Object, e As EventArgs) Handles Btn_Modificar.Click

        Valida_Todo()
        If HayError = True Then
            Exit Sub
        End If

        If ww52t1.I521Cia = 0 Or ww52t1.I521Nro = 0 Then
            ww52t1.I521Cia = ww52t1.I51Cia
            ww52t1.I521Nro = ww52t1.I51Nro
            ww52t1.Graba_Reg()
        Else
            ww52t1.Modifica_Reg()
        End If
        Limpia_Datos()
        Cargar_Dg()
    End Sub


    ''' <summary>
    ''' Lets through digits, Backspace and the user's decimal sign only; every other key is
    ''' swallowed.
    ''' </summary>
    Private Sub SoloMontos_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtI521TasaC.KeyPress
        Dim ValKey As Char = e.KeyChar

        If (ValKey >= "0"c AndAlso ValKey <= "9"c) = True Or ValKey = ChrW(Keys.Back) Or CStr(ValKey) = SegLanmedex.Signo_Dec_User Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub


    ''' <summary>
    ''' The column is found by its uppercased name. Clicks on a header, where the index is -1, are
    ''' ignored.
    ''' </summary>
    Private Sub Dg52a_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles Dg52a.CellClick
        Dim QueRow As Integer
        Dim QueCol As Integer
        Dim LetraCampo As String

        If Dg52a.RowCount < 1 Then
            Exit Sub
        End If

        QueRow = e.RowIndex
        QueCol = e.ColumnIndex
        If QueCol < 0 Or QueRow < 0 Then
            Exit Sub
        End If

        LetraCampo = Dg52a.Columns(QueCol).Name.Trim().ToUpper()

        If LetraCampo = "BTNMOD" Then
            ww52t1.I51Cia = CInt(Dg52a.CurrentRow.Cells("I51Cia").Value)
            ww52t1.I51Nro = CInt(Dg52a.CurrentRow.Cells("I51Nro").Value)
            Apaga_Botones()
            Modificar_Lista()
        ElseIf LetraCampo = "BTNSEL" Then
            ww52t1.I51Cia = CInt(Dg52a.CurrentRow.Cells("I51Cia").Value)
            ww52t1.I51Nro = CInt(Dg52a.CurrentRow.Cells("I51Nro").Value)
            Apaga_Botones()
            Ubicar_En_Dt()
            If HayError = True Then Exit Sub
            Mostrar_Datos()
            ' Calcular is offered only when the located row already holds a rate record for the
            ' same company.
            If ww52t1.I51Cia = ww52t1.I521Cia Then
                Btn_Calcular.Visible = True
            End If
        End If
    End Sub

    Private Sub Btn_Calcular_Click(sender As Object, e As EventArgs) Handles Btn_Calcular.Click
        Calcular_PVP_Bs()
        Apaga_Botones()
    End Sub

    ''' <summary>
    ''' Hands In5202d the I521 keys and today's rate, hiding this form until PrgIn5202d returns.
    ''' </summary>
    Private Sub BtnPorcentual_Click(sender As Object, e As EventArgs) Handles BtnPorcentual.Click
        If ww52t1 Is Nothing Then Exit Sub
        ww51 = New ClInv51
        ww51.I51Cia = ww52t1.I521Cia
        ww51.I51Nro = ww52t1.I521Nro
        ww51.TasaBCV = TasaDeHoy
        Me.Visible = False
        Dim PrgPor As New In5202d
        PrgPor.PrgIn5202d(ww51)
        Me.Visible = True
    End Sub

    ''' <summary>
    ''' Clears the fields and reloads the grid, which discards the current selection.
    ''' </summary>
    Private Sub Btn_Enter_Click(sender As Object, e As EventArgs) Handles Btn_Enter.Click
        Limpia_Datos()
        Cargar_Dg()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

End Class
