' Dialog for looking up a row by Edo code, Edo name or Pob name, and handing the picked row back
' to the caller. ConsultaEdoPob puts the operator in the caption and seeds the code box. It loads
' the shared table once, filters it, then blocks in ShowDialog. The search button repeats the same
' filtering. After the dialog closes, the caller reads RetornoNU5406a.
Imports MenuSegu

Public Class NU5406a

  ''' <summary>
  ''' This is set only when a BtnSel cell is clicked, so it stays Nothing if the dialog is closed
  ''' any other way.
  ''' </summary>
  Public RetornoNU5406a As RetornoNU5406a = Nothing

  Private SavEdo As Integer = 0    'Estado de la tabla
  Public Sub ConsultaEdoPob(pEdo As Integer)
    Text = Text & ", Operador: " & SaguFact.SegSagu.Wp03a.P03aNombre.Trim & ", Nivel:" & SaguFact.SegSagu.Wp03a.P03aNIV
    TxtCodEdo.Text = pEdo
    Call Armar_DataTable()
    Call Valida_Todo()
    ShowDialog()
  End Sub
  Private Sub Armar_DataTable()
    Me.Cursor = Cursors.WaitCursor
    ' Wu53e lives on the shared SegSagu, so the table is read only on first use. Dt53w starts as a
    ' copy so filtering leaves Dt53t intact.
    If SegSagu.Wu53e Is Nothing Then
      SegSagu.Wu53e = New ClNu53Edo
      SegSagu.Wu53e.U53Edo = 0
      SegSagu.Wu53e.Lee_Reg()
      SegSagu.Wu53e.Lee_Todo()
      SegSagu.Wu53e.Dt53w = SegSagu.Wu53e.Dt53t.Copy
    End If
    Me.Cursor = Cursors.Default
  End Sub
  Private Sub Valida_Todo()
    Me.Cursor = Cursors.WaitCursor
    ' Val_Nam runs first so that a typed Edo name clears TxtCodEdo before Val_Edo reads it, which
    ' makes a name search win over a code.
    Call Val_Nam()
    Call Val_Edo()
    Call Muestra_TD()
    Me.Cursor = Cursors.Default
  End Sub
  Private Sub Muestra_TD()
    DG54.AutoGenerateColumns = False
    If CbEdo.Checked Then
      DG54.DataSource = SegSagu.Wu53e.Dt53e
    Else
      DG54.DataSource = SegSagu.Wu53e.Dt53w
    End If
    LblCanReg.Text = "Registros: " & DG54.Rows.Count
  End Sub
  Private Sub Val_Nam()
    txtEdoNam.Text = txtEdoNam.Text.Trim.ToUpper
    txtPobNam.Text = txtPobNam.Text.Trim.ToUpper
    If txtEdoNam.Text.Length > 0 Then TxtCodEdo.Text = ""
  End Sub
  Private Sub Val_Edo()
    SavEdo = 0
    If TxtCodEdo.Text.Length > 0 Then SavEdo = TxtCodEdo.Text
    ' A code of 0 counts as empty, so with both names blank the filter resets to a fresh copy of
    ' Dt53t.
    If SavEdo = 0 And txtEdoNam.Text.Length < 1 And txtPobNam.Text.Length < 1 Then
      TxtCodEdo.Text = ""
      SegSagu.Wu53e.Dt53w = SegSagu.Wu53e.Dt53t.Copy
      Exit Sub
    End If
    SegSagu.Wu53e.Ubicar_En_Dt(SavEdo, 0, txtEdoNam.Text, txtPobNam.Text)
  End Sub
  Private Sub TxtCodEdo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCodEdo.KeyPress
    Dim chkey As Char = e.KeyChar
    ' Only digits and Backspace reach the box; every other key is swallowed.
    If (chkey >= "0"c AndAlso chkey <= "9"c) Or chkey = ChrW(Keys.Back) Then
      e.Handled = False
    Else
      e.Handled = True
    End If
    ' Typing a code clears both name boxes, so only one search mode is active at a time.
    If txtEdoNam.Text.Length > 0 Then txtEdoNam.Text = ""
    If txtPobNam.Text.Length > 0 Then txtPobNam.Text = ""
  End Sub

  Private Sub CMDBuscar_Click(sender As Object, e As EventArgs) Handles CMDBuscar.Click
    Call Valida_Todo()
  End Sub

  Private Sub DG54__CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG54.CellClick
    ' Header clicks give RowIndex -1 and are ignored.
    If DG54.RowCount < 1 OrElse e.RowIndex < 0 Then Exit Sub
    If DG54.CurrentRow.Index >= 0 Then        'SI EL DG NO ESTA VACIO
      If DG54.Columns(DG54.CurrentCell.ColumnIndex).DataPropertyName = "BtnSel" Then  'SI DA CLIIK EN seleccionar
        RetornoNU5406a = New RetornoNU5406a
        RetornoNU5406a.U53EDO = DG54.CurrentRow.Cells("U53EDO").Value.ToString
        RetornoNU5406a.U53NAM = DG54.CurrentRow.Cells("U53NAM").Value.ToString
        RetornoNU5406a.U54POB = DG54.CurrentRow.Cells("U54POB").Value.ToString
        RetornoNU5406a.U54NAM = DG54.CurrentRow.Cells("U54NAM").Value.ToString
        Close()
      Else
      End If
    Else
    End If
  End Sub

  Private Sub DG54_DoubleClick(sender As Object, e As EventArgs) Handles DG54.DoubleClick
    ' ----- Solo cerrar ES MEJOR SELECIONAR EN DG54__CellClick y dar cerrar con btn Seleccionar
    Close()
  End Sub

  Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
    Close()           ' - Termina y cierra 
  End Sub
  ''' <summary>
  ''' Toggling only rebinds the grid between Dt53e and Dt53w; it does not filter again.
  ''' </summary>
  Private Sub CbEdo_CheckedChanged(sender As Object, e As EventArgs) Handles CbEdo.CheckedChanged
    'SI CAMBIA EL CHECBOX DE 1 A 0 O 0 A 1
    Call Muestra_TD()
  End Sub
End Class

''' <summary>
''' Carries the four cell values of the chosen row, each as a string.
''' </summary>
Public Class RetornoNU5406a
  Public U53EDO As String
  Public U53NAM As String
  Public U54POB As String
  Public U54NAM As String
End Class
