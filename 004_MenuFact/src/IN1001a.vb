' Edits one product-type record handed in by the caller and shows the commodity rows linked to its
' type code in a grid. MantInv10Tipa stores the record, fills the controls through ValidaTipo,
' which also loads the grid through BuscaCommodities, and then opens the form modally. Insert and
' Modify first run ValidaResto, which checks the name and copies the controls back into the
' record; they save and close only if HayError is still False. Delete saves nothing from the
' controls.
Imports LanmedexFact.SegLanmedex

Public Class IN1001a
    Private ww10t As clInv10 = Nothing
    Private ww10c As clInv10t = Nothing
    Private DTw As DataTable
    Private strTabla As String
    Private strCampos As String
    Private strFiltro As String
    Private strOrden As String
    Private strValores As String
    Private Programa As String = "IN1001"
    Private PrgTitulo As String = " IN1001a - Mantenimiento Tipos de Producto "
    Private TxtError As String
    Private HayError As Boolean
    Private IN49 As Boolean

    Public Sub MantInv10Tipa(ByRef pww10 As clInv10)
        ' The caption shows the form name plus the user name and level taken from the login
        ' module.
        Text = Name + ", Usuario: " + SegLanmedex.Wp03a.P03aNombre.Trim + ",  Nivel: " + CStr(SegLanmedex.Wp03a.P03aNIV)
        '---------------------
        ww10t = pww10
        ' The controls must be filled before ShowDialog, because ShowDialog blocks until the form
        ' closes.
        Call ValidaTipo()
        ShowDialog()
    End Sub

    Private Sub ValidaTipo()
        BtnInsertar.Enabled = True
        BtnModificar.Enabled = True
        BtnEliminar.Enabled = True

        ' A record that already exists can only be modified or deleted, and a new one can only be
        ' inserted.
        If ww10t.Existe Then
            BtnInsertar.Enabled = False
        Else
            BtnModificar.Enabled = False
            BtnEliminar.Enabled = False
        End If

        TxtI10TIP.Text = ww10t.I10Tip
        TxtI10NAM.Text = ww10t.I10Nam.Trim
        TxtI10IVA.Text = ww10t.I10Iva
        TxtI10DC1.Text = ww10t.I10Dc1
        TxtI10DC2.Text = ww10t.I10Dc2
        TxtI10DC3.Text = ww10t.I10Dc3

        TxtI10SEQ.Text = ww10t.I10SEQ.Trim.ToUpper

        ' Any stored value other than "S" after trimming and upper-casing, including blank,
        ' selects the second combo item.
        If TxtI10SEQ.Text = "S" Then
            BoxSEQ.SelectedIndex = 0
        Else
            BoxSEQ.SelectedIndex = 1
        End If

        TxtI10FXU.Text = ww10t.I10FxU.Trim.ToUpper

        If TxtI10FXU.Text = "S" Then
            BoxFXU.SelectedIndex = 0
        Else
            BoxFXU.SelectedIndex = 1
        End If

        Call BuscaCommodities()
    End Sub

    Private Sub BuscaCommodities()

        ww10c = New clInv10t
        ' The commodity lookup is keyed by the type code of the record being edited, and LeeReg_2
        ' fills Dt10T for the grid.
        ww10c.I10CTip = ww10t.I10Tip

        ww10c.LeeReg_2()

        ' Auto-generation is turned off so that only the grid's predefined columns show.
        DgInv10.AutoGenerateColumns = False
        DgInv10.DataSource = ww10c.Dt10T

    End Sub

    Private Sub ValidaResto()

        ' The button handlers read HayError after this returns to decide whether to save.
        HayError = False

        TxtI10NAM.Text = TxtI10NAM.Text.Trim.ToUpper

        If TxtI10NAM.Text = "" Then
            TxtError = "Debe colocar la descripcion del Tipo de Producto"
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
            TxtI10NAM.Focus()
        Else

            ' Blank amount fields are set to "0" so that no empty amount is written back.
            If TxtI10IVA.Text = "" Then TxtI10IVA.Text = "0"
            If TxtI10DC1.Text = "" Then TxtI10DC1.Text = "0"
            If TxtI10DC2.Text = "" Then TxtI10DC2.Text = "0"
            If TxtI10DC3.Text = "" Then TxtI10DC3.Text = "0"

            ' The stored flag is the first character of the selected combo text, so an item
            ' starting with "S" gives "S".
            TxtI10SEQ.Text = BoxSEQ.SelectedItem.Substring(0, 1)
            TxtI10FXU.Text = BoxFXU.SelectedItem.Substring(0, 1)

        End If

        ' On error the record keeps the values it was loaded with, because nothing is copied back.
        If HayError = False Then

            ww10t.I10Nam = TxtI10NAM.Text.Trim.ToUpper
            ww10t.I10Iva = TxtI10IVA.Text
            ww10t.I10Dc1 = TxtI10DC1.Text
            ww10t.I10Dc2 = TxtI10DC2.Text
            ww10t.I10Dc3 = TxtI10DC3.Text

            ww10t.I10SEQ = TxtI10SEQ.Text
            ww10t.I10FxU = TxtI10FXU.Text

        End If

    End Sub

    Private Sub BtnInsertar_Click(sender As Object, e As EventArgs) Handles BtnInsertar.Click
        Call ValidaResto()

        If HayError = False Then
            ww10t.GrabaReg()
            Close()
        End If
    End Sub

    Private Sub BtnModificar_Click(sender As Object, e As EventArgs) Handles BtnModificar.Click
        Call ValidaResto()

        If HayError = False Then
            ww10t.ModificaReg()
            Close()
        End If
    End Sub

    ''' <summary>
    ''' Deletion runs without ValidaResto, so the field contents are ignored.
    ''' </summary>
    Private Sub BtnEliminar_Click(sender As Object, e As EventArgs) Handles BtnEliminar.Click
        ww10t.EliminaReg()
        Close()
    End Sub

    Private Sub BtnSalida_Click(sender As Object, e As EventArgs) Handles BtnSalida.Click
        Close()
    End Sub

    ''' <summary>
    ''' Only digits, backspace and ChrW(Keys.Oemcomma) pass through; every other key is marked
    ''' handled and dropped.
    ''' </summary>
    Private Sub SoloMontos_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtI10DC1.KeyPress, TxtI10DC1.KeyPress, TxtI10DC2.KeyPress, TxtI10DC3.KeyPress, TxtI10IVA.KeyPress
        Dim e1 As Char = e.KeyChar
        If (e1 >= "0"c AndAlso e1 <= "9"c) Or (e1 = ChrW(Keys.Back)) Or (e1 = ChrW(Keys.Oemcomma)) Then 'Si es numero o borrar
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

End Class
