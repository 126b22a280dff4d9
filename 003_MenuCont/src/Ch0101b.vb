' Runs a modal Windows Forms dialog that adds a new company record or edits or deletes an existing
' one, held in a shared clCon01 object. PrgNewCia switches on add mode and hands over to
' PrgModCia, which fills the combo boxes, loads or checks the company code through ValidaCia and
' then blocks in ShowDialog. ValidaResto runs the field checks in a fixed order, and each check
' copies its text box into wCon01c. The chain stops at the first one that sets HayError, and
' Mostrar_Error shows TxtError in LblMsg. The save button re-runs that chain and then inserts or
' updates depending on wCon01c.Existe.
Imports SaguComun

Public Class Ch0101b
    ''' <summary>
    ''' Company record being edited, received from the caller; every check writes straight into it,
    ''' so values stored before a failed check stay changed.
    ''' </summary>
    Dim wCon01c As clCon01

    Private PrgTitulo As String
    Dim TxtError As String
    ''' <summary>
    ''' Shared error flag. Every step of ValidaResto after the first failure is skipped while it is
    ''' True, and it also decides whether the message label turns maroon.
    ''' </summary>
    Dim HayError As Boolean
    Dim StatusValida As Boolean
    Dim IN49 As Boolean
    ''' <summary>
    ''' True only when the dialog was opened through PrgNewCia; it makes ValidaResto re-check that
    ''' the code is new.
    ''' </summary>
    Dim EsIncorporar As Boolean = False
    ''' <summary>
    ''' Scratch index used to turn stored codes into combo box positions; 0 is the fallback for any
    ''' code not listed.
    ''' </summary>
    Dim QueItem As Integer = 0
    Dim Numero As Integer
    Dim FechaHoy As Date
    Dim AñoActual As Integer
    Dim AreaRetorno As String
    Dim MatrizRetorno() As String
    Dim wresp As DialogResult = DialogResult.None

    ''' <summary>
    ''' Both entry points end here, and the method only returns after the user closes the dialog.
    ''' </summary>
    Sub PrgModCia(ByRef pwCon01c As clCon01)
        PrgTitulo = Me.Name & " - Incorporación y Modificación de Compañías "
        wCon01c = pwCon01c
        Text = Me.Name & ",  Operador:" & SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SegSagu.Wp03a.P03aNIV

        FechaHoy = ConDTMem.wCon00a.C00Hoy
        AñoActual = FechaHoy.Year

        BoxUso.SelectedIndex = QueItem
        BoxCanPdo.SelectedIndex = QueItem
        BoxNPP.SelectedIndex = QueItem

        ValidaCia()
        Me.ShowDialog()

    End Sub
    Sub PrgNewCia(ByRef pwCon01c As clCon01)
        ' Stores the company code held before the dialog opens in SavCia, before any new code is
        ' written into C01Cia.
        pwCon01c.SavCia = pwCon01c.C01Cia
        EsIncorporar = True
        LblTit.Text = "Rellene todos los datos para incorporar una nueva Cia. al Sistema"

        TxtC01CIA.ReadOnly = False
        TxtC01CIA.TabStop = True
        ' With an empty company table the code box is prefilled with 1.
        If pwCon01c.Dt01.Rows.Count < 1 Then TxtC01CIA.Text = "1"
        PrgModCia(pwCon01c)

    End Sub
    Private Sub MostrarDatos()
        TxtC01CIA.Text = wCon01c.C01Cia
        TxtC01NOM.Text = wCon01c.C01Nom
        TxtC01NomL.Text = wCon01c.C01NomL
        ' Joins the three 50-character address pieces that ValidaDir splits apart.
        TxtDireccion.Text = wCon01c.C01Di1 + wCon01c.C01Di2 + wCon01c.C01Di3
        TxtC01TF1.Text = wCon01c.C01Tf1
        TxtC01TF2.Text = wCon01c.C01Tf2

        TxtC01RIFc.Text = wCon01c.C01RifC
        TxtC01NITc.Text = wCon01c.C01NitC
        '----------------------------- R e d a t a m o s   -------------------------------------
        TxtC01USO.Text = wCon01c.C01Uso
        QueItem = 0
        ' Uso codes 0 to 3 map to list positions 0 to 3; ValidaResto reads the code back from the
        ' first character of the selected item, so each item must begin with its code.
        If TxtC01USO.Text = "0" Then QueItem = 0
        If TxtC01USO.Text = "1" Then QueItem = 1
        If TxtC01USO.Text = "2" Then QueItem = 2
        If TxtC01USO.Text = "3" Then QueItem = 3
        BoxUso.SelectedIndex = QueItem

        TxtC01CTA.Text = wCon01c.C01Cta
        TxtC01SAV.Text = wCon01c.C01Sav
        TxtC01CAN.Text = wCon01c.C01Can
        QueItem = 0
        ' Period counts map to positions, for example 24 to index 1. Any other count shows index
        ' 0, and ValidaResto reads back the first two characters of that item.
        If TxtC01CAN.Text = "12" Then QueItem = 0
        If TxtC01CAN.Text = "24" Then QueItem = 1
        If TxtC01CAN.Text = "52" Then QueItem = 2
        BoxCanPdo.SelectedIndex = QueItem
        TxtC01EJR.Text = wCon01c.C01Ejr
        TxtC01PDO.Text = wCon01c.C01Pdo

        TxtC01AX1.Text = wCon01c.C01Ax1
        TxtC01AX2.Text = wCon01c.C01Ax2
        TxtC01AX3.Text = wCon01c.C01Ax3
        TxtC01AX4.Text = wCon01c.C01Ax4
        TxtC01AX5.Text = wCon01c.C01Ax5
        TxtC01AX6.Text = wCon01c.C01Ax6
        TxtC01AX7.Text = wCon01c.C01Ax7
        TxtC01AX8.Text = wCon01c.C01Ax8

        TxtC01CdC.Text = wCon01c.C01CdC
        TxtC01NPP.Text = wCon01c.C01Npp

        QueItem = 0
        ' Stored 0, 3, 4, 5, 6 map to positions 0 to 4, for example 5 to index 3.
        If TxtC01NPP.Text = "0" Then QueItem = 0
        If TxtC01NPP.Text = "3" Then QueItem = 1
        If TxtC01NPP.Text = "4" Then QueItem = 2
        If TxtC01NPP.Text = "5" Then QueItem = 3
        If TxtC01NPP.Text = "6" Then QueItem = 4
        BoxNPP.SelectedIndex = QueItem

        TxtC01MNY1.Text = wCon01c.C01Mny1
        TxtC01MNY2.Text = wCon01c.C01Mny2
        TxtC01Numer.Text = wCon01c.C01Numer
    End Sub
    Private Sub BtnValidar_Click(sender As Object, e As EventArgs) Handles BtnValidar.Click
        HayError = False
        ValidaResto()

    End Sub

    ''' <summary>
    ''' Add mode only checks the typed code. Edit mode loads every field from wCon01c and hides the
    ''' delete button when the record is not found.
    ''' </summary>
    Private Sub ValidaCia()
        If EsIncorporar Then
            Valida_New_Cia()
        Else
            TxtC01CIA.Text = wCon01c.C01Cia
            MostrarDatos()
            If Not wCon01c.Existe Then BtnEliminar.Visible = False
            TxtC01NOM.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The code is rejected either by Valida_Cia's own checks or when UbicarEnDt finds it already
    ''' stored. Only on success is C01Cia replaced by the typed number.
    ''' </summary>
    Private Sub Valida_New_Cia()
        BtnEliminar.Visible = False
        wCon01c.Valida_Cia(TxtC01CIA.Text)
        If wCon01c.HayError Then
            HayError = True
            TxtError = wCon01c.TxtError
            TxtC01CIA.Focus()
        Else
            wCon01c.C01Cia = CInt(TxtC01CIA.Text)
            '------------- Verificar si existe en la base de datos ------------------
            wCon01c.UbicarEnDt(wCon01c.C01Cia)
            If wCon01c.Existe Then
                HayError = True
                TxtError = "Ya existe una Cia. Con el codigo: " & TxtC01CIA.Text
                TxtC01CIA.Focus()
            Else

            End If
        End If
    End Sub
    ''' <summary>
    ''' Order matters. ValidaPDO compares the period against the count copied from BoxCanPdo just
    ''' before it, and each check moves the focus to the next box.
    ''' </summary>
    Private Sub ValidaResto()
        HayError = False
        If EsIncorporar Then Valida_New_Cia()
        If Not HayError Then ValidaNombre()
        If Not HayError Then ValidaDir()
        If Not HayError Then ValidaTlf()
        If Not HayError Then ValidaRif()
        If Not HayError Then ValidaNit()
        If Not HayError Then TxtC01USO.Text = BoxUso.SelectedItem.Substring(0, 1)
        If Not HayError Then wCon01c.C01Uso = CInt(TxtC01USO.Text)
        If Not HayError Then ValidaNit()
        If Not HayError Then ValidaCodigoCIA()
        If Not HayError Then ValidaSAV()
        If Not HayError Then TxtC01CAN.Text = BoxCanPdo.SelectedItem.Substring(0, 2)
        If Not HayError Then ValidaPDO()
        If Not HayError Then ValidaEJR()
        If Not HayError Then ValidaAUX()
        If Not HayError Then ValidaCdC()
        If Not HayError Then TxtC01NPP.Text = BoxNPP.SelectedItem.Substring(0, 1)
        If Not HayError Then wCon01c.C01Npp = CInt(TxtC01NPP.Text)
        If Not HayError Then ValidaMNY()

        Mostrar_Error()
    End Sub
    ''' <summary>
    ''' TxtError is cleared after display. ValidaPDO and ValidaEJR report through a message box
    ''' without setting TxtError, so their failures leave the label empty in its normal colour.
    ''' </summary>
    Private Sub Mostrar_Error()
        Me.LblMsg.Text = TxtError
        Me.LblMsg.BackColor = LblTit.BackColor
        TxtError = ""
        If Me.LblMsg.Text.Length > 0 And HayError Then Me.LblMsg.BackColor = Color.Maroon
    End Sub
    Private Sub ValidaNombre()
        wCon01c.C01Nom = TxtC01NOM.Text.Trim.ToUpper
        If wCon01c.C01Nom = "" Then
            TxtError = "Debe escribir Nombre de la Compañía "
            HayError = True
            TxtC01NOM.Focus()
        Else
            wCon01c.C01NomL = TxtC01NomL.Text.Trim
            If wCon01c.C01NomL = "" Then wCon01c.C01NomL = wCon01c.C01Nom
            TxtDireccion.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Splits the address into 50-character pieces. For 120 characters, Di1 gets 1 to 50, Di2 gets
    ''' 51 to 100 and Di3 the remaining 20. Di3 takes whatever is left, with no length cap, and
    ''' unused pieces stay a single space.
    ''' </summary>
    Private Sub ValidaDir()
        Dim txt As String
        txt = TxtDireccion.Text.Trim.ToUpper
        If txt = "" Then
            TxtError = " Debe escribir Dirección "
            HayError = True
            TxtDireccion.Focus()
        Else
            '----------------- Analizando dirección ------------------------------------
            wCon01c.C01Di1 = " "
            wCon01c.C01Di2 = " "
            wCon01c.C01Di3 = " "

            If txt.Length <= 50 Then
                wCon01c.C01Di1 = txt
            Else
                wCon01c.C01Di1 = txt.Substring(0, 50)
                txt = txt.Remove(0, 50)
                If txt.Length <= 50 Then
                    wCon01c.C01Di2 = txt
                Else
                    wCon01c.C01Di2 = txt.Substring(0, 50)
                    txt = txt.Remove(0, 50)
                    If txt.Length > 0 Then wCon01c.C01Di3 = txt
                End If
            End If

            txt = ""

            TxtC01TF1.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Phone numbers are optional; a blank one is stored as a single space.
    ''' </summary>
    Private Sub ValidaTlf()
        wCon01c.C01Tf1 = TxtC01TF1.Text.Trim
        If wCon01c.C01Tf1 = "" Then wCon01c.C01Tf1 = " "

        wCon01c.C01Tf2 = TxtC01TF2.Text.Trim
        If wCon01c.C01Tf2 = "" Then wCon01c.C01Tf2 = " "

    End Sub
    Private Sub ValidaRif()
        wCon01c.C01RifC = TxtC01RIFc.Text.Trim
        If wCon01c.C01RifC = "" Then
            TxtError = " Debe escribir Número de R.I.F. de la Compañía "
            HayError = True
            TxtC01RIFc.Focus()
        Else
            TxtC01NITc.Focus()
        End If
    End Sub
    Private Sub ValidaNit()
        wCon01c.C01NitC = TxtC01NITc.Text.Trim
        If wCon01c.C01NitC = "" Then wCon01c.C01NitC = " "
        BoxUso.Focus()
    End Sub
    Private Sub ValidaCodigoCIA()
        ' A blank accounts code defaults to the company code itself.
        If TxtC01CTA.Text = "" Then TxtC01CTA.Text = TxtC01CIA.Text
        If NoEsNumero(TxtC01CTA, " Código de Cia. para cuentas no es válido ") Then Exit Sub
        wCon01c.C01Cta = CInt(TxtC01CTA.Text)
    End Sub

    ''' <summary>True, with pError in TxtError and the focus on pCaja, when pCaja holds no number.</summary>
    Private Function NoEsNumero(pCaja As Control, pError As String) As Boolean
        ' IsNumeric also accepts decimals, and the later CInt rounds them to even, for example 2.5
        ' is stored as 2.
        If IsNumeric(pCaja.Text) Then Return False
        TxtError = pError
        HayError = True
        pCaja.Focus()
        Return True
    End Function

    Private Sub ValidaSAV()
        ' A blank count of years to keep is taken as 0.
        If TxtC01SAV.Text = "" Then TxtC01SAV.Text = "0"
        If NoEsNumero(TxtC01SAV, " Cantidad de Ejercicios a Guardar no es válida ") Then Exit Sub
        wCon01c.C01Sav = CInt(TxtC01SAV.Text)
    End Sub

    Private Sub ValidaPDO()
        wCon01c.C01Can = CInt(TxtC01CAN.Text)



        ' A blank period becomes 1. It must then lie between 1 and C01Can, so with 12 periods a
        ' value of 13 is rejected.
        If TxtC01PDO.Text = "" Then TxtC01PDO.Text = "01"
        If Not IsNumeric(TxtC01PDO.Text) Then
            MessageBox.Show(" Período en proceso no es válido ", PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
            TxtC01PDO.Focus()
            Exit Sub
        End If
        wCon01c.C01Pdo = CInt(TxtC01PDO.Text)
        If wCon01c.C01Pdo < 1 Then
            MessageBox.Show(" Período en proceso No puede ser Ceros ", PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
            TxtC01PDO.Focus()
        ElseIf wCon01c.C01Pdo > wCon01c.C01Can Then
            MessageBox.Show(" Período en Proceso no puede ser Mayor a Cantidad de períodos establecidos  ", PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
            TxtC01PDO.Focus()
        Else
            TxtC01EJR.Focus()
        End If


    End Sub

    Private Sub ValidaEJR()

        ' A blank year becomes 2000, and years below 2000 are rejected.
        If TxtC01EJR.Text = "" Then TxtC01EJR.Text = "2000"
        If Not IsNumeric(TxtC01EJR.Text) Then
            MessageBox.Show(" El Ejercicio que coloco NO es valido  ", PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
            TxtC01EJR.Focus()
            Exit Sub
        End If
        wCon01c.C01Ejr = CInt(TxtC01EJR.Text)
        If wCon01c.C01Ejr < 2000 Or TxtC01EJR.Text > 2045 Then
            MessageBox.Show(" El Ejercicio que coloco NO es valido  ", PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
            TxtC01EJR.Focus()
        Else

            TxtC01AX1.Focus()
        End If


    End Sub
    Private Sub ValidaAUX()

        If TxtC01AX1.Text = "" Then TxtC01AX1.Text = "0"
        If TxtC01AX2.Text = "" Then TxtC01AX2.Text = "0"
        If TxtC01AX3.Text = "" Then TxtC01AX3.Text = "0"
        If TxtC01AX4.Text = "" Then TxtC01AX4.Text = "0"
        If TxtC01AX5.Text = "" Then TxtC01AX5.Text = "0"
        If TxtC01AX6.Text = "" Then TxtC01AX6.Text = "0"
        If TxtC01AX7.Text = "" Then TxtC01AX7.Text = "0"
        If TxtC01AX8.Text = "" Then TxtC01AX8.Text = "0"

        ' All eight codes are checked before any is stored, so one bad box leaves every auxiliary
        ' field of wCon01c unchanged.
        For Each Tx As Control In {TxtC01AX1, TxtC01AX2, TxtC01AX3, TxtC01AX4, TxtC01AX5, TxtC01AX6, TxtC01AX7, TxtC01AX8}
            If NoEsNumero(Tx, " Código de auxiliar no es válido ") Then Exit Sub
        Next
        wCon01c.C01Ax1 = CInt(TxtC01AX1.Text)
        wCon01c.C01Ax2 = CInt(TxtC01AX2.Text)
        wCon01c.C01Ax3 = CInt(TxtC01AX3.Text)
        wCon01c.C01Ax4 = CInt(TxtC01AX4.Text)
        wCon01c.C01Ax5 = CInt(TxtC01AX5.Text)
        wCon01c.C01Ax6 = CInt(TxtC01AX6.Text)
        wCon01c.C01Ax7 = CInt(TxtC01AX7.Text)
        wCon01c.C01Ax8 = CInt(TxtC01AX8.Text)

    End Sub

    Private Sub ValidaCdC()
        TxtC01CdC.Text = TxtC01CdC.Text.Trim.ToUpper
        If TxtC01CdC.Text = "" Then TxtC01CdC.Text = "C1"
        wCon01c.C01CdC = TxtC01CdC.Text
    End Sub
    Private Sub ValidaMNY()

        ' Blank currency codes default to 1 and 2. Both must be numeric before either is stored.
        If TxtC01MNY1.Text = "" Then TxtC01MNY1.Text = "1"
        If TxtC01MNY2.Text = "" Then TxtC01MNY2.Text = "2"
        For Each Tx As Control In {TxtC01MNY1, TxtC01MNY2}
            If NoEsNumero(Tx, " Código de moneda no es válido ") Then Exit Sub
        Next
        wCon01c.C01Mny1 = CInt(TxtC01MNY1.Text)
        wCon01c.C01Mny2 = CInt(TxtC01MNY2.Text.Trim)

        ' Any value other than exactly E or P, including blank or lowercase, is replaced by E.
        If TxtC01Numer.Text = "E" Or TxtC01Numer.Text = "P" Then
        Else
            TxtC01Numer.Text = "E"
        End If
        wCon01c.C01Numer = TxtC01Numer.Text
    End Sub

    ''' <summary>
    ''' Saving only happens when the full chain passes. GrabaReg inserts when the lookup found no
    ''' record, otherwise Modificar updates it, and the dialog then closes.
    ''' </summary>
    Private Sub BtnModificar_Click(sender As Object, e As EventArgs) Handles BtnModificar.Click
        '------------------------------- Aqui se hace la validacion global -----------------------
        ValidaResto()
        If HayError Then
        Else
            If Not wCon01c.Existe Then
                wCon01c.GrabaReg()
            Else
                wCon01c.Modificar()
            End If
            Me.Close()
        End If

    End Sub

    Private Sub BtnEliminar_Click(sender As Object, e As EventArgs) Handles BtnEliminar.Click
        TxtError = "Esta seguro que quiere eliminar la Cia.: " & wCon01c.C01Cia.ToString & " ?"
        ' TxtError is reused here as the confirmation prompt and is not cleared afterwards.
        wresp = (MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question))
        If wresp = DialogResult.No Then Exit Sub
        '===========================================================================================
        wCon01c.EliminaReg()
        ' On success the in-memory company table is reloaded before closing. On IOerror the dialog
        ' stays open with the record still loaded.
        If Not wCon01c.IOerror Then
            ConDTMem.CargarCon01()
            MessageBox.Show(" Registro Eliminado correctamente ", PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
        Else
            MessageBox.Show(" No se pudo ELIMINAR su Registro", PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub


End Class
