' Shows a modal entry form for the movement lines of one accounting voucher and keeps a running
' debit/credit balance for them. ConCh1401b receives the voucher header, loads its existing lines
' into a grid and opens the dialog. Each entry runs through ValidaTodo, whose checks fill the
' shared ww15 record, and is then saved and appended by CompletaryAgregarAlDt. ArmarTotales
' recomputes the totals after every load, save or delete. Leaving through BtnSalir stamps a status
' on the header according to the balance and saves it; OnFormClosing cancels every other way of
' closing the form.
Imports CrystalDecisions.CrystalReports.Engine
Imports LanmedexComun
Imports System.Runtime.InteropServices
Imports CrystalDecisions.ReportSource
Public Class Ch1401b
  Dim ww05c As New clCon05c
  Dim ww12 As New clCon12
  Dim ww13 As New clCon13
  Dim ww14 As New clCon14
  Dim ww15 As New clCon15
  ''' <summary>
  ''' Counter for automatic line order numbers; ValidaOrden increments it whenever the user leaves
  ''' the order at zero.
  ''' </summary>
  Dim NroOrden As Int32 = 0
  Dim wCanR As Int32
  Dim wDebe As Decimal ' = 0
  Dim wHaber As Decimal    ' = 0
  Dim wDife As Decimal    ' = 0

  Dim PrgTitulo As String
  Dim TxtError As String
  Dim HayError As Boolean
  ''' <summary>
  ''' Stays True until BtnSalir decides the form may close, so OnFormClosing cancels every other
  ''' close attempt.
  ''' </summary>
  Dim ReallyExit As Boolean = True
  Dim WrkFehR As Date
  Dim Respuesta As MsgBoxResult
  ''' <summary>
  ''' Entry point: keeps the header, loads its lines, account data and autocomplete, then blocks in
  ''' ShowDialog until BtnSalir closes the form, so "Ok" is returned in every case.
  ''' </summary>
  Public Function ConCh1401b(ByVal pww14 As clCon14) As String
    PrgTitulo = Me.Name + ": Comprobantes Contables"
    Text = Me.Name + ",  Operador: " + SaguComun.SegSagu.Wp03a.P03aNombre.Trim + ", Nivel: " & SaguComun.SegSagu.Wp03a.P03aNIV
    ww14 = pww14
    Cargar_Con15_Dt()

    If ConDTMem.wCon03a.Dt03 Is Nothing Then
      ConDTMem.CargarCon03()
    End If
    CargarAutoCompletar()

    ArmarTotales()
    ' With existing lines the counter starts at twice the row count, so with 3 lines it starts at
    ' 6 and the next automatic order is 7.
    NroOrden = ww15.Dt15.Rows.Count
    If NroOrden > 0 Then
      NroOrden = NroOrden * 2
    End If

    ComboDoH.SelectedIndex = 0
    DateC15FehR.Value = ConDTMem.wCon00a.C00Hoy
    Me.ShowDialog()
    Return "Ok"
  End Function
  Private Sub CargarAutoCompletar()
    ' The autocomplete list is built only once and reused by later calls.
    If ConDTMem.wCon03a.CtaAC Is Nothing Then
      ConDTMem.wCon03a.Crea_Cta_AutoCompletar()
    End If
    BoxCtaNro.AutoCompleteMode = AutoCompleteMode.Suggest
    BoxCtaNro.AutoCompleteCustomSource = ConDTMem.wCon03a.CtaAC
  End Sub
  ''' <summary>
  ''' Replaces ww15 with a fresh instance and reads every line of the current voucher, sorted by
  ''' order, debit/credit and account. When the voucher has no lines yet, the header keys are copied
  ''' so that the first saved line carries them. Also called after a delete to reload the grid and
  ''' totals.
  ''' </summary>
  Private Sub Cargar_Con15_Dt()
    ww15 = New clCon15
    ww15.C15IdeCpb = ww14.C14IdeCpb
    ww15.strOrden = "Order By C15Orden, C15DoH, C15CtaL"
    ww15.LeeReg()
    ww15.C15IdeMov = 0
    If ww15.Dt15.Rows.Count < 1 Then
      ww15.C15Cia = ww14.C14Cia
      ww15.C15Ejr = ww14.C14Ejr
      ww15.C15Pdo = ww14.C14Pdo
      ww15.C15Tip = ww14.C14Tip
      ww15.C15Nro = ww14.C14Nro
      ww15.C15CPB = ww14.C14CPB
      ww15.C15Feh = ww14.C14Feh
    End If
    ArmarTotales()

  End Sub
  ''' <summary>
  ''' Runs the checks in a fixed order and stops at the first failure, because each check fills part
  ''' of ww15 and some rely on earlier ones; ValidaRef, for example, reads the account looked up by
  ''' ValidaCta.
  ''' </summary>
  Private Sub ValidaTodo()
    Me.Cursor = Cursors.WaitCursor
    HayError = False

    If HayError = False Then
      ValidaCta()
    End If

    If HayError = False Then
      ValidaMonto()
    End If

    If HayError = False Then
      ValidaDoH()
    End If

    If HayError = False Then
      ValidaMemo()
    End If

    If HayError = False Then
      ValidaRef()
    End If

    If HayError = False Then
      ValidaOrden()
    End If

    MostrarError()

    Me.Cursor = Cursors.Default
    Me.Refresh()
  End Sub
  ''' <summary>
  ''' Shows the pending message, maroon on error and lavender otherwise, then clears it so old
  ''' messages do not carry into the next validation.
  ''' </summary>
  Private Sub MostrarError()
    TxtMsg.Text = TxtError
    If HayError Then
      TxtMsg.BackColor = Color.Maroon
    Else
      TxtMsg.BackColor = Color.Lavender
    End If
    TxtError = ""
  End Sub
  ''' <summary>
  ''' Hides the auxiliary and cost center boxes first and shows them again only when the chosen
  ''' account requires them.
  ''' </summary>
  Private Sub ValidaCta()
    If ConDTMem.wCon03a.Dt03 Is Nothing Then
      ConDTMem.CargarCon03()
    End If
    ' Clearing the autocomplete box fires BoxCtaNro_TextChanged with empty text, which does
    ' nothing below its length threshold.
    BoxCtaNro.Text = ""
    LblCtaNam.Text = ""
    LblAuxNam.Text = ""
    LblCdCNam.Text = ""

    TxtC15Aux.Visible = False
    TxtC15Nv1.Visible = False
    TxtC15Nv2.Visible = False
    TxtC15Nv3.Visible = False
    TxtC15Nv4.Visible = False
    Me.Refresh()

    If TxtC15CtaE.Text.Length > 0 Then
      ' Dots are stripped so that "1.1.01" and "1101" are looked up the same way.
      TxtC15CtaE.Text = TxtC15CtaE.Text.Replace(".", "")
    End If

    If TxtC15CtaE.Text.Length < 3 Then
      TxtError = "Debe escribir el CODIGO de la Cuenta o Click en Boton para consultar"
      HayError = True
      Exit Sub
    End If

    ConDTMem.wCon03a.Ubicar_Cta_Lineal(TxtC15CtaE.Text, "M")
    If ConDTMem.wCon03a.Existe = False Then
      TxtError = ConDTMem.wCon03a.TxtError
      HayError = True
    End If

    ' Copies the account code, its seven level segments, auxiliary type and cost center code into
    ' the line, and clears any previous auxiliary and cost center values.
    ww15.C15CtaL = ConDTMem.wCon03a.C03CtaL
    ww15.C15CtaE = ConDTMem.wCon03a.C03CtaE

    ww15.C15Ct1 = ConDTMem.wCon03a.C03Ct1
    ww15.C15Ct2 = ConDTMem.wCon03a.C03Ct2
    ww15.C15Ct3 = ConDTMem.wCon03a.C03Ct3
    ww15.C15Ct4 = ConDTMem.wCon03a.C03Ct4
    ww15.C15Ct5 = ConDTMem.wCon03a.C03Ct5
    ww15.C15Ct6 = ConDTMem.wCon03a.C03Ct6
    ww15.C15Ct7 = ConDTMem.wCon03a.C03Ct7

    ww15.C15Ide = ConDTMem.wCon03a.C03Aux
    ww15.C15Aux = 0

    ww15.C15CdC = ConDTMem.wCon03a.C03Cdc
    ww15.C15Nv1 = 0
    ww15.C15Nv2 = 0
    ww15.C15Nv3 = 0
    ww15.C15Nv4 = 0

    TxtC15CtaE.Text = ww15.C15CtaE
    LblCtaNam.Text = ConDTMem.wCon03a.C03Nom
    ' A nonzero auxiliary type on the account makes an auxiliary code mandatory; ValidaAux checks
    ' it right away.
    If ConDTMem.wCon03a.C03Aux = 0 Then
      TxtC15Ide.Text = ""
      TxtC15Aux.Text = ""
    Else
      TxtC15Ide.Text = ConDTMem.wCon03a.C03Aux
      TxtC15Aux.Visible = True
      TxtC15Aux.Focus()
      ValidaAux()
      If HayError Then
        Exit Sub
      End If
    End If

    ' A blank cost center code on the account means no cost center levels are needed.
    ConDTMem.wCon03a.C03Cdc = ConDTMem.wCon03a.C03Cdc.Trim
    If ConDTMem.wCon03a.C03Cdc = "" Then
      TxtC15CdC.Text = ""
      TxtC15Nv1.Text = ""
      TxtC15Nv2.Text = ""
      TxtC15Nv3.Text = ""
      TxtC15Nv4.Text = ""
    Else
      TxtC15CdC.Text = ConDTMem.wCon03a.C03Cdc
      TxtC15Nv1.Visible = True
      TxtC15Nv2.Visible = True
      TxtC15Nv3.Visible = True
      TxtC15Nv4.Visible = True
      TxtC15Nv1.Focus()
      ValidaCdC()
      If HayError Then
        Exit Sub
      End If
    End If

    TxtC15Mon.Focus()

    Me.Refresh()

  End Sub
  ''' <summary>
  ''' The typed code is converted into C15Aux, and the pair (auxiliary type, code) must exist in the
  ''' in-memory auxiliary table loaded on demand; zero or empty counts as missing.
  ''' </summary>
  Private Sub ValidaAux()
    LblAuxNam.Text = ""
    ww15.C15Aux = 0
    If TxtC15Aux.Text.Length > 0 Then
      ww15.C15Aux = TxtC15Aux.Text
    End If
    If ww15.C15Aux = 0 Then
      TxtC15Aux.Text = ""
      TxtError = "Debe colocar el Codigo del Auxiliar exigido por la Cuenta"
      HayError = True
    Else
      If ConDTMem.wCon06i Is Nothing Then
        ConDTMem.CargarCon06i()
      End If
      ConDTMem.wCon06i.Ubicar_En_Dt(ww15.C15Ide, ww15.C15Aux)
      If ConDTMem.wCon06i.Existe = False Then
        TxtError = "No existe un Auxiliar con el Codigo: " + TxtC15Aux.Text
        HayError = True
        TxtC15Aux.Focus()
      Else
        LblAuxNam.Text = ConDTMem.wCon06i.C06Nom
      End If

    End If

  End Sub
  ''' <summary>
  ''' Empty level boxes become zero. Only level 1 is mandatory; levels 2 to 4 may stay zero and are
  ''' passed together to the cost center lookup for this company.
  ''' </summary>
  Private Sub ValidaCdC()
    If TxtC15Nv1.Text = "" Then
      ww15.C15Nv1 = 0
    Else
      ww15.C15Nv1 = TxtC15Nv1.Text
    End If
    If TxtC15Nv2.Text = "" Then
      ww15.C15Nv2 = 0
    Else
      ww15.C15Nv2 = TxtC15Nv2.Text
    End If
    If TxtC15Nv3.Text = "" Then
      ww15.C15Nv3 = 0
    Else
      ww15.C15Nv3 = TxtC15Nv3.Text
    End If
    If TxtC15Nv4.Text = "" Then
      ww15.C15Nv4 = 0
    Else
      ww15.C15Nv4 = TxtC15Nv4.Text
    End If

    If ww15.C15Nv1 = 0 Then
      TxtC15Nv1.Text = ""
      TxtError = "Debe colocar el Centro de Costo exigido por la Cuenta"
      HayError = True
    Else
      TxtMsg.Text = "Armando en Memoria la lista de Centros de Costo"
      ww05c = New clCon05c
      ww05c.C05Cia = ww14.C14Cia
      ww05c.C05CdC = ww15.C15CdC
      ww05c.C05Nv1 = ww15.C15Nv1
      ww05c.C05Nv2 = ww15.C15Nv2
      ww05c.C05Nv3 = ww15.C15Nv3
      ww05c.C05Nv4 = ww15.C15Nv4
      ' UbicaCdCInDt returns the message text itself, so TxtError is overwritten whether or not
      ' the lookup fails.
      TxtError = ww05c.UbicaCdCInDt()
      If ww05c.HayError Then
        HayError = True
      Else
        LblCdCNam.Text = ww05c.C05Nom
      End If
    End If

  End Sub
  ''' <summary>
  ''' The amount must convert to a number and must not be zero; once valid it is shown again in N2
  ''' format, so "1500" becomes "1,500.00" where the culture uses those separators.
  ''' </summary>
  Private Sub ValidaMonto()
    'Valida Valor del Monto
    If TxtC15Mon.Text = "" Then
      TxtError = "Debe colocar el Monto"
      HayError = True
      TxtC15Mon.Focus()
      Exit Sub
    End If
    Try
      ww15.C15Mon = TxtC15Mon.Text
    Catch ex As Exception
      TxtError = "Monto Errado. Solo un punto decimal y un solo signo sin espacios"
      HayError = True
      TxtC15Mon.Focus()
      Exit Sub
    End Try

    If ww15.C15Mon = 0 Then
      TxtC15Mon.Text = ""
      TxtError = "El Monto no puede ser CERO"
      HayError = True
      TxtC15Mon.Focus()
    Else
      TxtC15Mon.Text = Format(ww15.C15Mon, "N2")
    End If

  End Sub
  ''' <summary>
  ''' Any value other than "D" or "H" resets the combo to its first entry, whose change handler
  ''' rewrites TxtC15DoH before it is copied.
  ''' </summary>
  Private Sub ValidaDoH()
    If TxtC15DoH.Text = "D" Or TxtC15DoH.Text = "H" Then
    Else
      ComboDoH.SelectedIndex = 0
    End If
    ww15.C15DoH = TxtC15DoH.Text
  End Sub
  ''' <summary>
  ''' Free memo text of at least three characters takes precedence and clears the memo code. Shorter
  ''' text is discarded, and then a memo code is required and must exist; its stored name replaces
  ''' the text.
  ''' </summary>
  Private Sub ValidaMemo()
    ww15.C15Cod = 0
    ww15.C07Nom = TxtC07Nom.Text.Trim.ToUpper
    If ww15.C07Nom.Length < 3 Then
      ww15.C07Nom = ""
      TxtC07Nom.Text = ""
    End If

    If ww15.C07Nom.Length > 0 Then
      TxtC15Cod.Text = ""
    Else
      If TxtC15Cod.Text.Length > 0 Then
        ww15.C15Cod = TxtC15Cod.Text
      End If

      If ww15.C15Cod = 0 Then
        TxtError = "Debe Colocar el Concepto o Memo del Asiento"
        HayError = True
        TxtC07Nom.Focus()
      Else
        SaguComun.ConDTMem.wCon07c.Lee_Un_Codigo(ww15.C15Cod)
        If ConDTMem.wCon07c.Existe = False Then
          TxtError = "No encontre un Concepto o Memo con el Codigo: " & ww15.C15Cod
          HayError = True
          TxtC07Nom.Focus()
        Else
          TxtC07Nom.Text = ConDTMem.wCon07c.C07Nom.Trim
          ww15.C07Nom = TxtC07Nom.Text.Trim.ToUpper
        End If
      End If

    End If

  End Sub
  ''' <summary>
  ''' An empty reference becomes "0", which is accepted only when the account does not require a
  ''' document reference (C03Doc = "S").
  ''' </summary>
  Private Sub ValidaRef()
    'Validando Numero de Referencia
    If TxtC15Ref.Text = "" Then
      TxtC15Ref.Text = "0"
    End If
    ww15.C15Ref = TxtC15Ref.Text
    WrkFehR = DateC15FehR.Value.Date
    ' The reference date is stored as a text in yyyy-MM-dd form.
    ww15.C15FehR = String.Format("{0:yyyy-MM-dd}", WrkFehR)
    If ConDTMem.wCon03a.C03Doc = "S" Then
      If ww15.C15Ref = 0 Then
        TxtError = "Debe colocar el Numero de Referencia exigido por la Cuenta"
        HayError = True
        TxtC15Ref.Focus()
      End If
    End If
  End Sub
  Private Sub ValidaOrden()
    If TxtC15Orden.Text = "" Then
      TxtC15Orden.Text = "0"
    End If
    ww15.C15Orden = TxtC15Orden.Text

    If ww15.C15Orden = 0 Then
      NroOrden = NroOrden + 1
      ww15.C15Orden = NroOrden
    End If
  End Sub
  ''' <summary>
  ''' Resets the fields the user never enters, saves the line first and only then adds it to the
  ''' grid table, so the totals include it.
  ''' </summary>
  Private Sub CompletaryAgregarAlDt()
    ww15.C15IdeMov = 0
    ww15.C15MonD = 0
    ww15.C15Clb = 0
    ww15.C15Sys = ww14.C14Sys
    ww15.C15St1 = 0

    ww15.GrabaReg()
    ww15.AgregaRegistroAlDt()
    ArmarTotales()
  End Sub
  ''' <summary>
  ''' Zeroes the totals first so that a missing table shows zeros, and rebinds the grid so that new
  ''' or removed rows appear.
  ''' </summary>
  Private Sub ArmarTotales()
    wCanR = 0
    wDebe = 0
    wHaber = 0
    wDife = 0
    If ww15.Dt15 Is Nothing Then
      Exit Sub
    End If
    DGCon15.AutoGenerateColumns = False
    DGCon15.DataSource = ww15.Dt15

    wCanR = ww15.Dt15.Rows.Count
    If wCanR > 0 Then
      Try
        ' Compute returns DBNull when no row matches the filter; converting it to Decimal throws,
        ' and the Catch turns that into zero.
        wDebe = ww15.Dt15.Compute("Sum(C15Mon)", "C15DOH = 'D'")
      Catch ex As Exception
        wDebe = 0
      End Try
      Try
        wHaber = ww15.Dt15.Compute("Sum(C15Mon)", "C15DOH = 'H'")
      Catch ex As Exception
        wHaber = 0
      End Try
      ' With debit lines of 100 and 50 and one credit line of 120, the difference is 30 and
      ' Mostrar_Datos shows "Dif.: 30.00".
      wDife = wDebe - wHaber
    End If

    Mostrar_Datos()
  End Sub
  Private Sub Mostrar_Datos()
    LblCanReg.Text = "Asientos: " & wCanR
    LblC14Mon.Text = "Base : " + Format(ww14.C14Mon, "N2")
    LblDebe.Text = "Db.: " + Format(wDebe, "N2")
    LblHabe.Text = "Cr.: " + Format(wHaber, "N2")
    LblDife.Text = ""
    ' The difference label is left empty while the voucher balances.
    If wDife <> 0 Then
      LblDife.Text = "Dif.: " + Format(wDife, "N2")
    End If


  End Sub
  ''' <summary>
  ''' Fills the form from the line just read; any debit/credit value other than "D" selects the
  ''' second combo entry.
  ''' </summary>
  Private Sub Mostrar_Con15()
    TxtC15CtaE.Text = ww15.C15CtaE
    LblCtaNam.Text = ww15.C03Nom
    TxtC15Ide.Text = ww15.C15Ide
    TxtC15Aux.Text = ww15.C15Aux
    LblAuxNam.Text = " "
    TxtC15CdC.Text = ww15.C15CdC
    TxtC15Nv1.Text = ww15.C15Nv1
    TxtC15Nv2.Text = ww15.C15Nv2
    TxtC15Nv3.Text = ww15.C15Nv3
    TxtC15Nv4.Text = ww15.C15Nv4
    LblCdCNam.Text = " "

    TxtC15Mon.Text = ww15.C15Mon
    If ww15.C15DoH = "D" Then
      ComboDoH.SelectedIndex = 0
    Else
      ComboDoH.SelectedIndex = 1
    End If

    TxtC15Cod.Text = ww15.C15Cod
    Try
      TxtC07Nom.Text = ww15.C07Nom
    Catch ex As Exception
      TxtC07Nom.Text = " "
    End Try
    TxtC15Ref.Text = ww15.C15Ref
    TxtC15Orden.Text = ww15.C15Orden
  End Sub
  ''' <summary>
  ''' Clears only the screen fields; ww15 keeps its values until the next validation overwrites
  ''' them.
  ''' </summary>
  Private Sub LimpiaForma()
    TxtC15CtaE.Text = ""
    LblCtaNam.Text = ""
    TxtC15Ide.Text = ""
    TxtC15Aux.Text = ""
    LblAuxNam.Text = ""
    TxtC15CdC.Text = ""
    TxtC15Nv1.Text = ""
    TxtC15Nv2.Text = ""
    TxtC15Nv3.Text = ""
    TxtC15Nv4.Text = ""
    LblCdCNam.Text = ""
    TxtC15Mon.Text = ""
    TxtC15Cod.Text = ""
    TxtC07Nom.Text = ""

    TxtC15Ref.Text = ""
    TxtC15Orden.Text = ""
    TxtC15CtaE.Focus()
  End Sub
  ''' <summary>
  ''' Saves the header through the header object, passing the line record.
  ''' </summary>
  Private Sub GrabaCpb()
    Me.Cursor = Cursors.WaitCursor
    ww14.Graba_Nuevo_Comprobante_14(ww15)

    Me.Cursor = Cursors.Default
  End Sub
  ''' <summary>
  ''' Only digits and Backspace pass into these numeric boxes; other keystrokes are discarded.
  ''' </summary>
  Private Sub ValNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtC15Orden.KeyPress, TxtC15Ref.KeyPress, TxtC15Nv4.KeyPress, TxtC15Nv3.KeyPress, TxtC15Nv2.KeyPress, TxtC15Nv1.KeyPress, TxtC15Aux.KeyPress, TxtC15CtaE.KeyPress
    Dim wCarac As Char = e.KeyChar
    If (wCarac >= "0"c AndAlso wCarac <= "9"c) Or wCarac = ChrW(Keys.Back) Then
      e.Handled = False
    Else
      e.Handled = True
    End If
  End Sub
  ''' <summary>
  ''' Amount and autocomplete boxes also accept a dot as the decimal or account separator.
  ''' </summary>
  Private Sub ValMontos_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtC15Mon.KeyPress
    Dim wCarac As Char = e.KeyChar
    If (wCarac >= "0"c AndAlso wCarac <= "9"c) Or wCarac = ChrW(Keys.Back) Or wCarac = "." Then
      e.Handled = False
    Else
      e.Handled = True
    End If
  End Sub
  Private Sub ValCtaAut_KeyPress(sender As Object, e As KeyPressEventArgs) Handles BoxCtaNro.KeyPress
    Dim wCarac As Char = e.KeyChar
    If (wCarac >= "0"c AndAlso wCarac <= "9"c) Or wCarac = ChrW(Keys.Back) Or wCarac = "." Then
      e.Handled = False
    Else
      e.Handled = True
    End If
  End Sub
  ''' <summary>
  ''' Text longer than 10 characters is taken as a chosen autocomplete entry and split into account
  ''' code and name; only when a name is found is the whole line validated.
  ''' </summary>
  Private Sub BoxCtaNro_TextChanged(sender As Object, e As EventArgs) Handles BoxCtaNro.TextChanged
    If BoxCtaNro.Text.Length > 10 Then
      Dim wCta As String = BoxCtaNro.Text
      Dim WCtaE As String = ""
      Dim wNomCta As String = ""
      ConDTMem.wCon03a.Separa_Cta_AutoCompletar(wCta, WCtaE, wNomCta)
      If wNomCta.Length > 0 Then
        TxtC15CtaE.Text = WCtaE
        LblCtaNam.Text = wNomCta
        ValidaTodo()
      End If
    End If
  End Sub
  Private Sub ComboDoH_SelectedIndexChanged(sender As Object, e As EventArgs) _
            Handles ComboDoH.SelectedIndexChanged
    ' The first letter of the selected item becomes the debit/credit code.
    TxtC15DoH.Text = ComboDoH.SelectedItem.substring(0, 1)
  End Sub
  ''' <summary>
  ''' A line is saved and the form cleared only when every check passes; otherwise the error message
  ''' stays on screen.
  ''' </summary>
  Private Sub BtnGrabar_Click(sender As Object, e As EventArgs) Handles BtnGrabar.Click
    ValidaTodo()
    If HayError Then
    Else
      CompletaryAgregarAlDt()
      LimpiaForma()
    End If
  End Sub
  ''' <summary>
  ''' With no lines, an already existing header is saved with status 2/1. With lines, a balanced
  ''' voucher is saved with status 3. An unbalanced one is saved with status 4 unless the user
  ''' answers Yes to keep editing, which keeps the form open.
  ''' </summary>
  Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
    HayError = False
    Me.DialogResult = System.Windows.Forms.DialogResult.None
    If ww15.Dt15.Rows.Count = 0 Then
      If ww14.C14IdeCpb > 0 Then
        ww14.C14St1 = 2
        ww14.C14St2 = 1
        GrabaCpb()
      End If
    Else
      If wDife <> 0 Then
        TxtError = "El Comprobante esta Descuadrado." +
                   vbCrLf + "Quiere continuar grabando hasta dejarlo bien ?"
        Respuesta = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Information)
        If Respuesta = MsgBoxResult.Yes Then
          HayError = True
        Else
          ww14.C14St1 = 4
          GrabaCpb()
        End If
      Else
        ww14.C14St1 = 3
        GrabaCpb()
      End If
    End If
    ' ReallyExit is lowered only here, just before Close, so that OnFormClosing lets this close
    ' through.
    If Not HayError Then
      ReallyExit = False
      Me.Close()
    End If
  End Sub
  ''' <summary>
  ''' Opens the account lookup dialog and, if an account is returned, validates it and shows the
  ''' result without running the other checks.
  ''' </summary>
  Private Sub BtnCta_Click(sender As Object, e As EventArgs) Handles BtnCta.Click
    BoxCtaNro.Text = ""
    Dim Wch0306a As New Ch0306a
    Wch0306a.ConCH0306a(TxtC15CtaE.Text, "M", Nothing)
    If Wch0306a.RetornoCh0306a Is Nothing Then
      Exit Sub
    End If
    TxtC15CtaE.Text = Wch0306a.RetornoCh0306a.C03CtaE
    LblCtaNam.Text = Wch0306a.RetornoCh0306a.C03Nom
    ValidaCta()
    MostrarError()

  End Sub
  ''' <summary>
  ''' The auxiliary lookup opens only when the current account requires an auxiliary type.
  ''' </summary>
  Private Sub BtnIde_Click(sender As Object, e As EventArgs) Handles BtnIde.Click
    If ww15.C15Ide > 0 Then
      Dim WcH0606b As New CH0606b
      WcH0606b.ConCh0606b(ww15.C15Ide)
      If WcH0606b.RetornoCh0606b Is Nothing Then
        Exit Sub
      End If
      TxtC15Aux.Text = WcH0606b.RetornoCh0606b.C06Aux
      LblAuxNam.Text = WcH0606b.RetornoCh0606b.C06Nom
    End If

  End Sub
  ''' <summary>
  ''' The cost center lookup opens only when the current account has a cost center code, and it
  ''' fills all four levels.
  ''' </summary>
  Private Sub BtnCdC_Click(sender As Object, e As EventArgs) Handles BtnCdC.Click
    If ww15.C15CdC.Length > 0 Then
      Dim WcH0506b As New CH0506b
      WcH0506b.ConCh0506b(ww15.C15CdC, Nothing, Nothing)
      If WcH0506b.RetornoCh0506b Is Nothing Then
        Exit Sub
      End If
      TxtC15Nv1.Text = WcH0506b.RetornoCh0506b.C05Nv1
      TxtC15Nv2.Text = WcH0506b.RetornoCh0506b.C05Nv2
      TxtC15Nv3.Text = WcH0506b.RetornoCh0506b.C05Nv3
      TxtC15Nv4.Text = WcH0506b.RetornoCh0506b.C05Nv4
      LblCdCNam.Text = WcH0506b.RetornoCh0506b.C05Nom
    End If

  End Sub
  ''' <summary>
  ''' The memo lookup starts from the typed text and returns both name and code.
  ''' </summary>
  Private Sub BtnMem_Click(sender As Object, e As EventArgs) Handles BtnMem.Click
    Dim WcH0706a As New CH0706a
    WcH0706a.ConCh0706a(TxtC07Nom.Text)
    If WcH0706a.RetornoCh0706a Is Nothing Then
      Exit Sub
    End If
    TxtC07Nom.Text = WcH0706a.RetornoCh0706a.C07Nom
    TxtC15Cod.Text = WcH0706a.RetornoCh0706a.C07Cod
  End Sub
  ''' <summary>
  ''' The first column and the header row, whose index is -1, are ignored. The select button loads
  ''' the clicked line into the form. The delete button shows the line, deletes it and reloads every
  ''' line so that grid and totals match the stored data.
  ''' </summary>
  Private Sub DGCon15_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGCon15.CellClick
    If DGCon15.RowCount > 0 Then
      Dim C As Int32 = e.ColumnIndex
      If C > 0 AndAlso e.RowIndex >= 0 Then
        Dim wNomCol As String = DGCon15.Columns(C).Name.Trim.ToUpper
        If wNomCol = "BTNSEL" Then
          ww15.C15IdeCpb = DGCon15.CurrentRow.Cells("C15IdeCpb").Value
          ww15.C15IdeMov = DGCon15.CurrentRow.Cells("C15IdeMov").Value
          ww15.LeeReg()
          LimpiaForma()
          If ww15.Existe Then
            Mostrar_Con15()
          End If
        ElseIf wNomCol = "BTNDEL" Then
          ww15.C15IdeCpb = DGCon15.CurrentRow.Cells("C15IdeCpb").Value
          ww15.C15IdeMov = DGCon15.CurrentRow.Cells("C15IdeMov").Value
          ww15.LeeReg()
          If ww15.Existe Then
            Mostrar_Con15()
            ww15.EliminaReg()
            Cargar_Con15_Dt()
          End If
        End If
      End If
    End If

  End Sub

  ''' <summary>
  ''' While ReallyExit is True the close is cancelled, so the window's own close button has no
  ''' effect.
  ''' </summary>
  Protected Overrides Sub OnFormClosing(ByVal e As FormClosingEventArgs)
    e.Cancel = ReallyExit
    MyBase.OnFormClosing(e)
  End Sub
End Class
