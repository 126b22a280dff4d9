' Shows a modal grid of the banks read from table Nu61Bco, sorted by U61Nam, with a row count.
' PrgNu6106a loads the rows, blocks in ShowDialog, then returns "ok" whatever happened.
' Double-clicking a row copies its five fields into RetornoNu6106a and closes the form, so the
' caller reads that field after PrgNu6106a returns. Clicking a cell in the column bound to BtnCta
' opens Nu6206a for that row's bank code instead.
Option Explicit On

Public Class Nu6106a

    ''' <summary>
    ''' Remains Nothing when the form closes without a double-click, which tells the caller no bank
    ''' was chosen.
    ''' </summary>
    Public RetornoNu6106a As RetornoNu6106a = Nothing

    Dim Dt31 As DataTable
    Dim PrgTitulo As String

    Dim strTabla As String
    Dim strCampos As String
    Dim strFiltro As String
    Dim strOrden As String
    Dim strValores As String
    Dim HayError As Boolean
    Dim OtroSist As Boolean = False
    Dim TxtError As String

    Public Function PrgNu6106a() As String
        PrgTitulo = Me.Name & " - Bancos"

        Me.Text = Me.Name & ",  Operador: " & SaguComun.SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SaguComun.SegSagu.Wp03a.P03aNIV

        UbicaBancos()

        Me.ShowDialog()

        Return "ok"

    End Function

    Private Sub UbicaBancos()

        strTabla = "Nu61Bco"
        strCampos = "*"
        strFiltro = ""
        strOrden = "Order by U61Nam"

        Dt31 = SaguComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        ' The grid shows only its designer columns, and the handlers read cells by the names
        ' U61Bco, U61Nam, U61BcoB, U61Pai and U61Sit, so those columns must exist.
        DG61Bco.AutoGenerateColumns = False
        DG61Bco.DataSource = Dt31

        LblCan.Text = "Registros: " & Dt31.Rows.Count.ToString

    End Sub

    Private Sub DG61Bco_DoubleClick(sender As Object, e As EventArgs) Handles DG61Bco.DoubleClick

        If DG61Bco.RowCount > 0 Then

            If DG61Bco.CurrentRow.Index < 0 Then
                Exit Sub
            End If

            RetornoNu6106a = New RetornoNu6106a

            RetornoNu6106a.U61Bco = DG61Bco.CurrentRow.Cells("U61Bco").Value
            RetornoNu6106a.U61Nam = DG61Bco.CurrentRow.Cells("U61Nam").Value
            RetornoNu6106a.U61BcoB = DG61Bco.CurrentRow.Cells("U61BcoB").Value
            RetornoNu6106a.U61Pai = DG61Bco.CurrentRow.Cells("U61Pai").Value
            RetornoNu6106a.U61Sit = DG61Bco.CurrentRow.Cells("U61Sit").Value

            Me.Close()

        End If

    End Sub


    Private Sub DG61Bco_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG61Bco.CellClick

        If DG61Bco.RowCount > 0 Then

            If DG61Bco.CurrentRow.Index < 0 OrElse e.RowIndex < 0 Then
                Exit Sub
            End If

            ' The button column is recognized by its DataPropertyName, so a click on any other
            ' cell does nothing.
            If DG61Bco.Columns(DG61Bco.CurrentCell.ColumnIndex).DataPropertyName = "BtnCta" Then

                Dim IntBco As Integer = DG61Bco.CurrentRow.Cells("U61Bco").Value

                Dim Pru As New Nu6206a
                Pru.PrgNu6206a(IntBco)

            End If

        End If

    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Close()
    End Sub

End Class

Public Class RetornoNu6106a

    Public U61Bco As Integer
    Public U61Nam As String
    Public U61BcoB As Integer
    Public U61Pai As Integer
    Public U61Sit As String

End Class
