' A Windows Forms dialog that maintains purchase parameters keyed by company, product type, line,
' sub-line and a two-character cost-range code. MantOrc11 fills the header from the in-memory
' company and type records in SaguFact.FacDTMem, loads the matching rows into the grid, and then
' shows the form modally. Valida_Todo checks the entered keys and stores the accepted values in
' the Sav fields. Those fields, not the textboxes, drive Agregar_Parametro, which finds or seeds a
' ClOrc11 record and passes it to the Oc1101a editor. After each edit the grid is rebuilt from a
' new ClOrc11 instance.
Option Strict Off
Option Explicit On

Imports HSRutSer

Public Class Oc1101
    Public RetornoOc1101 As RetornoOc1101 = Nothing
    ''' <summary>
    ''' Shared record object that the load, the lookups and the editor all work on. It is Nothing
    ''' until Cargar_Parametros_EnCl first runs, and each reload replaces it.
    ''' </summary>
    Dim wOc11 As ClOrc11 = Nothing
    Dim PrgOc1101a As New Oc1101a
    '-
    Dim Programa As String = "Oc1101"
    Dim PrgTitulo As String = " Oc1101 - Mantenimiento Parametros para Compra "
    '-
    Dim TxtError As String       'Mensajes de Validaciones de Datos 
    Dim HayError As Boolean      'true : si hay Mensajes de validaciones para desplegar
    ''' <summary>
    ''' The Sav fields hold the last validated key values, and later steps build record keys from
    ''' them.
    ''' </summary>
    Dim SavCia As Integer = 0
    Dim SavTip As Integer = 0
    Dim SavLin As Integer = 0
    Dim SavSub As Integer = 0
    Dim SavOrden As String = "" 'Rango de Costo
    Dim wCbIndex As Integer = 0 'Indice en Combo de Rango de Costo

    Public Sub MantOrc11()
        Me.Text = Me.Text + " Operador: " & SaguFact.SegSagu.Wp03a.P03aNIV & ", Nivel: " & SaguFact.SegSagu.Wp03a.P03aNIV
        SavCia = SaguFact.FacDTMem.ww01a.I01Cia
        LblCiaNam.Text = SaguFact.FacDTMem.ww01a.I01Nom.Trim
        '- Cargar formulario
        SavTip = SaguFact.FacDTMem.ww10t.I10Tip
        TxtO11Tip.Text = SavTip
        LblTipNam.Text = SaguFact.FacDTMem.ww10t.I10Nam.Trim
        TxtO11Lin.Text = "0"
        LblLinNam.Text = ""
        TxtO11Sub.Text = "0"
        LblSubNam.Text = ""
        '
        ComboRangoCosto.SelectedIndex = -1
        ' Runs before any validation, so the first load uses the company's current type with
        ' whatever line and sub-line are already in SavLin and SavSub.
        Cargar_Parametros_EnCl()
        '
        HayError = False
        Me.ShowDialog()
    End Sub
    ''' <summary>
    ''' The checks run in a chain that stops at the first failure. Each failing check sets TxtError
    ''' and HayError and moves focus to the offending field, and one message box then reports it.
    ''' </summary>
    Private Sub Valida_Todo()
        HayError = False
        TxtError = ""
        'Validaciones de campos
        If HayError = False Then ValidaTip()
        If HayError = False Then ValidaLinea()
        If HayError = False Then ValidaSubLinea()
        'Rango de Costo
        If HayError = False Then
            If ComboRangoCosto.SelectedIndex < 0 Then
                TxtError = "Seleccione el Rango de COSTO "
                HayError = True
                ComboRangoCosto.Focus()
                Exit Sub
            End If
            ' The first two characters of the item become the order code. An item beginning "3D"
            ' gives "3D", which Costo_Min_Max maps to 1000–10000.
            TxtO11Orden.Text = ComboRangoCosto.SelectedItem.substring(0, 2)
            SavOrden = TxtO11Orden.Text
            wOc11.NamOrden = ComboRangoCosto.SelectedItem
        End If

        'Mostrar Mensaje de Error
        If HayError = True Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            TxtO11Lin.Focus()
        End If
    End Sub
    Private Sub ValidaTip()
        '
        LblTipNam.Text = ""
        SavTip = 0
        ' Empty or non-numeric text leaves SavTip at 0, and the next check rejects it.
        If IsNumeric(TxtO11Tip.Text) Then SavTip = CInt(TxtO11Tip.Text)
        If SavTip = 0 Then
            TxtError = "El Código de TIPO de PRODUCTO debe ser Valido y Diferente de Ceros "
            HayError = True
            TxtO11Tip.Focus()
            Exit Sub
        End If
        '
        If SaguFact.FacDTMem.ww10t Is Nothing Then SaguFact.FacDTMem.CargarInv10Tip()
        SaguFact.FacDTMem.ww10t.Ubicar_En_Dt(SavTip)
        If Not SaguFact.FacDTMem.ww10t.Existe Then
            TxtError = "NO existe el TIPO de PRODUCTO.. "
            HayError = True
            TxtO11Tip.Focus()
        Else
            LblTipNam.Text = SaguFact.FacDTMem.ww10t.I10Nam.Trim
        End If

    End Sub
    Private Sub ValidaLinea()
        If SaguFact.FacDTMem.ww11a Is Nothing Then SaguFact.FacDTMem.CargarInv11()
        ' SavSub is cleared here as well, so a rejected line never leaves a stale sub-line key
        ' behind.
        SavLin = 0
        SavSub = 0
        If IsNumeric(TxtO11Lin.Text) Then SavLin = CInt(TxtO11Lin.Text)
        ' A line of 0 is a wildcard for every line, and the sub-line is blanked because it has no
        ' meaning without a line.
        If SavLin = 0 Then
            LblLinNam.Text = "Vale para TODAS las Lineas"
            TxtO11Sub.Text = ""
        Else
            SaguFact.FacDTMem.ww11a.UbicarEnDt(SavLin, SavSub, LblLinNam.Text, LblSubNam.Text)
            If Not SaguFact.FacDTMem.ww11a.Existe Then
                TxtError = "NO existe la LINEA "
                HayError = True
                ' Resets the key so that a failed line is not used in the next load or save.
                SavLin = 0
            Else
            End If
        End If
    End Sub
    Private Sub ValidaSubLinea()
        SavSub = 0
        LblSubNam.Text = ""
        If SavLin = 0 Then Exit Sub
        If IsNumeric(TxtO11Sub.Text) Then SavSub = CInt(TxtO11Sub.Text)
        If SavSub = 0 Then
            LblSubNam.Text = "Vale para TODAS las Sub-Lineas"
        Else
            SaguFact.FacDTMem.ww11a.UbicarEnDt(SavLin, SavSub, LblLinNam.Text, LblSubNam.Text)
            If Not SaguFact.FacDTMem.ww11a.Existe Then
                TxtError = "NO existe la SUB-LINEA "
                HayError = True
                SavSub = 0
            Else
            End If
        End If
    End Sub
    ''' <summary>
    ''' The combo entry is matched against wOc11.O11Orden, not pOrd. Mostrar_Parametro passes that
    ''' same value, so the two agree.
    ''' </summary>
    Private Sub Ubicar_Orden(pOrd As String)
        SaguFact.FacDTMem.BuscarEnComboBox(ComboRangoCosto, wCbIndex, wOc11.O11Orden)
        TxtO11Orden.Text = pOrd
    End Sub
    ''' <summary>
    ''' A fresh ClOrc11 is filtered by the current type, line and sub-line, with an empty order
    ''' code. Its Dt11s table is bound with AutoGenerateColumns off, so only the designer's columns
    ''' appear.
    ''' </summary>
    Private Sub Cargar_Parametros_EnCl()
        wOc11 = New ClOrc11
        wOc11.O11Tip = SavTip
        wOc11.O11Lin = SavLin
        wOc11.O11Sub = SavSub
        wOc11.O11Orden = ""
        wOc11.LeeReg()
        Dg11p.AutoGenerateColumns = False
        Dg11p.DataSource = wOc11.Dt11s


    End Sub
    ''' <summary>
    ''' Fills the key from the Sav fields, seeds the cost bounds when no record exists, and opens
    ''' the editor. It then clears SavSub and SavOrden, so the reload lists by type and line only.
    ''' </summary>
    Private Sub Agregar_Parametro()
        wOc11.O11Cia = SavCia
        wOc11.O11Tip = SavTip
        wOc11.O11Lin = SavLin
        wOc11.O11Sub = SavSub
        wOc11.O11Orden = SavOrden
        wOc11.Ubicar_En_Dt(wOc11.O11Cia, wOc11.O11Tip, wOc11.O11Lin, wOc11.O11Sub, wOc11.O11Orden)
        If wOc11.Existe = False Then
            'SI NO existe, se inicializa con Valores 
            Costo_Min_Max()
        End If
        PrgOc1101a.MantOrc11a(wOc11)
        SavSub = 0
        SavOrden = ""
        Cargar_Parametros_EnCl()
    End Sub
    ''' <summary>
    ''' Each code covers one power of ten, for example "2D" gives 100 to 1000. Any other code,
    ''' including an empty one, gets 0 to 9000000.
    ''' </summary>
    Private Sub Costo_Min_Max()
        Select Case wOc11.O11Orden.Trim
            Case "1D"
                wOc11.O11CostoD = 0
                wOc11.O11CostoH = 100
            Case "2D"
                wOc11.O11CostoD = 100
                wOc11.O11CostoH = 1000
            Case "3D"
                wOc11.O11CostoD = 1000
                wOc11.O11CostoH = 10000
            Case "4D"
                wOc11.O11CostoD = 10000
                wOc11.O11CostoH = 100000
            Case "5D"
                wOc11.O11CostoD = 100000
                wOc11.O11CostoH = 1000000
            Case Else
                wOc11.O11CostoD = 0
                wOc11.O11CostoH = 9000000
        End Select


    End Sub
    ''' <summary>
    ''' Copies the record that Ubicar_En_Dt located into the form, taking the type, line and
    ''' sub-line names from the record itself.
    ''' </summary>
    Private Sub Mostrar_Parametro()
        '
        TxtO11Tip.Text = wOc11.O11Tip
        LblTipNam.Text = wOc11.I10Nam.Trim
        '
        TxtO11Lin.Text = wOc11.O11Lin
        LblLinNam.Text = wOc11.I11Nam.Trim
        '
        TxtO11Sub.Text = wOc11.O11Sub
        LblSubNam.Text = wOc11.I12Nam.Trim
        '
        Ubicar_Orden(wOc11.O11Orden)

    End Sub
    Private Sub TxtO11Tip_DoubleClick(sender As Object, e As EventArgs) Handles TxtO11Tip.DoubleClick
        Dim Prg As New IN1006a

        Prg.ConsultaInv10()
        If Not Prg.RetornoIN1006a Is Nothing Then
            TxtO11Tip.Text = Prg.RetornoIN1006a.I10TIP
        End If
        ' Validation runs whether or not a type was picked, so the label and SavTip always reflect
        ' the textbox.
        ValidaTip()

    End Sub
    Private Sub TxtO11Lin_DoubleClick(sender As Object, e As EventArgs) Handles TxtO11Lin.DoubleClick
        Dim Prg As New IN1106a
        Dim Linea As Integer = 0

        Prg.PrgIn1106a(Linea)
        If Not Prg.RetornoIN1106a Is Nothing Then
            TxtO11Lin.Text = Prg.RetornoIN1106a.I11Lin
            LblLinNam.Text = Prg.RetornoIN1106a.I11Nam
        End If

    End Sub

    Private Sub TxtO11Sub_DoubleClick(sender As Object, e As EventArgs) Handles TxtO11Sub.DoubleClick
        Dim Prg As New IN1106a
        ' Needs a line that has already been validated (SavLin > 0) so the sub-line picker can be
        ' scoped to it.
        If SavLin > 0 AndAlso IsNumeric(TxtO11Lin.Text) Then
            Prg.PrgIn1106a(CInt(TxtO11Lin.Text))
            If Not Prg.RetornoIN1106a Is Nothing Then
                TxtO11Sub.Text = Prg.RetornoIN1106a.I12Sub
                LblSubNam.Text = Prg.RetornoIN1106a.I12Nam
            End If
        End If
    End Sub

    Private Sub Dg11p_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles Dg11p.CellClick
        ' The header row (index -1) and column 0 are ignored.
        If e.RowIndex < 0 Then Exit Sub
        If Dg11p.RowCount > 0 Then
            Dim ColNum As Integer = e.ColumnIndex
            If ColNum > 0 Then
                Dim ColNam = Dg11p.Columns(ColNum).Name.Trim.ToUpper
                If ColNam = "BTNSEL" Then
                    ' The values are read from the bound row by column name through late binding,
                    ' which Option Strict Off permits.
                    SavCia = Dg11p.CurrentRow.DataBoundItem("O11Cia")
                    SavTip = Dg11p.CurrentRow.DataBoundItem("O11Tip")
                    SavLin = Dg11p.CurrentRow.DataBoundItem("O11Lin")
                    SavSub = Dg11p.CurrentRow.DataBoundItem("O11Sub")
                    SavOrden = Dg11p.CurrentRow.DataBoundItem("O11Orden")
                    ' The select button only locates and displays the row. Nothing is edited.
                    wOc11.Ubicar_En_Dt(SavCia, SavTip, SavLin, SavSub, SavOrden)
                    Mostrar_Parametro()
                    Exit Sub
                ElseIf ColNam = "BTNMOD" Then
                    SavCia = Dg11p.CurrentRow.DataBoundItem("O11Cia")
                    SavTip = Dg11p.CurrentRow.DataBoundItem("O11Tip")
                    SavLin = Dg11p.CurrentRow.DataBoundItem("O11Lin")
                    SavSub = Dg11p.CurrentRow.DataBoundItem("O11Sub")
                    SavOrden = Dg11p.CurrentRow.DataBoundItem("O11Orden")
                    ' The modify button opens the editor for the row's full key. Agregar_Parametro
                    ' already reloads the grid, and the next line reloads it again.
                    Agregar_Parametro()
                    Cargar_Parametros_EnCl()
                End If
            End If
        End If


    End Sub

    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtO11Tip.KeyPress, TxtO11Sub.KeyPress, TxtO11Lin.KeyPress

        Dim Tecla As Char
        Tecla = e.KeyChar
        ' Only digits and backspace pass. Pasted text bypasses this filter, so the validators
        ' still test IsNumeric.
        If (Tecla >= "0"c AndAlso Tecla <= "9"c) Or Tecla = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub BtnEnter_Click(sender As Object, e As EventArgs) Handles BtnEnter.Click
        Valida_Todo()
        ' The grid reloads even after a validation error, using the Sav values left behind, which
        ' failed checks reset to 0.
        Cargar_Parametros_EnCl()
    End Sub
    Private Sub BtnAgregar_Click(sender As Object, e As EventArgs) Handles BtnAgregar.Click
        Valida_Todo()
        ' Saving happens only when every check passed and a cost range is selected.
        If HayError = False Then
            Agregar_Parametro()
            Cargar_Parametros_EnCl()
        End If
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    Private Sub ComboRangoCosto_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboRangoCosto.SelectedIndexChanged
        ' The Try covers the case where no item is selected, including the reset to -1 in
        ' MantOrc11 before wOc11 exists. In that case the code box shows "**".
        Try
            TxtO11Orden.Text = ComboRangoCosto.SelectedItem.substring(0, 2)
            wOc11.NamOrden = ComboRangoCosto.SelectedItem
        Catch ex As Exception
            TxtO11Orden.Text = "**"
        End Try
    End Sub
End Class
