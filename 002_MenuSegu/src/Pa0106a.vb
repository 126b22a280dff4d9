''' <summary>
''' A dialog form that lists parameter records in a grid and lets the user either view one or select
''' one. SeguPa0106a_Normal stores the shared security object if none is set yet. Rutina_Comun then
''' fills the caption and the two filter boxes from that object, loads the grid through Ubicar_Datos
''' and opens the form modally. A row's view button hides this form while Pa0101b shows that record.
''' A row's select button fills Retorno_Pa0106a and closes the form, so the caller reads that field
''' after the call returns.
''' </summary>
Public Class Pa0106a
    ''' <summary>
    ''' Stays Nothing unless a select button is clicked, so closing by any other way returns no
    ''' choice.
    ''' </summary>
    Public Retorno_Pa0106a As Retorno_Pa0106a = Nothing
    Dim wp01a As clPar01a = Nothing

    Dim PrgTitulo = "Pa0106a: Seguridad"
    Dim TxtError As String = ""
    Dim HayError As Boolean = False

    Dim QResp As DialogResult
    Dim wQue As String = "V"

    '  _______________________________________________________________________________________
    Public Sub SeguPa0106a_Normal(Optional pSegLanmedex As LanmedexSys = Nothing)

        ' An argument is ignored when the shared object is already set; Rutina_Comun dereferences
        ' it, so it must be non-Nothing by now.
        If LanmedexComun.SegLanmedex Is Nothing Then
            LanmedexComun.SegLanmedex = pSegLanmedex
        End If

        Rutina_Comun()

    End Sub
    '  _______________________________________________________________________________________
    Private Sub Rutina_Comun()

        Me.Text += ",  Operador: " & LanmedexComun.SegLanmedex.Wp03a.P03aNombre.Trim() & ", Nivel: " & LanmedexComun.SegLanmedex.Wp03a.P03aNIV.ToString

        TxtSys.Text = LanmedexComun.SegLanmedex.Wp01a.P01aSYS
        TxtMot.Text = LanmedexComun.SegLanmedex.Wp01a.P01QMotor
        ' The boxes are filled first because Ubicar_Datos takes its filter values from them.
        Ubicar_Datos()
        LblPar.Text = "Sis.: " & LanmedexComun.Conex.parSistema & ", Motor: " & LanmedexComun.Conex.parCualMotor & ", BD: " & LanmedexComun.Conex.parBaseDatos & ", Uti: " & LanmedexComun.Conex.parUtil
        ' Connection details stay hidden outside test mode; BtnTest toggles them.
        LblPar.Visible = False

        If LanmedexComun.SegLanmedex.Modo_Prueba = True Then
            LblPar.Visible = True
            TxtError = "El Sistema esta en " & "AMBIENTE DE PRUEBA"
            ' HayError is False here, so the test-mode notice shows on the normal background
            ' rather than red.
            Mostrar_Error()
        End If

        ShowDialog()

    End Sub

    '  _______________________________________________________________________________________
    Private Sub Ubicar_Datos()

        ' A new instance on every call, so the grid rebinds to a table read with the current box
        ' values.
        wp01a = New clPar01a(False)
        wp01a.P01aSYS = TxtSys.Text
        wp01a.P01QMotor = TxtMot.Text
        wp01a.LeeReg_Var(wp01a.P01aSYS, wp01a.P01QMotor)

        ' Only the columns defined on the grid are shown, which lets the click handler find BTNVER
        ' and BTNSEL by name.
        DgPar01a.AutoGenerateColumns = False
        DgPar01a.DataSource = wp01a.Dt01a

    End Sub

    '  _______________________________________________________________________________________
    Private Sub Valida_Todo()
        HayError = False
        TxtError = ""

        Mostrar_Error()

    End Sub

    '  _______________________________________________________________________________________
    Private Sub Mostrar_Error()
        LblMsgErr.BackColor = DgPar01a.BackgroundColor
        LblMsgErr.Text = TxtError
        ' Cleared after display so the next message starts empty.
        TxtError = ""
        If HayError = True Then LblMsgErr.BackColor = Color.IndianRed
    End Sub

    '  _______________________________________________________________________________________
    Private Sub Mostrar_Registro()
        wQue = "V"
        ' Hidden while Pa0101b runs, then shown again when its call returns.
        Me.Visible = False

        Dim wForm As New Pa0101b
        wForm.SeguPa0101b(wp01a, wQue)

        Me.Visible = True

    End Sub

    '_________________________________________________________________________________
    Private Sub DgPar01a_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgPar01a.CellClick

        ' Header clicks give a row index of -1 and are ignored, as is column 0.
        If DgPar01a.RowCount < 1 OrElse e.RowIndex < 0 Then Exit Sub
        Dim colIdx = e.ColumnIndex
        If colIdx > 0 Then
            Select Case DgPar01a.Columns(colIdx).Name.Trim.ToUpper
                Case "BTNVER"
                    ' Copies the row's key into wp01a so Pa0101b opens that record.
                    wp01a.P01aSYS = DgPar01a.CurrentRow.DataBoundItem("P01aSYS")
                    wp01a.P01QMotor = DgPar01a.CurrentRow.DataBoundItem("P01QMotor")
                    Mostrar_Registro()
                    Exit Sub
                Case "BTNSEL"
                    Retorno_Pa0106a = New Retorno_Pa0106a
                    Retorno_Pa0106a.P01aSys = DgPar01a.CurrentRow.DataBoundItem("P01aSYS")
                    Retorno_Pa0106a.P01QMotor = DgPar01a.CurrentRow.DataBoundItem("P01QMotor")
                    Me.Close()
                Case Else
            End Select
        Else
        End If
    End Sub

    '  _______________________________________________________________________________________
    Private Sub BtnEnter_Click(sender As Object, e As EventArgs) Handles BtnEnter.Click
        ' Reloads the grid with whatever is now typed in the boxes.
        Ubicar_Datos()

        HayError = False
        Mostrar_Error()

    End Sub

    '  _______________________________________________________________________________________
    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    Private Sub BtnTest_Click(sender As Object, e As EventArgs) Handles BtnTest.Click
        If LblPar.Visible = False Then
            LblPar.Visible = True
        Else
            LblPar.Visible = False
        End If
    End Sub
End Class

Public Class Retorno_Pa0106a
    Public P01aSys As String
    Public P01QMotor As String
End Class
