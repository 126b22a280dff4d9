Public Class IN1201a
    Dim ww12s As clInv12 = Nothing
    '--- Variables Globales
    Dim PrgTitulo As String = "SubLineas para Productos "
    Dim TxtError As String
    Dim HayError As Boolean
    Dim StatusValida As Boolean
    Dim IN49 As Boolean
    Dim QueItem As Integer = 0
    Dim Largo As Integer
    Dim Numero As Integer
    Dim Leidos As Integer = 0
    Dim SavLin As Integer = 0
    Dim SavNam As String = ""

    ''' <summary>
    ''' Entry point for a product line: stores its code and name, shows them read-only in the header
    ''' boxes, loads that line's sub-lines into the grid, then opens the form modally. pLin is
    ''' converted to Integer when it is stored in SavLin.
    ''' </summary>
    Public Sub MantInv12(ByVal pLin As String, ByVal pNam As String)
        Text = Text & "   Operador: " & LanmedexFact.SegLanmedex.Wp03a.P03aNombre.Trim & ", Nivel:" & LanmedexFact.SegLanmedex.Wp03a.P03aNIV
        SavLin = pLin
        TxtI11Lin.Text = SavLin
        SavNam = pNam
        TxtI11Nam.Text = SavNam
        ArmaDg12()
        ShowDialog()
    End Sub
    ''' <summary>
    ''' Puts the form in add mode. The button caption "AGREGAR" is the mode flag that
    ''' BtnAgregar_Click reads, and unlocking TxtI12Sub lets a new code be typed.
    ''' </summary>
    Private Sub Limpia_Valores()
        TxtI12Sub.Text = ""
        TxtI12Sub.ReadOnly = False
        TxtI12Nam.Text = ""
        BtnAgregar.Text = "AGREGAR"
    End Sub
    ''' <summary>
    ''' Runs in both add and modify mode. It clears HayError, then checks only the name.
    ''' </summary>
    Private Sub ValidaResto()
        HayError = False
        ' Cuando Pasa por aquí, es porque esta CREANDO
        If HayError = False Then            ' Debe entrar un valor
            Valida_SubNam()
        End If
    End Sub
    Private Sub Mostrar_Error()
        If TxtError.Length > 0 Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        TxtError = ""
    End Sub
    Private Sub ArmaDg12()
        Me.Cursor = Cursors.WaitCursor
        ww12s = New clInv12
        ww12s.I12Lin = SavLin
        ww12s.I12Sub = 0
        ww12s.LeeReg()
        LblCanReg.Text = "Registros: " & ww12s.DT12.Rows.Count
        Dg12.AutoGenerateColumns = False
        Dg12.DataSource = ww12s.DT12
        Me.Cursor = Cursors.Default
        Limpia_Valores()
    End Sub
    ''' <summary>
    ''' Used only when adding. Checks run in this order: empty text, then zero, then duplicate. For
    ''' example, "00" gives I12Sub 0 and the zero message. "15" sets I12Sub to 15, and Ubicar_EnDt
    ''' then decides Existe. On success I12Sub stays set for GrabaReg.
    ''' </summary>
    Private Sub Valida_SubLin()
        If TxtI12Sub.Text.Length < 1 Then
            TxtError = " Debe entrar el Código de la Sub-Linea "
            HayError = True
            Exit Sub
        Else                        ' Vamos a validar que Exista 
            ww12s.I12Sub = 0
            ' Text that IsNumeric rejects leaves I12Sub at 0, so it is reported with the zero
            ' message.
            If IsNumeric(TxtI12Sub.Text) Then
                ww12s.I12Sub = CInt(TxtI12Sub.Text)
            End If
            If ww12s.I12Sub = 0 Then
                TxtError = " El Código de la Sub_Linea No puede ser Ceros "
                HayError = True
                Exit Sub
            Else         '   Si no es CERO debe validar que no exista
                ww12s.Ubicar_EnDt(ww12s.I12Sub)
                If ww12s.Existe Then
                    TxtError = "La Sub_Linea ya Existe. Error al Incorporar "
                    HayError = True
                    Exit Sub
                Else
                    ' Ok. No Existe
                End If
            End If
        End If
    End Sub
    Private Sub Valida_SubNam()
        ' The trimmed, uppercased name is written back to the box, so the saved I12Nam is
        ' uppercase. A name of only spaces counts as empty.
        TxtI12Nam.Text = TxtI12Nam.Text.Trim.ToUpper
        If TxtI12Nam.Text.Length < 1 Then
            TxtError = " Debe Escribir el Nombre de la Sub-Linea "
            HayError = True
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' The caption picks the mode. When modifying, key validation is skipped because I12Sub was set
    ''' from the grid and its box is read-only. I12Lin still holds SavLin from ArmaDg12.
    ''' </summary>
    Private Sub BtnAgregar_Click(sender As Object, e As EventArgs) Handles BtnAgregar.Click
        HayError = False
        TxtError = ""
        If BtnAgregar.Text = "AGREGAR" Then
            Valida_SubLin()
            If HayError Then
                Mostrar_Error()
                Exit Sub
            End If
        End If
        ValidaResto()
        If HayError Then       ' Click - Hay Error-----------------------------------
            Mostrar_Error()
        Else
            ww12s.I12Nam = TxtI12Nam.Text
            If BtnAgregar.Text = "AGREGAR" Then
                ww12s.GrabaReg()
            Else
                ww12s.ModificaReg()
            End If
            ArmaDg12()
        End If
    End Sub
    ''' <summary>
    ''' pSub is the sub-line code. A pPrd above 0 blocks deletion before the question is asked. The
    ''' grid click passes 0, so only the Yes/No confirmation applies there.
    ''' </summary>
    Private Sub Eliminar_Reg(ByVal pSub As Integer, pPrd As Integer)
        HayError = False
        If pPrd > 0 Then
            TxtError = "No puede Eliminar Linea:" & pSub.ToString & vbCrLf & ", Tiene:" & pPrd.ToString & " Productos Asociados"
            HayError = True
            Mostrar_Error()
            Exit Sub
        End If
        TxtError = "Esta seguro que quiere ELIMINAR la Sub_Linea: " & pSub.ToString
        Dim ResMsgBox As DialogResult
        ResMsgBox = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        TxtError = ""
        If ResMsgBox = DialogResult.No Then
            Exit Sub
        End If
        ' The cursor is restored by ArmaDg12, which also reloads the grid.
        Me.Cursor = Cursors.WaitCursor
        ww12s.I12Lin = SavLin
        ww12s.I12Sub = pSub
        ww12s.EliminaReg()
        ArmaDg12()
    End Sub
    ''' <summary>
    ''' Header row and column clicks are ignored. The grid column's uppercased name decides the
    ''' action, either BTNELI or BTNMOD, and any other column does nothing.
    ''' </summary>
    Private Sub Dg12_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles Dg12.CellClick
        If Dg12.CurrentRow Is Nothing OrElse Dg12.CurrentRow.Index < 0 Then
            Exit Sub
        End If
        If e.RowIndex < 0 Then
            Exit Sub
        End If
        Dim ColIdx As Integer = e.ColumnIndex
        If ColIdx < 0 Then
            Exit Sub
        End If
        Dim NameCol As String = Dg12.Columns(ColIdx).Name.Trim.ToUpper
        ' Setea Variable
        Dim vSub As Integer = CInt(Dg12.CurrentRow.Cells.Item("I12Sub").Value)
        Dim vNam As String = Dg12.CurrentRow.Cells.Item("I12Nam").Value
        If NameCol = "BTNELI" Then
            ' Eliminar Registro
            Eliminar_Reg(vSub, 0)
            Exit Sub
        End If
        If NameCol = "BTNMOD" Then
            '--- Traer Datos del Registro para ser Mostrado
            TxtI12Sub.Text = Dg12.CurrentRow.Cells.Item("I12Sub").Value.ToString
            ' Sets the key here because the modify path never runs Valida_SubLin. ModificaReg then
            ' uses this value with I12Lin.
            ww12s.I12Sub = CInt(TxtI12Sub.Text)
            TxtI12Nam.Text = Dg12.CurrentRow.Cells.Item("I12Nam").Value
            TxtI12Sub.ReadOnly = True
            '-, Mostrar datos para ser Modificado
            BtnAgregar.Text = "MODIFICAR"
            ' Mostrar_Error is reused here to show an informational prompt.
            TxtError = "Ya puede MODIFICAR y luego Presionar el Boton MODIFICAR"
            Mostrar_Error()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Only digits and Backspace reach the box. Any other key is marked Handled and discarded.
    ''' </summary>
    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtI12Sub.KeyPress
        Dim Caracter As Char = e.KeyChar
        Dim Teclado As Boolean = False
        If (Caracter >= "0"c AndAlso Caracter <= "9"c) Or Caracter = ChrW(Keys.Back) Then
            Teclado = False
        Else
            Teclado = True
        End If
        e.Handled = Teclado
    End Sub
    ''' <summary>
    ''' Cancels a pending modification by returning the form to add mode.
    ''' </summary>
    Private Sub BtnEnter_Click(sender As Object, e As EventArgs) Handles BtnEnter.Click
        HayError = False
        Limpia_Valores()
    End Sub
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Close()
    End Sub
End Class
