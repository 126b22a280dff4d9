' A modal Windows form that edits one accounting-code record held in a clCon03 object, opened to
' add, modify or delete it through one of three public entry points. Each entry point sets which
' buttons and panels are visible and stores the record in wgC03, then calls RutinaComun.
' RutinaComun fills the cost-center, voucher-type and auxiliary-type combos from tables cached in
' ConDTMem, copies the record into the labels and combos, and shows the form. Each combo's
' selection handler writes the leading code of the chosen item back into wgC03, so edits land in
' the record as they are made. Saving first runs ValidaTodo, then writes through wgC03 depending
' on whether the record exists and whether it is a title or an account.
Imports System.Data
Imports Hs_Util

Public Class Ch0301a
    ''' <summary>
    ''' The record being edited, shared by every handler; changes are made directly on the object
    ''' the caller passed in.
    ''' </summary>
    Dim wgC03 As clCon03 = Nothing
    ''' <summary>
    ''' Row variable reused by the three combo-filling loops.
    ''' </summary>
    Dim Dr As DataRow = Nothing
    Dim PrgTitulo As String
    ''' <summary>
    ''' TxtError and HayError carry validation state between the validators and MostrarError, which
    ''' empties TxtError after displaying it.
    ''' </summary>
    Dim TxtError As String
    Dim HayError As Boolean
    Dim SiExiste As Boolean = True
    Dim SePermite As Boolean = True
    Dim QueItem As Integer = 0
    ''' <summary>
    ''' Receives the index found by each BuscarEnComboBox call and is read straight after that call.
    ''' </summary>
    Dim QueInd As Integer
    Dim wDato As String = ""

#Region " C03 Cuenta Contable"
    'C03 Cuenta Contable
    Public Sub ContCH0301Add(ByRef pC03 As clCon03)
        BtnEliminar.Visible = False
        LblAsociados11.Visible = False
        SiExiste = False
        wgC03 = pC03
        wgC03.C03Top = "T"
        ValidaRadio()
        RutinaComun()
    End Sub
    ''' <summary>
    ''' Both panels are disabled so nothing can be edited. ContarCon11Sal fills wCan11, which
    ''' BtnEliminar_Click later checks before deleting.
    ''' </summary>
    Public Sub ContCH0301Del(ByRef pC03 As clCon03)
        BtnEliminar.Visible = True
        LblAsociados11.Visible = True
        BtnAddMod.Visible = False
        SiExiste = True
        wgC03 = pC03
        PanelTit.Enabled = False
        PanelCta.Enabled = False
        pC03.ContarCon11Sal()
        LblAsociados11.Text = "Reg. Asociados: " & pC03.wCan11.ToString
        RutinaComun()
    End Sub
    ''' <summary>
    ''' The radio buttons are locked so an existing record cannot switch between title and account.
    ''' </summary>
    Public Sub ContCh0301Mod(ByRef pC03 As clCon03)
        BtnEliminar.Visible = False
        LblAsociados11.Visible = False
        SiExiste = True
        wgC03 = pC03
        ValidaRadio()
        RadioTitulo.Enabled = False
        RadioCuenta.Enabled = False
        RutinaComun()
    End Sub

#End Region

    ''' <summary>
    ''' The combos must be filled before MostrarDatos, which searches them for the stored values.
    ''' ShowDialog blocks until one of the buttons calls Close.
    ''' </summary>
    Private Sub RutinaComun()
        PrgTitulo = Me.Name & " - Mantenimiento de Codigo Contable "
        Me.Text = Me.Text & " Operador: " & SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SegSagu.Wp03a.P03aNIV
        ArmarCentroCosto()
        ArmarTipoComprobante()
        ArmarTipoAuxiliar()
        MostrarDatos()
        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' Loads the cached table only on first use. Items have the form "code: name", and the handler
    ''' takes the first two characters as the code.
    ''' </summary>
    Private Sub ArmarCentroCosto()
        If ConDTMem.wCon05c Is Nothing Then ConDTMem.CargarCon05c()
        For Each Dr In ConDTMem.wCon05c.Dt05t.Rows
            ConDTMem.wCon05c.CargarRegistro_Tit(Dr)
            ComboC03CdC.Items.Add(ConDTMem.wCon05c.C05CdCT & ": " & ConDTMem.wCon05c.C05NomT.Trim)
        Next
    End Sub
    ''' <summary>
    ''' Pads ids below 10 with a zero so the code is always two characters, for example 7 becomes
    ''' "07: name". The handler then reads it with Substring(0, 2).
    ''' </summary>
    Private Sub ArmarTipoAuxiliar()
        If ConDTMem.wCon06h Is Nothing Then ConDTMem.CargarCon06h()
        For Each Dr In ConDTMem.wCon06h.Dt06h.Rows
            ConDTMem.wCon06h.CargarRegistro(Dr)
            If ConDTMem.wCon06h.C06IdeH < 10 Then
                wDato = "0" & ConDTMem.wCon06h.C06IdeH.ToString
            Else
                wDato = ConDTMem.wCon06h.C06IdeH.ToString
            End If
            wDato += ": " & ConDTMem.wCon06h.C06NomH.Trim
            ComboC03Aux.Items.Add(wDato)
        Next
    End Sub
    Private Sub ArmarTipoComprobante()
        If ConDTMem.wCon08a Is Nothing Then ConDTMem.CargarCon08a()
        For Each Dr In ConDTMem.wCon08a.Dt08t.Rows
            ConDTMem.wCon08a.CargarTit(Dr)
            If ConDTMem.wCon08a.C08Tip < 10 Then
                wDato = "0" & ConDTMem.wCon08a.C08Tip.ToString
            Else
                wDato = ConDTMem.wCon08a.C08Tip.ToString
            End If
            wDato += ": " & ConDTMem.wCon08a.C08Nom.Trim
            ComboC03Tip.Items.Add(wDato)
        Next
    End Sub

    ''' <summary>
    ''' Setting each SelectedIndex raises that combo's SelectedIndexChanged handler, which writes
    ''' the item's code back into wgC03 and its label. Displaying the record therefore also rewrites
    ''' its fields from the combo items.
    ''' </summary>
    Private Sub MostrarDatos()
        wgC03.CreaCta_Lineal_Editada()
        LblC03CtaE.Text = wgC03.C03CtaE.Trim
        TxtC03Nom.Text = wgC03.C03Nom.Trim
        'Columna Izquierda
        LblC03Sal.Text = wgC03.C03Sal
        ConDTMem.BuscarEnComboBox(ComboC03Sal, QueInd, LblC03Sal.Text)
        ComboC03Sal.SelectedIndex = QueInd
        LblC03Prp.Text = wgC03.C03Prp
        ConDTMem.BuscarEnComboBox(ComboC03Prp, QueInd, LblC03Prp.Text)
        ComboC03Prp.SelectedIndex = QueInd
        LblC03Sig.Text = wgC03.C03Sig
        ConDTMem.BuscarEnComboBox(ComboC03Sig, QueInd, LblC03Sig.Text)
        ComboC03Sig.SelectedIndex = QueInd
        ' Index 0 fires the Sub handler, which stores the first two characters of the first item
        ' in C03Sub.
        ComboC03Sub.SelectedIndex = 0 'Mientras se preparan las sub-cuentas comunes
        ComboC03Sub.Enabled = False
        LblC03Ordt.Text = wgC03.C03Ordt
        ConDTMem.BuscarEnComboBox(ComboC03Ordt, QueInd, LblC03Ordt.Text)
        ComboC03Ordt.SelectedIndex = QueInd
        'Columna Derecha
        LblC03CdC.Text = wgC03.C03Cdc
        ConDTMem.BuscarEnComboBox(ComboC03CdC, QueInd, LblC03CdC.Text)
        ComboC03CdC.SelectedIndex = QueInd
        LblC03Aux.Text = wgC03.C03Aux
        ' Pads a one-character value, for example "5" becomes "05", so it matches the two-digit
        ' prefix built in ArmarTipoAuxiliar.
        If LblC03Aux.Text.Length < 2 Then LblC03Aux.Text = "0" & LblC03Aux.Text
        ConDTMem.BuscarEnComboBox(ComboC03Aux, QueInd, LblC03Aux.Text)
        ComboC03Aux.SelectedIndex = QueInd
        LblC03Nip.Text = wgC03.C03Nip
        ConDTMem.BuscarEnComboBox(ComboC03Nip, QueInd, LblC03Nip.Text)
        ComboC03Nip.SelectedIndex = QueInd
        LblC03Niv.Text = wgC03.C03Niv
        ConDTMem.BuscarEnComboBox(ComboC03Niv, QueInd, LblC03Niv.Text)
        ComboC03Niv.SelectedIndex = QueInd

        LblC03Ban.Text = wgC03.C03Ban
        ConDTMem.BuscarEnComboBox(ComboC03Ban, QueInd, LblC03Ban.Text)
        ComboC03Ban.SelectedIndex = QueInd
        LblC03DoH.Text = wgC03.C03DoH
        ConDTMem.BuscarEnComboBox(ComboC03DoH, QueInd, LblC03DoH.Text)
        ComboC03DoH.SelectedIndex = QueInd
        LblC03Doc.Text = wgC03.C03Doc
        ConDTMem.BuscarEnComboBox(ComboC03Doc, QueInd, LblC03Doc.Text)
        ComboC03Doc.SelectedIndex = QueInd
        LblC03Tip.Text = wgC03.C03Tip
        ' Same padding as C03Aux, to match the prefixes built in ArmarTipoComprobante.
        If LblC03Tip.Text.Length < 2 Then LblC03Tip.Text = "0" & LblC03Tip.Text
        ConDTMem.BuscarEnComboBox(ComboC03Tip, QueInd, LblC03Tip.Text)
        ComboC03Tip.SelectedIndex = QueInd
    End Sub

    ''' <summary>
    ''' ValidaRadio runs first so C03Top is normalized. The name is checked only if no error came
    ''' before it, and MostrarError always runs, clearing any earlier message.
    ''' </summary>
    Private Sub ValidaTodo()
        HayError = False
        ValidaRadio()
        If HayError = False Then Validar_Nom()
        MostrarError()
    End Sub
    ''' <summary>
    ''' The background is reset to the title label's color and turns maroon only when there is
    ''' message text and HayError is set.
    ''' </summary>
    Private Sub MostrarError()
        LblMsg.Text = TxtError
        LblMsg.BackColor = LblTit.BackColor
        TxtError = ""
        If LblMsg.Text.Length > 0 And HayError Then LblMsg.BackColor = Color.Maroon
    End Sub
    ''' <summary>
    ''' Any C03Top other than "T" is normalized to "M". The second block then enables only the panel
    ''' that matches the checked radio button.
    ''' </summary>
    Private Sub ValidaRadio()
        If wgC03.C03Top = "T" Then
            RadioTitulo.Checked = True
        Else
            wgC03.C03Top = "M"
            RadioCuenta.Checked = True
        End If
        If RadioTitulo.Checked Then
            wgC03.C03Top = "T"
            PanelTit.Enabled = True
            PanelCta.Enabled = False
        Else
            RadioCuenta.Checked = True
            wgC03.C03Top = "M"
            PanelTit.Enabled = False
            PanelCta.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Stores the name trimmed and uppercased whether or not it passes. An empty result sets the
    ''' error and moves focus back to the text box.
    ''' </summary>
    Private Sub Validar_Nom()
        wgC03.C03Nom = TxtC03Nom.Text.Trim.ToUpper
        If wgC03.C03Nom.Length < 1 Then
            TxtError = "Debe Colocar la Descripcion del Titulo o Cuenta"
            HayError = True
            TxtC03Nom.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Sets the type first so ValidaRadio checks the matching radio button and switches the panels.
    ''' </summary>
    Private Sub RadioTitulo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioTitulo.Click
        wgC03.C03Top = "T"
        ValidaRadio()
    End Sub
    Private Sub RadioCuenta_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioCuenta.Click
        wgC03.C03Top = "M"
        ValidaRadio()
    End Sub

    ''' <summary>
    ''' Each item must start with its one-character code, because Substring(0, 1) needs at least one
    ''' character of text.
    ''' </summary>
    Private Sub ComboC03Sal_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboC03Sal.SelectedIndexChanged
        wgC03.C03Sal = ComboC03Sal.Text.Substring(0, 1)
        LblC03Sal.Text = wgC03.C03Sal
    End Sub
    Private Sub ComboC03Prp_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboC03Prp.SelectedIndexChanged
        wgC03.C03Prp = ComboC03Prp.Text.Substring(0, 1)
        LblC03Prp.Text = wgC03.C03Prp
    End Sub
    Private Sub ComboC03Sig_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboC03Sig.SelectedIndexChanged
        wgC03.C03Sig = ComboC03Sig.Text.Substring(0, 1)
        LblC03Sig.Text = wgC03.C03Sig
    End Sub
    ''' <summary>
    ''' C03Sub uses a two-character code, like the cost-center, auxiliary and voucher-type combos.
    ''' </summary>
    Private Sub ComboC03Sub_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboC03Sub.SelectedIndexChanged
        wgC03.C03Sub = ComboC03Sub.Text.Substring(0, 2)
        LblC03Sub.Text = wgC03.C03Sub
    End Sub
    Private Sub ComboC03Ordt_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboC03Ordt.SelectedIndexChanged
        wgC03.C03Ordt = ComboC03Ordt.Text.Substring(0, 1)
        LblC03Ordt.Text = wgC03.C03Ordt
    End Sub

    ''' <summary>
    ''' Selecting a cost center also sets C03CdcN to 4 on the record.
    ''' </summary>
    Private Sub ComboC03CdC_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboC03CdC.SelectedIndexChanged
        wgC03.C03Cdc = ComboC03CdC.Text.Substring(0, 2)
        wgC03.C03CdcN = 4
        LblC03CdC.Text = wgC03.C03Cdc
    End Sub
    ''' <summary>
    ''' Assigns the two-character prefix, then pads the label when the value compares below 10.
    ''' </summary>
    Private Sub ComboC03Aux_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboC03Aux.SelectedIndexChanged
        wgC03.C03Aux = ComboC03Aux.Text.Substring(0, 2)
        LblC03Aux.Text = wgC03.C03Aux
        If wgC03.C03Aux < 10 Then LblC03Aux.Text = "0" & wgC03.C03Aux
    End Sub

    Private Sub ComboC03Nip_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboC03Nip.SelectedIndexChanged
        wgC03.C03Nip = ComboC03Nip.Text.Substring(0, 1)
        LblC03Nip.Text = wgC03.C03Nip
    End Sub
    Private Sub ComboC03Niv_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboC03Niv.SelectedIndexChanged
        wgC03.C03Niv = ComboC03Niv.Text.Substring(0, 1)
        LblC03Niv.Text = wgC03.C03Niv
    End Sub
    Private Sub ComboC03Ban_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboC03Ban.SelectedIndexChanged
        wgC03.C03Ban = ComboC03Ban.Text.Substring(0, 1)
        LblC03Ban.Text = wgC03.C03Ban
    End Sub
    Private Sub ComboC03DoH_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboC03DoH.SelectedIndexChanged
        wgC03.C03DoH = ComboC03DoH.Text.Substring(0, 1)
        LblC03DoH.Text = wgC03.C03DoH
    End Sub
    Private Sub ComboC03Doc_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboC03Doc.SelectedIndexChanged
        wgC03.C03Doc = ComboC03Doc.Text.Substring(0, 1)
        LblC03Doc.Text = wgC03.C03Doc
    End Sub
    ''' <summary>
    ''' Mirrors the auxiliary handler for the voucher type.
    ''' </summary>
    Private Sub ComboC03Tip_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboC03Tip.SelectedIndexChanged
        wgC03.C03Tip = ComboC03Tip.Text.Substring(0, 2)
        LblC03Tip.Text = wgC03.C03Tip
        If wgC03.C03Tip < 10 Then LblC03Tip.Text = "0" & wgC03.C03Tip
    End Sub

    ''' <summary>
    ''' Runs validation and shows the result without saving.
    ''' </summary>
    Private Sub BtnValidar_Click(sender As Object, e As EventArgs) Handles BtnValidar.Click
        ValidaTodo()
    End Sub
    ''' <summary>
    ''' Existe chooses between updating and inserting. Titles update with ModificarTit. Accounts
    ''' clear strFiltro before calling Modificar. Calcular_C03Flg runs after either path. On a
    ''' validation error the form stays open and shows the message.
    ''' </summary>
    Private Sub BtnAddMod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAddMod.Click
        ValidaTodo()
        If HayError = False Then
            Me.Cursor = Cursors.WaitCursor
            If wgC03.Existe Then
                If wgC03.C03Top = "T" Then
                    wgC03.ModificarTit()
                Else
                    wgC03.strFiltro = ""
                    wgC03.Modificar()
                End If
            Else
                wgC03.GrabaReg()
            End If
            wgC03.Calcular_C03Flg()
            Me.Cursor = Cursors.Default
            Me.Close()
        End If
    End Sub
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Only the owning company may delete, meaning C01Cia must equal C01Cta. The wCan11 count is
    ''' the one taken when the form opened in delete mode. If associated records exist, the button
    ''' is hidden so the delete cannot be retried.
    ''' </summary>
    Private Sub BtnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEliminar.Click
        HayError = False
        If ConDTMem.wCon01c.C01Cia <> ConDTMem.wCon01c.C01Cta Then
            TxtError = "Esta Compañia NO es la propietaria del Codigo Contable. " & vbCrLf _
            & "Solo puede eliminar desde la Cia.: " & ConDTMem.wCon01c.C01Cta
            HayError = True
            MostrarError()
        Else
            If wgC03.wCan11 > 0 Then
                BtnEliminar.Visible = False
                TxtError = "La Cuenta esta siendo USADA y tiene Registros Asociados  " & vbCrLf _
                & "No se debe eliminar estos registros"
                HayError = True
                MostrarError()
            Else
                wgC03.EliminaReg()
                Me.Close()
            End If
        End If
    End Sub
End Class
