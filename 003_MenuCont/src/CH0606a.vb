''' <summary>
''' Shows a grid of rows from a shared in-memory table and lets the operator either pick one or open
''' its detail form. Callers use ContCh0606a, which adds the operator's name and level to the window
''' text, loads the shared tables on first use, binds the grid, and then blocks while the form is
''' shown modally. Clicking the select button fills RetornoCh0606a and closes the form, so the
''' caller reads that field after ContCh0606a returns. It stays Nothing if the form is closed any
''' other way.
''' </summary>
Public Class CH0606a
    Public RetornoCh0606a As RetornoCh0606a = Nothing
    Dim PrgTitulo As String = "Directorio: Grupo de Auxiliares"
    Dim HayError As Boolean
    Dim TxtError As String

    Public Sub ContCh0606a()

        Text = Text + "Operador: " + SaguComun.SegSagu.Wp03a.P03aNombre.Trim + ", Nivel: " + CStr(SaguComun.SegSagu.Wp03a.P03aNIV)
        PrgTitulo = Name + PrgTitulo

        If SaguComun.ConDTMem.wCon06h Is Nothing Then SaguComun.ConDTMem.CargarCon06h()
        If SaguComun.ConDTMem.wCon06i Is Nothing Then SaguComun.ConDTMem.CargarCon06i()

        HayError = False

        BuscaDatos()

        ShowDialog()

    End Sub


    Private Sub BuscaDatos()

        ' Only the designer-defined columns appear, and the click handler looks them up by those
        ' names.
        DG06h.AutoGenerateColumns = False

        DG06h.DataSource = SaguComun.ConDTMem.wCon06h.Dt06h

    End Sub

    Private Sub MostrarError()

        LblMsg.Text = TxtError

        TxtError = ""

        LblMsg.BackColor = LblTit.BackColor

        If HayError And LblMsg.Text.Length > 0 Then

            LblMsg.BackColor = Color.Maroon

        End If

    End Sub

    Private Sub Dg06h_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG06h.CellClick

        If DG06h.RowCount > 0 Then

            Dim Col As Integer = e.ColumnIndex

            ' Skips the row header (-1), the column header row (-1) and the group column; only the
            ' button columns act.
            If Col > 0 AndAlso e.RowIndex >= 0 Then

                ' The name is trimmed and upper-cased, so the comparisons below ignore case and
                ' padding in the designer names.
                Dim ColName As String = DG06h.Columns(Col).Name.Trim.ToUpper

                If ColName = "BTNSEL" Then

                    RetornoCh0606a = New RetornoCh0606a

                    RetornoCh0606a.C06IDEH = CInt(DG06h.CurrentRow.Cells("C06IdeH").Value)
                    RetornoCh0606a.C06NOMH = CStr(DG06h.CurrentRow.Cells("C06NOMH").Value)
                    RetornoCh0606a.C06CIAR = CStr(DG06h.CurrentRow.Cells("C06CIAR").Value)

                    Close()

                ElseIf ColName = "BTNVER" Then

                    Dim Form1 As New CH0606b

                    Form1.ConCh0606b(CInt(DG06h.CurrentRow.Cells("C06IdeH").Value))

                Else

                End If

            Else

            End If

        Else

        End If

    End Sub

    Private Sub BtnEnter_Click(sender As Object, e As EventArgs) Handles BtnEnter.Click

        ' Binds the same cached table again instead of reloading it from its source.
        BuscaDatos()

    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click

        Me.Close()

    End Sub
End Class

''' <summary>
''' Carries the id, name and C06CIAR value of the chosen row back to the caller.
''' </summary>
Public Class RetornoCh0606a
    Public C06IDEH As Integer
    Public C06NOMH As String
    Public C06CIAR As String
End Class
