''' <summary>
''' Shows inventory rows from a shared in-memory table in a grid and opens the In2001b form to add,
''' modify or delete a product. PrgIn2001a sets the title, binds the grid through UbicarProd and
''' then shows the form as a modal dialog. The grid's button columns and BtnAdd store a product code
''' and an action name in two fields. ManejarProd passes these to In2001b and rebinds the grid once
''' that form returns.
''' </summary>
Public Class In2001a
    Dim wPrd As Integer = 0
    Dim wFun As String = ""
    Public Sub PrgIn2001a()
        Me.Text = Me.Name & ", Operator: " & LanmedexComun.SegLanmedex.Wp03a.P03aNombre & ", Level: " & LanmedexComun.SegLanmedex.Wp03a.P03aNIV
        UbicarProd()
        Me.ShowDialog()
        Me.Close()
    End Sub
    Private Sub UbicarProd()
        If LanmedexComun.ClinDTMem.wp20 Is Nothing Then
            LanmedexComun.ClinDTMem.CargarInv20()
        Else
            ' The shared table is already loaded, so its product field is set to 0 before LeeReg
            ' is called again.
            LanmedexComun.ClinDTMem.wp20.I20Prd = 0
            LanmedexComun.ClinDTMem.wp20.LeeReg()
        End If
        DgInv20.AutoGenerateColumns = False
        DgInv20.DataSource = LanmedexComun.ClinDTMem.wp20.Dt
    End Sub
    Private Sub MostrarError()

    End Sub
    Private Sub ManejarProd()
        Dim vVen As New In2001b
        vVen.PrgIn2001b(wPrd, wFun)
        ' Rebinding after In2001b returns lets the grid show any changes made there.
        UbicarProd()
    End Sub
    Private Sub DgInv20_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgInv20.CellClick
        If DgInv20.RowCount > 0 Then
            If DgInv20.CurrentRow.Index >= 0 Then
                Dim wCol As Integer = e.ColumnIndex
                If wCol >= 0 AndAlso e.RowIndex >= 0 Then
                    Dim wNomCol As String = DgInv20.Columns(wCol).Name.Trim.ToUpper
                    ' The name is trimmed and uppercased first, so a column named " btnMod " still
                    ' matches.
                    If wNomCol = "BTNDEL" Or wNomCol = "BTNMOD" Then
                        wFun = wNomCol
                        wPrd = CInt(DgInv20.CurrentRow.Cells("I20Prd").Value)
                        ManejarProd()
                    End If
                End If
            End If
        End If
        MostrarError()
    End Sub
    Private Sub BtnAdd_Click(sender As Object, e As EventArgs) Handles BtnAdd.Click
        ' A new product has no code yet, so 0 is passed along with BTNADD.
        wPrd = 0
        wFun = "BTNADD"
        ManejarProd()
    End Sub
End Class
