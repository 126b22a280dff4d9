''' <summary>
''' Shows a modal list of the rows in FacDTMem.ww02a.Dt02, filtered by the first letter of the CBSit
''' choice, and lets the user pick, view, edit or add a row. PrgIn0206a fills FacDTMem and the
''' header, then opens the dialog. Each CBSit change rebuilds Dt through Arma_Dt and rebinds the
''' grid. Clicking the select button copies the row's keys into RetornoIN0206a and closes the form,
''' so the caller reads that field after PrgIn0206a returns.
''' </summary>
Public Class IN0206a
    ''' <summary>
    ''' Stays Nothing unless a row is chosen with the select button.
    ''' </summary>
    Public RetornoIN0206a As RetornoIN0206a = Nothing
    Private Sit As String = "A"
    Private wFiltro As String = ""
    Private Dt As DataTable
    Private wr() As DataRow

    Function PrgIn0206a(Optional pFac As SaguDt = Nothing) As String
        ' pFac is used only when FacDTMem is still Nothing, so an existing value is kept.
        If FacDTMem Is Nothing Then FacDTMem = pFac
        Me.Text = Me.Name + ", Operador:" + SegSagu.Wp03a.P03aNombre.Trim + ", Nivel:" + CStr(SegSagu.Wp03a.P03aNIV)
        If SegSagu.Wp03a.P03aNIV > 0 Then
            BtnMod.Visible = False
            BtnNew.Visible = False
        End If
        TxtCia.Text = FacDTMem.ww01a.I01Cia & " - " & FacDTMem.ww01a.I01Nom.Trim()
        If FacDTMem.ww02a Is Nothing Then FacDTMem.CargarInv02()
        ' Changing the index raises SelectedIndexChanged, which builds and binds the grid before
        ' the dialog opens.
        CBSit.SelectedIndex = 0
        MyBase.ShowDialog()
        ' ShowDialog blocks until the form closes, so "OK" comes back whether or not a row was
        ' chosen.
        Return "OK"
    End Function
    Private Sub VerDetalle(pCia As Integer, pAge As Integer)
        Dim xlD As IN0205b

        xlD = New IN0205b
        xlD.PrgIn0205b(pCia, pAge)
    End Sub
    Private Sub Mod_Age(pAge As Integer)
        Dim xlD As In0201a
        ' After the editor returns, ww02a is reloaded and the grid rebuilt so edits show.
        Me.Visible = False
        xlD = New In0201a
        xlD.PrgIn0201a(FacDTMem.ww01a.I01Cia, pAge)
        FacDTMem.CargarInv02()
        Arma_Dt()
        DgInv02.DataSource = Dt
        Me.Visible = True
    End Sub

    Private Sub CBSit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBSit.SelectedIndexChanged
        Sit = CBSit.SelectedItem.substring(0, 1)
        Arma_Dt()
        DgInv02.AutoGenerateColumns = False
        DgInv02.DataSource = Dt
    End Sub
    Private Sub Arma_Dt()
        Dt = New DataTable
        If FacDTMem.ww02a.Dt02 Is Nothing Then
            FacDTMem.ww02a.I02Cia = FacDTMem.ww01a.I01Cia
            FacDTMem.ww02a.I02Age = 0
            FacDTMem.ww02a.Lee_Una_Age()
        End If

        ' Clone copies only the columns, so an empty source or no matching rows leaves an empty
        ' table with the same schema.
        Dt = FacDTMem.ww02a.Dt02.Clone()
        If FacDTMem.ww02a.Dt02.Rows.Count < 1 Then
            Exit Sub
        End If

        If Sit = "T" Then
            Dt = FacDTMem.ww02a.Dt02.Copy()
        Else
            ' For example, Sit "A" gives I02Sit = 'A'. CopyToDataTable fails on an empty array,
            ' hence the length check.
            wFiltro = "I02Sit = '" & Sit & "'"
            wr = FacDTMem.ww02a.Dt02.Select(wFiltro)
            If wr.Length > 0 Then Dt = wr.CopyToDataTable()
        End If
    End Sub
    Private Sub DgInv02_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgInv02.CellClick
        Dim Col As Integer
        Dim SCol As String

        ' Header clicks arrive with RowIndex -1.
        If DgInv02.RowCount < 1 OrElse e.RowIndex < 0 Then Exit Sub
        Col = e.ColumnIndex
        If Col >= 0 Then
            SCol = (DgInv02.Columns(Col).Name.Trim).ToUpper
            Select Case SCol
                Case "BTNSEL"
                    RetornoIN0206a = New RetornoIN0206a
                    RetornoIN0206a.I02CIA = CInt(DgInv02.CurrentRow.Cells("I02Cia").Value.ToString())
                    RetornoIN0206a.I02AGE = CInt(DgInv02.CurrentRow.Cells("I02Age").Value.ToString())
                    RetornoIN0206a.I02NAM = DgInv02.CurrentRow.Cells("I02Nam").Value.ToString()
                    Me.Close()
                    Exit Sub
                Case "BTNVER"
                    VerDetalle(CInt(DgInv02.CurrentRow.Cells("I02Cia").Value), CInt(DgInv02.CurrentRow.Cells("I02Age").Value))
                Case "BTNMOD"
                    Mod_Age(CInt(DgInv02.CurrentRow.Cells("I02Age").Value))
                Case Else

            End Select

        Else

        End If
    End Sub
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
    Private Sub BtnNew_Click(sender As Object, e As EventArgs) Handles BtnNew.Click
        ' Uses the same path as editing, with 0 as the I02Age value.
        Mod_Age(0)
    End Sub
End Class
Public Class RetornoIN0206a
    Public I02CIA As Integer
    Public I02AGE As Integer
    Public I02NAM As String
End Class
