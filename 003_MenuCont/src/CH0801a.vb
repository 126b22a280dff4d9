' Edits one voucher-type record held in the shared ConDTMem.wCon08a object, which carries data
' between the controls and the save, modify and delete calls. PrgCh0801a positions that object on
' the requested type, copies its fields into the controls and opens the form modally. Validation
' copies control values back into the same object. The buttons then ask it to persist, and its own
' HayError flag decides whether the form closes.
Imports SaguComun
Imports SaguComun.ConDTMem
Public Class CH0801a

#Region "Declaro Variables del Formulario"

    Private PrgTitulo As String
    Private TxtError As String
    Private HayError As Boolean
    ''' <summary>
    ''' Index pushed into BoxLOK: 0 for a locked record ("S"), 1 otherwise.
    ''' </summary>
    Private QueItem As Integer = 0

#End Region

    ''' <summary>
    ''' pTip selects the voucher type. UbicaTipInDt must run before MostrarTip so the controls show
    ''' that record, and ShowDialog blocks the caller until the form closes.
    ''' </summary>
    Public Sub PrgCh0801a(ByVal pTip As Integer)
        PrgTitulo = Me.Name & ": Mantenimiento de Tipo de Comprobantes y Número Automático "
        Me.Text = Me.Name & ",  Operador: " & SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SegSagu.Wp03a.P03aNIV

        ConDTMem.wCon08a.UbicaTipInDt(pTip)
        MostrarTip()

        ShowDialog()
    End Sub
    Private Sub MostrarTip()
        '''' Muestra la Empresa
        TxtC01CIA.Text = ConDTMem.wCon08a.C08Cia

        '''' Muestra el Tipo de Comprobante
        TxtC08TIP.Text = ConDTMem.wCon08a.C08Tip

        '''' Muestra el Nombre del Tipo de Comprobante
        TxtC08NOM.Text = ConDTMem.wCon08a.C08Nom.Trim

        '''' Muestra el numero automático seleccionado
        TxtC08NRO.Text = ConDTMem.wCon08a.C08Nro

        '''' Muestra si el Tipo de Comprobante esta Bloqueado
        If ConDTMem.wCon08a.C08Lok = "S" Then
            QueItem = 0
        Else
            QueItem = 1
        End If
        ' Setting the index raises BoxLOK_SelectedIndexChanged, which writes the first character
        ' of the chosen item back into C08Lok.
        BoxLOK.SelectedIndex = QueItem

        ''''' Muestra el Nivel de Seguridad
        TxtC08NIV.Text = ConDTMem.wCon08a.C08Niv

        ''''' Muestra el Ultimo Id Usado para Comprobantes
        TxtC08IdeCpb.Text = ConDTMem.wCon08a.C08IdeCpb

        '' Prepara para Iniciar
        BtnModificar.Enabled = False
        ' All three start disabled so only the buttons matching the record state end up enabled:
        ' an existing record can be modified or deleted, a new one only inserted.
        BtnEliminar.Enabled = False
        BtnInsertar.Enabled = False

        '''' Comprueba el Estado
        If ConDTMem.wCon08a.Existe Then
            BtnModificar.Enabled = True
            BtnEliminar.Enabled = True
        Else
            BtnInsertar.Enabled = True
        End If

    End Sub
    Private Sub ValidaNom()
        ' The name is stored trimmed and uppercased before the empty check, so "  caja " becomes
        ' "CAJA". A blank entry leaves an empty name in the record and flags the error.
        ConDTMem.wCon08a.C08Nom = TxtC08NOM.Text.Trim.ToUpper
        If ConDTMem.wCon08a.C08Nom = "" Then
            TxtError = " Debe Escribir Nombre o Descripción "
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
            TxtC08NOM.Focus()
        End If
    End Sub
    Private Sub ValidaNRO()
        ' A blank box becomes "0" so CInt has something to parse, giving C08Nro = 0.
        If TxtC08NRO.Text.Length() < 1 Then TxtC08NRO.Text = "0"
        ConDTMem.wCon08a.C08Nro = CInt(TxtC08NRO.Text)
    End Sub
    Private Sub ValidaNIV()
        If TxtC08NIV.Text.Length() < 1 Then TxtC08NIV.Text = "0"
        ConDTMem.wCon08a.C08Niv = CInt(TxtC08NIV.Text)
    End Sub
    Private Sub ValidaResto()
        ' Reset first so each button press starts clean. Each later check runs only while no
        ' earlier one failed, so at most one message appears.
        HayError = False

        If Not HayError Then ValidaNom()
        If Not HayError Then ValidaNRO()
        If Not HayError Then ValidaNIV()
    End Sub
    Private Sub TxtNumero_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtC08NRO.KeyPress, TxtC08NIV.KeyPress
        Dim ch As Char = e.KeyChar
        ' Backspace is allowed alongside digits so the user can still erase. Every other typed key
        ' is swallowed.
        If (ch >= "0"c AndAlso ch <= "9"c) = True Or ch = ChrW(Keys.Back) Then  ' Tambien permite Borrar
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub BoxLOK_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BoxLOK.SelectedIndexChanged
        TxtC08LOK.Text = BoxLOK.SelectedItem.Substring(0, 1)
        ConDTMem.wCon08a.C08Lok = TxtC08LOK.Text
    End Sub
    Private Sub BtnInsertar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnInsertar.Click
        ValidaResto()
        If Not HayError Then
            ConDTMem.wCon08a.GrabaReg()
            ' This is the data object's own flag set by GrabaReg, separate from the form's
            ' validation flag. On failure the form stays open so the user can retry.
            If Not ConDTMem.wCon08a.HayError Then
                MessageBox.Show(" Registro Grabado correctamente ", PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Close()
            Else
                MessageBox.Show(" No se pudo incorporar su Registro", PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If
    End Sub
    Private Sub BtnModificar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnModificar.Click

        ValidaResto()
        If Not HayError Then
            ConDTMem.wCon08a.Modificar()
            If Not ConDTMem.wCon08a.HayError Then
                MessageBox.Show(" Registro Modificado correctamente ", " Aviso de Accion ", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Close()
            Else
                MessageBox.Show(" No se pudo MODIFICAR su Registro", " Avise inmediatamente ", MessageBoxButtons.OK, MessageBoxIcon.Error)

            End If
        End If
    End Sub

    Private Sub BtnEliminar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnEliminar.Click
        TxtError = "Esta seguro que quiere ELIMINAR de forma DEFINITIVA este tipo de Comprobante ? "
        Dim Elije As New MsgBoxResult
        Elije = MessageBox.Show(TxtError, " PRECAUCION ", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        ' Only an explicit Yes deletes; No leaves the record and the form untouched.
        If Elije = MsgBoxResult.Yes Then
            ConDTMem.wCon08a.EliminaReg()
            If Not ConDTMem.wCon08a.HayError Then
                MessageBox.Show(" Registro Eliminado correctamente ", " Aviso de Accion ", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Close()
            Else
                MessageBox.Show(" No se pudo ELIMINAR su Registro", " Avise inmediatamente ", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If

    End Sub

    Private Sub BtnSalir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

End Class
