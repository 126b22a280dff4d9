' Shows one document record, looked up by an ID passed in, with its header, totals and line grid,
' and lets the operator change its picking state. PrgIN4305b_Ide stores the ID, and Comun runs
' Valida_Todo and then opens the form modally. Valida_Todo clears the message state, BuscarInv43
' reads the record into ww43, Muestra43 fills the labels, and Muestra_Excep picks the button mode
' in Que_Hacer and the message in TxtError, which Mostrar_Error then shows. A click on
' BtnRecolecta writes the new state through ww43 and runs Valida_Todo again, so the buttons and
' message follow the saved state.
Imports CrystalDecisions.CrystalReports.Engine

Public Class IN4305b
#Region "Variables"
    Dim PrgTitulo As String = " Recolecta de Materiales "
    Dim ww43 As clInv43 = Nothing
    Dim TxtError As String = ""
    Dim HayError As Boolean = False
    Dim StrTabla As String

    Dim StrCampos As String
    Dim StrFiltro As String
    Dim StrOrden As String
    Dim SavIde As Integer = 0
    Dim Que_Hacer As Integer = 0
    Dim FechaEmi As Date
    Dim FechaVen As Date
    Dim IN49 As Boolean
#End Region

    ''' <summary>
    ''' Callers must use this instead of Show, so that SavIde is set before the first load; the call
    ''' returns only after the dialog closes.
    ''' </summary>
    Public Sub PrgIN4305b_Ide(ByVal pIde As Integer)
        SavIde = pIde
        Comun()
    End Sub

    Private Sub Comun()
        Me.Text = Me.Text & ", Operador: " & SaguFact.SegSagu.Wp03a.P03aNombre.Trim & ", Nivel:" & SaguFact.SegSagu.Wp03a.P03aNIV
        PrgTitulo = Me.Name & PrgTitulo
        Valida_Todo()
        ' The form is filled before it becomes visible, because Valida_Todo runs first.
        Me.ShowDialog()

    End Sub

    Private Sub Valida_Todo()
        ' Cleared on every load, so a reload from BtnBuscar or after a button click does not keep
        ' the last message or the maroon color.
        HayError = False
        TxtError = ""
        BuscarInv43()

        ' Runs last, so it shows whichever TxtError the not-found branch or Muestra_Excep left
        ' behind.
        Mostrar_Error()
    End Sub


    Private Sub Mostrar_Error()
        LblMsg.Text = TxtError.Trim
        If HayError Then
            LblMsg.BackColor = Color.Maroon
        Else
            LblMsg.BackColor = LblTit.BackColor
        End If
    End Sub

    Private Sub BuscarInv43()
        Me.Cursor = Cursors.WaitCursor
        ' A fresh instance on every load, so a reload always reads the record again by SavIde.
        ww43 = New clInv43
        ww43.Con_Existencia = True
        ww43.I43IDER = SavIde
        ww43.LeeReg()
        ' On a failed read, the labels and grid keep whatever the previous load put in them.
        If ww43.Existe = False Then
            Me.Cursor = Cursors.Default
            TxtError = " No pude encontrar el Registro ID.: " & SavIde.ToString
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True

        Else
            ww43.Con_Existencia = True
            ww43.Lee_Inv44()
            Muestra43()

            ' With automatic columns off, the grid shows only the columns defined on the form,
            ' bound to the lines in Dt44.
            Dg44.AutoGenerateColumns = False
            Dg44.DataSource = ww43.ww44.Dt44
            BuscarNombres()
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub BuscarNombres()
        LblCia.Text = SaguFact.FacDTMem.ww01a.I01Nom.Trim
        LblAgeNam.Text = SaguFact.FacDTMem.ww02a.UbicarNombreAge(ww43.I43Cia, ww43.I43Age)
        LblCltNam.Text = ww43.C01Nam.Trim
        If SaguFact.FacDTMem.wwD01 Is Nothing Then SaguFact.FacDTMem.CargarDiv()
        SaguFact.FacDTMem.wwD01.Dame_Div(ww43.I43Div, LblDiv.Text)
        ' Puts the division code before whatever LblDiv.Text holds after Dame_Div; for division 3
        ' the text starts "Div.: 3-".
        LblDiv.Text = "Div.: " & ww43.I43Div & "-" & LblDiv.Text.Trim

    End Sub


    Private Sub Muestra43()
        ' Muestra_Excep, called later in this method, sets the visibility of BtnRecolecta again.
        If ww43.I43IDER < 1 Then
            lblIdeR.Text = "Sin ID."
            BtnRecolecta.Visible = False
        Else
            lblIdeR.Text = "ID.: " & vbCrLf & ww43.I43IDER

        End If
        LblAge.Text = ww43.I43Age

        LblDoc.Text = "Documento: " & ww43.I43Doc
        If ww43.I43Aut = 0 Then
            LblAut.Text = ""
        Else
            ' The pattern splits the number after its first digit; 12345678 shows as "1-2345678".
            LblAut.Text = Format(ww43.I43Fact, "#-#######")
        End If
        LblFehE.Text = "Fecha: " & ww43.I43Feh
        ' When the two dates are equal, LblFehV is not set and keeps its earlier text.
        If ww43.I43Feh <> ww43.I43Vcm Then LblFehV.Text = "Vence: " & ww43.I43Vcm

        LblTrn.Text = ww43.I43Trn
        LblTrnNam.Text = ww43.I05Nom.Trim
        If ww43.I43Rel > 0 Then LblRel.Text = "Relacion: " & ww43.I43Rel Else LblRel.Text = ""

        ' Added after the relation text. If I43Rel is 0, LblRel holds only the guide text.
        If ww43.I43GuiN > 0 Then LblRel.Text &= " Guia:" & ww43.I43GuiN.ToString

        LblRoj.Text = "Control: " & ww43.I33Rojo
        LblClt.Text = ww43.I43Clt

        LblVen.Text = ww43.I43Ven
        LblVenNam.Text = ww43.V01Nom.Trim
        If ww43.I43Mda = "N" Then
            LblMda.Text = "Moneda Nacional"
        Else
            LblMda.Text = "Moneda Extranjera"
        End If
        LblTaz.Text = "Tasa: " & Format(ww43.I43Taz, "#,##0.00")

        TxtIBru.Text = Format(ww43.I43Bru, "#,##0.00")
        ' The two discounts are shown as one sum; 1000 + 234.5 shows as "1,234.50".
        TxtIDct.Text = Format(ww43.I43Dc1 + ww43.I43Dc2, "#,##0.00")
        TxtIImv.Text = Format(ww43.I43Imv, "#,##0.00")
        TxtINet.Text = Format(ww43.I43Net, "#,##0.00")

        TxtIBruD.Text = Format(ww43.I43BruD, "#,##0.00")
        TxtIDctD.Text = Format(ww43.I43Dc1D + ww43.I43Dc2D, "#,##0.00")
        TxtIImvD.Text = Format(ww43.I43ImvD, "#,##0.00")
        TxtINetD.Text = Format(ww43.I43NetD, "#,##0.00")

        LblISt1.Text = ww43.I43Situ.Trim
        ' Any I43Err value not listed here leaves the label's back color as it was.
        If ww43.I43Err = 1 Then LblISt1.BackColor = Color.Yellow
        If ww43.I43Err = 2 Then LblISt1.BackColor = Color.Orange
        If ww43.I43Err = 6 Then LblISt1.BackColor = Color.Pink
        If ww43.I43Err = 7 Then LblISt1.BackColor = Color.YellowGreen
        If ww43.I43Err = 11 Then LblISt1.BackColor = Color.Black
        If ww43.I43Err = 12 Then LblISt1.BackColor = Color.Blue
        If ww43.I43Err = 21 Then LblISt1.BackColor = Color.Red

        Muestra_Excep()
        TxtI33Cla.Text = ww43.I43ClaN & ", " & ww43.I43FMod & ", " & ww43.I43Hora

    End Sub

    Private Sub Muestra_Excep()
        ' Both buttons start hidden, and only the St1 = 0 or 3 path turns them back on. The
        ' TxtError set here is the message for every status that does not replace it.
        BtnRecolecta.Visible = False
        BtnFalla.Visible = False
        TxtError = "Documento Actualizado, NO se puede desarmar de nuevo."
        ' The St2 checks run before any St1 check, so returns and voids stop here with the default
        ' message.
        If ww43.I43St2 = 1 Then
            LblISt2.Text = "Es una Devolución"
            Exit Sub
        End If
        If ww43.I43St2 = 9 Then
            LblISt2.Text = "Es una Anulacion"
            Exit Sub
        End If
        If ww43.I43St1 = 0 Or ww43.I43St1 = 3 Then
            ' If Cx1 is below 8, the St1 = 0 or 3 path ends here and both buttons stay hidden.
            If ww43.I43Cx1 < 8 Then
                LblISt2.Text = "Esperando Aprobacion"
                TxtError = "Documento esperando por Dep. de Credito"
                Exit Sub
            End If
            BtnRecolecta.Visible = True
            ' Dp1 at 8 or above counts as already picked; Dp1 = 9 also gives Que_Hacer = 1.
            If ww43.I43Dp1 >= 8 Then
                BtnRecolecta.Text = "Desarmar"
                Que_Hacer = 1
                TxtError = "Presione el Boton DESARMAR para colocarlo pendiente de nuevo."
                HayError = True
                Exit Sub
            End If

            ' HayError is set only in the Desarmar and Reactivar branches, so only they show the
            ' message on maroon.
            If ww43.I43Dp1 = 2 Or ww43.I43Dp1 = 3 Then
                BtnRecolecta.Text = "Reactivar"
                Que_Hacer = 2
                TxtError = "Presione el Boton REACTIVAR para eliminar todas las Fallas."
                HayError = True
                Exit Sub
            End If

            ' Any other Dp1, such as 0 or 1, lands here. HayError stays False from Valida_Todo.
            BtnRecolecta.Text = "Recolecta Lista"
            Que_Hacer = 0
            BtnFalla.Visible = True
            TxtError = "Si encuentra Falla en Existencia, presione el boton FALLA en el producto"
            Exit Sub
        End If
        If ww43.I43St1 = 1 Then
            If ww43.I43Prn = "S" Then
                LblISt2.Text = "Factura Impresa"
            Else
                LblISt2.Text = "Falta Imprimir la Factura"
            End If
            Exit Sub
        End If
        If ww43.I43St1 = 2 Then
            LblISt2.Text = "El Documento Tiene Errores."
            Exit Sub
        End If
        If ww43.I43St1 = 5 Then
            LblISt2.Text = "El Documento Esta en Construccion"
            Exit Sub
        End If
        ' Reached for any St1 other than 0, 1, 2, 3 or 5.
        LblISt2.Text = "Status NO Identificado"


    End Sub

    ''' <summary>
    ''' Que_Hacer comes from Muestra_Excep: 0 approves the picking (Dp1 = 8), 1 (Desarmar) and 2
    ''' (Reactivar) put it back to pending with no failures (Dp1 = 0).
    ''' </summary>
    Private Sub BtnRecolecta_Click(sender As Object, e As EventArgs) Handles BtnRecolecta.Click
        Me.Cursor = Cursors.WaitCursor
        If Que_Hacer = 0 Then
            ww43.I43Dp1 = 8 : ww43.I43Dpe = "Recolecta Lista"
        Else
            ww43.I43Dp1 = 0 : ww43.I43Dpe = " "
        End If
        ' The date comes from the shared in-memory I00Hoy, and the name is the logged-in
        ' operator's.
        ww43.I43Dpf = SaguFact.FacDTMem.ww00a.I00Hoy : ww43.I43Dpn = SaguFact.SegSagu.Wp03a.P03aNombre.Trim
        ww43.Modifica_Aprobacion()
        Me.Cursor = Cursors.Default
        ' Reloads the record so that Muestra_Excep recomputes Que_Hacer from the saved Dp1; after
        ' Recolecta Lista the button then reads Desarmar.
        Valida_Todo()
    End Sub

    Private Sub BtnPrin_Click(sender As Object, e As EventArgs) Handles BtnPrin.Click
        Dim Pasarr As Boolean
        Dim wwrpt As RpIn4309a = New RpIn4309a()
        ' The report gets the ww43 instance from the last load.
        Pasarr = wwrpt.iniciar(ww43)
    End Sub

    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        ' Reads the same SavIde again. The form has no way to pick another ID.
        Valida_Todo()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
