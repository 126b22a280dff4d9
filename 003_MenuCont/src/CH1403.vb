''' <summary>
''' Closes days and accounting periods in a modal dialog. ContCh1403 limits the date picker to the
''' range from the open period's start to today, loads the pending vouchers dated up to the chosen
''' date and shows the form. ValidaTodo is the common refresh path: it checks the date, reloads the
''' grid only if the date passed, then shows any message through MostrarError. BtnFinDia deletes
''' pending vouchers with status 1 or 2, together with their lines. BtnActualizar runs
''' Pasa_14a12_Todos on a fresh clCon14. BtnFinPdo advances the period, rolling into a new year when
''' needed, but only once no pending vouchers remain up to the period's end. The handlers share the
''' TxtError and HayError fields as their message channel.
''' </summary>
Public Class Ch1403
    Private ww11 As clCon11s = Nothing
    Private ww14 As clCon14 = Nothing
    Private ww15 As clCon15 = Nothing
    Private PrgTitulo As String
    Private TxtError As String
    Private HayError As Boolean
    Private WrkDate As Date
    Private w02FehMin As String = ""
    Private w02FehMax As String = ""
    Private w14Feh As String = ""
    Private w14Ejr As Integer = 0
    Private w14Pdo As Integer = 0


    ''' <summary>
    ''' The picker is set up before ValidaTodo runs, so the first grid load uses today's date. The
    ''' function returns "Ok" once the dialog closes, whatever was done in it.
    ''' </summary>
    Public Function ContCh1403() As String
        PrgTitulo = Me.Name & ": Cierre de Dia y/o Periodo "
        Me.Text = Me.Name + ",  Operador: " + SaguComun.SegSagu.Wp03a.P03aNombre.Trim + ", Nivel: " & SaguComun.SegSagu.Wp03a.P03aNIV
        LblCia.Text = SaguComun.ConDTMem.wCon01c.C01Nom.Trim
        Me.DtpFechaPrc.Value = CDate(SaguComun.ConDTMem.wCon00a.C00Hoy)
        Me.DtpFechaPrc.MinDate = CDate(SaguComun.ConDTMem.wCon01c.C01FehD)
        Me.DtpFechaPrc.MaxDate = CDate(SaguComun.ConDTMem.wCon00a.C00Hoy)
        WrkDate = CDate(SaguComun.ConDTMem.wCon01c.C01FehD)
        LblFecha.Text = "Fecha No puede ser menor a: " & String.Format("{0:MMM-dd-yyyy}", WrkDate)
        ValidaTodo()
        Me.ShowDialog()
        Return "Ok"
    End Function
    ''' <summary>
    ''' The filter uses w14Feh, so ValidaFecha must run first. When no rows are loaded, the update
    ''' and day-close buttons are hidden, so neither can act on an empty set.
    ''' </summary>
    Private Sub Buscar_Con14Cpb()
        ww14 = New clCon14
        ww14.C14Cia = SaguComun.ConDTMem.wCon01c.C01Cia
        ww14.C14Feh = w14Feh
        ww14.strFiltro = "C14Cia = " & ww14.C14Cia & " and C14Feh <= '" & ww14.C14Feh & "'"
        ww14.LeeReg()
        ww14.Colocar_Status()
        DgCon14.AutoGenerateColumns = False
        DgCon14.DataSource = ww14.Dt14
        LblCanReg.Text = "Reg.: " & ww14.Dt14.Rows.Count
        If ww14.Dt14.Rows.Count < 1 Then
            BtnActualizar.Visible = False
            BtnFinDia.Visible = False
        Else
            BtnActualizar.Visible = True
            BtnFinDia.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' HayError is reset first so that an error left by an earlier action cannot block this reload.
    ''' </summary>
    Private Sub ValidaTodo()
        Me.Cursor = Cursors.WaitCursor
        HayError = False
        ValidaFecha()
        If Not HayError Then
            Buscar_Con14Cpb()
        End If
        MostrarError()
        Me.Cursor = Cursors.Default
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' TxtError is cleared once copied to the label, so the next message starts empty. The label
    ''' turns maroon only when HayError is set and the text is not blank.
    ''' </summary>
    Private Sub MostrarError()
        LblMsg.Text = TxtError
        TxtError = ""
        LblMsg.BackColor = LblTit.BackColor
        If HayError And LblMsg.Text.Length > 0 Then
            LblMsg.BackColor = Color.Maroon
        End If
    End Sub

    ''' <summary>
    ''' The check compares text, not dates. It orders like a date check only when C01FehD uses the
    ''' same yyyy-MM-dd layout.
    ''' </summary>
    Private Sub ValidaFecha()
        WrkDate = DtpFechaPrc.Value.Date
        w14Feh = String.Format("{0:yyyy-MM-dd}", WrkDate)
        If w14Feh < SaguComun.ConDTMem.wCon01c.C01FehD Then
            TxtError = "Fecha Errada. Periodo Cerrado"
            HayError = True
            DtpFechaPrc.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Reads the lines of the voucher currently held in ww14, so ww14 must already point at a
    ''' loaded record.
    ''' </summary>
    Private Sub BuscarCon15()
        ww15 = New clCon15
        ww15.C15IdeCpb = ww14.C14IdeCpb
        ww15.LeeReg()
    End Sub
    ''' <summary>
    ''' The form is hidden while the other dialog works on ww14. The grid is reloaded afterwards so
    ''' that it shows any changes.
    ''' </summary>
    Private Sub Ejecutar_1401a_Con14()
        Me.Visible = False
        Dim OpcXX As New Ch1401a
        OpcXX.ConCh1401a14(ww14)
        Me.Visible = True
        Buscar_Con14Cpb()
    End Sub
    ''' <summary>
    ''' Column 0 and the header row (RowIndex -1) are ignored. BTNMOD does nothing. BTNVER opens the
    ''' selected voucher by its C14IdeCpb.
    ''' </summary>
    Private Sub DgCon14_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgCon14.CellClick
        If DgCon14.RowCount > 0 Then
            Dim columna = e.ColumnIndex
            If columna > 0 AndAlso e.RowIndex >= 0 Then
                Dim ColName = DgCon14.Columns(columna).Name.Trim.ToUpper
                If ColName = "BTNMOD" Then
                    Exit Sub
                End If
                If ColName = "BTNVER" Then
                    Dim DtaUno As New CH1405a
                    DtaUno.ContCH1405a(DgCon14.CurrentRow.Cells("C14IdeCpb").Value)
                Else
                End If
            Else
            End If
        Else
        End If
    End Sub

    ''' <summary>
    ''' Nothing happens when the period chooser returns no selection.
    ''' </summary>
    Private Sub BtnVerFechas_Click(sender As Object, e As EventArgs) Handles BtnVerFechas.Click
        Dim Ejercicio As Integer = SaguComun.ConDTMem.wCon01c.C01Ejr
        Dim MiFecha As New CH0206a
        MiFecha.ContCh0206a(Ejercicio)
        If MiFecha.RetornoCh0206a Is Nothing Then Exit Sub
        WrkDate = CDate(MiFecha.RetornoCh0206a.C02FehD)
        ' A period the picker cannot hold (already closed, or not yet begun) is refused with a
        ' message; setting it would throw.
        If WrkDate < DtpFechaPrc.MinDate OrElse WrkDate > DtpFechaPrc.MaxDate Then
            TxtError = If(WrkDate < DtpFechaPrc.MinDate, "Fecha Errada. Periodo Cerrado", "Fecha Errada. Superior al dia de HOY")
            HayError = True
            MostrarError()
            Exit Sub
        End If
        DtpFechaPrc.Value = WrkDate
    End Sub

    Private Sub BtnActualizar_Click(sender As Object, e As EventArgs) Handles BtnActualizar.Click
        Me.Cursor = Cursors.WaitCursor
        ww14 = New clCon14
        ww14.Pasa_14a12_Todos()
        Buscar_Con14Cpb()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Each row is loaded into ww14's fields before its status is tested. The bar's maximum is the
    ''' full row count, but it only advances for deleted rows, so it may not fill.
    ''' </summary>
    Private Sub BtnFinDia_Click(sender As Object, e As EventArgs) Handles BtnFinDia.Click
        Me.Cursor = Cursors.WaitCursor
        Dim Ctos = ww14.Dt14.Rows.Count
        If Ctos < 1 Then
            Exit Sub
        End If
        ProgressBar1.Visible = True
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = Ctos
        ProgressBar1.Value = 0
        ww15 = New clCon15
        For Each Dbt As DataRow In ww14.Dt14.Rows
            ww14.Dr = Dbt
            ww14.CargarRegistro(ww14.Dr)
            If ww14.C14St1 = 1 Or ww14.C14St1 = 2 Then
                ' The lines are deleted before their voucher header. C15IdeMov = 0 goes with the
                ' voucher id on that line delete.
                ww15.C15IdeCpb = ww14.C14IdeCpb
                ww15.C15IdeMov = 0
                ww15.EliminaReg()
                ww14.EliminaReg()
                ProgressBar1.Value += 1
            End If
        Next
        ValidaTodo()
        ProgressBar1.Visible = False
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Works out the next period. Example: C01Pdo 12 with C01Can 12 gives w14Pdo 13, which exceeds
    ''' 12, so the year becomes C01Ejr + 1 and the period becomes 1.
    ''' </summary>
    Private Sub BtnFinPdo_Click(sender As Object, e As EventArgs) Handles BtnFinPdo.Click
        w14Ejr = SaguComun.ConDTMem.wCon01c.C01Ejr
        w14Pdo = SaguComun.ConDTMem.wCon01c.C01Pdo
        w14Pdo += 1
        If w14Pdo > SaguComun.ConDTMem.wCon01c.C01Can Then
            w14Ejr += 1
            w14Pdo = 1
        End If
        SaguComun.ConDTMem.wCon02e.DameFechaPdo(w02FehMin, w02FehMax, w14Ejr, w14Pdo)
        If SaguComun.ConDTMem.wCon02e.HayError Then
            TxtError = SaguComun.ConDTMem.wCon02e.TxtError
            HayError = True
            MostrarError()
            Exit Sub
        End If
        ' w02FehMin is read here as the start of the new period. The close is refused when that
        ' start is not before today, again by text comparison.
        If w02FehMin >= SaguComun.ConDTMem.wCon00a.C00Hoy Then
            TxtError = "Fecha de Inicio del Nuevo Periodo (" & w02FehMin & ") es SUPERIOR al dia de HOY"
            HayError = True
            MostrarError()
            Exit Sub
        End If
        ' Moves the closing date to the end of the period being closed and reloads, so pending
        ' vouchers up to that date block the close.
        WrkDate = CDate(SaguComun.ConDTMem.wCon01c.C01FehH)
        DtpFechaPrc.Value = WrkDate
        ValidaTodo()
        ' Any voucher still pending up to the period's end blocks the close.
        If ww14.Dt14.Rows.Count > 0 Then
            TxtError = "No puede cerrar Periodo sin antes limpiar los comprobantes pendientes de actualizar"
            HayError = True
            MostrarError()
            Exit Sub
        End If
        LblFecha.Text = "Periodo a CERRAR: Ejercicio: " & SaguComun.ConDTMem.wCon01c.C01Ejr & ", Periodo: " & SaguComun.ConDTMem.wCon01c.C01Pdo
        TxtError = "Seguro que Quiere ejecutar el Cierre de periodo ?"
        ' w14Pdo equal to 1 means the year rolled over, so the prompt also asks about closing the
        ' year.
        If w14Pdo = 1 Then
            TxtError += vbCrLf + "Y el Cierre de Ejercicio ?"
        End If
        Dim Resp As MsgBoxResult = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If Resp = MsgBoxResult.No Then
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        ' The new year and period are written to the company record and saved with Modificar. Its
        ' dates are then reloaded, and the menu is told the working date changed.
        SaguComun.ConDTMem.wCon01c.C01Ejr = w14Ejr
        SaguComun.ConDTMem.wCon01c.C01Pdo = w14Pdo
        SaguComun.ConDTMem.wCon01c.Modificar()
        SaguComun.ConDTMem.wCon01c.CargarFecha_Por_Cierre()
        My.Forms.MenuContab.Cambio_de_Fecha()
        LblFecha.Text = "Nuevo Periodo: Ejercicio: " & SaguComun.ConDTMem.wCon01c.C01Ejr & ", Periodo: " & SaguComun.ConDTMem.wCon01c.C01Pdo
        ' Opening balances are created only when a new year begins.
        If w14Pdo = 1 Then
            ww11 = New clCon11s
            ww11.Crea_Saldos_Nuevo_Ejercicio(w14Ejr)
        End If
        Me.Cursor = Cursors.Default
        TxtError = "El cierre de Periodo se ha ejecutado de forma exitosa"
        ' HayError is set only so that MostrarError shows the success message in maroon.
        HayError = True
        MostrarError()
    End Sub


    Private Sub BtnEnter_Click(sender As Object, e As EventArgs) Handles BtnEnter.Click
        ValidaTodo()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

End Class
