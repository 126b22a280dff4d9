''' <summary>
''' Lists the clPar03c rows for one system value and one user in a grid, and lets the operator add
''' or delete rows keyed by Cia, Suc, Div, Caj and Cod. SeguPa0301d fills the header boxes, loads
''' the grid through ArmaDT and shows the form modally. Adding runs Valida's chain of checks, each
''' of which copies a text box into the shared wwp03c object, then calls GrabaReg and reloads.
''' Deleting copies the selected grid row's keys into wwp03c before EliminaReg. ArmaDT replaces
''' wwp03c on every reload, so key values must be set after it runs.
''' </summary>
Public Class Pa0301d
    Dim Programa As String = "Pa0301d"

    Dim wwp03a As clPar03a = Nothing
    Dim wwp03c As clPar03c = Nothing

    Dim TxtError As String
    Dim PrgTitulo As String = Programa & " - Usuarios. Cias."

    Dim HayError As Boolean
    Dim HayCiaCero As Boolean
    Dim AreaRetorno As String

    Dim FechaHoy As DateTime = DateTime.Now

    Dim wSys As String
    Dim wUser As String
    Dim wNombre As String

    Dim strTabla As String
    Dim strCampos As String
    Dim strFiltro As String
    Dim strOrden As String
    Dim strValores As String

    Public Function SeguPa0301d(ByVal paSys As String, ByVal paUser As String, ByVal paNombre As String) As String
        ' Appends the operator name and level from the shared SaguComun.SegSagu.Wp03a record to
        ' the caption.
        Text = Text & ",  Operador: " & SaguComun.SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SaguComun.SegSagu.Wp03a.P03aNIV.ToString
        wSys = paSys
        wUser = paUser
        wNombre = paNombre
        TxtASys.Text = wSys
        TxtAUser.Text = "(" & wUser & ")  " & wNombre
        ' The grid and HayCiaCero must reflect the stored rows before the dialog opens.
        ArmaDT()
        HayError = False
        ' ShowDialog blocks until the form closes, and the result is "Ok" whatever was added or
        ' deleted.
        Me.ShowDialog()
        Return "Ok"
    End Function

    Private Sub ArmaDT()
        ' A new object is created on each call, filtered by the trimmed system and user, and its
        ' Dt03c is bound to the grid using only the designer's columns.
        wwp03c = New clPar03c
        wwp03c.P03cSYS = wSys.Trim
        wwp03c.P03cUser = wUser.Trim
        wwp03c.LeeReg()
        DGPar03c.AutoGenerateColumns = False
        DGPar03c.DataSource = wwp03c.Dt03c
        HayCiaCero = False
        ' Only the first row is inspected, and an empty table leaves HayCiaCero false.
        If wwp03c.Dt03c.Rows.Count > 0 Then
            If wwp03c.Dt03c.Rows.Item(0).Item("P03cCia") = 0 Then
                HayCiaCero = True
            Else
                HayCiaCero = False
            End If
        End If
    End Sub

    Private Sub Valida()
        ' The checks run in a fixed order and stop at the first failure, so only one message is
        ' shown.
        HayError = False

        If Not HayError Then
            ValidaCia()
        End If
        If Not HayError Then
            ValidaSuc()
        End If
        If Not HayError Then
            ValidaDiv()
        End If
        If Not HayError Then
            ValidaCaj()
        End If
        If Not HayError Then
            ValidaCod()
        End If

        If Not HayError Then
            ValidaDup()
        End If

        If HayError Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    Private Sub ValidaCia()

        ' Each check focuses its own box first, so after a failure the cursor rests on the box
        ' that caused it.
        TxtCia.Focus()

        ' A row with Cia=0 must stand alone, so any addition is refused once one exists.
        If HayCiaCero Then
            TxtError = "Ya existe un registro con Cia.=0" & vbCrLf
            TxtError += "Solo puede haber un registro cuando la Cia.=0"
            HayError = True
        Else
            If TxtCia.Text = "" Then
                TxtError = "Debe colocar CEROS o un numero VALIDO de Cia."
                HayError = True
            Else
                wwp03c.P03cCia = TxtCia.Text
                If wwp03c.P03cCia = 0 Then
                    ' Entering Cia 0 forces the other keys to 0 and sets Caj to a single space.
                    ' For example, 0 with Suc 5 is stored as 0/0/0/" "/0.
                    TxtSuc.Text = "0"
                    TxtDiv.Text = "0"
                    TxtCaj.Text = " "
                    TxtCod.Text = "0"
                    ' A Cia=0 row may only go into an empty table.
                    If wwp03c.Dt03c.Rows.Count > 0 Then
                        TxtError = "NO puede incorporar una Cia.=0 si ya hay datos en la tabla." & vbCrLf
                        TxtError += "Elimine los registros existentes y posteriormente agregue un reg. con Cia.=0 "
                        HayError = True
                    End If
                End If

            End If
        End If


    End Sub

    Private Sub ValidaSuc()
        TxtSuc.Focus()
        If TxtSuc.Text = "" Then
            TxtError = "Debe colocar CEROS o un numero VALIDO de Suc."
            HayError = True
        Else
            wwp03c.P03cSuc = TxtSuc.Text
        End If
    End Sub

    Private Sub ValidaDiv()
        TxtDiv.Focus()
        If TxtDiv.Text = "" Then
            TxtError = "Debe colocar CEROS o un numero VALIDO de Div."
            HayError = True
        Else
            wwp03c.P03cDiv = TxtDiv.Text
        End If
    End Sub

    Private Sub ValidaCaj()
        ' Caj is stored trimmed and upper-cased, and a blank value becomes one space, the same
        ' value that ValidaCia and MeteCiaCero use. This keeps the duplicate test consistent.
        wwp03c.P03cCaj = TxtCaj.Text.Trim.ToUpper

        If wwp03c.P03cCaj = "" Then
            wwp03c.P03cCaj = " "
        End If

    End Sub

    Private Sub ValidaCod()
        TxtCod.Focus()
        If TxtCod.Text = "" Then
            TxtError = "Debe colocar CEROS o un numero VALIDO de Cod."
            HayError = True
        Else
            wwp03c.P03cCod = TxtCod.Text
        End If
    End Sub

    Private Sub ValidaDup()
        ' All five keys are compared against each loaded row, and the first match ends the loop.
        ' For example, a stored 1/2/3/"A"/4 matches input 1/2/3/"a"/4 because Caj was upper-cased.
        For Each Registro As Object In wwp03c.Dt03c.Rows
            If Registro("P03cCia") = wwp03c.P03cCia And
               Registro("P03cSuc") = wwp03c.P03cSuc And
               Registro("P03cDiv") = wwp03c.P03cDiv And
               Registro("P03cCaj") = wwp03c.P03cCaj And
               Registro("P03cCod") = wwp03c.P03cCod Then
                TxtError = "Registro DUPLICADO. Revise y modifique sus opciones."
                HayError = True
                Exit Sub
            End If
        Next
    End Sub

    Private Sub MeteCiaCero()
        ' The all-zero row is written only when no rows remain.
        If wwp03c.Dt03c.Rows.Count > 0 Then
        Else
            wwp03c.P03cCia = 0
            wwp03c.P03cSuc = 0
            wwp03c.P03cDiv = 0
            wwp03c.P03cCaj = " "
            wwp03c.P03cCod = 0
            AgregaReg()
        End If
    End Sub

    Private Sub BtnAdd_Click(sender As Object, e As EventArgs) Handles BtnAdd.Click
        Valida()
        If HayError Then
            Exit Sub
        End If
        Cursor = Cursors.WaitCursor
        AgregaReg()
        ' IOerror is read before ArmaDT replaces wwp03c; reading it afterwards would lose the
        ' flag.
        HayError = wwp03c.IOerror
        ArmaDT()
        Cursor = Cursors.Default
        If HayError Then
            TxtError = " No se pudo incorporar su Registro en la Tabla" & strTabla & " (Avise a Sistemas)"
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            ' The boxes are cleared only after a successful write, so a failed entry stays on
            ' screen for correction.
            TxtCia.Text = ""
            TxtSuc.Text = ""
            TxtDiv.Text = ""
            TxtCaj.Text = ""
            TxtCod.Text = ""
            TxtCia.Focus()
        End If
    End Sub

    Private Sub AgregaReg()
        wwp03c.GrabaReg()
    End Sub

    Private Sub BtnEli_Click(sender As Object, e As EventArgs) Handles BtnEli.Click

        ' Both guards leave without action when the grid is empty or has no current row.
        If DGPar03c.RowCount = 0 Then
            Exit Sub
        End If
        If DGPar03c.CurrentRow.Index < 0 Then
            Exit Sub
        End If

        Cursor = Cursors.WaitCursor
        ' The keys come from the highlighted grid row, not from the text boxes, so edits in the
        ' boxes do not change which row is deleted.
        wwp03c.P03cCia = DGPar03c.CurrentRow.Cells("P03cCia").Value
        wwp03c.P03cSuc = DGPar03c.CurrentRow.Cells("P03cSuc").Value
        wwp03c.P03cDiv = DGPar03c.CurrentRow.Cells("P03cDiv").Value
        wwp03c.P03cCaj = DGPar03c.CurrentRow.Cells("P03cCaj").Value.ToString
        wwp03c.P03cCod = DGPar03c.CurrentRow.Cells("P03cCod").Value
        wwp03c.EliminaReg()
        HayError = wwp03c.IOerror
        ArmaDT()
        Cursor = Cursors.Default
        If HayError Then
            TxtError = " No se pudo ELIMINAR su Registro de la tabla: " & strTabla
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            TxtCia.Focus()
        End If

    End Sub

    Private Sub EliminaReg()
        HayError = SaguComun.Conex.DeltDatos(strTabla, strFiltro)
    End Sub

    Private Sub DgPar03c_Click(sender As Object, e As EventArgs) Handles DGPar03c.Click

        If DGPar03c.RowCount = 0 Then
            Exit Sub
        End If
        If DGPar03c.CurrentRow.Index < 0 Then
            Exit Sub
        End If
        ' Clicking a row copies its keys into the boxes so they can be adjusted and added as a new
        ' row.
        TxtCia.Text = DGPar03c.CurrentRow.Cells("P03cCia").Value.ToString
        TxtSuc.Text = DGPar03c.CurrentRow.Cells("P03cSuc").Value.ToString
        TxtDiv.Text = DGPar03c.CurrentRow.Cells("P03cDiv").Value.ToString
        TxtCaj.Text = DGPar03c.CurrentRow.Cells("P03cCaj").Value.ToString
        TxtCod.Text = DGPar03c.CurrentRow.Cells("P03cCod").Value.ToString

    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        ' MeteCiaCero runs before Close, so leaving through this button with an empty list stores
        ' the all-zero row.
        MeteCiaCero()
        Close()
    End Sub

    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCod.KeyPress, TxtSuc.KeyPress, TxtDiv.KeyPress, TxtCia.KeyPress
        'Permitir teclas especiales (isla numérica NP como números, backspace, supr, etc.)
        Dim Tecla As Char = e.KeyChar

        ' Only digits and backspace reach the box. Every other key is discarded.
        If (Tecla >= "0"c AndAlso Tecla <= "9"c) Or Tecla = Chr(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
End Class
