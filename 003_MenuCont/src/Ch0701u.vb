' Shows one concept record chosen by code, the tables and fields that use it, and the records
' whose name matches a search text, and lets the operator delete unused records or merge matches
' into the starting code. MantCh0701u runs Buscar_Uso and then Busca_Similares, and it opens the
' form modally only if neither step set HayError. One clCon07 instance, wC07, is shared by every
' method. It holds the usage table Dt07w and the match table Dt07, so Buscar_Uso must run before
' anything that reads Dt07w.
Imports System.Windows.Forms
Imports SaguComun
Imports SaguComun.ClaseMant
Imports SaguComun.Mensaje
Imports SaguComun.ConDTMem

Public Class Ch0701u
    Dim wC07 As clCon07 = Nothing
    Dim PrgTitulo As String

    Dim HayError As Boolean = False
    Dim TxtError As String = ""
    ''' <summary>
    ''' The code the dialog was opened with. Grouping keeps this code, and deleting it closes the
    ''' form.
    ''' </summary>
    Dim SavCod As Integer = 0

    Public Sub MantCh0701u(pCod As Integer)
        PrgTitulo = Me.Name + ": Repara Conceptos o memos"
        Me.Text = Me.Name + ",  Operador: " + SegSagu.Wp03a.P03aNombre.Trim + ", Nivel: " & SegSagu.Wp03a.P03aNIV

        LblTit.Text += vbCrLf + ConDTMem.wCon01c.C01Nom.Trim

        SavCod = pCod

        LblCod.Text = pCod
        LblNam.Text = "No existe el Registro Solicitado"
        LblFecha.Text = ""

        ' Buscar_Uso sets this flag when the code is not found, which skips the match search and
        ' closes the form instead of showing it.
        HayError = False

        'Buscar Datos del Concepto
        If HayError = False Then
            Buscar_Uso(pCod)
        End If

        If HayError = False Then
            Busca_Similares()
        End If

        If HayError = False Then
            Me.ShowDialog()
        Else
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Each call makes a new wC07, so a reload drops the earlier tables. When the record is found,
    ''' its usage is loaded by table into Dt07w, which is bound to DgUso.
    ''' </summary>
    Private Sub Buscar_Uso(ByRef pCod As Integer)
        wC07 = New clCon07
        wC07.C07Cod = pCod
        wC07.LeeReg()
        If wC07.Existe = False Then
            TxtError = "No Existe el Concepto Codigo: " & wC07.C07Cod.ToString
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
            HayError = True
        Else
            LblNam.Text = wC07.C07Nom.Trim
            LblFecha.Text = wC07.C07Feh

            wC07.LeeReg_Uso_Por_Tabla(pCod)

            DgUso.AutoGenerateColumns = False
            DgUso.DataSource = wC07.Dt07w

        End If

    End Sub

    Private Sub Busca_Similares()
        Me.Cursor = Cursors.WaitCursor

        Valida_Similar()

        BtnAgrupar.Visible = True

        ' Clearing the code and setting the name makes LeeReg_UsoTot fill Dt07 by name. After
        ' this, wC07's fields no longer describe the SavCod record.
        wC07.C07Cod = 0
        wC07.C07Nom = TxtNamSim.Text.Trim
        wC07.LeeReg_UsoTot()

        DgC07a.AutoGenerateColumns = False
        DgC07a.DataSource = wC07.Dt07

        LblCanReg.Text = "Registros: " & wC07.Dt07.Rows.Count

        ' With fewer than two matches there is nothing to group, so the button is hidden.
        If wC07.Dt07.Rows.Count < 2 Then
            BtnAgrupar.Visible = False
        End If

        Me.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' A search text shorter than 4 characters after trimming is replaced by the concept's own
    ''' name. For example, "ab" becomes LblNam's text.
    ''' </summary>
    Private Sub Valida_Similar()
        TxtNamSim.Text = TxtNamSim.Text.Trim

        If TxtNamSim.Text.Length < 4 Then
            TxtNamSim.Text = LblNam.Text.Trim
        Else

        End If
    End Sub

    ''' <summary>
    ''' The progress bar counts every row, including the skipped SavCod row, so it ends at Maximum.
    ''' CargarRegistro loads each row into wC07 so that EliminaReg acts on that row's code.
    ''' </summary>
    Private Sub Agrupar_1()
        ProgressBar1.Visible = True
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = wC07.Dt07.Rows.Count
        ProgressBar1.Value = 0

        For Each Col1 As DataRow In wC07.Dt07.Rows
            wC07.CargarRegistro(Col1)

            If wC07.C07Cod <> SavCod Then
                Agrupar_2(SavCod, wC07.C07Cod)
                wC07.EliminaReg()
            End If
            ProgressBar1.Value += 1

        Next

        ProgressBar1.Visible = False

    End Sub

    ''' <summary>
    ''' The table and field pairs come from Dt07w as loaded by Buscar_Uso. Each pair is set on wC07
    ''' before Modificar_Asociados is called with the target code and the duplicate code.
    ''' </summary>
    Private Sub Agrupar_2(ByRef pNroDst As Integer, ByRef pNroDup As Integer)

        For Each Col2 As DataRow In wC07.Dt07w.Rows
            wC07.w07Tabla = Col2("w07Tabla")
            wC07.w07Campo = Col2("w07Campo")

            wC07.Modificar_Asociados(pNroDst, pNroDup)
        Next

    End Sub


    Private Sub DgC07a_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DgC07a.CellClick
        Dim result As DialogResult

        If DgC07a.RowCount > 0 Then
            Dim CurrentCol As Integer = e.ColumnIndex

            If CurrentCol >= 0 AndAlso e.RowIndex >= 0 Then
                Dim NomCol As String = DgC07a.Columns(CurrentCol).Name.Trim.ToUpper

                Select Case NomCol
                    Case "BTNDEL"
                        ' A record with any total uses cannot be deleted. The operator is told to
                        ' group it instead.
                        Dim CanUsos As Integer = DgC07a.CurrentRow.Cells("C07CanTot").Value
                        If CanUsos > 0 Then
                            TxtError = "No puede eliminar un CONCEPTO que se esta utilizando." & vbCrLf & "Le recomiendo AGRUPAR."
                            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
                            Exit Sub
                        End If

                        ' Re-reads the clicked code, and stops silently if the record is gone.
                        wC07.Lee_Un_Codigo(DgC07a.CurrentRow.Cells("C07COD").Value)
                        If wC07.Existe = False Then Exit Sub

                        TxtError = "Esta SEGURO que desea ELIMINAR el Registro Numero: " & wC07.C07Cod
                        result = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                        If result = DialogResult.Yes Then
                            wC07.EliminaReg()
                            ' Deleting the starting concept leaves nothing to show, so the form
                            ' closes. Otherwise the match list is refreshed.
                            If wC07.C07Cod = SavCod Then
                                Me.Close()
                            Else
                                Busca_Similares()
                            End If


                        End If

                    Case Else

                End Select

            End If
        End If
    End Sub

    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        HayError = False
        Buscar_Uso(SavCod)
        If HayError = False Then
            Busca_Similares()
        End If
    End Sub

    Private Sub BtnAgrupar_Click(sender As Object, e As EventArgs) Handles BtnAgrupar.Click
        Dim result As DialogResult

        ' Nothing is grouped when the match list is empty. After grouping, the list is searched
        ' again.
        If wC07.Dt07.Rows.Count < 1 Then Exit Sub

        TxtError = "Esta SEGURO que desea AGRUPAR " & vbCrLf & "los Conceptos REPETIDOS ? "
        result = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If result = DialogResult.Yes Then
            Agrupar_1()
            Busca_Similares()
        End If


    End Sub


    Private Sub BtnSimil_Click(sender As Object, e As EventArgs) Handles BtnSimil.Click
        Busca_Similares()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub


End Class
