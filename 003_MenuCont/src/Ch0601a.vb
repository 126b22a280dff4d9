' Maintains the auxiliary records of one group through a modal form backed by the in-memory tables
' in ConDTMem, with wCon06h holding the group and wCon06i holding the auxiliaries and the current
' record. ContCh0601a is the entry point: it checks the group, fills the grid with the group's
' auxiliaries, clears the edit fields and then shows the form. Searches, validation and saving all
' share the HayError and TxtError pair, which MostrarError shows and then empties. The Existe flag
' left by the last wCon06i lookup decides later whether saving modifies a record or adds one.
#Region "Imports"
Imports SaguComun
#End Region

Public Class Ch0601a
#Region "Objetos NO Visuales"
    ' Para los mensajes
    Dim PrgTitulo As String = "Mantenimiento de: Auxiliares"
    Dim HayError As Boolean = False
    Dim TxtError As String = ""

    ''' <summary>
    ''' Group code received in ContCh0601a, used as the first key of every auxiliary lookup, save
    ''' and delete.
    ''' </summary>
    Private SavIde As Integer = 0
#End Region
#Region "CONSTRUCTOR DEL FORMULARIO"
    ''' <summary>
    ''' Punto de partida. 
    ''' </summary>
    ''' <param name="pGrupo">Codigo del Grupo al que PERTENCEN los Auxiliares</param>
    ''' <remarks></remarks>
    Public Sub ContCh0601a(pGrupo As Integer)
        ' Appends the logged operator's name and level, read from SegSagu.Wp03a, to the designer
        ' title.
        MyBase.Text = Text & "Operador: " & SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SegSagu.Wp03a.P03aNIV

        PrgTitulo = Me.Name & PrgTitulo
        SavIde = pGrupo
        HayError = False

        If HayError Then
            Exit Sub
        End If

        Busca_Grupo(SavIde)
        ' A missing group stops here, before ShowDialog, so the form is never displayed.
        If HayError Then Exit Sub
        ' Buscamos los Auxiliares del Grupo indicado, Todos los nombres
        Busca_Todos(SavIde, " ")

        Limpiar()
        BtnFuncion.Visible = False
        MyBase.ShowDialog()
    End Sub

    ''' <summary>
    ''' Positions wCon06h on the group, loading the table on first use, and sets up the header
    ''' fields from it.
    ''' </summary>
    Private Sub Busca_Grupo(pGrupo As Integer)
        ' Si esta la tabla en memoria, uso los datos en Memoria
        If ConDTMem.wCon06h Is Nothing Then ConDTMem.CargarCon06h()
        ConDTMem.wCon06h.Ubicar_En_Dt(pGrupo)
        If Not ConDTMem.wCon06h.Existe Then
            HayError = True
            Me.Close()
            Exit Sub
        End If

        LblTit.Text = "Grupo: " & ConDTMem.wCon06h.C06NomH.Trim
        TxtC06Ide.Text = ConDTMem.wCon06h.C06IdeH
        ' Groups whose C06CiaR flag is not "S" get company and code fixed at 0 and locked, and
        ' Valida_Origen then derives those two values itself.
        If ConDTMem.wCon06h.C06CiaR <> "S" Then
            TxtC06Cia.Text = "0"
            TxtC06Cod.Text = "0"
            TxtC06Cia.ReadOnly = True
            TxtC06Cod.ReadOnly = True
        End If

    End Sub

    ''' <summary>
    ''' Fills the grid with the group's auxiliaries filtered by name; the error text depends on
    ''' whether a name was given.
    ''' </summary>
    Private Sub Busca_Todos(pGrupo As Integer, pNam As String)

        ' Si esta la tabla en memoria, uso los datos en Memoria
        If ConDTMem.wCon06i Is Nothing Then ConDTMem.CargarCon06i()
        ConDTMem.wCon06i.Ubicar_En_Dt_Nam(pGrupo, pNam)
        Busca_Comun()
        If Not ConDTMem.wCon06i.Existe Then
            If pNam.Length < 1 Then
                TxtError = "El Grupo: " & pGrupo & " NO tiene Auxiliares asociados. "
            Else
                TxtError = "No hay Auxiliares con esa descripcion"
            End If
            HayError = True
        End If

    End Sub

    Private Sub Busca_Uno(pGrupo As Integer, pAux As Integer)

        ' Si esta la tabla en memoria, uso los datos en Memoria
        If ConDTMem.wCon06i Is Nothing Then ConDTMem.CargarCon06i()
        ConDTMem.wCon06i.Ubicar_En_Dt(pGrupo, pAux)
        Busca_Comun()
        If Not ConDTMem.wCon06i.Existe Then
            TxtError = "El Auxiliar Codigo: " & pAux.ToString & " NO Existe"
            HayError = True
        End If

    End Sub

    ''' <summary>
    ''' The grid is bound to Dt06w, so it shows whatever the last Ubicar call on wCon06i left in
    ''' that table.
    ''' </summary>
    Private Sub Busca_Comun()

        DG06i.AutoGenerateColumns = False
        DG06i.DataSource = ConDTMem.wCon06i.Dt06w

    End Sub

    Private Sub Busca_Datos()

        HayError = False
        TxtError = ""

        ' Busco si me pidio un codigo o una descripcion
        Dim pAux As Integer = 0
        Dim pNam As String = ""
        ' An empty code box leaves pAux at 0, which selects the name search below; non-digit text
        ' is rejected.
        If TxtC06Aux.Text.Length > 0 AndAlso Not Integer.TryParse(TxtC06Aux.Text, pAux) Then
            HayError = True
            TxtError = "El Numero del AUXILIAR no es valido"
            MostrarError()
            Exit Sub
        End If

        ' For example "15" looks up auxiliary 15 only, while an empty code with "  caja " in the
        ' name box searches for "CAJA".
        If pAux > 0 Then
            Busca_Uno(SavIde, pAux)
        Else
            pNam = TxtC06Nom.Text.Trim.ToUpper
            Busca_Todos(SavIde, pNam)
        End If

        MostrarError()

    End Sub

    ''' <summary>
    ''' Runs the three checks in order, each only while no earlier one failed, so the first error is
    ''' the one shown; the action button stays hidden unless the code check succeeds.
    ''' </summary>
    Private Sub Valida_Todo()

        HayError = False
        BtnFuncion.Visible = False

        ' Codigo del Auxiliar
        If Not HayError Then Valida_Auxiliar()

        ' Descripcion del Auxiliar
        If Not HayError Then Valida_Descripcion()

        ' Origen o equivalencia con otros sistemas o empresas
        If Not HayError Then Valida_Origen()

        MostrarError()

    End Sub


    Private Sub MostrarError()

        LblMsg.Text = TxtError
        TxtError = ""
        LblMsg.BackColor = LblTit.BackColor
        ' The maroon background is used only when there is an error with text; otherwise it
        ' matches the title label.
        If HayError And LblMsg.Text.Length > 0 Then LblMsg.BackColor = Color.Maroon

    End Sub
    Private Sub Valida_Auxiliar()

        ' Clave
        ConDTMem.wCon06i.C06Ide = SavIde
        Dim pAux As Integer = 0
        If TxtC06Aux.Text.Length < 1 Then
            HayError = True
            TxtError = "Coloque el Numero del AUXILIAR que quiere MODIFICAR O AGREGAR"
            TxtC06Aux.Focus()
            Exit Sub
        End If
        If Not Integer.TryParse(TxtC06Aux.Text, pAux) Then
            HayError = True
            TxtError = "El Numero del AUXILIAR no es valido"
            TxtC06Aux.Focus()
            Exit Sub
        End If
        If pAux = 0 Then
            HayError = True
            TxtError = "El Numero del AUXILIAR debe ser mayor a CERO "
            TxtC06Aux.Focus()
            Exit Sub
        End If
        ' When the code is already the current record, the earlier lookup and its Existe flag are
        ' kept. Limpiar resets C06Aux to 0, which is rejected above, so this shortcut only applies
        ' when no clear has happened since the last load.
        If pAux = ConDTMem.wCon06i.C06Aux Then
            BtnFuncion.Visible = True
            Exit Sub
        End If

        ' Me pidieron otro ---- Ubico los datos en la tabla de memoria

        ConDTMem.wCon06i.Ubicar_En_Dt(ConDTMem.wCon06i.C06Ide, pAux)
        If ConDTMem.wCon06i.Existe Then
            ' Loads the stored record into the boxes, so a description typed before the code is
            ' replaced by the saved one.
            Mostrar_Registro()
            BtnFuncion.Text = "Modificar"
        Else
            ' A new code is kept on the record and Existe stays False, so BtnFuncion_Click will
            ' add it rather than modify it.
            ConDTMem.wCon06i.C06Aux = pAux
            BtnFuncion.Text = "Incorporar"
        End If
        BtnFuncion.Visible = True

    End Sub
    Private Sub Valida_Descripcion()
        TxtC06Nom.Text = TxtC06Nom.Text.Trim

        If TxtC06Nom.Text.Length < 1 Then
            HayError = True
            TxtError = "Coloque la Descripcion del GRUPO"
            TxtC06Nom.Focus()
            Exit Sub
        End If
        ConDTMem.wCon06i.C06Nom = TxtC06Nom.Text
    End Sub

    Private Sub Valida_Origen()
        TxtC06Sys.Text = TxtC06Sys.Text.Trim.ToUpper
        If TxtC06Sys.Text.Length < 1 Then TxtC06Sys.Text = "CON"
        ConDTMem.wCon06i.C06Sys = TxtC06Sys.Text
        ' Defaults: company 0 and code equal to the auxiliary number, e.g. auxiliary 12 gives
        ' company 0, code 12. Only groups flagged "S" override them from the boxes, when those are
        ' not empty.
        ConDTMem.wCon06i.C06Cia = 0
        ConDTMem.wCon06i.C06Cod = ConDTMem.wCon06i.C06Aux
        If ConDTMem.wCon06h.C06CiaR <> "S" Then Exit Sub
        If TxtC06Cia.Text.Length > 0 Then ConDTMem.wCon06i.C06Cia = CInt(TxtC06Cia.Text)
        If TxtC06Cod.Text.Length > 0 Then ConDTMem.wCon06i.C06Cod = CInt(TxtC06Cod.Text)
    End Sub


    Private Sub Eliminar_Auxiliar(pAux As Integer)

        ConDTMem.wCon06i.Ubicar_En_Dt(SavIde, pAux)
        ' Shows the record in the boxes before the question, so the user sees what is about to be
        ' deleted.
        Mostrar_Registro()
        If ConDTMem.wCon06i.Existe Then
            TxtError = "Esta seguro que quiere ELIMINAR el AUXILIAR: " & ConDTMem.wCon06i.C06Aux & " ?"
            Dim Resp As MsgBoxResult = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Information)
            If Resp = MsgBoxResult.No Then
                Exit Sub
            End If
            ConDTMem.wCon06i.EliminaReg()
            ' Reloads the grid so the deleted row disappears.
            Busca_Todos(SavIde, " ")
        End If

    End Sub
    Private Sub Mostrar_Registro()
        TxtC06Aux.Text = ConDTMem.wCon06i.C06Aux
        TxtC06Nom.Text = ConDTMem.wCon06i.C06Nom
        TxtC06Sys.Text = ConDTMem.wCon06i.C06Sys
        TxtC06Cia.Text = ConDTMem.wCon06i.C06Cia
        TxtC06Cod.Text = ConDTMem.wCon06i.C06Cod
    End Sub

    Private Sub Limpiar()

        TxtC06Aux.Text = ""
        TxtC06Nom.Text = ""
        TxtC06Sys.Text = ""

        ' Resetting the in-memory record fields makes the next Valida_Auxiliar run a fresh lookup
        ' instead of reusing a previous record.
        ConDTMem.wCon06i.C06Aux = 0
        ConDTMem.wCon06i.C06Nom = ""
        ConDTMem.wCon06i.C06Sys = ""
        ConDTMem.wCon06i.C06Cia = 0
        ConDTMem.wCon06i.C06Cod = 0
        BtnFuncion.Visible = False

    End Sub

    ''' <summary>
    ''' Lets only digits and Backspace reach the numeric boxes; every other key is discarded by
    ''' setting Handled.
    ''' </summary>
    Private Sub ValNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtC06Aux.KeyPress, TxtC06Cia.KeyPress, TxtC06Cod.KeyPress

        Dim car As Char = e.KeyChar
        If (car >= "0"c AndAlso car <= "9"c) Or car = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If

    End Sub


#End Region

#Region "Grabo el Auxiliar"
    Private Sub BtnFuncion_Click(sender As Object, e As EventArgs) Handles BtnFuncion.Click

        ' Validation is repeated here because the boxes may have changed since the button was
        ' shown.
        Valida_Todo()
        If HayError Then Exit Sub

        ' Modifico si existe, si no lo incorporo
        If ConDTMem.wCon06i.Existe Then
            ConDTMem.wCon06i.ModificarReg()
        Else
            ConDTMem.wCon06i.GrabaReg()
        End If

        Limpiar()
        Busca_Todos(SavIde, " ")


    End Sub
#End Region

#Region "Click en Datagrid Auxiliares"
    Private Sub DG06i_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG06i.CellClick

        If DG06i.RowCount < 1 Then Exit Sub
        Dim NumCol As Integer = e.ColumnIndex
        ' Skips the row header (-1), the column headers (row -1) and the group column (0), which
        ' have no action.
        If NumCol < 1 OrElse e.RowIndex < 0 Then Exit Sub
        Dim NomCol As String = DG06i.Columns(NumCol).Name.Trim.ToUpper

        ' Boton para Eliminar
        If NomCol = "BTNELI" Then
            Limpiar()
            ' The code is taken from the C06AUX cell of the current row, not from the clicked
            ' cell.
            Eliminar_Auxiliar(DG06i.CurrentRow.Cells("C06AUX").Value)
            Exit Sub
        End If

        ' Boton para Modificar
        If NomCol = "BTNMOD" Then
            Limpiar()
            ' Putting the code in the box and validating loads the row's record into the fields
            ' and shows the button as "Modificar".
            TxtC06Aux.Text = DG06i.CurrentRow.Cells("C06AUX").Value
            Valida_Todo()
            Exit Sub
        End If

    End Sub

#End Region

#Region "Botones"

    Private Sub BtnEnter_Click(sender As Object, e As EventArgs) Handles BtnEnter.Click

        Busca_Datos()

    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click

        Me.Close()

    End Sub


#End Region

End Class
