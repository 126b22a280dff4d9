' Screen for choosing which company code to add or modify. MantenimientoINV01 titles the window
' with the operator's name and level, pre-fills the code and name, and shows the form modally. The
' code can be typed, limited to digits, or picked through the IN0106a lookup. Validating rejects a
' zero code, hides this form while IN0101a maintains that company, and then closes it so control
' returns to the caller.
Imports LanmedexFact.SegLanmedex

Public Class IN0101

    ' ------------------------------------------------------- '
    '    MODULO  DE COMPAÑIAS ENTIDAD INV01                   '
    ' ------------------------------------------------------- '
    Dim Programa As String = "IN0101"
    Dim PrgTitulo As String = " IN0101 - Incorporación y Modificación de Compañías "
    ''' <summary>
    ''' Holds the validated code that is passed to IN0101a.
    ''' </summary>
    Dim SavCia As Integer              'Grabar la Compañia Ingresada
    Dim strTabla As String             'Tabla
    Dim strCampos As String            'Campos
    Dim strFiltro As String            'Condición
    Dim strOrden As String             'Ordenamiento
    Dim strValores As String           'Valores
    Dim TxtError As String             'Mensajes de Error
    Dim HayError As Boolean            'Hay Error
    Dim IN49 As Boolean
    Dim Numero As Integer
    '
    '
    ' ----------------------------------------------------------------------------------------- '
    ' ENTRADA - REPASO
    ' ----------------------------------------------------------------------------------------- '
    Public Function MantenimientoINV01(pCiaNro As Integer, pCiaNam As String) As String

        ' The new title wraps the designer title between the form name and the operator data from
        ' SegLanmedex.Wp03a.
        Me.Text = Me.Name & " " & Me.Text.Trim & ",  Operador: " & SegLanmedex.Wp03a.P03aNombre.Trim & ", Nivel:" & SegLanmedex.Wp03a.P03aNIV

        TxtI01CIA.Text = pCiaNro
        lblCiaNam.Text = pCiaNam

        Me.ShowDialog()
        ' "Ok" is returned whether or not a company was validated.
        Return "Ok"
    End Function

    '
    ' --------------------------------------------------------------------- '
    ' VALIDACION RECIBIDO DE DATOS POR TECLADO
    ' --------------------------------------------------------------------- '
    Private Sub TxtI01CIA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtI01CIA.KeyPress
        Dim KeyAscii As Char = e.KeyChar
        ' Only the digits 0 to 9 and backspace are let through. With MaxLength 2, a
        ' typed code ranges from 0 to 99.
        If (KeyAscii >= "0"c AndAlso KeyAscii <= "9"c) Or KeyAscii = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub BtnVer_Click(sender As Object, e As EventArgs) Handles BtnVer.Click

        Dim w As New IN0106a

        w.ConsultaINV01CIA()

        ' When the lookup closes without a pick, its result is Nothing and the fields already on
        ' screen are kept.
        If w.RetornoIN0106a Is Nothing Then Exit Sub

        TxtI01CIA.Text = w.RetornoIN0106a.I01CIA
        lblCiaNam.Text = w.RetornoIN0106a.I01NOM

    End Sub

    '
    ' ---------------------------------------------------------------- '
    ' VALIDACION  CODIGO DE COMPAÑIA
    ' ---------------------------------------------------------------- '
    Private Sub BtnValidar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnValidar.Click

        ' A blank box becomes "0" so the conversion below succeeds and the zero check rejects it.
        ' For example, blank gives SavCia 0 and an error, while "07" gives SavCia 7.
        If TxtI01CIA.Text = "" Then TxtI01CIA.Text = "0"
        SavCia = CType(TxtI01CIA.Text, Integer)
        '
        If SavCia = 0 Then
            TxtError = " El Código de la Compañía NO puede ser Ceros... "
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
            TxtI01CIA.Focus()
            Exit Sub
        End If
        '
        'Agregar/Modificar Compañías
        Dim w As New IN0101a
        ' This form is hidden while the IN0101a maintenance screen runs and shown again when that
        ' call returns.
        Me.Visible = False
        w.MantenimientoINV01a(SavCia)
        Me.Visible = True

        ' Closing ends this form's ShowDialog, so MantenimientoINV01 goes on to return.
        Me.Close()

    End Sub
    '
    Private Sub BtnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
