Imports System.Windows.Forms
Imports SaguFact

''' <summary>
''' Product directory with the stock of the working agency and the price of one price list. The
''' caller reads RetornoIN2206a after the dialog closes; it stays Nothing unless a row was
''' double-clicked or selected.
''' </summary>
Public Class IN2206a
    Public RetornoIn2206a As RetornoIn2206a = Nothing
    Dim PrgTitulo As String = "IN2206a: Existencia y Lista de Precio "
    Dim Dt21 As DataTable
    Dim SavTipNro As Integer = 0
    Dim SavLprNro As Integer = 1
    Dim SavFabNro As String = ""
    Dim SavI21Nam As String = ""
    Dim Largo As Integer = 0
    Dim HayError As Boolean = False
    Dim TxtError As String
    Dim StrTabla As String
    Dim StrCampos As String
    Dim StrFiltro As String
    Dim StrOrden As String
    Dim tInv21Fab As String = "Inv21Fab "
    Dim tInv22Exi As String = "Inv22Exi "
    Dim tInv52Lpr As String = "Inv52Lpr "

    ''' <summary>
    ''' Entry point. pTip is the product type (the division), pFab and pNam the starting search
    ''' and pLpr the price list shown (0 means list 1). With a code or a name the search runs
    ''' before the form is shown. The same instance may be shown again: each call starts with no
    ''' answer.
    ''' </summary>
    Public Function FactIN2206a(pTip As Integer, pFab As String, pLpr As Integer, pNam As String) As String
        Me.Text = Me.Name & ",  Operador: " & SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SegSagu.Wp03a.P03aNIV
        If Conex.parCualMotor = 3 Then
            tInv21Fab = SegSagu.Wp01a.P01LInvD.Trim & ".Inv21Fab "
            tInv22Exi = SegSagu.Wp01a.P01LInvD.Trim & ".Inv22Exi "
            tInv52Lpr = SegSagu.Wp01a.P01LInvD.Trim & ".Inv52Lpr "
        End If
        RetornoIn2206a = Nothing
        TxtCodCia.Text = FacDTMem.ww01a.I01Cia
        TxtCodAge.Text = FacDTMem.ww02a.I02Age
        SavTipNro = pTip
        TxtTipNro.Text = SavTipNro
        SavLprNro = pLpr
        If SavLprNro < 1 Then SavLprNro = 1
        TxtLprNro.Text = SavLprNro
        If pFab Is Nothing Then pFab = ""
        If pNam Is Nothing Then pNam = ""
        TxtI21Fab.Text = pFab.Trim.ToUpper
        TxtI21Nam.Text = pNam.Trim.ToUpper
        DG21.AutoGenerateColumns = False
        DG21.DataSource = Nothing
        TxtCanReg.Text = ""
        If TxtI21Fab.Text.Length > 0 Or TxtI21Nam.Text.Length > 0 Then
            UbicaPrd()
        End If
        Me.ShowDialog()
        Return "OK"
    End Function

    Private Sub UbicaPrd()
        HayError = False
        SavTipNro = 0
        If IsNumeric(TxtTipNro.Text) Then SavTipNro = CInt(TxtTipNro.Text)
        SavLprNro = 1
        If IsNumeric(TxtLprNro.Text) Then SavLprNro = CInt(TxtLprNro.Text)
        If SavLprNro < 1 Then SavLprNro = 1
        TxtLprNro.Text = SavLprNro
        SavFabNro = TxtI21Fab.Text.Trim.ToUpper.Replace("'", "''")
        SavI21Nam = TxtI21Nam.Text.Trim.ToUpper.Replace("'", "''")
        ' At least one criterion is required so the whole table is never listed.
        If SavFabNro = "" And SavI21Nam = "" Then
            TxtError = "Debe colocar Minimo un Criterio de Busqueda, " & vbCrLf
            TxtError &= "1. Coloque el Codigo de Fabrica o Parte del Codigo de Fabrica. " & vbCrLf
            TxtError &= "2. Coloque la Descripcion del Producto o Parte de ella. " & vbCrLf
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
            TxtI21Fab.Focus()
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        ' Stock of the working agency and price of the chosen list sit in the join conditions, so a
        ' product with no stock or price row still shows, with zeros.
        StrTabla = tInv21Fab & "a Left Join " & tInv22Exi & "x " &
            "on x.I22Cia = a.I21Cia And x.I22Tip = a.I21Tip And x.I22Cod = a.I21Cod " &
            "And x.I22Prv = a.I21Prv and x.I22Age = " & FacDTMem.ww02a.I02Age & " " &
            "Left Join " & tInv52Lpr & "p " &
            "on p.I52Cia = a.I21Cia And p.I52Nro = " & SavLprNro & " And p.I52Tip = a.I21Tip " &
            "And p.I52Cod = a.I21Cod And p.I52Prv = a.I21Prv "
        StrCampos = "I21Tip, I21Cod, I21Prv, Trim(I21Fab) as I21Fab, I21Nam, I21Sor, " &
            "Coalesce(I22Ex1, 0) as I22Ex1, Coalesce(I52Pvp, 0) as I52Pvp, Coalesce(I52Usd, 0) as I52Usd"
        StrFiltro = "I21Cia = " & FacDTMem.ww01a.I01Cia
        If SavTipNro <> 0 Then StrFiltro &= " and I21Tip = " & SavTipNro
        FiltroCodFab()
        FiltroNombre()
        StrOrden = "Order By I21Fab"
        Dt21 = Conex.LeerDatos(StrTabla, StrCampos, StrFiltro, StrOrden)
        DG21.DataSource = Dt21
        TxtCanReg.Text = Dt21.Rows.Count
        Me.Cursor = Cursors.Default
        If Dt21.Rows.Count < 1 Then
            TxtError = "No hay DATOS para mostrar."
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' "*ABC" gives Like '%ABC', "ABC*" gives Like 'ABC%', anything else Like '%ABC%'.
    ''' </summary>
    Private Sub FiltroCodFab()
        If SavFabNro = "" Then Exit Sub
        Largo = SavFabNro.Length
        If Largo > 1 And SavFabNro.Substring(0, 1) = "*" Then
            StrFiltro &= " and I21Fab Like '%" & SavFabNro.Remove(0, 1) & "'"
        ElseIf Largo > 1 And SavFabNro.Substring(Largo - 1, 1) = "*" Then
            StrFiltro &= " and I21Fab Like '" & SavFabNro.Remove(Largo - 1, 1) & "%'"
        Else
            StrFiltro &= " and I21Fab Like '%" & SavFabNro & "%'"
        End If
    End Sub

    ''' <summary>
    ''' Same wildcard rules as FiltroCodFab, applied to the description.
    ''' </summary>
    Private Sub FiltroNombre()
        If SavI21Nam = "" Then Exit Sub
        Largo = SavI21Nam.Length
        If Largo > 1 And SavI21Nam.Substring(0, 1) = "*" Then
            StrFiltro &= " and I21Nam Like '%" & SavI21Nam.Remove(0, 1) & "'"
        ElseIf Largo > 1 And SavI21Nam.Substring(Largo - 1, 1) = "*" Then
            StrFiltro &= " and I21Nam Like '" & SavI21Nam.Remove(Largo - 1, 1) & "%'"
        Else
            StrFiltro &= " and I21Nam Like '%" & SavI21Nam & "%'"
        End If
    End Sub

    Private Sub Seleccionar()
        If DG21.RowCount < 1 Then Exit Sub
        If DG21.CurrentRow Is Nothing Then Exit Sub
        RetornoIn2206a = New RetornoIn2206a
        RetornoIn2206a.I21Tip = DG21.CurrentRow.Cells("I21Tip").Value
        RetornoIn2206a.I21COD = DG21.CurrentRow.Cells("I21Cod").Value
        RetornoIn2206a.I21PRV = DG21.CurrentRow.Cells("I21Prv").Value
        RetornoIn2206a.I21FAB = DG21.CurrentRow.Cells("I21Fab").Value.ToString
        RetornoIn2206a.I21NAM = DG21.CurrentRow.Cells("I21Nam").Value.ToString
        Me.Close()
    End Sub

    ''' <summary>
    ''' "Exi." opens IN2206c (stock of every agency), "Selec." returns the product.
    ''' </summary>
    Private Sub DG21_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG21.CellClick
        If e.ColumnIndex < 0 Or e.RowIndex < 0 Then Exit Sub
        Dim WkCampo As String = DG21.Columns(e.ColumnIndex).Name.Trim.ToUpper
        If WkCampo = "BTNEXI" Then
            Me.Cursor = Cursors.WaitCursor
            Dim NewIN2206c As New IN2206c
            NewIN2206c.FactIN2206c(DG21.CurrentRow.Cells("I21Tip").Value, DG21.CurrentRow.Cells("I21Cod").Value, DG21.CurrentRow.Cells("I21Prv").Value)
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        If WkCampo = "BTNSEL" Then Seleccionar()
    End Sub

    Private Sub DG21_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG21.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        Seleccionar()
    End Sub

    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        UbicaPrd()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtTipNro.KeyPress, TxtLprNro.KeyPress
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) Or e.KeyChar = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
End Class
