''' <summary>
''' Dialog that lists and maintains the security questions of the one system passed to SeguPa0201b.
''' </summary>
Public Class Pa0201b
    '========[  Preguntas de Seguridad    ===============================
    '                                        
    '         Creado:  X-2018
    '     Modificado:  X-2018  Actualmente en produccion

    Dim Programa As String = "Pa0201b"
    ''' <summary>
    ''' Working record shared by the whole form: ArmaDT replaces it with a fresh instance, the
    ''' validation routines fill its question fields, and the add and delete handlers then call
    ''' EliminaReg and GrabaReg on it.
    ''' </summary>
    Dim wP02a As clPar02a = Nothing

    Dim DT02 As DataTable

    ''' <summary>
    ''' System code and name given to SeguPa0201b; w02aSys is the key used to load, save and delete
    ''' questions, so it must be set before ArmaDT first runs.
    ''' </summary>
    Dim w02aSys, w02aNam As String

    ''' <summary>
    ''' TxtError and HayError are shared by Valida and its three checks; each check sets both on
    ''' failure and leaves them alone on success.
    ''' </summary>
    Dim TxtError As String
    Dim PrgTitulo As String = Programa + " - Sistemas. Preguntas de Seguridad"

    Dim HayError As Boolean
    Dim FechaHoy As DateTime = DateTime.Now

    '===================================================================
    '[02]    Maestro Seguridad Preguntas Seguridad
    '===================================================================
    Public Function SeguPa0201b(paSys As String, ByVal paNam As String) As String
        ' The text is appended to the caption, so calling this method again on the same instance
        ' would add the operator a second time.
        Text += ",  Operador: " + LanmedexComun.SegLanmedex.Wp03a.P03aNombre + ", Nivel: " + LanmedexComun.SegLanmedex.Wp03a.P03aNIV.ToString
        w02aSys = paSys
        w02aNam = paNam

        LblSistema.Text = "Sistema: " + w02aSys + " - " + w02aNam

        '---[Da valor a Datagrid]
        ArmaDT()

        HayError = False
        ' ShowDialog blocks until the form closes, so "Ok" is returned whatever was done in the
        ' dialog.
        Me.ShowDialog()
        Return "Ok"

    End Function
    Private Sub ArmaDT()
        ' A new instance each time discards field values left by earlier validation, so a later
        ' save or delete must set them again.
        wP02a = New clPar02a
        wP02a.P02aSYS = w02aSys
        wP02a.SoloSys = False
        wP02a.LeeReg()
        DgPar02b.AutoGenerateColumns = False
        DgPar02b.DataSource = wP02a.Dt02a

    End Sub

    '=====================================================================
    Private Sub Valida()
        ' Each check runs only while no error is found, so at most one message is shown, belonging
        ' to the first failing field.
        HayError = False

        If HayError = False Then
            ValidaNro()
        End If

        If HayError = False Then
            ValidaNam()
        End If

        If HayError = False Then
            ValidaVal()
        End If

        If HayError = True Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub


    Private Sub ValidaNro()
        wP02a.P02aNro = 0
        If TxtbNro.Text.Length > 0 Then
            Dim wNro As Integer = 0
            ' TryParse leaves wNro at 0 on text that is not a number or is too large for an
            ' Integer, so such input ends in the "cannot be zero" error.
            Integer.TryParse(TxtbNro.Text, wNro)
            wP02a.P02aNro = wNro
        End If

        If wP02a.P02aNro = 0 Then
            TxtError = "Debe colocar el Numero de la Pregunta, No puede ser CERO. "
            HayError = True
        End If

        If HayError = True Then
            TxtbNro.Focus()
        End If

    End Sub
    Private Sub ValidaNam()
        ' Stored trimmed and in upper case, so "  color? " is saved as "COLOR?".
        wP02a.P02aNam = TxtbNam.Text.Trim.ToUpper
        If wP02a.P02aNam.Length < 1 Then
            TxtError = "Debe colocar la PREGUNTA de SEGURIDAD del Sistema "
            HayError = True
            TxtbNam.Focus()
        Else

        End If
    End Sub
    Private Sub ValidaVal()
        '-asigna valor por si vio error
        wP02a.P02aVal = TxtbVal.Text.Trim.ToUpper
        If wP02a.P02aVal.Length > 0 Then
            ' Example: " si , no,,ok" becomes "SI , NO,,OK", then "SI,NO,,OK" once spaces are
            ' removed, and "SI,NO,OK" after the double comma is collapsed.
            wP02a.P02aVal = wP02a.P02aVal.Replace(" ", "")
        End If
        If wP02a.P02aVal.Length > 2 Then
            wP02a.P02aVal = wP02a.P02aVal.Replace(",,", ",")
        End If
        ' Only one leading comma is removed; a trailing comma is left as it is.
        If wP02a.P02aVal.StartsWith(",") Then
            wP02a.P02aVal = wP02a.P02aVal.Remove(0, 1)

        End If
        If wP02a.P02aVal.Length < 1 Then
            TxtError = "Debe colocar los Valores posibles separados por coma (,) y sin espacios. " + vbCrLf
            TxtError += "El 1er. Valor de la lista, sera tomado como DEFAULT de la pregunta. "
            HayError = True
        Else
            Dim wPos As Integer = wP02a.P02aVal.IndexOf(",")
            ' A single value such as "SI" has no comma and is rejected, so at least two values are
            ' required.
            If wPos < 0 Then
                TxtError = "Los Valores posibles deben ser mas de uno y separados por una coma (,) y sin espacios. " + vbCrLf
                TxtError += "No se detecto ni una coma en los valores asignados."
                HayError = True
            Else
                ' Only the cleaned length is checked: "SI,NO,OK" has 8 characters and passes,
                ' while "SI,NO,TALVEZ" has 12 and fails.
                If wP02a.P02aVal.Length > 10 Then
                    TxtError = "La Cantidad MAXIMA de caracteres no puede ser mayor de diez(10)" + vbCrLf
                    TxtError += "La cantidad MAXIMA de Valores posibles es de cinco(5)"
                    HayError = True
                End If
            End If

            '-Actualiza datos de la pantalla
            TxtbVal.Text = wP02a.P02aVal

            If HayError = True Then
                TxtbVal.Focus()
            End If
        End If
    End Sub

    '=====================================================================
    Private Sub BtnAdd_Click(sender As Object, e As EventArgs) Handles BtnAdd.Click
        '-validaciones de formulario
        Valida()
        If HayError = True Then
            Exit Sub
        End If

        '-Actualiza Registro
        Me.Cursor = Cursors.WaitCursor

        wP02a.P02aSYS = w02aSys
        ' Deleting before saving makes Add replace any existing question with the same number for
        ' this system, which is how an edited row is saved.
        wP02a.EliminaReg()
        wP02a.GrabaReg()
        ' Reloading binds the grid to the new data and replaces wP02a, which clears the values
        ' just saved.
        ArmaDT()

        '-resetea 
        Me.Cursor = Cursors.Default
        TxtbNro.Text = ""
        TxtbNam.Text = ""
        TxtbVal.Text = ""

        TxtbNro.Focus()

    End Sub
    '=====================================================================
    Private Sub DgPar02b_Click(sender As Object, e As EventArgs) Handles DgPar02b.Click
        If DgPar02b.RowCount <= 0 Then
            Exit Sub
        End If
        '----------------------------------------------------------
        If DgPar02b.CurrentRow.Index < 0 Then
            Exit Sub
        End If


        ' Copies the selected row into the edit boxes; saving with the same number then replaces
        ' that question.
        TxtbNro.Text = DgPar02b.CurrentRow.Cells("P02aNro").Value.ToString
        TxtbNam.Text = DgPar02b.CurrentRow.Cells("P02aNam").Value.ToString
        TxtbVal.Text = DgPar02b.CurrentRow.Cells("P02aVal").Value.ToString

    End Sub
    '=====================================================================
    Private Sub DgPar02b_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgPar02b.CellClick
        ' A negative row index means the header was clicked; only the column named BtnEli, in any
        ' case, starts a deletion.
        If DgPar02b.RowCount > 0 And e.RowIndex >= 0 Then
            If DgPar02b.Columns(e.ColumnIndex).Name.Trim.ToUpper = "BTNELI" Then Elimina_Preg()
        End If
    End Sub
    Private Sub Elimina_Preg()
        TxtError = "Esta SEGURO que quiere ELIMINAR la PREGUNTA de SEGURIDAD: " + DgPar02b.CurrentRow.Cells("P02aNro").Value.ToString + " ?"
        If MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            ' SoloSys stays False (ArmaDT), so only the question of this number and system goes.
            wP02a.P02aSYS = w02aSys
            ' The number is read from the current row, not from the edit boxes, so text typed into
            ' them does not change which question is deleted.
            wP02a.P02aNro = CInt(DgPar02b.CurrentRow.Cells("P02aNro").Value)
            wP02a.EliminaReg()
            ArmaDT()
        End If
    End Sub
    '=====================================================================
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    '=====================================================================
    Private Sub TxtbNro_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtbNro.KeyPress
        Dim c As Char = e.KeyChar()
        ' Only digits and Backspace are accepted by the number box; every other key is discarded
        ' by setting Handled.
        If (c >= "0"c AndAlso c <= "9"c) Or c = ChrW(Keys.Back) Then
            e.Handled = False
            Return
        End If

        e.Handled = True

    End Sub

End Class
