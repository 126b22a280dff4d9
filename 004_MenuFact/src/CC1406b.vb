' Shows, in a modal form, the invoice rows that clClt14 reads for one company, agency and client,
' with the totals of C14Sal and C14SalD. PrgCC1406b stores the caller's values in the form's
' fields and calls Valida_Todo. Valida_Todo copies those values into a new clClt14 through Val_Age
' and Val_Clt, then Buscar_Facturas reads and binds the rows. The client picker and the refresh
' button run the same path again. The grid's button column opens CC1405a for the clicked row.
Imports SaguFact

Public Class CC1406b
    ''' <summary>
    ''' Replaced on every Valida_Todo call. It holds the filter values and, after LeeReg and
    ''' Arma_Docu, the Dt14 table that is bound to the grid.
    ''' </summary>
    Dim ww14a As clClt14 = Nothing

    Dim wIde As Integer = 0
    Dim wSeq As Integer = 0
    Dim wCia As Integer = 0
    Dim wAge As Integer = 0
    Dim wClt As Integer = 0
    Dim wCltNam As String = " "
    ''' <summary>
    ''' Working value for CellFormatting; only its first character picks the row colour.
    ''' </summary>
    Dim wDoc As String = "1"
    Dim wMonBs As Decimal = 0.0
    Dim wMonUs As Decimal = 0.0

    Dim HayError As Boolean = False

    Public Sub PrgCC1406b(ByVal pCia As Integer, ByVal pAge As Integer,
                          ByVal pClt As Integer,
                          Optional ByVal pCltNam As String = " ")
        Me.Text = Me.Text &
                  ",  Operador: " & SegSagu.Wp03a.P03aNombre.Trim &
                  ", Nivel:" & SegSagu.Wp03a.P03aNIV
        LblCia.Text = FacDTMem.ww01a.I01Nom.Trim
        wCia = pCia
        TxtAge.Text = pAge
        wClt = pClt
        wCltNam = pCltNam


        ' The grid is loaded before ShowDialog, which blocks until the form closes, so the form
        ' opens already filled.
        Valida_Todo()
        Me.ShowDialog()
    End Sub

    Private Sub Valida_Todo()
        HayError = False

        ' A new object on each call drops any values left from the previous search before Val_Age
        ' and Val_Clt set the filter.
        ww14a = New clClt14
        ww14a.C14Cia = wCia

        If HayError = False Then Val_Age()
        If HayError = False Then Val_Clt()
        If HayError = False Then Buscar_Facturas()
    End Sub

    Private Sub Buscar_Facturas()

        Me.Cursor = Cursors.WaitCursor

        ww14a.strOrden = "Order by C14Femi desc, C14Age, C14Ider"
        ww14a.LeeReg()

        ww14a.Arma_Docu()
        DGClt11.AutoGenerateColumns = False

        DGClt11.DataSource = ww14a.Dt14
        LblCanReg.Text = "Registros: " & ww14a.Dt14.Rows.Count

        wMonBs = 0.0
        wMonUs = 0.0
        ' Compute with sum over no rows returns DBNull, which cannot be stored in a Decimal, so an
        ' empty result keeps both totals at 0.
        If ww14a.Dt14.Rows.Count > 0 Then
            wMonBs = ww14a.Dt14.Compute("sum(C14Sal)", "")
            wMonUs = ww14a.Dt14.Compute("sum(C14SalD)", "")
        End If

        ' C14Cod and C01Nam are set by Val_Clt from wClt and wCltNam before the read.
        LblClt.Text = "Cliente: " & ww14a.C14Cod & " - " & ww14a.C01Nam

        LblSaldoBs.Text = Format(wMonBs, "N2")
        LblSaldoUs.Text = Format(wMonUs, "N2")

        Me.Cursor = Cursors.Default

    End Sub   ' Buscar una Factura por Agencia/Cliente.

    Private Sub Val_Age()
        wAge = 0
        ' Empty text gives 0, and typed text such as "07" converts to 7. A value of 0 clears the
        ' box, so the user sees it empty rather than "0".
        If TxtAge.Text.Length > 0 Then wAge = TxtAge.Text
        If wAge = 0 Then TxtAge.Text = ""
        ww14a.C14Age = wAge
    End Sub

    Private Sub Val_Clt()
        ww14a.C14Clt = wClt
        ww14a.C14Cod = wClt
        ww14a.C01Nam = wCltNam
    End Sub

    Private Sub Ver_Facturas()
        Dim xFo As New CC1405a
        xFo.PrgCC1405a(wIde, wSeq)
        Exit Sub
    End Sub


    Private Sub SoloNumeros_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtAge.KeyPress
        Dim caracter As Char = e.KeyChar

        ' Permitir sólo números y teclas de control (Backspace)
        If (caracter >= "0"c AndAlso caracter <= "9"c) Or caracter = ChrW(Keys.Back) Then
            e.Handled = False ' Permite la entrada
        Else
            e.Handled = True ' Bloquea la entrada
        End If
    End Sub


    Private Sub RadioB1_Click(sender As Object, e As EventArgs)

        Valida_Todo()
        Exit Sub

    End Sub

    Private Sub RadioB2_Click(sender As Object, e As EventArgs)

        Valida_Todo()
        Exit Sub

    End Sub

    Private Sub BtnClt_Click(sender As Object, e As EventArgs) Handles BtnClt.Click
        Dim xFo As New CC0106b
        xFo.FactCC0106b(" ")
        ' Nothing means the picker closed without a choice, so the current client and the grid
        ' stay as they are.
        If xFo.RetornoCC0106b Is Nothing Then Exit Sub
        wClt = xFo.RetornoCC0106b.C01COD
        wCltNam = xFo.RetornoCC0106b.C01NAML.Trim
        LblClt.Text = "Cliente: " & wClt & " - " & xFo.RetornoCC0106b.C01NAML.Trim
        ' Clearing the agency box makes Val_Age send 0 as C14Age for the newly picked client.
        TxtAge.Text = ""
        Valida_Todo()
        Exit Sub
    End Sub

    Private Sub BtnRef_Click(sender As Object, e As EventArgs) Handles BtnRef.Click

        Valida_Todo()

    End Sub  ' Refrescar Informacion

    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Me.Close()
        Exit Sub
    End Sub

    Private Sub DgClt11_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGClt11.CellClick

        ' esta validacion es para que en la columna de botón
        'solo cuente el click sobre la celda y no el renglón

        If DGClt11.RowCount > 0 Then


            Dim columna As Integer = e.ColumnIndex
            ' Column 0 is the hidden C14IdeR column, -1 is the row header and row -1 the column
            ' header, so none opens the detail. The button is found by its name, so renaming BtnVer
            ' stops it working.
            If columna > 0 AndAlso e.RowIndex >= 0 Then
                Dim colName As String = DGClt11.Columns(columna).Name.Trim.ToUpper
                If colName = "BTNVER" Then
                    ' Both keys come from the current row's bound item and are passed to CC1405a
                    ' by Ver_Facturas.
                    wIde = DGClt11.CurrentRow.DataBoundItem("C14IdeR")
                    wSeq = DGClt11.CurrentRow.DataBoundItem("C14Seq")
                    Ver_Facturas()
                    Exit Sub
                Else
                End If
            Else
            End If
        Else
        End If
    End Sub

    ''' <summary>
    ''' C14Docu sets wDoc, and C14Trn reads the document of its own row before choosing the
    ''' colour, so the order of the two columns does not matter.
    ''' </summary>
    Private Sub DgClt11_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGClt11.CellFormatting
        Dim colName As String = DGClt11.Columns(e.ColumnIndex).Name.Trim.ToUpper
        If colName = "C14DOCU" Then

            ' A null document is shown as "1", which is the case that gets no colour.
            If IsDBNull(e.Value) Then
                e.Value = "1"
            End If

            wDoc = e.Value
            wDoc = wDoc.Substring(0, 1)

        End If

        If colName = "C14TRN" Then

            Dim xDoc As Object = DGClt11.Rows(e.RowIndex).Cells("C14Docu").Value
            wDoc = "1"
            ' A null, Nothing or empty cell falls back to "1".
            If Not IsDBNull(xDoc) AndAlso xDoc IsNot Nothing AndAlso xDoc.ToString.Length > 0 Then
                wDoc = xDoc.ToString.Substring(0, 1)
            End If

            ' A first character of 2 paints the cell red, 3 yellow and 4 pink. Any other value,
            ' such as "1", keeps the grid's default back colour.
            If wDoc = "2" Then
                e.CellStyle.BackColor = Color.Red
            End If

            If wDoc = "3" Then
                e.CellStyle.BackColor = Color.Yellow
            End If

            If wDoc = "4" Then
                e.CellStyle.BackColor = Color.Pink
            End If

        End If

    End Sub


End Class
