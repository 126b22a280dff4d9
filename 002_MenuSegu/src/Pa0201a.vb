''' <summary>
''' A Windows Forms dialog for maintaining the list of systems, each an abbreviation plus a
''' description, stored through clPar02a and shown in a grid. SeguPa0201a tags the title with the
''' operator, loads the grid and opens the form modally. Clicking a grid button copies that row's
''' system and name into WrkSys and WrkNam, then deletes the system, opens its parameter form or
''' copies it into the text boxes. The add/modify button validates the inputs, deletes and then
''' writes the record, and reloads the grid.
''' </summary>
Public Class Pa0201a
    Dim Programa As String = "Pa0201a"
    Dim wP02a As clPar02a = Nothing
    Dim TxtError As String
    Dim PrgTitulo As String = Programa + " - Sistemas. Mantenimiento"
    Dim HayError As Boolean
    Dim FechaHoy As DateTime = DateTime.Now
    Dim AreaRetorno As String

    Dim WrkSys As String = ""
    Dim WrkNam As String = ""
    ''' <summary>
    ''' The grid is loaded before ShowDialog, because ShowDialog blocks until the form closes.
    ''' </summary>
    Sub SeguPa0201a()

        Me.Text = Me.Text + ",  Operador: " + SaguComun.SegSagu.Wp03a.P03aNombre.Trim +
            ", Nivel: " + SaguComun.SegSagu.Wp03a.P03aNIV.ToString

        ArmaDT()

        HayError = False
        Me.ShowDialog()

    End Sub
    ''' <summary>
    ''' A new clPar02a is created on each load, so any values set on the old instance are dropped.
    ''' With AutoGenerateColumns off, the designer columns must match Dt02a's column names,
    ''' including P02aSys and P02aNam read in CellClick.
    ''' </summary>
    Private Sub ArmaDT()
        wP02a = New clPar02a
        wP02a.SoloSys = True
        wP02a.LeeReg()

        DgPar02a.AutoGenerateColumns = False
        DgPar02a.DataSource = wP02a.Dt02a

    End Sub
    Private Sub Valida()
        HayError = False
        ' The name is checked only if the abbreviation passed, so at most one error message is
        ' shown.
        If HayError = False Then : Valida_SYS()
        End If

        If HayError = False Then : Valida_Nom()
        End If

        If HayError = True Then
            MessageBox.Show(TxtError, PrgTitulo,
                               MessageBoxButtons.OK,
                               MessageBoxIcon.Information)
        End If

    End Sub

    Private Sub Valida_SYS()
        ' For example, " abc " becomes "ABC", whose length of 3 passes.
        TxtaSys.Text = TxtaSys.Text.Trim.ToUpper
        If TxtaSys.Text.Length < 3 Then
            TxtError = "Debe colocar la Abreviatura del Sistema, minimo 3 caracteres "
            HayError = True
            TxtaSys.Focus()

        Else : wP02a.P02aSYS = TxtaSys.Text

        End If
    End Sub
    Private Sub Valida_Nom()
        TxtaNam.Text = TxtaNam.Text.Trim.ToUpper
        If TxtaNam.Text.Length < 1 Then
            TxtError = "Debe colocar la DESCRIPCION del Sistema "
            HayError = True
            TxtaNam.Focus()

        Else
            ' A valid name also sets number 0 and value blank, so wP02a is fully filled for
            ' saving.
            wP02a.P02aNro = 0
            wP02a.P02aNam = TxtaNam.Text
            wP02a.P02aVal = " "

        End If
    End Sub

    Private Sub Limpiar_In()
        TxtaSys.Text = ""
        TxtaNam.Text = ""

    End Sub
    Private Sub Colocar_Datos()
        TxtaSys.Text = WrkSys.Trim
        TxtaNam.Text = WrkNam.Trim

    End Sub
    Private Sub BtnAddMod_Click(sender As Object, e As EventArgs) Handles BtnAddMod.Click
        Valida()
        If HayError = False Then
            Me.Cursor = Cursors.WaitCursor
            wP02a.SoloSys = True
            wP02a.EliminaReg()
            wP02a.GrabaReg()

            ' Reloading replaces wP02a, so the next save needs Valida to fill it again.
            ArmaDT()
            Me.Cursor = Cursors.Default
            Limpiar_In()
            TxtaSys.Focus()
        End If

    End Sub

    Private Sub Elimina_SYS()
        TxtError = "Esta SEGURO que quiere ELIMINAR el SISTEMA: " + WrkSys + vbNewLine +
            "y todas las PREGUNTAS de SEGURIDAD ?"
        Dim Resp As MsgBoxResult = CType(MessageBox.Show(TxtError, PrgTitulo,
           MessageBoxButtons.YesNo, MessageBoxIcon.Question),
            MsgBoxResult)

        If Resp = MsgBoxResult.Yes Then
            ' The row being deleted is shown in the text boxes.
            Colocar_Datos()
            Me.Cursor = Cursors.WaitCursor
            ' Unlike the add/modify path, deletion runs with SoloSys False.
            wP02a.SoloSys = False
            wP02a.P02aNro = 0
            wP02a.P02aSYS = WrkSys          'el SISTEMA elegido, no el primero leido
            wP02a.EliminaReg()
            ArmaDT()
            Me.Cursor = Cursors.Default
            TxtaSys.Focus()

        End If
    End Sub
    Private Sub Parametros_Seguridad()
        Dim wPrg As New Pa0201b
        wPrg.SeguPa0201b(WrkSys, WrkNam)

    End Sub
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    Private Sub DgPar02a_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgPar02a.CellClick
        If DgPar02a.RowCount > 0 Then
            Dim Wcol As Integer = e.ColumnIndex
            ' Clicks on column 0 and on the header row (index -1) are ignored.
            If Wcol > 0 AndAlso e.RowIndex >= 0 Then
                WrkSys = DgPar02a.CurrentRow.Cells("P02aSys").Value.ToString
                WrkNam = DgPar02a.CurrentRow.Cells("P02aNam").Value.ToString
                Select Case DgPar02a.Columns(Wcol).Name.Trim.ToUpper

                    Case "BTNELI" : Elimina_SYS()

                    Case "BTNPAR" : Parametros_Seguridad()
                        ' The inputs are cleared after the parameter form closes.
                        Limpiar_In()

                    Case "BTNSEL" : Colocar_Datos()

                    Case Else


                End Select
            Else

            End If
        Else
        End If
    End Sub
End Class
