''' <summary>
''' Shows one header record (clCon12) and its detail rows (clCon13) in a read-only modal form, one
''' detail row at a time, with previous and next buttons. ConCh1305a starts from objects the caller
''' has already built, and ConCh1305_Uno starts from the id of a single detail row. Both paths fill
''' the header fields through Mostrar12, choose a starting row, render it with MostrarDatos and then
''' call ShowDialog. NroFila and CanReg hold the navigation state that the button handlers and
''' MostrarDatos share.
''' </summary>
Public Class Ch1305a
    Dim ww12 As clCon12
    Dim ww13 As clCon13
    Dim PrgTitulo As String
    Dim Fila, FilaW As DataRow
    ''' <summary>
    ''' Zero-based index of the shown row in ww13.Dt13; the buttons keep it within 0 to CanReg-1.
    ''' </summary>
    Dim NroFila As Integer = 0
    Dim CanReg As Integer = 0

    Dim TxtError As String
    Dim HayError As Boolean

    ''' <summary>
    ''' Returns "ok" on every path, including when it closes early because no rows were found.
    ''' </summary>
    Public Function ConCh1305a(ByVal pww12 As clCon12, ByVal pww13 As clCon13) As Object
        PrgTitulo = Me.Name & ": Consulta de Comprobantes (Actualizados en el Mayor) "

        Me.Text = Me.Name + ",  Operador: " & SaguComun.SegSagu.Wp03a.P03aNombre & ", Nivel:" & SaguComun.SegSagu.Wp03a.P03aNIV

        ww12 = pww12
        ww13 = pww13

        ' The ids are copied out before New because the fresh instance starts without them, and
        ' LeeReg reads by them.
        If ww13.Dt13 Is Nothing Then
            Dim wIdeCpb As Integer = ww13.C13IdeCpb
            Dim wIdeMov As Integer = ww13.w13IdeMov
            ww13 = New clCon13
            ww13.C13IdeCpb = wIdeCpb
            ww13.w13IdeMov = wIdeMov
            ww13.LeeReg()
        End If

        ' The header is read by ww13.C13IdeCpb, so this block must run after the detail reload
        ' above.
        If ww12.Dt12 Is Nothing Then
            ww12 = New clCon12
            ww12.C12IdeCpb = ww13.C13IdeCpb
            ww12.LeeReg()
        End If

        CanReg = ww13.Dt13.Rows.Count
        If CanReg < 1 Then
            TxtError = "No Hay Registro para Mostrar "
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
            Return "ok"
        End If
        Mostrar12()

        ' No Exit For here, so the last row matching w13IdeMov wins; if nothing matches, NroFila
        ' keeps its initial 0.
        If ww13.w13IdeMov > 0 Then
            For wFi As Integer = 0 To ww13.Dt13.Rows.Count - 1
                If ww13.Dt13.Rows(wFi).Item("C13IDEMOV") = ww13.w13IdeMov Then
                    NroFila = wFi
                End If
            Next wFi
        End If
        MostrarDatos()

        ShowDialog()

        Return "ok"

    End Function

    ''' <summary>
    ''' Reads the detail row by C13IdeMov, then reads its header through that row's C13IdeCpb.
    ''' </summary>
    Public Sub ConCh1305_Uno(ByVal pIdeMov As Integer)
        PrgTitulo = Me.Name & ": Consulta de Comprobantes (Actualizados en el Mayor) "


        ww13 = New clCon13
        ww13.C13IdeMov = pIdeMov
        ww13.LeeReg()
        If ww13.Existe = False Then
            TxtError = "El Registro: " & pIdeMov.ToString & ", No lo pude ubicar"
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
            Exit Sub

        End If

        ww12 = New clCon12

        ww12.C12IdeCpb = ww13.C13IdeCpb
        ww12.LeeReg()

        Comun()

    End Sub

    Private Sub Comun()

        CanReg = ww13.Dt13.Rows.Count
        If CanReg < 1 Then
            TxtError = "No Hay Registro para Mostrar "
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
            Exit Sub
        End If
        Mostrar12()

        NroFila = -1
        ' With a single row there is nothing to step to, so both navigation buttons are hidden.
        If CanReg = 1 Then
            BtnProximo.Visible = False
            BtnAnterior.Visible = False
            NroFila = 0
        Else
            For wFi As Integer = 0 To ww13.Dt13.Rows.Count - 1
                If ww13.Dt13.Rows(wFi).Item("C13IDEMOV") = ww13.w13IdeMov Then
                    NroFila = wFi
                    Exit For
                End If
            Next wFi
        End If

        ' If no row matches w13IdeMov, the loop leaves -1, and this falls back to the first row.
        If NroFila < 0 Then NroFila = 0

        MostrarDatos()

        ShowDialog()

    End Sub

    Private Sub Mostrar12()

        ' When the header was not found, the header fields keep whatever text they already had.
        If ww12.Existe = False Then
            Exit Sub
        End If

        TxtCia.Text = ww12.C12Cia
        ' The company name comes from the shared in-memory SaguComun.ConDTMem.wCon01c, not from
        ' ww12.
        LblCia.Text = SaguComun.ConDTMem.wCon01c.C01Nom.Trim
        TxtEjr.Text = ww12.C12Ejr
        TxtPdo.Text = ww12.C12Pdo
        ' Reorders a "yyyy-mm-dd" string into "dd-mm-yyyy"; Substring(4,4) carries both dashes and
        ' the month.
        TxtFeh.Text = ww12.C12Feh.Substring(8, 2) & ww12.C12Feh.Substring(4, 4) & ww12.C12Feh.Substring(0, 4)

        TxtSys.Text = ww12.C12Sys
        TxtTip.Text = ww12.C12Tip
        LblTip.Text = ww12.C08Nom
        TxtCpb.Text = ww12.C12CPB

        TxtIdeCpb.Text = ww12.C12IdeCpb

        TxtNro.Text = ww12.C12Nro
        TxtMemo12.Text = ww12.C12Cod & ": " & ww12.C07Nom.Trim

        TxtDatos.Text = "Operador: " & ww12.C12User.Trim & " El: " & ww12.C12FehM.Substring(8, 2) & ww12.C12FehM.Substring(4, 4) & ww12.C12FehM.Substring(0, 4)

    End Sub

    Private Sub MostrarDatos()

        ' CargarRegistro copies the row into ww13's fields, and every read below uses those
        ' fields.
        Fila = ww13.Dt13.Rows(NroFila)
        ww13.CargarRegistro(Fila)


        TxtCtaE.Text = ww13.C13CtaL
        LblCtaN.Text = ww13.C03Nom
        ' If the linear account is found in memory, its external code replaces C13CtaL, and the
        ' label stacks C03Nom2, C03Nom1 and C03Nom on separate lines, skipping empty ones.
        SaguComun.ConDTMem.wCon03a.Ubicar_Cta_Lineal(ww13.C13CtaL, "M")
        If SaguComun.ConDTMem.wCon03a.Existe Then
            TxtCtaE.Text = SaguComun.ConDTMem.wCon03a.C03CtaE
            LblCtaN.Text = ""
            If SaguComun.ConDTMem.wCon03a.C03Nom2.Length > 0 Then
                LblCtaN.Text &= SaguComun.ConDTMem.wCon03a.C03Nom2.Trim & vbCrLf
            End If
            If SaguComun.ConDTMem.wCon03a.C03Nom1.Length > 0 Then
                LblCtaN.Text &= SaguComun.ConDTMem.wCon03a.C03Nom1.Trim & vbCrLf
            End If
            LblCtaN.Text &= SaguComun.ConDTMem.wCon03a.C03Nom.Trim
        End If

        ' Cleared first so a row without an auxiliary account (C13Ide 0 or less) doesn't keep the
        ' previous row's values.
        TxtIdeAux.Text = ""
        TxtNroAux.Text = ""
        LblAux.Text = ""
        If ww13.C13Ide > 0 Then
            TxtIdeAux.Text = ww13.C13Ide
            TxtNroAux.Text = ww13.C13Aux
            LblAux.Text = ww13.C06Nom
        End If


        TxtCDC.Text = ""
        LblCdC.Text = ""
        ' The trim is written back into ww13.C13CdC itself.
        ww13.C13CdC = ww13.C13CdC.Trim
        If ww13.C13CdC.Length > 0 Then
            TxtCDC.Text = ww13.C13CdC & "-" & ww13.C13Nv1 & "." & ww13.C13Nv2 & "." & ww13.C13Nv3 & "." & ww13.C13Nv4
            LblCdC.Text = ww13.C05Nom
        End If

        TxtCOD.Text = ww13.C13Cod & ": " & ww13.C07Nom.Trim

        ' For example, 1234567.5 shows as "1,234,567.50".
        TxtMON.Text = Format(ww13.C13Mon, "##,###,##0.00")
        TxtMOND.Text = Format(ww13.C13MonD, "##,##0.000000")

        ' Only "D" and "H" are valid sides; any other value appends an error label.
        Select Case ww13.C13DoH

            Case "D"
                TxtMON.Text &= vbTab & "(Debe) "

            Case "H"

                TxtMON.Text &= vbTab & "(Haber)"
            Case Else

                TxtMON.Text &= vbTab & "Error Debe/Haber"

        End Select

        TxtREF.Text = "Numero: " & ww13.C13Ref & vbTab & "De Fecha: " & ww13.C13FehR.Substring(8, 2) & ww13.C13FehR.Substring(4, 4) & ww13.C13FehR.Substring(0, 4)

        TxtIdeMov.Text = ww13.C13IdeMov

        TxtOrden.Text = ww13.C13Orden

        ' 0 shows "No" and 1 shows "Si"; other values show as the raw number.
        TxtClb.Text = ww13.C13Clb
        If ww13.C13Clb = 0 Then TxtClb.Text = "No"
        If ww13.C13Clb = 1 Then TxtClb.Text = "Si"


        ' One-based for display, so NroFila 0 with CanReg 5 reads "1 de 5".
        LblRegActual.Text = "El Registro mostrado es el: " & NroFila + 1 & " de " & CanReg & " Del Cpbte."


    End Sub


    Private Sub BtnSalir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    Private Sub BtnAnterior_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAnterior.Click

        If NroFila > 0 Then
            NroFila -= 1
            MostrarDatos()
        Else
            MessageBox.Show(" No hay mas registros en esa dirección ", PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub BtnProximo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnProximo.Click

        ' With CanReg 3 and NroFila 2, 3 < 3 fails, so the message is shown instead of moving past
        ' the last row.
        If (NroFila + 1) < CanReg Then
            NroFila += 1
            MostrarDatos()
        Else
            MessageBox.Show(" No hay mas registros en esa dirección ", PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

End Class
