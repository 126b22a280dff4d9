' Drives a form for browsing and maintaining security parameter records, each keyed by system
' initials and an engine code. One clPar01a instance in wp01a is shared by every action: it holds
' the current key in P01aSYS and P01QMotor, loads the grid's table through LeeReg_Var and sets
' Existe after Ubicar_En_Dt. Each action first sets that key, then checks Existe, then either
' opens Pa0101b with a mode letter or runs the delete or copy operation. Messages build up in
' TxtError and HayError and appear in LblMsgErr through Mostrar_Error.
Imports LanmedexComun.SegLanmedex

Public Class Pa0101a
  ''' <summary>
  ''' Replaced by a new instance built with True when the test button is pressed, so every later
  ''' action runs against that instance.
  ''' </summary>
  Dim wp01a As clPar01a = Nothing
  Dim PrgTitulo = "Pa0101a: Seguridad"
  Dim TxtError As String = ""
  ''' <summary>
  ''' Valida_Todo checks this flag before each validator, so only the first failing check leaves its
  ''' message.
  ''' </summary>
  Dim HayError As Boolean = False
  Dim Modo_Prueba As Boolean = False
  Dim QResp As DialogResult

  Dim wQue As String = "V"

  ''' <summary>
  ''' Adds the operator name and level to the caption, builds a non-test instance, loads the grid,
  ''' then blocks in ShowDialog until the form closes.
  ''' </summary>
  Public Sub SeguPa0101a()
    Me.Text = Me.Text + ",  Operador: " + SegLanmedex.Wp03a.P03aNombre.Trim + ", Nivel: " + SegLanmedex.Wp03a.P03aNIV.ToString

    wp01a = New clPar01a(Modo_Prueba)

    Ubicar_Datos()

    Me.ShowDialog()
  End Sub

  ''' <summary>
  ''' The text boxes act as the filter: both are trimmed and uppercased before LeeReg_Var fills
  ''' Dt01a. With automatic columns off, the grid shows only its designer columns, including the
  ''' button columns read in the CellClick handler.
  ''' </summary>
  Private Sub Ubicar_Datos()
    wp01a.P01aSYS = TxtSys.Text.Trim.ToUpper
    wp01a.P01QMotor = TxtMot.Text.Trim.ToUpper

    wp01a.LeeReg_Var(wp01a.P01aSYS, wp01a.P01QMotor)

    DgPar01a.AutoGenerateColumns = False
    DgPar01a.DataSource = wp01a.Dt01a
  End Sub

  Private Sub Valida_Todo()
    HayError = False
    TxtError = ""

    If Not HayError Then Valida_Sys()
    If Not HayError Then Valida_Mot()

    ' Runs even without an error, so a message left from an earlier check is cleared.
    Mostrar_Error()
  End Sub

  Private Sub Mostrar_Error()
    ' The label first takes the grid's background colour and turns red only when HayError is set;
    ' TxtError is emptied after display so the next message starts fresh.
    Me.LblMsgErr.BackColor = Me.DgPar01a.BackgroundColor
    Me.LblMsgErr.Text = TxtError
    TxtError = ""
    If HayError Then
      Me.LblMsgErr.BackColor = Color.IndianRed
    End If
  End Sub

  Private Sub Valida_Sys()
    TxtSys.Text = TxtSys.Text.Trim.ToUpper

    ' An empty box gives the first message and "AB" gives the minimum-length message; only a valid
    ' value reaches the key.
    If TxtSys.Text.Length < 1 Then
      TxtError = "Debe Colocar las Iniciales del Sistema que quiere adicionar"
      HayError = True
      Exit Sub
    Else
      If TxtSys.Text.Length < 3 Then
        TxtError = "Las Iniciales del Sistema deben tener minimo 3 caracteres"
        HayError = True
        Exit Sub
      End If
    End If

    wp01a.P01aSYS = TxtSys.Text

  End Sub

  Private Sub Valida_Mot()
    TxtMot.Text = TxtMot.Text.Trim.ToUpper
    ' An empty box becomes a space, which then fails the check below like "4" would; only 1, 2 or
    ' 3 is stored.
    If TxtMot.Text.Length < 1 Then TxtMot.Text = " "

    If TxtMot.Text = "1" Or TxtMot.Text = "2" Or TxtMot.Text = "3" Then
    Else
      TxtError = "Valores Validos en Motor: 1-SQL, 2:Oracle, 3:IBM"
      HayError = True
      Exit Sub
    End If

    wp01a.P01QMotor = TxtMot.Text
  End Sub

  Private Sub Valida_Exi(pSys As String, pMot As String)
    wp01a.Ubicar_En_Dt(pSys, pMot)
  End Sub

  Private Sub Mostrar_Registro()
    Valida_Exi(wp01a.P01aSYS, wp01a.P01QMotor)
    If Not wp01a.Existe Then
      TxtError = "El Registro Sistema: " + wp01a.P01aSYS + ", Motor: " + wp01a.P01QMotor + " NO Existe"
      HayError = True
      Exit Sub
    End If

    wQue = "V"
    ' The form stays hidden while Pa0101b runs; after viewing, the grid is not reloaded.
    Me.Visible = False

    Dim LLamada = New Pa0101b
    LLamada.SeguPa0101b(wp01a, wQue)

    Me.Visible = True
  End Sub

  Private Sub Agregar_Registro()
    ' Full validation writes the typed values into the key, so the duplicate check below tests
    ' exactly what will be inserted.
    Valida_Todo()
    If HayError Then Exit Sub

    Valida_Exi(wp01a.P01aSYS, wp01a.P01QMotor)
    If wp01a.Existe Then
      TxtError = "El Registro Sistema: " + wp01a.P01aSYS + ", Motor: " + wp01a.P01QMotor + " Ya Existe"
      HayError = True
      Mostrar_Error()
      Exit Sub
    End If

    wQue = "I"
    Me.Visible = False

    Dim LLamada = New Pa0101b
    LLamada.SeguPa0101b(wp01a, wQue)

    Ubicar_Datos()
    Me.Visible = True
  End Sub

  Private Sub Modificar_Registro()
    Valida_Exi(wp01a.P01aSYS, wp01a.P01QMotor)
    If Not wp01a.Existe Then
      TxtError = "El Registro Sistema: " + wp01a.P01aSYS + ", Motor: " + wp01a.P01QMotor + " NO Existe"
      HayError = True
      Exit Sub
    End If

    wQue = "M"
    Me.Visible = False

    Dim LLamada = New Pa0101b
    LLamada.SeguPa0101b(wp01a, wQue)

    Ubicar_Datos()
    Me.Visible = True
  End Sub

  Private Sub Eliminar_Registro()
    Valida_Exi(wp01a.P01aSYS, wp01a.P01QMotor)
    If Not wp01a.Existe Then
      TxtError = "El Registro Sistema: " + wp01a.P01aSYS + ", Motor: " + wp01a.P01QMotor + " NO Existe"
      HayError = True
      Exit Sub
    End If

    TxtError = "Esta seguro que quiere eliminar El Parametro de Seguridad para el Modulo: " + wp01a.P01aSYS +
               ", Motor: " + wp01a.P01QMotor + "  ?"
    QResp = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question)

    ' Only Yes goes on to the delete.
    If QResp = DialogResult.No Then Exit Sub
    wp01a.EliminaReg() ' Elimina el Maestro y todos los Asociados
    Ubicar_Datos()
    Me.TxtSys.Text = ""

  End Sub

  Private Sub Copiar_Registro()
    Valida_Exi(wp01a.P01aSYS, wp01a.P01QMotor)
    If Not wp01a.Existe Then
      TxtError = "El Registro Sistema: " + wp01a.P01aSYS + ", Motor: " + wp01a.P01QMotor + " NO Existe"
      HayError = True
      Exit Sub
    End If

    TxtError = "Esta seguro que quiere COPIAR este parametro al Modulo de Pruebas ?"
    QResp = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question)

    If QResp = DialogResult.No Then Exit Sub
    ' Only the system initials are passed; the outcome text is read back from wp01a.TxtError.
    wp01a.CopiaReg(wp01a.P01aSYS)
    MessageBox.Show(wp01a.TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)

    Me.TxtSys.Text = ""

  End Sub

  Private Sub DgPar01a_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgPar01a.CellClick
    ' An empty grid and header clicks (row index -1) are ignored, and column 0 is skipped; for the
    ' button columns, the key is read from the clicked row's bound data.
    If Me.DgPar01a.RowCount < 1 Then Exit Sub
    If e.RowIndex < 0 Then Exit Sub
    Dim wColumn = e.ColumnIndex
    Dim wColName As String
    If wColumn > 0 Then ' Proceso Boton
      wColName = Me.DgPar01a.Columns(wColumn).Name.Trim.ToUpper
      If wColName = "BTNVER" Then
        wp01a.P01aSYS = DgPar01a.CurrentRow.DataBoundItem("P01aSYS")
        wp01a.P01QMotor = DgPar01a.CurrentRow.DataBoundItem("P01QMotor")

        Mostrar_Registro()
        Exit Sub
      ElseIf wColName = "BTNMOD" Then

        wp01a.P01aSYS = DgPar01a.CurrentRow.DataBoundItem("P01aSYS")
        wp01a.P01QMotor = DgPar01a.CurrentRow.DataBoundItem("P01QMotor")

        Modificar_Registro()
        Exit Sub

      ElseIf wColName = "BTNDEL" Then
        wp01a.P01aSYS = DgPar01a.CurrentRow.DataBoundItem("P01aSYS")
        wp01a.P01QMotor = DgPar01a.CurrentRow.DataBoundItem("P01QMotor")

        Eliminar_Registro()
        Exit Sub

      ElseIf wColName = "BTNCOP" Then
        wp01a.P01aSYS = DgPar01a.CurrentRow.DataBoundItem("P01aSYS")
        wp01a.P01QMotor = DgPar01a.CurrentRow.DataBoundItem("P01QMotor")

        Copiar_Registro()
      End If
    End If
  End Sub

  Private Sub BtnAdd_Click(sender As Object, e As EventArgs) Handles BtnAdd.Click
    Agregar_Registro()
  End Sub

  Private Sub BtnEnter_Click(sender As Object, e As EventArgs) Handles BtnEnter.Click
    Ubicar_Datos()
    ' Reloads with the current filter and clears the error label.
    HayError = False
    Mostrar_Error()
  End Sub

  Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
    Me.Close()
  End Sub

  Private Sub BtnTest_Click(sender As Object, e As EventArgs) Handles BtnTest.Click
    ' Both buttons are hidden, so the switch can happen only once and copying is not offered in
    ' test mode.
    Me.LblTit.Text = "(Prueba)  " + Me.LblTit.Text
    Me.BtnTest.Visible = False
    Me.BtnCop.Visible = False
    wp01a = New clPar01a(True)
    wp01a.P01aSYS = ""
    Ubicar_Datos()
  End Sub

  Private Sub BtnAnt_Click(sender As Object, e As EventArgs) Handles BtnAnt.Click
    ' The form is hidden while Pa0201a runs its own dialog and shown again when it returns.
    Me.Visible = False
    Dim wform = New Pa0201a
    wform.SeguPa0201a()

    Me.Visible = True
  End Sub
End Class
