' Provides a modal product lookup for sales: the caller opens it through FactIN2206bxx with a
' type, factory code, seller and client, and it fills the company and agency boxes from shared
' memory objects, optionally searches at once, then blocks in ShowDialog. UbicaPrd builds a filter
' on INV21FAB from the type combo and two search boxes, lets FiltroCodFab and FiltroNombre append
' LIKE clauses, reads rows through Conex.LeerDatos and binds them to DG21. Grid clicks then either
' refine the search, open IN2206c for a row after ValCanti accepts a quantity, or, on
' double-click, store the row in RetornoIN2206b and close. The Sav* and Str* fields carry state
' between these steps.
Imports System.Windows.Forms
Imports LanmedexFact
Imports LanmedexFact.SegLanmedex
Imports LanmedexFact.FacDTMem

Public Class IN2206b
    ''' <summary>
    ''' Stays Nothing unless a grid row was double-clicked, so after the dialog returns the caller
    ''' can tell a selection from a plain close.
    ''' </summary>
    Public RetornoIN2206b As RetornoIN2206b = Nothing
    Dim PrgTitulo As String
    Dim DtWk As DataTable
    Dim Dt22 As DataTable
    Dim Fila As DataRow
    Dim SavTipNro As Integer
    Dim SavTipNam As String = " "
    Dim SavPrdNro As Integer
    Dim SavPrvNro As Integer
    Dim SavFabNro As String
    Dim SavVenNro As Integer
    Dim SavCltNro As Integer
    Dim SavI21Nam As String
    Dim SavCanti As Decimal
    Dim Largo As Integer = 0
    Dim In49 As Boolean = False

    Dim HayError As Boolean = False
    Dim SinData As Boolean = True
    Dim TxtError As String
    Dim StrTabla As String
    Dim StrCampos As String
    Dim StrFiltro As String
    Dim StrOrden As String

    ''' <summary>
    ''' Returns "OK" in every case once the modal dialog closes; the chosen product, if any, is read
    ''' from RetornoIN2206b.
    ''' </summary>
    Public Function FactIN2206bxx(pCodTip As Integer,
                                  pCodFab As String,
                                  pCodVen As Integer,
                                  pCodClt As Integer) As String
        PrgTitulo = Me.Name + ": Consulta Productos para la Venta "
        PrgTitulo = Me.Name & ": Consulta Productos para la Venta "
        Me.Text = Me.Name & ",  Operador: " & SegLanmedex.Wp03a.P03aNombre.Trim & ", Nivel: " & SegLanmedex.Wp03a.P03aNIV
        TxtCodCia.Text = FacDTMem.ww01a.I01Cia
        TxtCodAge.Text = FacDTMem.ww02a.I02Age
        SavTipNro = pCodTip
        ' Types 1 to 4 map to combo indexes 0 to 3, so pCodTip 3 selects index 2; any other value
        ' selects the first item, and the type number is then taken from that item's first
        ' character.
        If (SavTipNro) > 0 And (SavTipNro) <= 4 Then
            ComboTipoPrd.SelectedIndex = SavTipNro - 1
        Else
            ComboTipoPrd.SelectedIndex = 0
            SavTipNro = (ComboTipoPrd.SelectedItem.substring(0, 1))
        End If
        TxtI21Fab.Text = pCodFab.Trim
        SavVenNro = pCodVen
        SavCltNro = pCodClt
        TxtCodClt.Text = SavCltNro
        ' The search runs automatically only when the passed factory code has at least three
        ' characters; otherwise the grid stays empty until Buscar is pressed.
        If TxtI21Fab.Text.Length > 2 Then
            UbicaPrd()
        End If
        Me.ShowDialog()
        Return "OK"
    End Function

    Private Sub UbicaPrd()
        Me.Cursor = Cursors.WaitCursor
        ' The type is re-read from the first two characters of the selected item, so the combo's
        ' current choice, not pCodTip, drives each search.
        SavTipNro = ComboTipoPrd.SelectedItem.substring(0, 2)
        ' Single quotes are doubled because both values are placed inside quoted literals in the
        ' filter text.
        SavFabNro = TxtI21Fab.Text.Trim.ToUpper.Replace("'", "''")
        SavI21Nam = TxtI21Nam.Text.Trim.ToUpper.Replace("'", "''")
        ' With both criteria blank the search is refused, HayError is set and the grid keeps its
        ' previous rows.
        If SavFabNro = "" And SavI21Nam = "" Then
            SinData = True
            TxtError = "Debe colocar Minimo un Criterio de Busqueda, " & vbCrLf
            TxtError &= "de lo contrario le mostraria TODOS los DATOS del Archivo. " & vbCrLf
            TxtError &= "1. Coloque el Codigo de Fabrica o Parte del Codigo de Fabrica. " & vbCrLf
            TxtError &= "2. Coloque la Descripcion del Producto o Parte de ella. " & vbCrLf
            TxtError &= "Puede utilizar TODAS o alguna de estas opciones" & vbCrLf
            MessageBox.Show(TxtError, PrgTitulo,
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Information)
            HayError = True
        Else
            StrTabla = "INV21FAB"
            StrCampos = "I21Fab, I21Nam, I21Cod, I21Prv, I21Sor"
            StrFiltro = ""
            StrOrden = "Order By I21Fab"

            ' Every search is limited to the current company; a type of 0 adds no type condition.
            StrFiltro = "I21CIA=" & FacDTMem.ww01a.I01Cia
            If SavTipNro <> 0 Then
                StrFiltro &= " and I21Tip=" & SavTipNro
            End If
            ' StrFiltro must already hold the company and type part, because both helpers only
            ' append to it.
            FiltroCodFab()
            FiltroNombre()
            Dt22 = Conex.LeerDatos(StrTabla, StrCampos, StrFiltro, StrOrden)
            ' The count is shown even when zero, and the grid is rebound to the empty table in
            ' that case.
            TxtCanReg.Text = Dt22.Rows.Count
            If Not Dt22.Rows.Count > 0 Then
                SinData = True
                TxtError = "No hay DATOS para mostrar."
                MessageBox.Show(TxtError, PrgTitulo,
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Information)
            Else
                SinData = False
            End If
            DG21.DataSource = Dt22
        End If
        Me.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' An asterisk at one end anchors the match: "*AB" gives Like '%AB', "AB*" gives Like 'AB%',
    ''' "AB" gives Like '%AB%'. A single character, including a lone "*", is matched anywhere. Only
    ''' one asterisk is removed and a leading one wins, so "*AB*" gives Like '%AB*'.
    ''' </summary>
    Private Sub FiltroCodFab()
        If SavFabNro <> "" Then
            Largo = SavFabNro.Length
            If Not Largo > 1 Then
                StrFiltro &= " and I21Fab Like '%" & SavFabNro & "%'"
            Else
                If SavFabNro.Substring(0, 1) = "*" Then
                    SavFabNro = SavFabNro.Remove(0, 1)
                    StrFiltro &= " and I21Fab Like '%" & SavFabNro & "'"
                Else
                    If SavFabNro.Substring(Largo - 1, 1) = "*" Then
                        SavFabNro = SavFabNro.Remove(Largo - 1, 1)
                        StrFiltro &= " and I21Fab Like '" & SavFabNro & "%'"
                    Else
                        StrFiltro &= " and I21Fab Like '%" & SavFabNro & "%'"
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Applies the same asterisk rules as FiltroCodFab to the description, e.g. "TORN*" gives Like
    ''' 'TORN%'.
    ''' </summary>
    Private Sub FiltroNombre()
        If SavI21Nam <> "" Then
            Largo = SavI21Nam.Length
            If Not Largo > 1 Then
                StrFiltro &= " and I21Nam Like '%" & SavI21Nam & "%'"
            Else
                If SavI21Nam.Substring(0, 1) = "*" Then
                    SavI21Nam = SavI21Nam.Remove(0, 1)
                    StrFiltro &= " and I21Nam Like '%" & SavI21Nam & "'"
                Else
                    If SavI21Nam.Substring(Largo - 1, 1) = "*" Then
                        SavI21Nam = SavI21Nam.Remove(Largo - 1, 1)
                        StrFiltro &= " and I21Nam Like '" & SavI21Nam & "%'"
                    Else
                        StrFiltro &= " and I21Nam Like '%" & SavI21Nam & "%'"
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Blank or unparsable text counts as 0, and any quantity below 1 is rejected with focus sent
    ''' back to TxtCant; callers check HayError afterwards.
    ''' </summary>
    Private Sub ValCanti()
        HayError = False
        If TxtCant.Text = "" Then
            SavCanti = 0
        ElseIf Not Decimal.TryParse(TxtCant.Text, SavCanti) Then
            SavCanti = 0
        End If
        If SavCanti < 1 Then
            TxtError = "Debe colocar la cantidad solicitada por el Cliente"
            MessageBox.Show(TxtError, PrgTitulo,
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Information)
            TxtCant.Focus()
            HayError = True
            Exit Sub
        End If
    End Sub

    Private Sub DG21_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG21.CellClick
        Dim ColIdx As Integer
        Dim WkCampo As String
        ColIdx = e.ColumnIndex
        ' Clicks on the header row or the row-header column arrive with index -1 and are ignored.
        If ColIdx < 0 Or e.RowIndex < 0 Then Return
        WkCampo = DG21.Columns(ColIdx).Name.Trim().ToUpper()
        If DG21.RowCount > 0 Then
            If DG21.CurrentRow.Index < 0 Then Exit Sub
            ' A click in the description column only copies the row into the search boxes for
            ' refining; no new search is run.
            If WkCampo = "I21NAM" Then
                TxtI21Fab.Text = DG21.CurrentRow.Cells("I21FAB").Value.ToString
                TxtI21Nam.Text = DG21.CurrentRow.Cells("I21NAM").Value.ToString
                TxtI21Nam.Focus()
                Exit Sub
            End If
            ' A click in the factory-code column requires a valid quantity first, then passes the
            ' type, product and provider numbers to IN2206c.
            If WkCampo = "I21FAB" Then
                ValCanti()
                If Not HayError Then
                    If Not DG21.CurrentRow.Index < 0 Then
                        Me.Cursor = Cursors.WaitCursor
                        ' Cell text is converted implicitly to Integer for the product and
                        ' provider numbers.
                        SavPrdNro = DG21.CurrentRow.Cells("I21COD").Value.ToString
                        SavPrvNro = DG21.CurrentRow.Cells("I21PRV").Value.ToString
                        SavFabNro = DG21.CurrentRow.Cells("I21FAB").Value.ToString
                        SavI21Nam = DG21.CurrentRow.Cells("I21NAM").Value.ToString
                        Dim NewIN2206c As New IN2206c
                        NewIN2206c.FactIN2206c(SavTipNro, SavPrdNro, SavPrvNro)
                        Me.Cursor = Cursors.Default
                    End If
                    TxtI21Fab.Focus()
                End If
                Exit Sub
            End If
        End If
    End Sub

    Private Sub DG21_ColumnHeaderMouseClick(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DG21.ColumnHeaderMouseClick
    End Sub

    ''' <summary>
    ''' The form closes even when the grid is empty, leaving RetornoIN2206b as Nothing; the stored
    ''' type is the one used by the last search.
    ''' </summary>
    Private Sub Dg21_DoubleClick(sender As Object, e As System.EventArgs) Handles DG21.DoubleClick
        If DG21.RowCount > 0 Then
            If DG21.CurrentRow.Index < 0 Then Exit Sub
            RetornoIN2206b = New RetornoIN2206b
            RetornoIN2206b.I21Tip = SavTipNro
            RetornoIN2206b.I21COD = DG21.CurrentRow.Cells("I21COD").Value.ToString
            RetornoIN2206b.I21PRV = DG21.CurrentRow.Cells("I21PRV").Value.ToString
            RetornoIN2206b.I21FAB = DG21.CurrentRow.Cells("I21FAB").Value.ToString
            RetornoIN2206b.I21NAM = DG21.CurrentRow.Cells("I21NAM").Value.ToString
        End If
        Me.Close()
    End Sub

    Private Sub BtnBuscar_Click(sender As Object, e As System.EventArgs) Handles BtnBuscar.Click
        UbicaPrd()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As System.EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only digits and Backspace are accepted from the keyboard, so no decimal point or sign can be
    ''' typed; pasted text is not filtered here, which is why ValCanti still parses the value.
    ''' </summary>
    Private Sub TxtCant_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TxtCant.KeyPress
        Dim KeyChar As Char = e.KeyChar
        If ((KeyChar >= "0"c AndAlso KeyChar <= "9"c) Or
            KeyChar = ChrW(Keys.Back)) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

End Class
