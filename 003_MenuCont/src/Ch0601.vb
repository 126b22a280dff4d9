#Region "Imports"
Imports SaguComun
#End Region

''' <summary>
''' Maintains the groups of auxiliaries directly in the shared cache object ConDTMem.wCon06h. Enter
''' validates the fields, and the action button then adds or modifies the group. The grid buttons
''' edit a group, delete it, or open its auxiliaries in Ch0601a.
''' </summary>
Public Class Ch0601
#Region "Objetos NO Visuales"
    Dim PrgTitulo As String = "Mantenimiento de: Grupos de Auxiliares"
    Dim HayError As Boolean = False
    Dim TxtError As String = ""
#End Region
#Region "CONSTRUCTOR DEL FORMULARIO"
    ''' <summary>
    ''' Punto de partida. The caller's connection is used only while the shared one is unset.
    ''' </summary>
    Public Sub ContCh0601(Optional pConex As HsUtil.LanmedexConex = Nothing)
        If Conex Is Nothing Then Conex = pConex
        MyBase.Text = Text & "Operador: " & SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SegSagu.Wp03a.P03aNIV
        ' For example, the name Ch0601 gives "Ch0601Mantenimiento de: Grupos de Auxiliares", with
        ' no separator between the two parts.
        PrgTitulo = Me.Name & PrgTitulo

        ' Index 0 is "S" and index 1 is "N"; Limpiar's default of 1 selects "N".
        CmbC06CiaR.Items.AddRange(New String() {"S", "N"})
        ' Loaded only if empty. Busca_Todos reads the groups again anyway.
        If ConDTMem.wCon06h Is Nothing Then ConDTMem.CargarCon06h()
        If ConDTMem.wCon06i Is Nothing Then ConDTMem.CargarCon06i()
        Busca_Todos()
        Limpiar()
        MyBase.ShowDialog()
    End Sub

    Private Sub Busca_Todos()
        ' Reads all groups again, so the grid reflects saves and deletes.
        ConDTMem.wCon06h.Lee_Todos()
        DG06h.AutoGenerateColumns = False
        DG06h.DataSource = ConDTMem.wCon06h.Dt06h
        LblCanReg.Text = "Cantidad de Registros: " & ConDTMem.wCon06h.Dt06h.Rows.Count
    End Sub

    Private Sub MostrarError()
        LblMsg.Text = TxtError
        TxtError = ""
        LblMsg.BackColor = LblTit.BackColor
        If HayError And LblMsg.Text.Length > 0 Then LblMsg.BackColor = Color.Maroon
    End Sub

    Private Sub Limpiar()
        TxtC06IdeH.Text = ""
        TxtC06NomH.Text = ""
        CmbC06CiaR.SelectedIndex = 1
        BtnFuncion.Visible = False
    End Sub

    Private Sub Mostrar_Registro()
        TxtC06IdeH.Text = ConDTMem.wCon06h.C06IdeH
        TxtC06NomH.Text = ConDTMem.wCon06h.C06NomH.Trim
        ' Any value other than "S" shows as "N".
        CmbC06CiaR.SelectedIndex = If(ConDTMem.wCon06h.C06CiaR = "S", 0, 1)
    End Sub
#End Region
#Region "Validaciones"
    Private Sub Valida_Todo()
        HayError = False
        BtnFuncion.Visible = False
        If Not HayError Then Valida_Grupo()
        If Not HayError Then Valida_Descripcion()
        ' The combo's value is copied into the shared object only after both checks pass.
        If Not HayError Then ConDTMem.wCon06h.C06CiaR = CmbC06CiaR.Text
        If Not HayError Then BtnFuncion.Visible = True
        MostrarError()
    End Sub

    Private Sub Valida_Grupo()
        Dim pGru As Integer = 0
        ' An empty box gives 0, which is rejected below.
        If TxtC06IdeH.Text.Length > 0 Then pGru = CInt(TxtC06IdeH.Text)
        If pGru = 0 Then
            HayError = True
            TxtError = "El Numero del GRUPO debe ser mayor a CERO "
            TxtC06IdeH.Focus()
            Exit Sub
        End If
        ' Locating the group overwrites the fields in memory, so the typed name and flag are kept
        ' and put back when the group already exists.
        Dim wNom As String = TxtC06NomH.Text
        Dim wCiaR As Integer = CmbC06CiaR.SelectedIndex
        ConDTMem.wCon06h.Ubicar_En_Dt(pGru)
        If ConDTMem.wCon06h.Existe Then
            ' On a single-line If, both statements after Else belong to the Else branch, so a
            ' typed name restores the name and the flag.
            If wNom.Trim.Length < 1 Then Mostrar_Registro() Else TxtC06NomH.Text = wNom : CmbC06CiaR.SelectedIndex = wCiaR
            BtnFuncion.Text = "Modificar"
        Else
            ' For a new group only the number is set here. The name and flag are set by
            ' Valida_Descripcion and Valida_Todo.
            ConDTMem.wCon06h.C06IdeH = pGru
            BtnFuncion.Text = "Incorporar"
        End If
    End Sub

    Private Sub Valida_Descripcion()
        TxtC06NomH.Text = TxtC06NomH.Text.Trim
        If TxtC06NomH.Text.Length < 1 Then
            HayError = True
            TxtError = "Coloque la Descripcion del GRUPO"
            TxtC06NomH.Focus()
            Exit Sub
        End If
        ' The trimmed name is stored in the shared object that will be saved.
        ConDTMem.wCon06h.C06NomH = TxtC06NomH.Text
    End Sub

    Private Sub ValNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtC06IdeH.KeyPress
        Dim car As Char = e.KeyChar
        If (car >= "0"c AndAlso car <= "9"c) Or car = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
#End Region
#Region "Botones"
    Private Sub BtnEnter_Click(sender As Object, e As EventArgs) Handles BtnEnter.Click
        Valida_Todo()
    End Sub

    Private Sub BtnFuncion_Click(sender As Object, e As EventArgs) Handles BtnFuncion.Click
        Valida_Todo()
        If HayError Then Exit Sub
        ' Existe, left by Ubicar_En_Dt in Valida_Grupo, chooses between modify and add.
        If ConDTMem.wCon06h.Existe Then
            ConDTMem.wCon06h.ModificarReg()
        Else
            ConDTMem.wCon06h.GrabaReg()
        End If
        ' On failure the fields are kept, so the user can try again.
        If ConDTMem.wCon06h.IOerror Then
            HayError = True
            TxtError = "No se pudo grabar el GRUPO: " & ConDTMem.wCon06h.C06IdeH
            MostrarError()
            Exit Sub
        End If
        Limpiar()
        Busca_Todos()
    End Sub

    Private Sub DG06h_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG06h.CellClick
        If DG06h.RowCount < 1 Then Exit Sub
        ' ColumnIndex < 1 excludes column 0 as well as header clicks.
        If e.RowIndex < 0 OrElse e.ColumnIndex < 1 Then Exit Sub
        Dim NomCol As String = DG06h.Columns(e.ColumnIndex).Name.Trim.ToUpper
        Dim wGru As Integer = CInt(DG06h.CurrentRow.Cells("C06IdeH").Value)
        Select Case NomCol
            Case "BTNMOD"
                ConDTMem.wCon06h.Ubicar_En_Dt(wGru)
                Mostrar_Registro()
                ' Validates with the name just shown, so the button appears labelled Modificar.
                Valida_Todo()
            Case "BTNELI"
                ConDTMem.wCon06h.Ubicar_En_Dt(wGru)
                TxtError = "Esta seguro que quiere ELIMINAR el GRUPO: " & wGru & " y TODOS sus Auxiliares ?"
                If MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.No Then
                    TxtError = ""
                    Exit Sub
                End If
                TxtError = ""
                ConDTMem.wCon06h.EliminaReg()
                ' The auxiliaries cache is read again after the delete.
                ConDTMem.CargarCon06i()
                Limpiar()
                Busca_Todos()
            Case "BTNAUX"
                Me.Visible = False
                ' The auxiliaries screen searches the cache, so it is reloaded after group changes.
                If ConDTMem.wCon06i.CargarDatos Or ConDTMem.wCon06h.CargarDatos Then ConDTMem.CargarCon06i()
                Dim wFrm As New Ch0601a
                wFrm.ContCh0601a(wGru)
                ' Shown again after Ch0601a closes, then the groups are reread.
                Me.Visible = True
                Busca_Todos()
        End Select
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
#End Region
End Class
