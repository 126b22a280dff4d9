''' <summary>
''' Maintains blocks of unavailable time for one attendant. The attendant is read and shown, and the
''' grid lists that attendant's blocks from today on. The operator adds a block by date, start hour
''' and end hour, or deletes one from the grid. Validation fills whatever ClGes19Blk it is given:
''' Enter checks a throwaway object, while Add checks a new one and then writes it. Duplicates are
''' looked up in wg19B, which is rebuilt after every write or delete, so later checks see the
''' change.
''' </summary>
Public Class Ge1901k1
    Private wg10 As ClGes10 = Nothing
    Private wg19B As ClGes19Blk = Nothing

    Private PrgTitulo As String = "Attendant Time Unavailable"
    Private TxtError As String = ""
    Private HayError As Boolean = False
    ''' <summary>
    ''' Attendant code fixed for the whole dialog. Reads, duplicate checks and deletes all use it.
    ''' </summary>
    Private SavAtt As Integer = 0

    Public Sub PrgGe1901k(pAtt As Integer)
        Me.Text = Me.Name & ",  Operator: " & SegLanmedex.Wp03a.P03aNombre.Trim & ", Level: " & SegLanmedex.Wp03a.P03aNIV
        SavAtt = pAtt
        LblTitulo.Text = PrgTitulo & vbCrLf & "New records are Pending until confirmed (Ge1901k2)"

        wg10 = New ClGes10
        wg10.G10Cod = SavAtt
        wg10.LeeUnAttendant()
        ' An unknown attendant disables Add, but the dialog still opens so the error can be read.
        If wg10.Existe = False Then
            TxtError = "The Attendant Code Does Not Exist or Is NOT a Profesional staff"
            HayError = True
            BtnIns19.Enabled = False
        End If
        TxtCodAtt.Text = SavAtt
        TxtNamAtt.Text = wg10.G11NamApe.Trim
        ' The date picker starts at the application's current date, G00Hoy.
        DTPDate.Value = CDate(ClinDTMem.wg00.G00Hoy)
        LblDia.Text = ClinDTMem.wSemana(DTPDate.Value.DayOfWeek)
        ' A fresh ClGes19Blk supplies the default note text.
        TxtG19Tex1.Text = New ClGes19Blk().G19Tex1

        CargarDt19B()
        ' Shows the attendant error, or clears the message box when there is none.
        MostrarError()
        Me.ShowDialog()
    End Sub

    Private Sub CargarDt19B()
        ' Se muestra el tiempo no disponible del Attendant desde hoy.
        wg19B = New ClGes19Blk
        wg19B.G19Att = SavAtt
        wg19B.wFehDes = ClinDTMem.wg00.G00Hoy
        wg19B.Lee_Blk()
        wg19B.Ubicar_Clash(wg19B.Dt19Blk)
        DgG19.AutoGenerateColumns = False
        DgG19.DataSource = wg19B.Dt19Blk
        LblCanReg.Text = "Selected: " & wg19B.Dt19Blk.Rows.Count
    End Sub

    Private Sub MostrarError()
        TxtMsg.Text = TxtError
        If HayError Then
            TxtMsg.BackColor = Color.Maroon
        Else
            TxtMsg.BackColor = LblTitulo.BackColor
        End If
        TxtError = ""
    End Sub

    Private Sub ValidaTodo(pBlk As ClGes19Blk)
        HayError = False
        TxtError = ""
        ' The date is stored as a string with a four-digit year, month and day, separated by
        ' dashes.
        pBlk.G19Date = String.Format("{0:yyyy-MM-dd}", DTPDate.Value)
        LblDia.Text = ClinDTMem.wSemana(DTPDate.Value.DayOfWeek)
        ' Each check runs only if the previous ones passed, so the first error is the one shown
        ' and focused.
        If HayError = False Then ValidaHora(TxtTim1HH, TxtTim1MM, pBlk.G19Tim1)
        If HayError = False Then ValidaHora(TxtTim1EHH, TxtTim1EMM, pBlk.G19Tim1E)
        If HayError = False Then
            ' Both times are compared as validated strings. An end equal to or before the start is
            ' rejected.
            If pBlk.G19Tim1E <= pBlk.G19Tim1 Then
                TxtError = "The Final Time must be after the Initial Time"
                HayError = True
                TxtTim1EHH.Focus()
            Else
                pBlk.G19Min1 = ClinDTMem.RestarInicialFinal(pBlk.G19Tim1, pBlk.G19Tim1E)
                TxtMinutos.Text = pBlk.G19Min1
            End If
        End If
        If HayError = False Then
            ' Only a block with the same date and the same start time counts as a duplicate. The
            ' lookup also moves wg19B's current record.
            wg19B.BuscarEnDt(SavAtt, pBlk.G19Date, pBlk.G19Tim1)
            If wg19B.Existe Then
                TxtError = "The Time Unavailable already Exists at that Date and Time"
                HayError = True
            End If
        End If
        pBlk.G19Tex1 = TxtG19Tex1.Text.Trim
        ' An empty note is stored as a single space.
        If pBlk.G19Tex1.Length < 1 Then pBlk.G19Tex1 = " "
        MostrarError()
    End Sub

    Private Sub ValidaHora(pHora As TextBox, pMinu As TextBox, ByRef pHHMM As String)
        Dim wHH As String = pHora.Text : Dim wMM As String = pMinu.Text
        ' The validated time goes into the field passed as pHHMM. Any text in TxtError marks the
        ' field as failed, and focus moves to its hour box.
        ClinDTMem.Valida_Horas_Minutos_RetornaHHMM(wHH, wMM, pHHMM, TxtError, "M")
        If TxtError.Length > 0 Then
            HayError = True
            pHora.Focus()
        End If
    End Sub

    Private Sub BtnIns19_Click(sender As Object, e As EventArgs) Handles BtnIns19.Click
        Dim wNew As New ClGes19Blk
        wNew.G19Att = SavAtt
        ' Each new block is written with G19CanAtt set to 1.
        wNew.G19CanAtt = 1
        ValidaTodo(wNew)
        If HayError Then Exit Sub
        wNew.GrabaRegBlk()
        If wNew.IOerror Then
            TxtError = "Error Writing the Time Unavailable"
            HayError = True
            MostrarError()
            Exit Sub
        End If
        ' Reloading makes the new block visible and lets later duplicate checks find it. The
        ' message is set directly because MostrarError already ran during validation.
        CargarDt19B()
        TxtMsg.Text = "Time Unavailable Added: " & wNew.G19Date & " " & wNew.G19Tim1 & " - " & wNew.G19Tim1E
    End Sub

    Private Sub BtnEnter_Click(sender As Object, e As EventArgs) Handles BtnEnter.Click
        ' Validating a throwaway object shows the minutes and any error without writing anything.
        ValidaTodo(New ClGes19Blk)
    End Sub

    Private Sub DgG19_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgG19.CellClick
        If DgG19.RowCount <= 0 Or e.RowIndex < 0 Then Exit Sub
        ' Only clicks in the column bound to BtnDel delete. The row is found by attendant, date
        ' and start time, removed without confirmation, and the grid is reloaded.
        If DgG19.Columns(e.ColumnIndex).DataPropertyName = "BtnDel" Then
            wg19B.BuscarEnDt(SavAtt, DgG19.Rows(e.RowIndex).Cells("G19Date").Value, DgG19.Rows(e.RowIndex).Cells("G19Tim1").Value)
            If wg19B.Existe Then
                wg19B.EliminarRegBlk()
                CargarDt19B()
            End If
        End If
    End Sub

    Private Sub DTPDate_ValueChanged(sender As Object, e As EventArgs) Handles DTPDate.ValueChanged
        LblDia.Text = ClinDTMem.wSemana(DTPDate.Value.DayOfWeek)
    End Sub

    Private Sub SoloNumeros_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtTim1HH.KeyPress, TxtTim1MM.KeyPress, TxtTim1EHH.KeyPress, TxtTim1EMM.KeyPress
        Dim car As Char = e.KeyChar
        '==> Acepte solo Números y tecla BackSpace
        If (car >= "0"c AndAlso car <= "9"c) Or car = Chr(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
