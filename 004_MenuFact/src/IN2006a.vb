''' <summary>
''' A product search dialog for sales. Callers open it with FactIn2006a or FactIn2006b, which
''' prefill the filter boxes. When a line or code is given, the search runs before ShowDialog blocks
''' until the form closes. Valida_Todo builds a new clInv20 filter from the boxes through the
''' Valida_ steps, and Ubica_Productos binds the resulting Dt20 table to the grid. A row's select
''' button fills RetornoIN2006a for the caller to read after the call returns; other row buttons
''' open view or edit forms for that product.
''' </summary>
Public Class IN2006a
    ''' <summary>
    ''' Stays Nothing unless a row's select button was clicked, so callers can test it to tell a
    ''' selection from a plain close.
    ''' </summary>
    Public RetornoIN2006a As RetornoIN2006a = Nothing
    Private wIn20p As clInv20 = Nothing
    Private PrgTitulo As String = Me.Name & ": Consulta Productos para la Venta "
    Private HayError As Boolean = False
    Private TxtError As String = ""
    Dim wResp As DialogResult
    Dim SavTip As Integer = 0

    ''' <summary>
    ''' A type or line of zero leaves its box untouched and so applies no filter, while the
    ''' situation box is always replaced by pSit.
    ''' </summary>
    Public Sub FactIn2006a(pTip As Integer, pSit As String, Optional pLin As Integer = 0)
        Me.Text = Me.Name & ", Operador: " & SaguFact.SegSagu.Wp03a.P03aNombre.Trim & ",  Nivel: " & SaguFact.SegSagu.Wp03a.P03aNIV.ToString
        LblCia.Text = SaguFact.FacDTMem.ww01a.I01Nom.Trim

        If pTip > 0 Then
            TxtI20Tip.Text = pTip
        End If
        TxtI20Sit.Text = pSit.Trim

        If pLin > 0 Then
            TxtI20Lin.Text = pLin
        End If

        Entrada_Comun()

    End Sub


    ''' <summary>
    ''' The code is always filled here, so Entrada_Comun searches before showing the form.
    ''' </summary>
    Public Sub FactIn2006b(pTip As Integer, pCod As Integer)
        TxtI20Tip.Text = pTip
        TxtI20Cod.Text = pCod
        Entrada_Comun()

    End Sub

    Private Sub Entrada_Comun()
        PrgTitulo = Me.Name & ": Consulta Productos para la Venta "
        Me.Text = Me.Name & ", Operador: " & SaguFact.SegSagu.Wp03a.P03aNombre.Trim & ",  Nivel: " & SaguFact.SegSagu.Wp03a.P03aNIV.ToString
        LblCia.Text = SaguFact.FacDTMem.ww01a.I01Nom.Trim

        ' With only a type or situation prefilled, the grid starts empty until Enter is clicked.
        If TxtI20Lin.Text.Length > 0 Or TxtI20Cod.Text.Length > 0 Then
            Valida_Todo()
        End If

        Me.ShowDialog()

    End Sub

    Private Sub Valida_Todo()
        Cursor = Cursors.WaitCursor

        HayError = False
        ' A fresh filter object on every search keeps values from an earlier search from carrying
        ' over.
        wIn20p = New clInv20
        wIn20p.I20Cia = SaguFact.FacDTMem.ww01a.I01Cia
        If HayError = False Then Valida_Tipo()
        If HayError = False Then Valida_Codigo()
        ' The name is read after Valida_Codigo because a code above zero clears the name box,
        ' leaving a code search unfiltered by name.
        wIn20p.I20Nam = TxtI20Nam.Text.Trim.ToUpper
        If HayError = False Then Valida_Linea()
        If HayError = False Then Valida_Sub_Linea()
        If HayError = False Then Valida_Sit()
        If HayError = False Then
            ' Type and situation do not count as filters here. Answering No sets HayError, which
            ' skips Ubica_Productos and leaves the grid showing its previous rows.
            If wIn20p.I20Cod = 0 And wIn20p.I20Lin = 0 And wIn20p.I20Sln = 0 And wIn20p.I20Nam.Length < 1 Then
                TxtError = "Usted NO ha colocado un filtro de busqueda tal como: " & vbCrLf &
                            "Linea, Sub_Linea o Descripcion. " & vbCrLf &
                            "La busqueda puede tardar varios segundos o minutos. " & vbCrLf &
                            "Seguro que quiere continuar ?"
                wResp = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                If wResp = DialogResult.No Then
                    HayError = True
                End If
            End If
        End If

        If HayError = False Then Ubica_Productos()

        Cursor = Cursors.Default

    End Sub

    Private Sub Valida_Tipo()

        wIn20p.I20Tip = 0
        If TxtI20Tip.Text.Length > 0 Then
            wIn20p.I20Tip = TxtI20Tip.Text
        End If
        If wIn20p.I20Tip = 0 Then
            TxtI20Tip.Text = ""
        End If

    End Sub

    Private Sub Valida_Codigo()

        wIn20p.I20Cod = 0

        ' Text such as "0" gives zero, and that clears the box below.
        If IsNumeric(TxtI20Cod.Text) Then
            wIn20p.I20Cod = CInt(TxtI20Cod.Text)
        End If

        ' A specific code wipes line, sub-line and name so the lookup is by code alone.
        If wIn20p.I20Cod > 0 Then
            TxtI20Lin.Text = ""
            TxtI20Sln.Text = ""
            TxtI20Nam.Text = ""
        Else
            TxtI20Cod.Text = ""
        End If


    End Sub

    Private Sub Valida_Linea()
        wIn20p.I20Lin = 0
        If TxtI20Lin.Text.Length > 0 Then
            wIn20p.I20Lin = TxtI20Lin.Text
        End If
        If wIn20p.I20Lin = 0 Then
            TxtI20Sln.Text = ""
        End If
    End Sub

    Private Sub Valida_Sub_Linea()
        wIn20p.I20Sln = 0
        If TxtI20Sln.Text.Length > 0 Then
            wIn20p.I20Sln = TxtI20Sln.Text
        End If

    End Sub

    Private Sub Valida_Sit()
        TxtI20Sit.Text = TxtI20Sit.Text.Trim.ToUpper
        ' " a " becomes "A" and is kept, while "X" becomes empty and so does not filter by
        ' situation.
        If TxtI20Sit.Text = "A" Or TxtI20Sit.Text = "R" Then
        Else
            TxtI20Sit.Text = ""
        End If
        wIn20p.I20Sit = TxtI20Sit.Text
    End Sub


    Private Sub Ubica_Productos()

        wIn20p.LeeReg()
        ' With column generation off, only the designer's columns show; CellClick reads cells by
        ' the names I20CIA, I20TIP, I20COD and I20NAM.
        DG20.AutoGenerateColumns = False
        DG20.DataSource = wIn20p.Dt20
        LblCanReg.Text = "Registros: " & CStr(wIn20p.Dt20.Rows.Count)

    End Sub

    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtI20Cod.KeyPress, TxtI20Lin.KeyPress, TxtI20Sln.KeyPress, TxtI20Tip.KeyPress
        Dim key As Char = e.KeyChar
        ' Backspace is let through so typed digits can still be deleted.
        If (key >= "0"c AndAlso key <= "9"c) Or key = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If

    End Sub

    Private Sub DG20_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG20.CellClick
        Dim IxCol As Integer
        Dim CtrName As String

        ' Clicks on header cells report an index of -1.
        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex < 0 Then Exit Sub

        IxCol = e.ColumnIndex
        If IxCol < 0 Then Exit Sub

        CtrName = DG20.Columns(IxCol).Name.Trim.ToUpper

        If DG20.RowCount <= 0 Then Exit Sub
        If DG20.CurrentRow.Index < 0 Then Exit Sub

        ' Closing here ends ShowDialog, returning control to the caller with the selected type,
        ' code and name.
        If CtrName = "BTNSEL" Then
            RetornoIN2006a = New RetornoIN2006a
            RetornoIN2006a.I20Tip = DG20.CurrentRow.Cells("I20TIP").Value.ToString
            RetornoIN2006a.I20Cod = DG20.CurrentRow.Cells("I20COD").Value.ToString
            RetornoIN2006a.I20Nam = DG20.CurrentRow.Cells("I20NAM").Value.ToString
            Me.Close()
            Exit Sub
        End If


        If CtrName = "BTNVER" Then
            Cursor = Cursors.WaitCursor

            ' The cell text is converted implicitly to Integer for the detail form's company, type
            ' and code.
            Dim wI20Cia As Integer = DG20.CurrentRow.Cells("I20CIA").Value.ToString
            Dim wI20Tip As Integer = DG20.CurrentRow.Cells("I20TIP").Value.ToString
            Dim wI20Cod As Integer = DG20.CurrentRow.Cells("I20COD").Value.ToString

            Dim wIn2005a = New IN2005a
            wIn2005a.FactIn2005a(wI20Cia, wI20Tip, wI20Cod)

            Cursor = Cursors.Default

            Exit Sub

        End If

        If CtrName = "BTNMOD" Then

            Cursor = Cursors.WaitCursor

            ' Only the key fields company, type and code are filled before the object is handed to
            ' the edit form.
            Dim wIn20 = New clInv20
            wIn20.I20Cia = DG20.CurrentRow.Cells("I20CIA").Value.ToString
            wIn20.I20Tip = DG20.CurrentRow.Cells("I20TIP").Value.ToString
            wIn20.I20Cod = DG20.CurrentRow.Cells("I20COD").Value.ToString


            Dim wInv2001a = New IN2001a
            wInv2001a.FactIn2001a(wIn20)

            Cursor = Cursors.Default
            Exit Sub
        End If

    End Sub

    Private Sub BtnNewPrd_Click(sender As Object, e As EventArgs) Handles BtnNewPrd.Click

        ' The dialog is hidden while the new-product form runs and shown again when FactIn2001
        ' returns. The grid is not re-read, so a new product appears only after another search.
        Me.Visible = False

        Dim wInv2001 = New IN2001
        wInv2001.FactIn2001()

        Me.Visible = True

    End Sub

    Private Sub BtnEnter_Click(sender As Object, e As EventArgs) Handles BtnEnter.Click
        Valida_Todo()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        ' Closing this way leaves RetornoIN2006a as it was.
        Me.Close()
    End Sub
End Class
