Imports LanmedexComun

Public Class Ge1908b
    Dim wg19 As ClGes19App = Nothing
    Public Dr As DataRow
    Dim PrgTitulo As String = "Clinical Appointments and Services"
    Dim TxtError As String
    Dim Resp As DialogResult
    ''' <summary>
    ''' Builds the window caption from the form name and the signed-in operator's trimmed name and
    ''' level, then shows the form modally, so the call returns only after one of the buttons closes
    ''' it or the user dismisses it.
    ''' </summary>
    Public Sub PrgGe1908b()
        Me.Text = Me.Name + ",  Operator: " + SegLanmedex.Wp03a.P03aNombre.Trim() + ", Level: " + CStr(SegLanmedex.Wp03a.P03aNIV)
        Me.ShowDialog()
    End Sub
    ''' <summary>
    ''' Each button calls this first, so every handler works on a freshly created ClGes19App with
    ''' just-loaded appointment tables rather than data from an earlier click; the wait cursor
    ''' covers the load.
    ''' </summary>
    Private Sub CargarTablaDeCitas()
        Me.Cursor = Cursors.WaitCursor
        wg19 = New ClGes19App
        wg19.LlenaTablasDeCitas()
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub BtnApp1_Click(sender As Object, e As EventArgs) Handles BtnApp1.Click
        CargarTablaDeCitas()
        ' With no rows the prompt and loop are skipped and the form closes at once; a No answer
        ' instead exits with the form still open.
        If wg19.Dt19wApp1.Rows.Count > 0 Then
            TxtError = "Are you sure ? (Move from Waiting to Arrival)"
            Resp = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Information)
            If Resp = DialogResult.No Then
                Exit Sub
            End If
            Me.Cursor = Cursors.WaitCursor
            ' Dr is the public form field, so after the loop it still holds the last row visited.
            For Each Dr In wg19.Dt19wApp1.Rows
                wg19.G19Ide = Dr("G19Ide")
                wg19.G19Date = Dr("G19Date")
                wg19.G19Tim1 = Dr("G19Tim1")
                ' Rows dated after G00Hoy are skipped, so only today's and earlier appointments
                ' move to step 1.
                If wg19.G19Date > ClinDTMem.wg00.G00Hoy Then
                    Continue For
                End If
                wg19.G19Cus = Dr("G19Cus")
                ' The arrival time G19Tim2 is taken from the row's G19Tim1 value rather than the
                ' clock.
                wg19.G19Tim2 = wg19.G19Tim1
                wg19.G19Step = 1
                ' G19Tex0 is passed in with the new step and is then written to both tables as
                ' that step's text.
                ClinDTMem.wg03s.Buscar_Step_Texto(wg19.G19Step, wg19.G19Tex0)
                ' Runs before the values string is built, because that string reads G19User and
                ' G19FMod.
                wg19.PonAuditoria()
                ' strTabla, strValores and strFiltro are shared fields read by ModificarInterno,
                ' so all three must be set before each call; values are separated by semicolons,
                ' text in quotes and numbers bare.
                wg19.strTabla = "Ges19Cus"
                wg19.strValores = "G19Tim2 = '" + wg19.G19Tim2 + "'; G19Step = " + CStr(wg19.G19Step) + "; G19Tex0 = '" + wg19.G19Tex0 + "'; G19User = '" + wg19.G19User + "'; G19FMod = '" + wg19.G19FMod + "'"
                ' The detail row is matched on both G19IDE and G19Cus, so only this customer's
                ' line changes.
                wg19.strFiltro = "G19IDE = " & CStr(wg19.G19Ide) + " and G19Cus = " + CStr(wg19.G19Cus)
                wg19.ModificarInterno()
                ' The second update on Ges19App filters on G19IDE alone and copies the same step
                ' and text into G19StepG and G19Tex0g.
                wg19.strTabla = "Ges19App"
                wg19.strValores = "G19StepG = " + CStr(wg19.G19Step) + "; G19Tex0g = '" + wg19.G19Tex0 + "'"
                wg19.strFiltro = "G19IDE = " & CStr(wg19.G19Ide)
                wg19.ModificarInterno()
            Next
        End If
        Me.Cursor = Cursors.Default
        ' The form closes after the loop whether or not any row passed the date check.
        Me.Close()
    End Sub
    Private Sub BtnApp2_Click(sender As Object, e As EventArgs) Handles BtnApp2.Click
        CargarTablaDeCitas()
        If wg19.Dt19wApp2.Rows.Count > 0 Then
            TxtError = "Are you sure ? (Move from Arrival to In Process)"
            Resp = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Information)
            If Resp = DialogResult.No Then
                Exit Sub
            End If
            Me.Cursor = Cursors.WaitCursor
            ' Same flow as BtnApp1, but it reads Dt19wApp2 and sets step 2.
            For Each Dr In wg19.Dt19wApp2.Rows
                wg19.G19Ide = Dr("G19Ide")
                wg19.G19Date = Dr("G19Date")
                wg19.G19Tim2 = Dr("G19Tim2")
                wg19.G19Tim3 = Dr("G19Tim3")
                If wg19.G19Date > ClinDTMem.wg00.G00Hoy Then
                    Continue For
                End If
                wg19.G19Cus = Dr("G19Cus")
                ' G19Tim3 is set from G19Tim2, so the value read from the row just above is not
                ' the one written.
                wg19.G19Tim3 = wg19.G19Tim2
                wg19.G19Step = 2
                ClinDTMem.wg03s.Buscar_Step_Texto(wg19.G19Step, wg19.G19Tex0)
                wg19.PonAuditoria()
                wg19.strTabla = "Ges19Cus"
                wg19.strValores = "G19Tim3 = '" + wg19.G19Tim3 + "'; G19Step = " + CStr(wg19.G19Step) + "; G19Tex0 = '" + wg19.G19Tex0 + "'; G19User = '" + wg19.G19User + "'; G19FMod = '" + wg19.G19FMod + "'"
                wg19.strFiltro = "G19IDE = " & CStr(wg19.G19Ide) + " and G19Cus = " + CStr(wg19.G19Cus)
                wg19.ModificarInterno()
                wg19.strTabla = "Ges19App"
                wg19.strValores = "G19StepG = " + CStr(wg19.G19Step) + "; G19Tex0g = '" + wg19.G19Tex0 + "'"
                wg19.strFiltro = "G19IDE = " & CStr(wg19.G19Ide)
                wg19.ModificarInterno()
            Next
        End If
        Me.Cursor = Cursors.Default
        Me.Close()
    End Sub
    Private Sub BtnApp3_Click(sender As Object, e As EventArgs) Handles BtnApp3.Click
        CargarTablaDeCitas()
        If wg19.Dt19wApp3.Rows.Count > 0 Then
            TxtError = "Are you sure ? (Move from In Process to End Service)"
            Resp = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Information)
            If Resp = DialogResult.No Then
                Exit Sub
            End If
            Me.Cursor = Cursors.WaitCursor
            ' Same flow as BtnApp1, but it reads Dt19wApp3 and sets step 5, filling an end time
            ' and two minute counts.
            For Each Dr In wg19.Dt19wApp3.Rows
                wg19.G19Ide = Dr("G19Ide")
                wg19.G19Date = Dr("G19Date")
                wg19.G19Min1 = Dr("G19Min1")
                wg19.G19Tim1E = Dr("G19Tim1E")
                If wg19.G19Date > ClinDTMem.wg00.G00Hoy Then
                    Continue For
                End If
                wg19.G19Cus = Dr("G19Cus")
                ' G19Tim4 comes from the row's G19Tim1E, and G19Min2 and G19Min3 both copy
                ' G19Min1; for example, a G19Min1 of 30 writes 30 to both.
                wg19.G19Tim4 = wg19.G19Tim1E
                wg19.G19Min2 = wg19.G19Min1
                wg19.G19Min3 = wg19.G19Min1
                wg19.G19Step = 5
                ClinDTMem.wg03s.Buscar_Step_Texto(wg19.G19Step, wg19.G19Tex0)
                wg19.PonAuditoria()
                wg19.strTabla = "Ges19Cus"
                ' The minute counts go into the string unquoted as numbers, while the times and
                ' text are quoted.
                wg19.strValores = "G19Tim4 = '" + wg19.G19Tim4 + "'; G19Min2 =  " + CStr(wg19.G19Min2) + "; G19Min3 =  " + CStr(wg19.G19Min3) + "; G19Step = " + CStr(wg19.G19Step) + "; G19Tex0 = '" + wg19.G19Tex0 + "'; G19User = '" + wg19.G19User + "'; G19FMod = '" + wg19.G19FMod + "'"
                wg19.strFiltro = "G19IDE = " & CStr(wg19.G19Ide) + " and G19Cus = " + CStr(wg19.G19Cus)
                wg19.ModificarInterno()
                wg19.strTabla = "Ges19App"
                wg19.strValores = "G19StepG = " + CStr(wg19.G19Step) + "; G19Tex0g = '" + wg19.G19Tex0 + "'"
                wg19.strFiltro = "G19IDE = " & CStr(wg19.G19Ide)
                wg19.ModificarInterno()
            Next
        End If
        Me.Cursor = Cursors.Default
        Me.Close()
    End Sub
    Private Sub BtnApp5_Click(sender As Object, e As EventArgs) Handles BtnApp5.Click
        CargarTablaDeCitas()
        ' Uses the same Dt19wApp1 table as BtnApp1, but it filters the rows itself instead of
        ' advancing them.
        If wg19.Dt19wApp1.Rows.Count > 0 Then
            TxtError = "Are you sure ? (Cancel Appointmenst NOT Arrived Before Today)"
            Resp = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Information)
            If Resp = DialogResult.No Then
                Exit Sub
            End If
            Me.Cursor = Cursors.WaitCursor
            For Each Dr In wg19.Dt19wApp1.Rows
                wg19.G19Ide = Dr("G19Ide")
                wg19.G19Date = Dr("G19Date")
                ' Unlike the other handlers, the current step is read from the row because the
                ' test below depends on it.
                wg19.G19Step = Dr("G19Step")
                wg19.G19Cus = Dr("G19Cus")
                ' A row is cancelled to step 12 only when its date is strictly before G00Hoy and
                ' its step is still 0; rows dated today or already advanced are left alone.
                If wg19.G19Date < ClinDTMem.wg00.G00Hoy And wg19.G19Step = 0 Then
                    wg19.G19Step = 12
                    ClinDTMem.wg03s.Buscar_Step_Texto(wg19.G19Step, wg19.G19Tex0)
                    wg19.PonAuditoria()
                    wg19.strTabla = "Ges19Cus"
                    wg19.strValores = "G19Step = " + CStr(wg19.G19Step) + "; G19Tex0 = '" + wg19.G19Tex0 + "'; G19User = '" + wg19.G19User + "'; G19FMod = '" + wg19.G19FMod + "'"
                    wg19.strFiltro = "G19IDE = " & CStr(wg19.G19Ide) + " and G19Cus = " + CStr(wg19.G19Cus)
                    wg19.ModificarInterno()
                    wg19.strTabla = "Ges19App"
                    wg19.strValores = "G19StepG = " + CStr(wg19.G19Step) + "; G19Tex0g = '" + wg19.G19Tex0 + "'"
                    ' The extra G19StepG = 0 condition updates the Ges19App row only while its own
                    ' step is still 0.
                    wg19.strFiltro = "G19IDE = " & CStr(wg19.G19Ide) + " and G19StepG = 0"
                    wg19.ModificarInterno()
                End If
            Next
        End If
        Me.Cursor = Cursors.Default
        Me.Close()
    End Sub
End Class
