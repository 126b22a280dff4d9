''' <summary>
''' Shows a modal dialog that creates, edits or deletes one company record held in a clInv01 object,
''' keyed by the company number passed to MantenimientoINV01a. That entry method seeds the combo
''' boxes and calls ValidaCia, which reads the record and enables either Insert or Modify/Delete.
''' For an existing record Mostrar_Datos turns the stored codes into text fields and combo-box
''' indexes. Saving runs ValidaResto, a chain of field checks sharing the HayError flag that stops
''' at the first failure; it copies combo codes back into hidden text fields, then I01FINMES is
''' rebuilt and Pasar_Datos hands everything to the record before the save or update call.
''' </summary>
Public Class IN0101a

#Region "Declaración de Variables"
    ''' <summary>
    ''' Record object the dialog reads and writes; MantenimientoINV01a first points it at the shared
    ''' FacDTMem instance, and ValidaCia then replaces it with a new clInv01 that every later method
    ''' uses.
    ''' </summary>
    Dim ww01a As clInv01 = Nothing
    ''' <summary>
    ''' Used as the caption of every message box shown by the validators and the button handlers.
    ''' </summary>
    Dim PrgTitulo As String = " IN0101a - Incorporación y Modificación de Compañías "
    Dim TxtError As String
    ''' <summary>
    ''' Shared error flag: ValidaResto clears it, each Valida routine sets it on failure, every
    ''' later step of the chain is skipped once it is True, and the save handlers test it before
    ''' writing.
    ''' </summary>
    Dim HayError As Boolean
    Dim StatusValida As Boolean
    ''' <summary>
    ''' Holds the IsNumeric result that the numeric validators branch on.
    ''' </summary>
    Dim IN49 As Boolean
    ''' <summary>
    ''' Scratch combo-box index; it starts at 0 so the initial SelectedIndex assignments pick the
    ''' first item, and Mostrar_Datos resets it to 0 before each lookup.
    ''' </summary>
    Dim QueItem As Integer = 0
    Dim Numero As Integer
    Dim FechaHoy As Date
    Dim AñoActual As Integer
    ''' <summary>
    ''' Closing-period text in the form year-month-01, built as TxtIN01ANO &amp; "-" &amp;
    ''' TxtIN01MES &amp; "-01"; Mostrar_Datos splits it into year and month, the save handlers
    ''' rebuild it and Pasar_Datos stores it.
    ''' </summary>
    Dim I01FINMES As String
#End Region

    ''' <summary>
    ''' Entry point: fills the form for company pCiaNro, blocks in ShowDialog until the dialog
    ''' closes, then returns "Ok" whatever happened, so callers cannot tell a save from an exit by
    ''' the result.
    ''' </summary>
    Public Function MantenimientoINV01a(pCiaNro As Integer) As String

        LblOperNam.Text = SaguFact.SegSagu.Wp03a.P03aNombre.Trim & ",  Nivel: " & SaguFact.SegSagu.Wp03a.P03aNIV

        ' Loads the shared company record only once; later calls reuse what FacDTMem already
        ' holds.
        If SaguFact.FacDTMem.ww01a Is Nothing Then
            SaguFact.FacDTMem.CargarInv01()
        End If

        ww01a = SaguFact.FacDTMem.ww01a

        ' The integer is converted to text here; ValidaCia reads it back from this box as the
        ' lookup key.
        TxtIN01CIA.Text = pCiaNro

        FechaHoy = Date.Now()
        AñoActual = FechaHoy.Year

        ' Every combo box starts on its first item before ValidaCia runs, so a new company gets
        ' defaults and the SelectedItem reads in ValidaResto find a selection; for an existing
        ' company Mostrar_Datos overwrites these with the stored values.
        BoxUso.SelectedIndex = QueItem
        BoxMes.SelectedIndex = QueItem
        BoxTipN.SelectedIndex = QueItem
        BoxMes2.SelectedIndex = QueItem

        BoxSIC.SelectedIndex = QueItem
        BoxSIP.SelectedIndex = QueItem
        BoxMes3.SelectedIndex = QueItem
        BoxCRD.SelectedIndex = QueItem

        BoxUCC.SelectedIndex = QueItem
        BoxUCV.SelectedIndex = QueItem

        ' Must run after the default selections above, because it may call Mostrar_Datos, whose
        ' selections have to win.
        ValidaCia()

        ' Modal: execution stays here until Insert, Modify, Delete or Exit calls Close, or the
        ' window is closed.
        ShowDialog()
        Return "Ok"

    End Function

    ''' <summary>
    ''' Copies the loaded record into the form, turning each coded field into the index of its combo
    ''' box; it is called from ValidaCia only when the record exists.
    ''' </summary>
    Private Sub Mostrar_Datos()

        ' The company box is rewritten with the record's own key value.
        TxtIN01CIA.Text = ww01a.I01Cia
        TxtIN01NOM.Text = ww01a.I01Nom

        TxtIN01DI1.Text = ww01a.I01Di1
        TxtIN01DI2.Text = ww01a.I01Di2

        TxtIN01TLF.Text = ww01a.I01Tlf
        TxtIN01RIF.Text = ww01a.I01Rif
        TxtIN01NIT.Text = ww01a.I01Nit

        TxtIN01USO.Text = ww01a.I01Uso

        ' Same pattern for every coded field below: reset to 0, then take the index of the
        ' matching code, so a code not in the list (for example Uso "7") shows the first item
        ' instead of failing.
        QueItem = 0
        If TxtIN01USO.Text = "0" Then QueItem = 0
        If TxtIN01USO.Text = "1" Then QueItem = 1
        If TxtIN01USO.Text = "2" Then QueItem = 2
        If TxtIN01USO.Text = "3" Then QueItem = 3
        BoxUso.SelectedIndex = QueItem

        TxtIN01PMM.Text = ww01a.I01Pmm

        QueItem = 0
        ' Month codes are compared unpadded, "1" to "12", and map to indexes 0 to 11; for example
        ' "10" selects index 9.
        If TxtIN01PMM.Text = "1" Then QueItem = 0
        If TxtIN01PMM.Text = "2" Then QueItem = 1
        If TxtIN01PMM.Text = "3" Then QueItem = 2
        If TxtIN01PMM.Text = "4" Then QueItem = 3
        If TxtIN01PMM.Text = "5" Then QueItem = 4
        If TxtIN01PMM.Text = "6" Then QueItem = 5
        If TxtIN01PMM.Text = "7" Then QueItem = 6
        If TxtIN01PMM.Text = "8" Then QueItem = 7
        If TxtIN01PMM.Text = "9" Then QueItem = 8
        If TxtIN01PMM.Text = "10" Then QueItem = 9
        If TxtIN01PMM.Text = "11" Then QueItem = 10
        If TxtIN01PMM.Text = "12" Then QueItem = 11

        BoxMes.SelectedIndex = QueItem

        TxtIN01TIP.Text = ww01a.I01Tip
        QueItem = 0
        ' The index order D, F, O, P, R, Z has to match the item order of BoxTipN, because
        ' ValidaResto stores the first character of the chosen item back into TxtIN01TIP.
        If TxtIN01TIP.Text = "D" Then QueItem = 0
        If TxtIN01TIP.Text = "F" Then QueItem = 1
        If TxtIN01TIP.Text = "O" Then QueItem = 2
        If TxtIN01TIP.Text = "P" Then QueItem = 3
        If TxtIN01TIP.Text = "R" Then QueItem = 4
        If TxtIN01TIP.Text = "Z" Then QueItem = 5

        BoxTipN.SelectedIndex = QueItem

        TxtIN01SI1.Text = ww01a.I01Si1
        TxtIN01SI2.Text = ww01a.I01Si2

        I01FINMES = ww01a.I01Finmes ' Último dia, mes , Año
        ' Characters 6 and 7 of I01FINMES are the month when the year part has four digits, as in
        ' the year-month-01 form the save handlers build.
        TxtIN01MES.Text = Mid(I01FINMES, 6, 2)

        QueItem = 0
        ' Here the month is compared zero-padded, "01" to "12", unlike the BoxMes and BoxMes3
        ' lookups.
        If TxtIN01MES.Text = "01" Then QueItem = 0
        If TxtIN01MES.Text = "02" Then QueItem = 1
        If TxtIN01MES.Text = "03" Then QueItem = 2
        If TxtIN01MES.Text = "04" Then QueItem = 3
        If TxtIN01MES.Text = "05" Then QueItem = 4
        If TxtIN01MES.Text = "06" Then QueItem = 5
        If TxtIN01MES.Text = "07" Then QueItem = 6
        If TxtIN01MES.Text = "08" Then QueItem = 7
        If TxtIN01MES.Text = "09" Then QueItem = 8
        If TxtIN01MES.Text = "10" Then QueItem = 9
        If TxtIN01MES.Text = "11" Then QueItem = 10
        If TxtIN01MES.Text = "12" Then QueItem = 11

        BoxMes2.SelectedIndex = QueItem

        ' Characters 1 to 4 are the year part of I01FINMES.
        TxtIN01ANO.Text = Mid(I01FINMES, 1, 4)

        TxtIN01UCV.Text = ww01a.I01Ucv ' Usa Vendedor

        QueItem = 0
        ' S selects index 0 and N index 1; any other stored value also shows index 0.
        If TxtIN01UCV.Text = "S" Then QueItem = 0
        If TxtIN01UCV.Text = "N" Then QueItem = 1
        BoxUCV.SelectedIndex = QueItem

        TxtIN01UCC.Text = ww01a.I01Ucc ' Usa Consignación con Cliente

        QueItem = 0
        If TxtIN01UCC.Text = "S" Then QueItem = 0
        If TxtIN01UCC.Text = "N" Then QueItem = 1

        BoxUCC.SelectedIndex = QueItem

        TxtIN01SIC.Text = ww01a.I01Sic ' Control de Factura
        QueItem = 0
        ' The order here is A, D, N, which differs from the D, S, N order used for BoxSIP and
        ' BoxCRD.
        If TxtIN01SIC.Text = "A" Then QueItem = 0
        If TxtIN01SIC.Text = "D" Then QueItem = 1
        If TxtIN01SIC.Text = "N" Then QueItem = 2

        BoxSIC.SelectedIndex = QueItem

        TxtIN01SIP.Text = ww01a.I01Sip ' Control de Almacen
        QueItem = 0
        If TxtIN01SIP.Text = "D" Then QueItem = 0
        If TxtIN01SIP.Text = "S" Then QueItem = 1
        If TxtIN01SIP.Text = "N" Then QueItem = 2

        BoxSIP.SelectedIndex = QueItem

        TxtIN01SC1.Text = ww01a.I01Sc1
        TxtIN01SC2.Text = ww01a.I01Sc2

        TxtIN01MMC.Text = ww01a.I01mmc
        ' Convierte Mes de Cierre
        QueItem = 0
        ' Same "1" to "12" to index 0 to 11 mapping as BoxMes.
        If TxtIN01MMC.Text = "1" Then QueItem = 0
        If TxtIN01MMC.Text = "2" Then QueItem = 1
        If TxtIN01MMC.Text = "3" Then QueItem = 2
        If TxtIN01MMC.Text = "4" Then QueItem = 3
        If TxtIN01MMC.Text = "5" Then QueItem = 4
        If TxtIN01MMC.Text = "6" Then QueItem = 5
        If TxtIN01MMC.Text = "7" Then QueItem = 6
        If TxtIN01MMC.Text = "8" Then QueItem = 7
        If TxtIN01MMC.Text = "9" Then QueItem = 8
        If TxtIN01MMC.Text = "10" Then QueItem = 9
        If TxtIN01MMC.Text = "11" Then QueItem = 10
        If TxtIN01MMC.Text = "12" Then QueItem = 11

        BoxMes3.SelectedIndex = QueItem

        TxtIN01AAC.Text = ww01a.I01Aac

        TxtIN01CRD.Text = ww01a.I01Crd
        ' Convierte Política de Crédito
        QueItem = 0
        If TxtIN01CRD.Text = "D" Then QueItem = 0
        If TxtIN01CRD.Text = "S" Then QueItem = 1
        If TxtIN01CRD.Text = "N" Then QueItem = 2

        BoxCRD.SelectedIndex = QueItem

        ' Free-text fields are shown as stored; their checks run only in ValidaResto.
        TxtIN01EX1.Text = ww01a.I01Ex1
        TxtIN01EX2.Text = ww01a.I01Ex2
        TxtIN01EX3.Text = ww01a.I01Ex3
        TxtIN01EX7.Text = ww01a.I01Ex7
        TxtIN01EX9.Text = ww01a.I01Ex9
        TxtIN01AGE.Text = ww01a.I01Age
        TxtIN01DIV.Text = ww01a.I01Div

    End Sub

    ''' <summary>
    ''' The reverse of Mostrar_Datos: copies the checked boxes and I01FINMES into the record before
    ''' it is saved.
    ''' </summary>
    Private Sub Pasar_Datos()

        ' Every field is copied as it stands after ValidaResto, which has already trimmed the
        ' text, filled blanks and copied combo codes into the hidden code boxes; calling this
        ' without that pass would store the codes shown at load time.
        ww01a.I01Cia = TxtIN01CIA.Text
        ww01a.I01Nom = TxtIN01NOM.Text
        ww01a.I01Di1 = TxtIN01DI1.Text
        ww01a.I01Di2 = TxtIN01DI2.Text
        ww01a.I01Tlf = TxtIN01TLF.Text
        ww01a.I01Rif = TxtIN01RIF.Text
        ww01a.I01Nit = TxtIN01NIT.Text
        ww01a.I01Uso = TxtIN01USO.Text
        ww01a.I01Pmm = TxtIN01PMM.Text
        ww01a.I01Tip = TxtIN01TIP.Text
        ww01a.I01Si1 = TxtIN01SI1.Text
        ww01a.I01Si2 = TxtIN01SI2.Text
        ' I01FINMES comes from the form variable, not a text box, so the caller must rebuild it
        ' from TxtIN01ANO and TxtIN01MES first.
        ww01a.I01Finmes = I01FINMES
        ww01a.I01Ucv = TxtIN01UCV.Text
        ww01a.I01Ucc = TxtIN01UCC.Text
        ww01a.I01Sic = TxtIN01SIC.Text
        ww01a.I01Sip = TxtIN01SIP.Text
        ww01a.I01Sc1 = TxtIN01SC1.Text
        ww01a.I01Sc2 = TxtIN01SC2.Text
        ww01a.I01mmc = TxtIN01MMC.Text
        ww01a.I01Aac = TxtIN01AAC.Text
        ww01a.I01Crd = TxtIN01CRD.Text
        ww01a.I01Ex1 = TxtIN01EX1.Text
        ww01a.I01Ex2 = TxtIN01EX2.Text
        ww01a.I01Ex3 = TxtIN01EX3.Text
        ww01a.I01Ex7 = TxtIN01EX7.Text
        ww01a.I01Ex9 = TxtIN01EX9.Text
        ww01a.I01Age = TxtIN01AGE.Text
        ww01a.I01Div = TxtIN01DIV.Text

    End Sub

    ''' <summary>
    ''' Runs the full check without saving, so the user sees the first problem as one message with
    ''' focus on the field at fault.
    ''' </summary>
    Private Sub BtnValidar_Click(sender As Object, e As EventArgs) Handles BtnValidar.Click

        HayError = False
        ValidaResto()

    End Sub

    ''' <summary>
    ''' Looks up the company typed in TxtIN01CIA and puts the dialog in exactly one mode: all three
    ''' action buttons are disabled first, then Modify and Delete are enabled if the record is
    ''' found, or Insert if it is not.
    ''' </summary>
    Private Sub ValidaCia()

        BtnModificar.Enabled = False
        BtnEliminar.Enabled = False
        BtnInsertar.Enabled = False

        ' A fresh object is used for the lookup, so the instance cached in FacDTMem is no longer
        ' the one this form edits.
        ww01a = New clInv01()
        ww01a.I01Cia = TxtIN01CIA.Text
        ' LeeReg reads by the key set on the line above and reports the result through Existe.
        ww01a.LeeReg()

        If ww01a.Existe Then
            Mostrar_Datos()
            BtnModificar.Enabled = True
            BtnEliminar.Enabled = True
        Else
            BtnInsertar.Enabled = True
        End If

        TxtIN01NOM.Focus()

    End Sub

    ''' <summary>
    ''' Runs the validators in form order; each trims or defaults its field, and either shows a
    ''' message, sets HayError and focuses the field, or moves focus to the next field. Once
    ''' HayError is True the remaining steps are skipped, so at most one message appears per pass.
    ''' </summary>
    Private Sub ValidaResto()

        HayError = False

        If Not HayError Then
            ValidaNombre()
        End If
        If Not HayError Then
            ValidaDir1()
        End If
        If Not HayError Then
            ValidaDir2()
        End If
        If Not HayError Then
            ValidaTlf()
        End If
        If Not HayError Then
            ValidaRif()
        End If
        If Not HayError Then
            ValidaNit()
        End If
        If Not HayError Then
            ' The combo item text must start with its code: the first character, or the first two
            ' for month boxes, of the selected item becomes the stored value. SelectedItem is
            ' late-bound here and needs a selection.
            TxtIN01USO.Text = BoxUso.SelectedItem.Substring(0, 1)
        End If
        If Not HayError Then
            ' Two characters are taken for month codes so that "10" to "12" are kept whole.
            TxtIN01PMM.Text = BoxMes.SelectedItem.Substring(0, 2)
        End If
        If Not HayError Then
            TxtIN01TIP.Text = BoxTipN.SelectedItem.Substring(0, 1)
        End If
        If Not HayError Then
            ValidaSI1()
        End If
        If Not HayError Then
            ValidaSI2()
        End If
        If Not HayError Then
            TxtIN01MES.Text = BoxMes2.SelectedItem.Substring(0, 2)
        End If
        If Not HayError Then
            ValidaAño()
        End If
        If Not HayError Then
            TxtIN01UCV.Text = BoxUCV.SelectedItem.Substring(0, 1)
        End If
        If Not HayError Then
            TxtIN01UCC.Text = BoxUCC.SelectedItem.Substring(0, 1)
        End If
        If Not HayError Then
            TxtIN01SIC.Text = BoxSIC.SelectedItem.Substring(0, 1)
        End If
        If Not HayError Then
            TxtIN01SIP.Text = BoxSIP.SelectedItem.Substring(0, 1)
        End If
        If Not HayError Then
            ValidaSC1()
        End If
        If Not HayError Then
            ValidaSC2()
        End If
        If Not HayError Then
            TxtIN01MMC.Text = BoxMes3.SelectedItem.Substring(0, 2)
        End If
        If Not HayError Then
            ValidaAAC()
        End If
        If Not HayError Then
            TxtIN01CRD.Text = BoxCRD.SelectedItem.Substring(0, 1)
        End If
        If Not HayError Then
            ValidaEX1()
        End If
        If Not HayError Then
            ValidaEX2()
        End If
        If Not HayError Then
            ValidaEX3()
        End If
        If Not HayError Then
            ValidaEX7()
        End If
        If Not HayError Then
            ValidaEX9()
        End If
        If Not HayError Then
            ValidaAGE()
        End If
        If Not HayError Then
            ValidaDIV()
        End If

    End Sub

    ''' <summary>
    ''' The name is required and limited to 40 characters after trimming; spaces alone count as
    ''' empty because of the trim, and a 41-character name is rejected.
    ''' </summary>
    Private Sub ValidaNombre()

        TxtIN01NOM.Text = TxtIN01NOM.Text.Trim

        If TxtIN01NOM.Text = "" Then

            MessageBox.Show(" Debe escribir Nombre de la Compañía ", PrgTitulo,
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
            TxtIN01NOM.Focus()

        Else
            If TxtIN01NOM.Text.Length > 40 Then

                TxtError = " El nombre tiene mas de 40 Caracteres "
                MessageBox.Show(TxtError, PrgTitulo,
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
                HayError = True
                TxtIN01NOM.Focus()

            Else
                TxtIN01DI1.Focus()
            End If

        End If

    End Sub

    Private Sub ValidaDir1()

        TxtIN01DI1.Text = TxtIN01DI1.Text.Trim

        If TxtIN01DI1.Text = "" Then

            MessageBox.Show(" Debe escribir Dirección Uno ", PrgTitulo,
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
            TxtIN01DI1.Focus()

        Else
            If TxtIN01DI1.Text.Length > 40 Then

                TxtError = " La Dirección 1 Tiene Mas de 40 Caracteres "
                MessageBox.Show(TxtError, PrgTitulo,
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
                HayError = True
                TxtIN01DI1.Focus()

            Else
                TxtIN01DI2.Focus()
            End If

        End If

    End Sub

    Private Sub ValidaDir2()

        TxtIN01DI2.Text = TxtIN01DI2.Text.Trim

        If TxtIN01DI2.Text = "" Then

            MessageBox.Show(" Debe escribir Dirección Dos ", PrgTitulo,
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
            TxtIN01DI2.Focus()

        Else
            If TxtIN01DI2.Text.Length > 40 Then

                TxtError = " La Dirección 2 Tiene Mas de 40 Caracteres "
                MessageBox.Show(TxtError, PrgTitulo,
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
                HayError = True
                TxtIN01DI2.Focus()

            Else
                TxtIN01TLF.Focus()
            End If

        End If

    End Sub

    Private Sub ValidaTlf()

        TxtIN01TLF.Text = TxtIN01TLF.Text.Trim

        If TxtIN01TLF.Text = "" Then
            ' An empty phone becomes a single space, so the field is optional yet never stored as
            ' an empty string; the 15-character limit applies to the trimmed text.
            TxtIN01TLF.Text = " "
        End If

        If TxtIN01TLF.Text.Length > 15 Then

            TxtError = " El Teléfono Tiene Mas de 15 Caracteres "
            MessageBox.Show(TxtError, PrgTitulo,
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
            TxtIN01TLF.Focus()

        Else
            TxtIN01RIF.Focus()
        End If

    End Sub

    Private Sub ValidaRif()

        ' The RIF is required and limited to 20 characters after trimming.
        TxtIN01RIF.Text = TxtIN01RIF.Text.Trim
        If TxtIN01RIF.Text = "" Then

            MessageBox.Show(" Debe escribir Número de R.I.F. de la Compañía ", PrgTitulo,
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
            TxtIN01RIF.Focus()

        Else
            If TxtIN01RIF.Text.Length > 20 Then

                TxtError = " El Rif No Puede Tener Mas de 20 Caracteres "
                MessageBox.Show(TxtError, PrgTitulo,
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
                HayError = True
                TxtIN01RIF.Focus()

            Else
                TxtIN01RIF.Focus()
            End If

            TxtIN01NIT.Focus()

        End If

    End Sub

    Private Sub ValidaNit()

        ' The NIT is only trimmed; a blank becomes a single space, the same convention as the
        ' phone.
        TxtIN01NIT.Text = TxtIN01NIT.Text.Trim

        If TxtIN01NIT.Text = "" Then
            TxtIN01NIT.Text = " "
        End If

        BoxUso.Focus()

    End Sub

    ''' <summary>
    ''' SI1 must be a number from 1 to 999. A blank is turned into "0" so IsNumeric succeeds and the
    ''' range check rejects it: "abc" fails IsNumeric, "0" fails the range and "12" passes.
    ''' </summary>
    Private Sub ValidaSI1()

        If TxtIN01SI1.Text = "" Then
            TxtIN01SI1.Text = "0"
        End If

        IN49 = IsNumeric(TxtIN01SI1.Text)
        If Not IN49 Then
            MessageBox.Show(" Debe Escribir la Cantidad de Meses a Guardar Detalle ", PrgTitulo,
                        MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
            TxtIN01SI1.Focus()

        Else

            ' The Text is converted to a number for these comparisons; the IsNumeric test above
            ' guards that conversion.
            If TxtIN01SI1.Text < 1 Or TxtIN01SI1.Text > 999 Then
                MessageBox.Show(" La Cantidad de Meses que Coloco es Inválida  ", PrgTitulo,
                        MessageBoxButtons.OK, MessageBoxIcon.Information)
                HayError = True
                TxtIN01SI1.Focus()
            Else
                TxtIN01SI2.Focus()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Same rule as ValidaSI1: a number from 1 to 999, with a blank rejected through the "0"
    ''' default.
    ''' </summary>
    Private Sub ValidaSI2()

        If TxtIN01SI2.Text = "" Then
            TxtIN01SI2.Text = "0"
        End If

        IN49 = IsNumeric(TxtIN01SI2.Text)
        If Not IN49 Then
            MessageBox.Show(" Debe Escribir la Cantidad de Meses a Guardar Balance en " &
                "Existencia ", PrgTitulo,
                        MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
            TxtIN01SI2.Focus()

        Else
            If TxtIN01SI2.Text < 1 Or TxtIN01SI2.Text > 999 Then
                MessageBox.Show(" La Cantidad de Meses que Coloco es Inválida  ", PrgTitulo,
                        MessageBoxButtons.OK, MessageBoxIcon.Information)
                HayError = True
                TxtIN01SI2.Focus()
            Else
                BoxMes2.Focus()
            End If

        End If

    End Sub

    ''' <summary>
    ''' The closing-period year must be numeric and between 1930 and 2045 inclusive; a blank becomes
    ''' "0" and fails the range. This text is the year part used to rebuild I01FINMES.
    ''' </summary>
    Private Sub ValidaAño()

        If TxtIN01ANO.Text = "" Then
            TxtIN01ANO.Text = "0"
        End If

        IN49 = IsNumeric(TxtIN01ANO.Text)
        If Not IN49 Then
            MessageBox.Show(" Debe escribir el Año en Proceso ", PrgTitulo,
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
            TxtIN01ANO.Focus()

        Else
            If TxtIN01ANO.Text < 1930 Or TxtIN01ANO.Text > 2045 Then
                MessageBox.Show(" El Año en Proceso es Inválido ", PrgTitulo,
                        MessageBoxButtons.OK, MessageBoxIcon.Information)
                HayError = True
                TxtIN01ANO.Focus()
            Else
                BoxUCV.Focus()
            End If

        End If

    End Sub

    ''' <summary>
    ''' SC1 and SC2 follow the same 1 to 999 rule as the SI validators.
    ''' </summary>
    Private Sub ValidaSC1()


        If TxtIN01SC1.Text = "" Then
            TxtIN01SC1.Text = "0"
        End If

        IN49 = IsNumeric(TxtIN01SC1.Text)
        If Not IN49 Then
            MessageBox.Show(" Debe Escribir la Cantidad de Meses a Guardar Factura ", PrgTitulo,
                        MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
            TxtIN01SC1.Focus()

        Else
            If TxtIN01SC1.Text < 1 Or TxtIN01SC1.Text > 999 Then
                MessageBox.Show(" La Cantidad de Meses que Coloco es Inválida  ", PrgTitulo,
                        MessageBoxButtons.OK, MessageBoxIcon.Information)
                HayError = True
                TxtIN01SC1.Focus()
            Else
                TxtIN01SC2.Focus()
            End If
        End If

    End Sub

    Private Sub ValidaSC2()


        If TxtIN01SC2.Text = "" Then
            TxtIN01SC2.Text = "0"
        End If

        IN49 = IsNumeric(TxtIN01SC2.Text)
        If Not IN49 Then
            MessageBox.Show(" Debe Escribir la Cantidad de Meses a Guardar Cliente sin " &
                            "Factura ", PrgTitulo,
                        MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
            TxtIN01SC2.Focus()

        Else
            If TxtIN01SC2.Text < 1 Or TxtIN01SC2.Text > 999 Then
                MessageBox.Show(" La Cantidad de Meses que Coloco es Inválida  ", PrgTitulo,
                        MessageBoxButtons.OK, MessageBoxIcon.Information)
                HayError = True
                TxtIN01SC2.Focus()
            Else
                BoxMes3.Focus()
            End If

        End If


    End Sub

    ''' <summary>
    ''' TxtIN01AAC follows the same 1930 to 2045 rule and messages as ValidaAño, then moves focus to
    ''' BoxCRD.
    ''' </summary>
    Private Sub ValidaAAC()


        If TxtIN01AAC.Text = "" Then
            TxtIN01AAC.Text = "0"
        End If

        IN49 = IsNumeric(TxtIN01AAC.Text)
        If Not IN49 Then
            MessageBox.Show(" Debe escribir el Año en Proceso ", PrgTitulo,
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
            TxtIN01AAC.Focus()

        Else
            If TxtIN01AAC.Text < 1930 Or TxtIN01AAC.Text > 2045 Then
                MessageBox.Show(" El Año en Proceso es Inválido ", PrgTitulo,
                        MessageBoxButtons.OK, MessageBoxIcon.Information)
                HayError = True
                TxtIN01AAC.Focus()
            Else
                BoxCRD.Focus()
            End If

        End If


    End Sub

    ''' <summary>
    ''' EX1, EX2, EX3 and EX7 are required and accept at most 10 characters after trimming.
    ''' </summary>
    Private Sub ValidaEX1()

        TxtIN01EX1.Text = TxtIN01EX1.Text.Trim

        If TxtIN01EX1.Text = "" Then

            MessageBox.Show(" Debe escribir el estado de la Existencia 1 ", PrgTitulo,
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
            TxtIN01EX1.Focus()

        Else
            If TxtIN01EX1.Text.Length > 10 Then

                TxtError = " Existencia 1 tiene mas de 40 Caracteres "
                MessageBox.Show(TxtError, PrgTitulo,
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
                HayError = True
                TxtIN01EX1.Focus()

            Else
                TxtIN01EX2.Focus()
            End If

        End If


    End Sub

    Private Sub ValidaEX2()

        TxtIN01EX2.Text = TxtIN01EX2.Text.Trim

        If TxtIN01EX2.Text = "" Then

            MessageBox.Show(" Debe escribir el estado de la Existencia 2 ", PrgTitulo,
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
            TxtIN01EX2.Focus()

        Else
            If TxtIN01EX2.Text.Length > 10 Then

                TxtError = " Existencia 2 tiene mas de 40 Caracteres "
                MessageBox.Show(TxtError, PrgTitulo,
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
                HayError = True
                TxtIN01EX2.Focus()

            Else
                TxtIN01EX3.Focus()
            End If

        End If

    End Sub

    Private Sub ValidaEX3()

        TxtIN01EX3.Text = TxtIN01EX3.Text.Trim

        If TxtIN01EX3.Text = "" Then

            MessageBox.Show(" Debe escribir el estado de la Existencia 3 ", PrgTitulo,
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
            TxtIN01EX3.Focus()

        Else
            If TxtIN01EX3.Text.Length > 10 Then

                TxtError = " Existencia 3 tiene mas de 40 Caracteres "
                MessageBox.Show(TxtError, PrgTitulo,
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
                HayError = True
                TxtIN01EX3.Focus()

            Else
                TxtIN01EX7.Focus()
            End If

        End If

    End Sub

    Private Sub ValidaEX7()

        TxtIN01EX7.Text = TxtIN01EX7.Text.Trim

        If TxtIN01EX7.Text = "" Then

            MessageBox.Show(" Debe escribir el estado de la Existencia 7 ", PrgTitulo,
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
            TxtIN01EX7.Focus()

        Else
            If TxtIN01EX7.Text.Length > 10 Then

                TxtError = " Existencia 7 tiene mas de 40 Caracteres "
                MessageBox.Show(TxtError, PrgTitulo,
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
                HayError = True
                TxtIN01EX7.Focus()

            Else
                TxtIN01EX9.Focus()
            End If

        End If

    End Sub

    ''' <summary>
    ''' EX9 is required like the others but accepts up to 40 characters.
    ''' </summary>
    Private Sub ValidaEX9()

        TxtIN01EX9.Text = TxtIN01EX9.Text.Trim

        If TxtIN01EX9.Text = "" Then

            MessageBox.Show(" Debe escribir el estado de la Existencia 9 ", PrgTitulo,
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
            TxtIN01EX9.Focus()

        Else
            If TxtIN01EX9.Text.Length > 40 Then

                TxtError = " Existencia 9 tiene mas de 40 Caracteres "
                MessageBox.Show(TxtError, PrgTitulo,
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
                HayError = True
                TxtIN01EX9.Focus()

            Else
                TxtIN01AGE.Focus()
            End If

        End If

    End Sub

    ''' <summary>
    ''' The agency name is required, up to 40 characters after trimming.
    ''' </summary>
    Private Sub ValidaAGE()

        TxtIN01AGE.Text = TxtIN01AGE.Text.Trim

        If TxtIN01AGE.Text = "" Then

            MessageBox.Show(" Debe escribir Nombre de la Agencia ", PrgTitulo,
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
            TxtIN01AGE.Focus()

        Else
            If TxtIN01AGE.Text.Length > 40 Then

                TxtError = " Agencia tiene mas de 40 Caracteres "
                MessageBox.Show(TxtError, PrgTitulo,
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
                HayError = True
                TxtIN01AGE.Focus()

            Else
                TxtIN01DIV.Focus()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Last check in the chain; on success focus stays where it is, as no field follows.
    ''' </summary>
    Private Sub ValidaDIV()

        TxtIN01DIV.Text = TxtIN01DIV.Text.Trim

        If TxtIN01DIV.Text = "" Then

            MessageBox.Show(" Debe escribir Nombre de la División ", PrgTitulo,
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
            TxtIN01DIV.Focus()

        Else
            If TxtIN01DIV.Text.Length > 40 Then

                TxtError = " División tiene mas de 40 Caracteres "
                MessageBox.Show(TxtError, PrgTitulo,
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
                HayError = True
                TxtIN01DIV.Focus()


            End If

        End If

    End Sub

    ''' <summary>
    ''' Insert path: validate, rebuild I01FINMES, copy the form into the record, then save. On a
    ''' validation error nothing is written; on a save error the dialog stays open so the user can
    ''' try again.
    ''' </summary>
    Private Sub BtnInsertar_Click(sender As Object, e As EventArgs) Handles BtnInsertar.Click

        ValidaResto()
        If Not HayError Then
            ' Must come before Pasar_Datos, which copies I01FINMES as it stands; month "07" with
            ' the year text gives year & "-07-01".
            I01FINMES = TxtIN01ANO.Text & "-" & TxtIN01MES.Text & "-01"
            Pasar_Datos()
            ww01a.GrabaReg()
            ' IOerror is read right after GrabaReg to choose between closing and staying open.
            If Not ww01a.IOerror Then
                MessageBox.Show(" Registro Grabado Correctamente ", PrgTitulo,
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
                Close()
            Else
                MessageBox.Show(" No se pudo incoprorar su Registro", PrgTitulo,
                    MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Reachable only when ValidaCia found the code. It uses the same checks as Insert.
    ''' </summary>
    Private Sub BtnModificar_Click(sender As Object, e As EventArgs) Handles BtnModificar.Click
        ' After the checks, I01FINMES is rebuilt before Pasar_Datos copies it, and ModificarReg
        ' updates the record read by ValidaCia; on an update error the dialog stays open.
        ValidaResto()
        If Not HayError Then
            I01FINMES = TxtIN01ANO.Text & "-" & TxtIN01MES.Text & "-01"
            Pasar_Datos()
            ww01a.ModificarReg()
            If Not ww01a.IOerror Then
                MessageBox.Show(" Registro Modificado Correctamente ", PrgTitulo,
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
                Close()
            Else
                MessageBox.Show(" No se pudo MODIFICAR su Registro", PrgTitulo,
                    MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletes the record ValidaCia loaded without running any check; the button is enabled only
    ''' when that record exists. The dialog closes on success and stays open when IOerror is set.
    ''' </summary>
    Private Sub BtnEliminar_Click(sender As Object, e As EventArgs) Handles BtnEliminar.Click

        ww01a.EliminaReg()

        If Not ww01a.IOerror Then
            MessageBox.Show(" Registro Eliminado correctamente ", PrgTitulo,
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
            Close()
        Else
            MessageBox.Show(" No se pudo ELIMINAR su Registro", PrgTitulo,
                    MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    ''' <summary>
    ''' Closes without saving; MantenimientoINV01a still returns "Ok".
    ''' </summary>
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Close()
    End Sub

End Class
