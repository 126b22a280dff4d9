' Lets the operator choose an accounting year to add or change, listing existing years in a grid
' and passing the chosen year to CH0201a. MantCh0201 is the entry point: it sets the captions,
' binds the grid to the in-memory Con02 data and shows the form as a dialog. A year reaches
' Proximo_Nivel either typed and checked by ValidaEjr through the shared HayError flag, or from a
' grid row's select button; both paths read it from TxtC02EJR.
Imports System.Windows.Forms


Public Class CH0201
    Dim PrgTitulo As String = ": Incorporación y Modificación de Periodos Contables "
    Dim TxtError As String
    Dim HayError As Boolean
    Dim IN49 As Boolean
    Dim Numero As Integer
    Dim AreaRetorno As String
    Dim MatrizRetorno As String()

    Public Sub MantCh0201()
        Me.Text = Me.Text & " Operador: " + SaguComun.SegSagu.Wp03a.P03aNombre.Trim + ", Nivel: " & CStr(SaguComun.SegSagu.Wp03a.P03aNIV)
        PrgTitulo = Me.Name & PrgTitulo
        LblCia.Text = CStr(SaguComun.ConDTMem.wCon01c.C01Cia) + " - " + SaguComun.ConDTMem.wCon01c.C01Nom.Trim

        BuscaCon02()

        Me.ShowDialog()

    End Sub

    Private Sub BuscaCon02()

        ' Loads the Con02 store only when it has not been loaded yet.
        If SaguComun.ConDTMem.wCon02e Is Nothing Then
            SaguComun.ConDTMem.CargarCon02()
        End If

        SaguComun.ConDTMem.wCon02e.Ubicar_UnoPorEjr(0)

        DgEyP.AutoGenerateColumns = False

        DgEyP.DataSource = SaguComun.ConDTMem.wCon02e.DtVi


    End Sub

    Private Sub ValidaEjr()
        Dim EjrNum As Integer = 0

        ' An empty box becomes 0 so CInt does not fail; 0 then falls outside the range and is
        ' reported.
        If TxtC02EJR.Text = "" Then
            TxtC02EJR.Text = EjrNum
        End If

        EjrNum = CInt(TxtC02EJR.Text)

        ' Bounds are inclusive: 1990 and 2050 pass, while 1989 and 2051 set HayError.
        If EjrNum < 1990 Or EjrNum > 2050 Then
            MessageBox.Show(" El Ejercicio esta FUERA de RANGO  ", PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
            TxtC02EJR.Focus()
            Exit Sub
        End If

    End Sub

    Private Sub Proximo_Nivel()

        Dim objCh0201a As New CH0201a
        objCh0201a.MantCh0201a(TxtC02EJR.Text)

        ' Reloads and rebinds after CH0201a returns so the grid shows its changes.
        SaguComun.ConDTMem.CargarCon02()
        BuscaCon02()

        TxtC02EJR.Text = ""

    End Sub

    Private Sub TxtC02Ejr_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtC02EJR.KeyPress
        Dim Caracter As Char
        Caracter = e.KeyChar

        ' Only digits and backspace get through, so typed text stays numeric for CInt.
        If (Caracter >= "0"c AndAlso Caracter <= "9"c) Or Caracter = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
 

    Private Sub DgEyP_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgEyP.CellClick

        If Me.DgEyP.RowCount > 0 Then
            Dim Fila As Integer = e.ColumnIndex
            If Fila >= 0 AndAlso e.RowIndex >= 0 Then

                Select Case Me.DgEyP.Columns(Fila).Name.Trim.ToUpper
                    Case "BTNSEL"


                        ' Proximo_Nivel reads the year from the text box, so the row's year is
                        ' copied there first.
                        TxtC02EJR.Text = Me.DgEyP.CurrentRow.Cells("C02EJR").Value
                        Proximo_Nivel()

                    Case Else

                        Exit Sub

                End Select
            Else
                Exit Sub
            End If

        Else
            Exit Sub
        End If


    End Sub

    Private Sub BtnValidar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnValidar.Click

        ' Cleared on each click so an earlier failure does not block a new try.
        HayError = False

        If Not HayError Then
            ValidaEjr()
        End If

        If Not Hayerror Then
            Proximo_Nivel()
        End If

    End Sub

    Private Sub BtnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

End Class
