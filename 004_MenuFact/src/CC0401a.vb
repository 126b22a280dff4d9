' Shows and edits a client's record of credit limit, contact, address, zone and class codes (ww04,
' a clClt04) for the company and agency held in FacDTMem, starting from a clClt01 passed in by the
' caller. Prg_CC0401a copies keys and address data into ww04. UbicaCliente then reads the record
' and either keeps its saved limit and status or fills defaults, and MuestraCliente loads the
' controls before the form opens modally. Validar and Grabar both run ValidaResto, whose checks
' copy each box back into ww04 and stop at the first failure through the shared HayError and
' TxtError fields. Grabar then inserts when no record was found at load, rewrites it otherwise,
' and closes only when the write reports no IOerror.
Imports HsCls.SagUtil
Imports SaguFact

Public Class CC0401a

    Public RetornoCC0401a As RetornoCC0401a = Nothing

    Dim ww01 As clClt01 = Nothing
    Dim ww04 As clClt04 = Nothing

    Dim Programa As String = "CC0401a"
    Dim PrgTitulo As String = Programa & " - Mantenimiento Clientes "
    Dim NroFila As Integer = 0

    Dim DTw As DataTable
    Dim FilaW As DataRow
    Dim FilaC As DataRow

    Dim strTabla As String
    Dim strCampos As String
    Dim strFiltro As String
    Dim strOrden As String
    Dim strValores As String

    Dim HayError As Boolean
    Dim IN49 As Boolean
    Dim QueItem As Integer = 0
    Dim TxtError As String
    Dim Largo1 As Integer

    ''' <summary>
    ''' Set by UbicaCliente at load and read by BtnGrabar_Click to choose between CltInsertar and
    ''' CltModificar. A new client keeps SavC04Ldc at 0, so ValidaCrd treats any nonzero limit as a
    ''' change.
    ''' </summary>
    Dim NoExisteCliente As Boolean = True

    Dim SavFehPrc As String = " "           'Fecha del Proceso de la Facturacion
    Dim SavC04Ldc As Decimal = 0            'Valor de Limite de Credito Antes
    Dim SavC04LdcD As Decimal = 0           'Variacion de Limite de Credito (incrementa o decrementar)
    ''' <summary>
    ''' Status as read at load, which ValidaOpc compares against. For a new client it stays a single
    ''' space, so whatever status is chosen differs from it.
    ''' </summary>
    Dim SavC04Sit As String = " "


    ''' <summary>
    ''' Entry point called by the menu with the client already chosen. ww04 is keyed by the company,
    ''' the client code and the agency, and takes the address and phone from ww01 before LeeReg is
    ''' called.
    ''' </summary>
    Public Sub Prg_CC0401a(pww01 As clClt01)

        Text = Text & ", Operador: " & SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SegSagu.Wp03a.P03aNIV

        ww01 = pww01

        ww04 = New clClt04
        ww04.C04Cia = FacDTMem.ww01a.I01Cia
        ww04.C04Cod = ww01.C01Cod
        ww04.C04Age = FacDTMem.ww02a.I02Age
        ww04.C04Di1 = ww01.C01Di1
        ww04.C04Di2 = ww01.C01Di2
        ww04.C04Tlf = ww01.C01Tlf
        ww04.C04Edo = ww01.C01Edo
        ww04.C04Pob = ww01.C01Pob

        ' The process date is kept once and reused for every date this form stamps: modification,
        ' inclusion, retirement and C04FMod.
        SavFehPrc = FacDTMem.ww00a.I00Hoy

        TxtC04COD.Text = ww04.C04Cod
        TxtC01NamL.Text = ww01.C01NamL.Trim

        TxtC04CIA.Text = ww04.C04Cia
        TxtCiaNam.Text = FacDTMem.ww01a.I01Nom

        TxtC04Age.Text = ww04.C04Age
        TxtAgeNam.Text = FacDTMem.ww02a.I02Nam

        HayError = False
        ' Must run before ShowDialog, because it decides insert versus modify and fills every
        ' control the user will see.
        UbicaCliente()

        If HayError = False Then
            ShowDialog()      'Mostramos el Formulario sobre el menu
        Else
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Close()
        End If

    End Sub

    Private Sub UbicaCliente()

        '===============================================================================================
        '          UBICA EL CLIENTE, SI EXISTE lo MUESTRA SINO ESTA LO INICIALIZA Y MUESTRA
        '===============================================================================================

        ww04.LeeReg()
        ' An empty Dt04 after LeeReg means no record exists for these keys, and the client is
        ' treated as new.
        If ww04.Dt04.Rows.Count < 1 Then
            NoExisteClt04()
        Else
            SiExisteClt04()
        End If

        '============================================= DATOS DEL CLIENTE  ==========================

        MuestraCliente()

    End Sub

    Private Sub SiExisteClt04()
        NoExisteCliente = False
        ' Keeps the limit and status as they were on disk so that the later checks can detect what
        ' the user changed.
        SavC04Ldc = ww04.C04Ldc
        SavC04Sit = ww04.C04Sit
    End Sub

    Private Sub NoExisteClt04()

        '=============================================================================================
        '                             NO EXISTE EL CLT04: LO inicializa 
        '=============================================================================================

        NoExisteCliente = True

        ' Defaults for a new record: the contact name comes from the client name cut to 40
        ' characters, all dates are the process date, the status is "A", the price list is 1, and
        ' the other codes are 0.
        ww04.C04Cct = ww04.C04Cod
        ww04.C04Pers = ww01.C01NamL.Trim
        If ww04.C04Pers.Length > 40 Then
            ww04.C04Pers = ww04.C04Pers.Substring(0, 40)
        End If
        ww04.C04Ldc = 0
        ww04.C04LdcD = 0
        ww04.C04Fel = SavFehPrc

        ww04.C04Sit = "A"
        ww04.C04Inc = SavFehPrc
        ww04.C04Ret = SavFehPrc

        ww04.C04Apr = 0
        ww04.C04Cnd = 0
        ww04.C04ZCb = 0
        ww04.C04Zcs = 0
        ww04.C04Dad = 0
        ww04.C04Lpr = 1
        ww04.C04LprD = 0
        ww04.C04Tip = 0
        ww04.C04Cla = 0

        ' A new client starts in the first status and cannot change it until the record exists.
        BoxC04Sit.SelectedIndex = 0
        BoxC04Sit.Enabled = False

    End Sub

    Private Sub MuestraCliente()

        '=================================================================================================
        '                             DATOS DEL CLIENTE 
        '=================================================================================================

        TxtC04INC.Text = "Inc.:" & ww04.C04Inc.Substring(8, 2) & ww04.C04Inc.Substring(4, 4) & ww04.C04Inc.Substring(0, 4)

        ' "A" selects item 0 and "R" selects item 1. "I" or any other status selects item 2 and
        ' also shows the retirement date.
        If ww04.C04Sit = "A" Then
            TxtC04Ret.Text = " "
            BoxC04Sit.SelectedIndex = 0
        Else
            BoxC04Sit.SelectedIndex = 2
            If ww04.C04Sit = "R" Then BoxC04Sit.SelectedIndex = 1
            If ww04.C04Sit = "I" Then BoxC04Sit.SelectedIndex = 2
            TxtC04Ret.Text = "Ret.:" & ww04.C04Ret.Substring(8, 2) & ww04.C04Ret.Substring(4, 4) & ww04.C04Ret.Substring(0, 4)
        End If

        TxtC04Pers.Text = ww04.C04Pers.Trim

        TxtC04Ldc.Text = ww04.C04Ldc
        LblC04Fel.Text = "Fecha Mod.:" & ww04.C04Fel.Substring(8, 2) & ww04.C04Fel.Substring(4, 4) & ww04.C04Fel.Substring(0, 4)
        ' Maps the stored code to a list position: 0 to 4 go to items 0 to 4 and 9 goes to item 5.
        ' Any other code leaves item 0 selected.
        ComboC04Apr.SelectedIndex = 0
        If ww04.C04Apr = 0 Then ComboC04Apr.SelectedIndex = 0
        If ww04.C04Apr = 1 Then ComboC04Apr.SelectedIndex = 1
        If ww04.C04Apr = 2 Then ComboC04Apr.SelectedIndex = 2
        If ww04.C04Apr = 3 Then ComboC04Apr.SelectedIndex = 3
        If ww04.C04Apr = 4 Then ComboC04Apr.SelectedIndex = 4
        If ww04.C04Apr = 9 Then ComboC04Apr.SelectedIndex = 5

        TxtC04Lpr.Text = ww04.C04Lpr
        TxtC04LprD.Text = ww04.C04LprD

        TxtC04Di1.Text = ww04.C04Di1
        TxtC04Di2.Text = ww04.C04Di2

        TxtC04EDO.Text = ww04.C04Edo
        TxtC04POB.Text = ww04.C04Pob

        TxtC04ZOP.Text = ww04.C04Zop
        TxtC04TLF.Text = ww04.C04Tlf

        ' State and town names start blank; they are filled only by the double-click lookups.
        LblC04POB.Text = " "
        LblC04EDO.Text = " "

        TxtC04Zcb.Text = ww04.C04ZCb
        TxtC04Zcs.Text = ww04.C04Zcs

        TxtC04Tip.Text = ww04.C04Tip
        ' Unknown condition codes fall back to item 2, the same item as code 9.
        ComboC04Cnd.SelectedIndex = 2
        If ww04.C04Cnd = 0 Then ComboC04Cnd.SelectedIndex = 0
        If ww04.C04Cnd = 1 Then ComboC04Cnd.SelectedIndex = 1
        If ww04.C04Cnd = 9 Then ComboC04Cnd.SelectedIndex = 2

        ' Class codes 0, 1, 2, 4, 7 and 8 map to items 0 to 5; any other code shows item 0.
        ComboC04Cla.SelectedIndex = 0
        If ww04.C04Cla = 0 Then ComboC04Cla.SelectedIndex = 0
        If ww04.C04Cla = 1 Then ComboC04Cla.SelectedIndex = 1
        If ww04.C04Cla = 2 Then ComboC04Cla.SelectedIndex = 2
        If ww04.C04Cla = 4 Then ComboC04Cla.SelectedIndex = 3
        If ww04.C04Cla = 7 Then ComboC04Cla.SelectedIndex = 4
        If ww04.C04Cla = 8 Then ComboC04Cla.SelectedIndex = 5

    End Sub
    ''' <summary>
    ''' Each check writes its box into ww04 as it goes, so fields checked before a failure are
    ''' already updated in ww04. The chain stops at the first check that sets HayError, and only
    ''' that message is shown.
    ''' </summary>
    Private Sub ValidaResto()

        '=================================================================================================
        'Validamos el Resto de los datos
        '=================================================================================================

        HayError = False
        Me.Cursor = Cursors.WaitCursor

        If HayError = False Then ValidaNam()
        If HayError = False Then ValidaCrd()
        If HayError = False Then ValidaPvp()
        If HayError = False Then ValidaDir()
        If HayError = False Then ValidaEDO()
        If HayError = False Then ValidaZona()
        If HayError = False Then ValidaTipo()
        If HayError = False Then ValidaOpc()

        Me.Cursor = Cursors.Default
        If HayError Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub
    Private Sub ValidaNam()

        '=============================================================================================
        '                             VALIDA QUE PUSO EL NOMBRE DEL CONTACTO 
        '=============================================================================================

        ww04.C04Pers = TxtC04Pers.Text.Trim.ToUpper
        If ww04.C04Pers = "" Then
            TxtError = "Debe colocar el NOMBRE del Contacto "
            HayError = True
            TxtC04Pers.Focus()
            Exit Sub
        End If

        ' Example: a 45-character name is cut to its first 40 characters in both the box and ww04,
        ' but HayError still stops this pass. The next Validar or Grabar then accepts it.
        If ww04.C04Pers.Length > 40 Then
            TxtError = "Largo Maximo del NOMBRE es 40 Caracteres. Voy a borrar los caracteres sobrantes. Revise. "
            HayError = True
            TxtC04Pers.Focus()
            TxtC04Pers.Text = ww04.C04Pers.Substring(0, 40)
            ww04.C04Pers = TxtC04Pers.Text
            Exit Sub
        End If

    End Sub
    Private Sub ValidaCrd()

        '============================================================================================
        '                     VALIDA EL LIMITE DE CREDITO
        '============================================================================================

        If TxtC04Ldc.Text = "" Then TxtC04Ldc.Text = ww04.C04Ldc
        ' The keypress filter blocks typed non-digits but not pasted text. Text that is not a
        ' whole number, or is larger than an Integer, is rejected with a message.
        Try
            ww04.C04Ldc = CInt(TxtC04Ldc.Text)
        Catch ex As Exception
            TxtError = "El Limite de Credito debe ser un numero valido"
            HayError = True
            TxtC04Ldc.Focus()
            Exit Sub
        End Try

        ' The first character of the chosen item's text becomes the approval code, so each item
        ' text has to start with its code digit.
        ww04.C04Apr = ComboC04Apr.SelectedItem.substring(0, 1)

        ' Only codes 2 and 3 carry credit and need a limit of at least 1. Any other code clears
        ' both the limit and its variation.
        If ww04.C04Apr = 2 Or ww04.C04Apr = 3 Then
            If ww04.C04Ldc < 1 Then
                TxtError = "Si tiene CREDITO debe colocar un MONTO Limite de Credito"
                HayError = True
                TxtC04Ldc.Focus()
                Exit Sub
            End If
        Else
            ww04.C04Ldc = 0
            ww04.C04LdcD = 0        'Queda sin Colocar el deltaLDC, porq no modificaron el limite de credito
        End If

        If HayError = False Then
            ' The modification date is stamped with the process date only when the limit differs
            ' from SavC04Ldc; with credit (levels 2 and 3) the variation is the change of the limit.
            If ww04.C04Ldc <> SavC04Ldc Then
                ww04.C04Fel = SavFehPrc
                ' Example: a saved limit of 1000 changed to 1500 under code 2 gives a variation of
                ' 500. If the code changes from 2 to 0, the limit becomes 0 and differs from 1000,
                ' so the date is stamped but the variation stays 0.
                If ww04.C04Apr = 2 Or ww04.C04Apr = 3 Then ww04.C04LdcD = ww04.C04Ldc - SavC04Ldc
            End If
        End If

    End Sub

    Private Sub ValidaPvp()

        '===============================================================================================================
        '   VALIDA LA LISTA DE PRECIO
        '===============================================================================================================

        If TxtC04Lpr.Text = "" Then TxtC04Lpr.Text = ww04.C04Lpr
        ' An empty box is refilled from ww04 first, so a cleared price list keeps its previous
        ' value, which is 1 and 0 for a new client.
        ww04.C04Lpr = CType(TxtC04Lpr.Text, Integer)
        If TxtC04LprD.Text = "" Then TxtC04LprD.Text = ww04.C04LprD
        ww04.C04LprD = CType(TxtC04LprD.Text, Integer)

    End Sub

    Private Sub ValidaDir()

        '=============================================================================================
        '                      LOS DATOS DE DIRECCION
        '=============================================================================================

        If HayError = False Then

            ww04.C04Di1 = TxtC04Di1.Text.Trim.ToUpper

            ' The length check comes before the empty check. A long line is shortened only in the
            ' box, so HayError stops this pass and the next pass reads the shortened text.
            If ww04.C04Di1.Length > 40 Then
                TxtError = "Largo Maximo de la Direccion:1 es 40 Caracteres "
                HayError = True
                TxtC04Di1.Text = ww04.C04Di1.Substring(0, 40)
                TxtC04Di1.Focus()
                Exit Sub
            End If

            If ww04.C04Di1 = "" Then
                TxtError = " Debe Escribir Dirección del Cliente "
                HayError = True
                TxtC04Di1.Focus()
                Exit Sub
            End If

            ww04.C04Di2 = TxtC04Di2.Text.Trim.ToUpper

            If ww04.C04Di2.Length > 40 Then
                TxtError = "Largo Maximo de la Direccion:2 es 40 Caracteres "
                HayError = True
                TxtC04Di2.Text = ww04.C04Di2.Substring(0, 40)
                TxtC04Di2.Focus()
                Exit Sub
            End If

            ' An empty second line is stored as a single space rather than as empty text; the
            ' phone below follows the same rule.
            If ww04.C04Di2 = "" Then
                ww04.C04Di2 = " "
            End If

        End If

        If HayError = False Then

            ww04.C04Tlf = TxtC04TLF.Text.Trim.ToUpper
            If ww04.C04Tlf.Length > 20 Then
                TxtError = "Largo Maximo del Telefono es 20 Caracteres "
                HayError = True
                TxtC04TLF.Text = ww04.C04Tlf.Substring(0, 15)
                TxtC04TLF.Focus()
                Exit Sub
            End If

            If ww04.C04Tlf = "" Then
                ww04.C04Tlf = " "
            End If

        End If

    End Sub
    ''' <summary>
    ''' State and town must both be nonzero. The double-click lookups are the usual way to fill
    ''' them.
    ''' </summary>
    Private Sub ValidaEDO()

        '===================================================================================================
        '                  ESTADO y POBLACION DONDE 
        '
        '===================================================================================================

        If Not IsNumeric(TxtC04EDO.Text) Then TxtC04EDO.Text = ww04.C04Edo
        ' An empty box, or one that is not a number, is refilled from ww04 before conversion. A
        ' state or town of 0 is rejected afterwards.
        ww04.C04Edo = CInt(TxtC04EDO.Text)
        If Not IsNumeric(TxtC04POB.Text) Then TxtC04POB.Text = ww04.C04Pob
        ww04.C04Pob = CInt(TxtC04POB.Text)

        If ww04.C04Edo = 0 Then
            TxtError = "El Código del Estado No puede ser Ceros "
            HayError = True
            TxtC04EDO.Focus()
            Exit Sub
        End If

        If ww04.C04Pob = 0 Then
            TxtError = "El Código de la Poblacion No puede ser Ceros "
            HayError = True
            TxtC04POB.Focus()
            Exit Sub
        End If

    End Sub

    Private Sub ValidaZona()

        '==================================================================================================
        '                   DATOS DE LA ZONA 
        '==================================================================================================

        If Not IsNumeric(TxtC04Zcb.Text) Then TxtC04Zcb.Text = ww04.C04ZCb
        ww04.C04ZCb = CInt(TxtC04Zcb.Text)
        If ww04.C04ZCb < 1 Then ww04.C04ZCb = 0
        If ww04.C04ZCb > 9999 Then ww04.C04ZCb = 9999

        ' The second zone is clamped to 0..999 the same way; for example, 1500 is stored as 999.
        If Not IsNumeric(TxtC04Zcs.Text) Then TxtC04Zcs.Text = ww04.C04Zcs
        ww04.C04Zcs = CInt(TxtC04Zcs.Text)
        If ww04.C04Zcs < 1 Then ww04.C04Zcs = 0
        If ww04.C04Zcs > 999 Then ww04.C04Zcs = 999

    End Sub
    Private Sub ValidaTipo()

        '==================================================================================================
        '                   TIPO DE CLIENTE
        '==================================================================================================

        If Not IsNumeric(TxtC04Tip.Text) Then TxtC04Tip.Text = ww04.C04Tip
        ww04.C04Tip = CInt(TxtC04Tip.Text)

    End Sub
    Private Sub ValidaOpc()

        '=========================================================================================================
        '                     DATOS OPCIONALES
        '=========================================================================================================

        ww04.C04Sit = BoxC04Sit.SelectedItem.substring(0, 1)

        ' The retirement date is stamped only when the status changes to something other than "A".
        ' Returning to "A" keeps the old retirement date, which MuestraCliente then hides.
        If ww04.C04Sit <> SavC04Sit Then
            If ww04.C04Sit <> "A" Then ww04.C04Ret = SavFehPrc
        End If

        ' Condition and class take the first character of their item texts, which must match the
        ' codes MuestraCliente maps back to positions.
        ww04.C04Cnd = ComboC04Cnd.SelectedItem.substring(0, 1)
        ww04.C04Cla = ComboC04Cla.SelectedItem.substring(0, 1)

    End Sub

    Private Sub CltInsertar()

        ' GrabaReg writes every ww04 field as prepared by NoExisteClt04 and the checks. IOerror is
        ' read afterwards by BtnGrabar_Click to decide whether to close.
        ww04.GrabaReg()
        If ww04.IOerror = False Then
            TxtError = Programa & ": Cliente Incorporado Correctamente "
        Else
            TxtError = Programa & ": No se pudo Incorporar su Registro"
        End If

    End Sub

    Private Sub CltModificar()

        ' clClt04.Modificar takes the table, the values (";"-joined) and the filter from its caller.
        ww04.strTabla = "CLT04"
        ' Text fields are quoted, with each apostrophe doubled; numeric fields go in unquoted.
        ' C04CIA and C04COD are not in the list, so the key does not change and is used only in
        ' the filter.
        ww04.strValores = "C04AGE = " & ww04.C04Age & "; C04CCT = " & ww04.C04Cct & "; C04PERS = '" & ww04.C04Pers.Replace("'", "''") & "'; C04DI1 = '" & ww04.C04Di1.Replace("'", "''") & "'; C04DI2 = '" & ww04.C04Di2.Replace("'", "''") _
            & "'; C04EDO = " & ww04.C04Edo & "; C04POB = " & ww04.C04Pob & "; C04ZOP = '" & ww04.C04Zop.Replace("'", "''") & "'; C04TLF = '" & ww04.C04Tlf.Replace("'", "''") & "'; C04LDC = " & ww04.C04Ldc & "; C04LDCD = " & ww04.C04LdcD _
            & "; C04FEL = '" & ww04.C04Fel & "'; C04SIT = '" & ww04.C04Sit & "'; C04INC = '" & ww04.C04Inc & "'; C04RET = '" & ww04.C04Ret & "'; C04APR = " & ww04.C04Apr & "; C04CND = " & ww04.C04Cnd _
            & "; C04ZCB = " & ww04.C04ZCb & "; C04ZCS = " & ww04.C04Zcs & "; C04DAD = " & ww04.C04Dad & "; C04LPR = " & ww04.C04Lpr & "; C04LPRD = " & ww04.C04LprD & "; C04TIP = " & ww04.C04Tip _
            & "; C04CLA = " & ww04.C04Cla & "; C04USER = '" & ww04.C04User & "'; C04FMOD = '" & ww04.C04FMod & "'"
        ' The filter selects the single record for this company and client code, the same keys
        ' used by LeeReg at load.
        ww04.strFiltro = "C04CIA = " & ww04.C04Cia & " and C04COD = " & ww04.C04Cod
        ww04.Modificar()
        If ww04.IOerror = False Then
            TxtError = Programa & ": Registro Modificado Correctamente "
        Else
            TxtError = Programa & ": No se pudo MODIFICAR su Registro"
        End If

    End Sub


    '==========================================================================================
    '                   Comienza la DRAMATIS PERSONAE
    '==========================================================================================

    Private Sub TxtC04EDO_TextChanged(sender As Object, e As EventArgs) Handles TxtC04EDO.DoubleClick

        '=============================================================================================
        '                            DOUBLE CLICK EN EL ESTADO
        '=============================================================================================

        Me.Cursor = Cursors.WaitCursor
        ' Passing 0 asks the lookup for a state only. A Nothing reply means nothing was chosen,
        ' and the boxes are left as they were.
        Dim frb As New NU5406a
        frb.ConsultaEdoPob(0)
        If (Not frb.RetornoNU5406a Is Nothing) Then
            TxtC04EDO.Text = frb.RetornoNU5406a.U53EDO
            LblC04EDO.Text = frb.RetornoNU5406a.U53NAM
        End If
        Me.Cursor = Cursors.Default

    End Sub
    Private Sub TxtC04POB_TextChanged(sender As Object, e As EventArgs) Handles TxtC04POB.DoubleClick

        '=============================================================================================
        '                            DOUBLE CLICK EN LA POBLACION
        '=============================================================================================

        Me.Cursor = Cursors.WaitCursor
        Dim frb As New NU5406a
        ' The typed state code is passed to the lookup; an empty state box is first refilled
        ' from ww04. The reply may replace the state as well as the town.
        If Not IsNumeric(TxtC04EDO.Text) Then TxtC04EDO.Text = ww04.C04Edo
        frb.ConsultaEdoPob(CInt(TxtC04EDO.Text))
        If (Not frb.RetornoNU5406a Is Nothing) Then
            TxtC04EDO.Text = frb.RetornoNU5406a.U53EDO
            LblC04EDO.Text = frb.RetornoNU5406a.U53NAM
            ' The town code and its name are filled only from the lookup reply; ValidaEDO later
            ' converts the code and rejects 0.
            TxtC04POB.Text = frb.RetornoNU5406a.U54POB
            LblC04POB.Text = frb.RetornoNU5406a.U54NAM
        End If
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub BtnValidar_Click(sender As Object, e As EventArgs) Handles BtnValidar.Click

        ' Validar only checks and fills ww04; nothing is written. On success the focus moves to
        ' Grabar.
        ValidaResto()
        If HayError = False Then
            TxtError = " Todo Verificado y esta Ok. Puede Grabar su Registro"
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
            BtnGrabar.Focus()
        End If

    End Sub
    Private Sub BtnGrabar_Click(sender As Object, e As EventArgs) Handles BtnGrabar.Click

        ' Validation runs again even after Validar, because the boxes may have been edited since.
        ValidaResto()
        If HayError Then Exit Sub

        Me.Cursor = Cursors.WaitCursor
        ' The user field receives the operator's level value from SegSagu, the same value shown as
        ' Nivel in the title, and the modification date is the process date.
        ww04.C04User = SegSagu.Wp03a.P03aNIV
        ww04.C04FMod = SavFehPrc

        If NoExisteCliente Then
            CltInsertar()
        Else
            CltModificar()
        End If
        Me.Cursor = Cursors.Default

        ' The insert or modify message is always shown. The form closes only when the write
        ' succeeded, so a failed write leaves the edits in place for another try.
        MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
        If ww04.IOerror = False Then Close()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
    Private Sub TxtC04LDC_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TxtC04Ldc.KeyPress
        Dim numeros As Char = e.KeyChar
        ' Only the digits 0 to 9 and Backspace pass.
        If (numeros >= "0"c AndAlso numeros <= "9"c) = True Or numeros = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same digit-and-Backspace filter as the credit-limit box. The price-list, state, town, zone
    ''' and type boxes below apply it too.
    ''' </summary>
    Private Sub TxtC04Lpr_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TxtC04Lpr.KeyPress
        Dim numeros As Char = e.KeyChar
        If (numeros >= "0"c AndAlso numeros <= "9"c) = True Or numeros = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TxtC04LprD_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TxtC04LprD.KeyPress
        Dim numeros As Char = e.KeyChar
        If (numeros >= "0"c AndAlso numeros <= "9"c) = True Or numeros = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TxtC04EDO_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TxtC04EDO.KeyPress
        Dim numeros As Char = e.KeyChar
        If (numeros >= "0"c AndAlso numeros <= "9"c) = True Or numeros = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub TxtC04POB_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TxtC04POB.KeyPress
        Dim numeros As Char = e.KeyChar
        If (numeros >= "0"c AndAlso numeros <= "9"c) = True Or numeros = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Both this handler and TxtC04Tip_KeyPress handle TxtC04Tip.KeyPress with the same test, so
    ''' they always agree on which keys pass.
    ''' </summary>
    Private Sub TxtC04TDE_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TxtC04Tip.KeyPress
        Dim numeros As Char = e.KeyChar
        If (numeros >= "0"c AndAlso numeros <= "9"c) = True Or numeros = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TxtC04Zcb_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TxtC04Zcb.KeyPress
        Dim numeros As Char = e.KeyChar
        If (numeros >= "0"c AndAlso numeros <= "9"c) = True Or numeros = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub TxtC04Zcs_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TxtC04Zcs.KeyPress
        Dim numeros As Char = e.KeyChar
        If (numeros >= "0"c AndAlso numeros <= "9"c) = True Or numeros = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub TxtC04Tip_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TxtC04Tip.KeyPress
        Dim numeros As Char = e.KeyChar
        If (numeros >= "0"c AndAlso numeros <= "9"c) = True Or numeros = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

End Class
