''' <summary>
''' Shows, as a modal dialog, how stock of one product (given by type, code and provider within the
''' current company) is split across the grid's rows. FactIN2206c fills the key of a clInv22 held in
''' ww22, MostrarProducto loads that record into the grid and labels, and only then does ShowDialog
''' block until BtnSalir closes the form. The display and click code read ww22, so FactIN2206c must
''' be called before the form is used. Quantity columns hide null or zero values, and a click on a
''' row's BTNMOV cell opens the movement detail for that row's I22Age.
''' </summary>
Public Class IN2206c
    Dim ww22 As clInv22 = Nothing
    Dim PrgTitulo As String = Me.Name + ": Consulta Productos para la Venta (Existencia)"
    ''************************************
    ''MODULO PARA DETALLADO DE EXISTENCIA
    ''************************************
    Dim SavI22Ex1 As Decimal
    Dim SavI22ExT As Decimal
    Dim EsNulo As Boolean = False
    Dim TxtError As String
    ''' <summary>
    ''' The key must be set before MostrarProducto runs, because it calls LeeReg on this object.
    ''' </summary>
    Public Sub FactIN2206c(pTip As Integer, pCod As Integer, pPrv As Integer)
        Me.Text = Me.Text + "  Operador: " + SaguFact.SegSagu.Wp03a.P03aNombre.Trim + ", Nivel: " + CStr(SaguFact.SegSagu.Wp03a.P03aNIV)

        ww22 = New clInv22
        ww22.I22Cia = SaguFact.FacDTMem.ww01a.I01Cia
        ww22.I22Tip = pTip
        ww22.I22Cod = pCod
        ww22.I22Prv = pPrv

        MostrarProducto()
        Me.ShowDialog()

    End Sub
    Private Sub MostrarProducto()
        Cursor = Cursors.WaitCursor
        ww22.LeeReg()
        DgInv22.AutoGenerateColumns = False
        DgInv22.DataSource = ww22.Dt22
        ' Pads the code to seven digits: for type 3, code 42 and provider 5, "00000042" loses its
        ' first character, giving "3-0000042-5".
        Dim Codigo As String = ("000000" + ww22.I22Cod.ToString)
        Codigo = Codigo.Remove(0, Codigo.Length - 7)
        Codigo = ww22.I22Tip.ToString + "-" + Codigo + "-" + ww22.I22Prv.ToString

        LblCiaAge.Text = SaguFact.FacDTMem.ww01a.I01Nom.Trim + vbCrLf + SaguFact.FacDTMem.ww02a.I02Nam
        LblCodigo.Text = Codigo
        LblCodFab.Text = ww22.I21Fab
        LblNamPrd.Text = ww22.I21Nam
        Cursor = Cursors.Default

        ' The totals labels change only when rows were read and Existe is set. Sum returns DBNull
        ' when every value is null, so that case is turned into zero.
        If ww22.Dt22.Rows.Count > 0 And ww22.Existe Then
            Dim SumEx1 As Object = ww22.Dt22.Compute("Sum(I22EX1)", "")
            Dim SumExT As Object = ww22.Dt22.Compute("Sum(I22EXT)", "")
            SavI22Ex1 = If(IsDBNull(SumEx1), 0D, CDec(SumEx1))
            SavI22ExT = If(IsDBNull(SumExT), 0D, CDec(SumExT))
            LblCanDis.Text = Format(SavI22Ex1, "N0")
            LblCanTot.Text = Format(SavI22ExT, "N0")
        End If

    End Sub
    Private Sub Ver_Detalle_Mov(pAge As Integer)
        ' Hides this dialog while the In3406a call runs and shows it again once that call returns.
        Visible = False
        Dim Fact = New In3406a
        Fact.PrgIN3406a(ww22.I22Tip, ww22.I22Cod, ww22.I22Prv, ww22.I22Fab, pAge, "", "")
        Visible = True
    End Sub
    Private Sub DgInv22_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DgInv22.CellClick
        Dim SavDato As Decimal = Nothing
        Dim ColIdx As Integer = e.ColumnIndex
        ' A click on a header gives an index of -1, so it is ignored.
        If ColIdx < 0 Or e.RowIndex < 0 Then Exit Sub
        Dim ColTxt As String = DgInv22.Columns.Item(ColIdx).Name.Trim.ToUpper

        If DgInv22.RowCount > 0 Then
            If DgInv22.CurrentRow.Index < 0 Then Exit Sub

            Select Case ColTxt
                Case "BTNMOV"
                    Ver_Detalle_Mov(DgInv22.CurrentRow.Cells("I22Age").Value)
                Case Else
            End Select

        End If

    End Sub

    Private Sub DgInv22_CellFormatting(sender As Object, e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DgInv22.CellFormatting

        If DgInv22.Columns.Item(e.ColumnIndex).Name = "I22Ex1" Then
            Modificar_Valor(e)
        End If
        If DgInv22.Columns.Item(e.ColumnIndex).Name = "I22Ex2" Then
            Modificar_Valor(e)
        End If
        If DgInv22.Columns.Item(e.ColumnIndex).Name = "I22Ex3" Then
            Modificar_Valor(e)
        End If
        If DgInv22.Columns.Item(e.ColumnIndex).Name = "I22Ex7" Then
            Modificar_Valor(e)
        End If
        If DgInv22.Columns.Item(e.ColumnIndex).Name = "I22Ex9" Then
            Modificar_Valor(e)
        End If
        If DgInv22.Columns.Item(e.ColumnIndex).Name = "I22ExT" Then
            Modificar_Valor(e)
        End If
        If DgInv22.Columns.Item(e.ColumnIndex).Name = "I22OrdC" Then
            Modificar_Valor(e)
        End If
        If DgInv22.Columns.Item(e.ColumnIndex).Name = "I22OrdV" Then
            Modificar_Valor(e)
        End If

    End Sub

    ''' <summary>
    ''' Shows null and zero quantities as empty cells, and setting FormattingApplied stops the grid
    ''' from formatting them further. Any other value is left for the column's own format.
    ''' </summary>
    Private Sub Modificar_Valor(ByRef e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)

        If IsDBNull(e.Value) Then
            e.Value = String.Empty
            e.FormattingApplied = True
            Exit Sub
        End If

        If Convert.ToDecimal(e.Value) = 0 Then
            e.Value = String.Empty
            e.FormattingApplied = True
            Exit Sub
        End If

    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Close()
    End Sub

End Class
