''' <summary>
''' Form that shows and edits one parameter record held in a clPar01a object, in view ("V"), insert
''' ("I") or modify ("M") mode. SeguPa0101b is the entry point: it stores the object and mode, has
''' Ubicar_Datos locate the record and fill the text boxes, then either reports a mode/existence
''' mismatch and closes or opens itself modally. Saving runs Valida_Todo, copies the boxes back with
''' Cargar_Registro and calls GrabaReg or UpdateReg by mode. HayError and TxtError are shared flags
''' that each validation step sets and later steps read.
''' </summary>
Public Class Pa0101b
    Dim wp01a As clPar01a = Nothing
    Dim TxtError As String = ""
    Dim HayError As Boolean = False
    Dim wQue As String = "Ver"

    ''' <summary>
    ''' The form keeps pw01a and writes the edited values straight into it on save, so the caller's
    ''' object holds the result. pQue must be "V", "I" or "M" to pass the checks in Ubicar_Datos.
    ''' </summary>
    Sub SeguPa0101b(ByRef pw01a As clPar01a, ByVal pQue As String)
        Me.Text = Me.Text & ",  Operador: " & LanmedexComun.SegLanmedex.Wp03a.P03aNombre.Trim & ", Nivel: " & LanmedexComun.SegLanmedex.Wp03a.P03aNIV.ToString
        wp01a = pw01a
        wQue = pQue
        ' This must run before ShowDialog so that HayError already reflects the mode check when
        ' deciding whether to open the form.
        Ubicar_Datos()
        If HayError Then
            MessageBox.Show(TxtError, "Prg: Pa0101b", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
        Else
            Me.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' The lookup by P01aSYS and P01QMotor decides Existe. A missing record is accepted only for
    ''' "I", and an existing one only for "V" or "M". For example, pQue "I" on an existing key sets
    ''' the "SI Existe" error. "V" on an existing record disables the panel and hides the save
    ''' button, making the form read-only.
    ''' </summary>
    Private Sub Ubicar_Datos()
        wp01a.Ubicar_En_Dt(wp01a.P01aSYS, wp01a.P01QMotor)
        Mostrar_Registro()
        If Not wp01a.Existe Then
            If wQue = "V" Then
                TxtError = "Opcion de VER y el Registro NO Existe: " & wp01a.P01aSYS
                HayError = True
            Else
                If wQue <> "I" Then
                    TxtError = "El Registro NO Existe y la Funcion NO dice I, Dice: " & wQue
                    HayError = True
                Else
                End If
            End If
        Else
            If wQue = "V" Then
                Me.Panel1.Enabled = False
                BtnGrabar.Visible = False
            Else
                If wQue <> "M" Then
                    TxtError = "El Registro SI Existe y la Funcion NO dice M, Dice: " & wQue
                    HayError = True
                Else
                End If
            End If
        End If
    End Sub
    Private Sub Mostrar_Registro()
        TxtP01aSys.Text = wp01a.P01aSYS
        TxtP01aNam.Text = wp01a.P01aNam
        TxtP01Version.Text = wp01a.P01Version
        TxtP01QMotor.Text = wp01a.P01QMotor
        Valida_Motor()
        ' Mostrar_Registro runs before the existence checks, and Valida_Motor may flag a bad
        ' stored motor code. Clearing HayError here lets such a record still open; only the mode
        ' checks below can stop it.
        HayError = False
        TxtP01RMotor.Text = wp01a.P01RMotor
        TxtP01BDatos.Text = wp01a.P01BDatos
        TxtP01AUser.Text = wp01a.P01AUser
        TxtP01Passw.Text = wp01a.P01Passw
        '
        TxtP01IpRemot.Text = wp01a.P01IpRemot
        TxtP01IpLocal.Text = wp01a.P01IpLocal
        TxtP01IpBaseL.Text = wp01a.P01IpBasel
        '
        TxtP01LUtiD.Text = wp01a.P01LUtiD
        TxtP01LConD.Text = wp01a.P01LConD
        TxtP01LInvD.Text = wp01a.P01LInvD
        TxtP01LCxCD.Text = wp01a.P01LCxcD
        TxtP01LCxPD.Text = wp01a.P01LCxpD
        TxtP01LCajD.Text = wp01a.P01LCajD
        TxtP01LAfiD.Text = wp01a.P01LAfiD
        TxtP01LNomD.Text = wp01a.P01LNomD
        '
        TxtP01LUtiO.Text = wp01a.P01LUtiO
        TxtP01LConO.Text = wp01a.P01LConO
        TxtP01LInvO.Text = wp01a.P01LInvO
        TxtP01LCxCO.Text = wp01a.P01LCxcO
        TxtP01LCxPO.Text = wp01a.P01LCxpO
        TxtP01LCajO.Text = wp01a.P01LCajO
        TxtP01LAfiO.Text = wp01a.P01LAfiO
        TxtP01LNomO.Text = wp01a.P01LNomO
        '
        TxtP01EMail1.Text = wp01a.P01EMail1
        TxtP01EDomi1.Text = wp01a.P01EDomi1
        TxtP01EMail2.Text = wp01a.P01EMail2
        TxtP01EDomi2.Text = wp01a.P01EDomi2
        TxtP01EPassw.Text = wp01a.P01EPassw
        TxtP01EPuert.Text = wp01a.P01EPuert
        TxtP01EHost.Text = wp01a.P01EHost
        '
        TxtP01ALogo.Text = wp01a.P01ALogo
        '
        TxtP01St1.Text = wp01a.P01St1
        TxtP01St2.Text = wp01a.P01St2
        ' P01Break is numeric and shown as text; Cargar_Registro converts it back.
        TxtP01Break.Text = CStr(wp01a.P01Break)
        LblP01FehMod.Text = wp01a.P01FehMod

    End Sub
    ''' <summary>
    ''' The key P01aSYS is trimmed and uppercased, and the L* fields are trimmed. All other fields
    ''' are stored exactly as typed. P01FehMod is stamped with today's date on every save.
    ''' </summary>
    Private Sub Cargar_Registro()
        '
        wp01a.P01aSYS = TxtP01aSys.Text.Trim.ToUpper
        wp01a.P01aNam = TxtP01aNam.Text
        wp01a.P01Version = TxtP01Version.Text
        wp01a.P01QMotor = TxtP01QMotor.Text
        wp01a.P01RMotor = TxtP01RMotor.Text
        wp01a.P01BDatos = TxtP01BDatos.Text
        wp01a.P01AUser = TxtP01AUser.Text
        wp01a.P01Passw = TxtP01Passw.Text
        '
        wp01a.P01IpRemot = TxtP01IpRemot.Text
        wp01a.P01IpLocal = TxtP01IpLocal.Text
        wp01a.P01IpBasel = TxtP01IpBaseL.Text
        '
        wp01a.P01LUtiD = TxtP01LUtiD.Text.Trim
        wp01a.P01LConD = TxtP01LConD.Text.Trim
        wp01a.P01LInvD = TxtP01LInvD.Text.Trim
        wp01a.P01LCxcD = TxtP01LCxCD.Text.Trim
        wp01a.P01LCxpD = TxtP01LCxPD.Text.Trim
        wp01a.P01LCajD = TxtP01LCajD.Text.Trim
        wp01a.P01LAfiD = TxtP01LAfiD.Text.Trim
        wp01a.P01LNomD = TxtP01LNomD.Text.Trim
        '
        wp01a.P01LUtiO = TxtP01LUtiO.Text.Trim
        wp01a.P01LConO = TxtP01LConO.Text.Trim
        wp01a.P01LInvO = TxtP01LInvO.Text.Trim
        wp01a.P01LCxcO = TxtP01LCxCO.Text.Trim
        wp01a.P01LCxpO = TxtP01LCxPO.Text.Trim
        wp01a.P01LCajO = TxtP01LCajO.Text.Trim
        wp01a.P01LAfiO = TxtP01LAfiO.Text.Trim
        wp01a.P01LNomO = TxtP01LNomO.Text.Trim
        '
        wp01a.P01EMail1 = TxtP01EMail1.Text
        wp01a.P01EDomi1 = TxtP01EDomi1.Text
        wp01a.P01EMail2 = TxtP01EMail2.Text
        wp01a.P01EDomi2 = TxtP01EDomi2.Text
        wp01a.P01EPassw = TxtP01EPassw.Text
        wp01a.P01EPuert = TxtP01EPuert.Text
        wp01a.P01EHost = TxtP01EHost.Text
        '
        wp01a.P01ALogo = TxtP01ALogo.Text
        '
        wp01a.P01St1 = TxtP01St1.Text
        wp01a.P01St2 = TxtP01St2.Text
        '
        Try
            ' Empty or non-numeric text falls back to 0. For example, "12" gives 12 and "abc"
            ' gives 0.
            wp01a.P01Break = CInt(TxtP01Break.Text)
        Catch ex As Exception
            wp01a.P01Break = 0
        End Try
        wp01a.P01FehMod = LanmedexComun.Conex.FechaHoy

    End Sub
    ''' <summary>
    ''' The flags are cleared first, so only errors from this pass are shown. The motor code is
    ''' currently the only check.
    ''' </summary>
    Private Sub Valida_Todo()
        HayError = False
        TxtError = ""
        If Not HayError Then
            Valida_Motor()
        End If
        Mostrar_Error()
    End Sub
    ''' <summary>
    ''' The label always gets the current message with the normal background copied from LblSys. It
    ''' turns red only when HayError is set. TxtError is emptied once displayed.
    ''' </summary>
    Private Sub Mostrar_Error()
        LblMsgErr.BackColor = LblSys.BackColor
        LblMsgErr.Text = TxtError
        TxtError = ""
        If Not HayError Then
            Exit Sub
        End If
        LblMsgErr.BackColor = Color.IndianRed
    End Sub
    ''' <summary>
    ''' The label is preset to "Error" so it stays that way on failure. Only the exact texts "1",
    ''' "2" or "3" are accepted; " 1" or "" fails and returns focus to the box.
    ''' </summary>
    Private Sub Valida_Motor()
        TxtP01QMotorN.Text = "Error"
        If TxtP01QMotor.Text = "1" Then
            TxtP01QMotorN.Text = "SQL"
        Else
            If TxtP01QMotor.Text = "2" Then
                TxtP01QMotorN.Text = "My Sql"
            Else
                If TxtP01QMotor.Text = "3" Then
                    TxtP01QMotorN.Text = "IBM"
                Else
                    TxtError = "Motor: 1-Sql Server, 2-My Sql, 3-IBM ISeries"
                    HayError = True
                    TxtP01QMotor.Focus()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Validates and refreshes the message label without saving anything.
    ''' </summary>
    Private Sub BtnEnter_Click(sender As Object, e As EventArgs) Handles BtnEnter.Click
        Valida_Todo()

    End Sub

    ''' <summary>
    ''' Nothing is written while validation fails, and the form stays open showing the message. Mode
    ''' "I" inserts; any other mode updates, which in practice is "M", since "V" hides this button.
    ''' </summary>
    Private Sub BtnGrabar_Click(sender As Object, e As EventArgs) Handles BtnGrabar.Click
        Valida_Todo()
        If HayError Then
        Else
            Cargar_Registro()
            If wQue = "I" Then
                wp01a.GrabaReg()
            Else
                wp01a.UpdateReg()
            End If
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Closes without copying the edits back into wp01a.
    ''' </summary>
    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub
End Class
