' Collects the fiscal year, closing period, account level and column count for a trial balance,
' then passes them to the report form for that level. PrgCh1111 fills the fields from the current
' company record in ConDTMem and opens the dialog. The list button first runs ValidaTodo, which
' fills the Sav fields and sets HayError; no report form is created while HayError is true. The
' form hides itself around the call to the chosen report form.
Imports SaguComun


Public Class CH1111
    ' Formulario para emisión del Balance de Comprobación
    Private PrgTitulo As String = ": Balance de comprobación "
    Private SavEjr As Integer = 0
    Private SavPdo As Integer = 0
    Private SavCol As Integer = 0
    Private SavNiv As String
    Private TxtError As String
    Private HayError As Boolean
    Private AreaRetorno As String
    Dim FechaHoy As DateTime = DateTime.Now

    Function PrgCh1111() As String
        Me.Text = Me.Name + ",  Operador: " + SegSagu.Wp03a.P03aNombre.Trim +
                  ", Nivel: " & SegSagu.Wp03a.P03aNIV

        PrgTitulo = Me.Name + PrgTitulo

        Me.TxtCiaNro.Text = ConDTMem.wCon01c.C01Cia
        Me.TxtCiaNam.Text = ConDTMem.wCon01c.C01Nom.Trim
        Me.TxtEjrNro.Text = ConDTMem.wCon01c.C01Ejr
        ' Period numbers start at one and combo indexes at zero, so period 3 selects the third
        ' item.
        Me.ComboPdoH.SelectedIndex = ConDTMem.wCon01c.C01Pdo - 1
        Me.ComboCta.SelectedIndex = 4
        Me.Radio4Col.Checked = True
        Me.ShowDialog()
        Return "Ok"

    End Function


    Private Sub ValidaTodo()
        ' Instancia campos valores predeterminados y Valida
        HayError = False
        ' HayError was just cleared, so the year check always runs.
        If HayError = False Then ValidaEjr()
        ' The first two characters of the item are its code; assigning to an Integer converts
        ' them, so "03..." gives 3, while SavNiv keeps the text.
        SavPdo = ComboPdoH.SelectedItem.substring(0, 2)
        SavNiv = ComboCta.SelectedItem.substring(0, 2)
        If Me.Radio4Col.Checked = True Then SavCol = 4
        If Me.Radio6Col.Checked = True Then SavCol = 6
        If HayError = True Then MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    Private Sub ValidaEjr()
        ' An empty year falls back to the current exercise before the implicit text-to-Integer
        ' conversion.
        If Me.TxtEjrNro.Text.Trim = "" Then Me.TxtEjrNro.Text = ConDTMem.wCon01c.C01Ejr
        SavEjr = TxtEjrNro.Text
        If SavEjr < 1990 Or SavEjr > 2051 Then
            TxtError = "El Ejercicio colocado es Menor a 1990 o Muy superior al Ejercicio en Curso "
            HayError = True
        End If
    End Sub

    Private Sub ComboCta_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboCta.SelectedIndexChanged
        SavNiv = ComboCta.SelectedItem.substring(0, 2)
    End Sub

    Private Sub BtnListado_Click(sender As Object, e As EventArgs) Handles BtnListado.Click

        ValidaTodo()
        If HayError = True Then Exit Sub
        Me.Visible = False
        ' Comparison is on two-character text, so "01" to "07" pass while "08" and above do not.
        If SavNiv <= "07" Then   ' Balance a Nivel de Cuenta Completa
            Dim wFrmCh1111a As Ch1111a = New Ch1111a
            wFrmCh1111a.PrgCh1111a(SavEjr, SavPdo, SavCol, SavNiv)
        End If
        If SavNiv = "08" Then   ' Saldos Auxiliares
            Dim wFrmCh1111c As Ch1111c = New Ch1111c
            wFrmCh1111c.PrgCh1111c(SavEjr, SavPdo)
        End If
        If SavNiv = "09" Then   ' Saldos Centros de Costo
            Dim wFrmCh1111e As Ch1111e = New Ch1111e
            wFrmCh1111e.PrgCh1111e(SavEjr, SavPdo)
        End If
        If SavNiv = "10" Then   ' Saldos Com Aux y Centro Costo
        End If
        Me.Visible = True
    End Sub

    Private Sub TxtNumero_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtEjrNro.KeyPress, TxtCiaNro.KeyPress
        Dim wCar As Char = e.KeyChar
        ' Only digits and backspace reach the box; every other key is discarded.
        If (wCar >= "0"c AndAlso wCar <= "9"c) Or wCar = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

End Class
