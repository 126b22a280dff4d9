' Shows one owner code's team of related customers and lets the operator add or remove relations.
' PrgGe1002a refuses operators at level 4 or above, loads the owner, fills the grid and opens the
' form as a dialog. Adding runs ValidaTodo, and its checks fill the shared wg10s object step by
' step before GrabaReg. Deleting a grid row loads wg10s from that row before EliminarReg. Each
' change reloads the grid through MostrarTeam.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient

Public Class Ge1002a
    ''' <summary>
    ''' wg10a holds the owner being edited. wg10b is scratch space for checking the customer code
    ''' typed in. wg10s carries the relation being added or deleted and the grid's table.
    ''' </summary>
    Dim wg10a As ClGes10 = Nothing
    Dim wg10b As ClGes10 = Nothing
    Dim wg10s As ClGes10Soc = Nothing
    Dim SavCod As Integer

    Dim PrgTitulo As String = " - Relations and Team "
    Dim HayError As Boolean = False
    Dim TxtError As String = ""
    Dim wFecha As Date = Date.Now
    Dim wresp As DialogResult

    ''' <summary>
    ''' The security check runs before any data is loaded. The form is shown modally only when the
    ''' owner's Existe flag is set after the lookup.
    ''' </summary>
    Public Sub PrgGe1002a(ByVal pG10Cod As Integer)
        Text = Name + ", Operador: " + LanmedexComun.SegLanmedex.Wp03a.P03aNombre.Trim + ", Nivel: " + CStr(LanmedexComun.SegLanmedex.Wp03a.P03aNIV) + "      ( Powered by: ExampleVendor.example )"
        PrgTitulo = Name + PrgTitulo
        TxtCiaNam.Text = LanmedexComun.ClinDTMem.wg01.G01NAM.Trim
        If LanmedexComun.SegLanmedex.Wp03a.P03aNIV >= 4 Then
            TxtError = "Your Security Level is not property for this Function"
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            Exit Sub
        End If

        SavCod = pG10Cod

        BuscarOwner()

        If wg10a.Existe Then
            TxtG10Cod.Text = wg10a.G10Cod
            TxtG11NamApe.Text = wg10a.G11NamApe.Trim
            MostrarTeam()

            ShowDialog()
        Else
            Me.Close()
            Exit Sub
        End If


    End Sub
    Private Sub BuscarOwner()
        wg10a = New ClGes10
        wg10a.G10Cia = LanmedexComun.ClinDTMem.wg01.G01CIA
        wg10a.G10Cod = SavCod
        wg10a.LeeReg()
    End Sub
    ''' <summary>
    ''' A new ClGes10Soc is created on each call, so pending relation fields are dropped. The grid
    ''' is rebound to that object's Dt10Soc with only the designer-defined columns.
    ''' </summary>
    Private Sub MostrarTeam()
        wg10s = New ClGes10Soc
        wg10s.G10sCod = wg10a.G10Cod
        wg10s.LeeReg()
        DGRelations.AutoGenerateColumns = False
        DGRelations.DataSource = wg10s.Dt10Soc
    End Sub
    ''' <summary>
    ''' Each check runs only while no earlier check has failed, so TxtError holds at most one
    ''' message. The order matters: ValidaSoc sets wg10s.G10sSoc, and ValidaDup then looks it up in
    ''' the grid's table.
    ''' </summary>
    Private Sub ValidaTodo()
        TxtError = ""
        HayError = False
        Cursor = Cursors.WaitCursor

        If Not HayError Then ValidaSoc()
        If Not HayError Then ValidaDup()
        If Not HayError Then ValidaRel()
        If Not HayError Then ValidaCta()

        Cursor = Cursors.Default
        MostrarError()

    End Sub
    ''' <summary>
    ''' An empty message resets HayError, and a real error leaves it True for callers such as
    ''' BtnNewSoc. TxtError is cleared afterwards so the next message starts blank.
    ''' </summary>
    Private Sub MostrarError()
        TxtMsg.Text = TxtError.Trim
        If TxtMsg.Text.Length < 1 Then HayError = False
        If HayError Then
            TxtMsg.BackColor = Color.Maroon
        Else
            TxtMsg.BackColor = Color.Lavender
        End If
        TxtError = ""

    End Sub
    ''' <summary>
    ''' When the box is checked, a row is added to wg10s's table and the box is unchecked, so a
    ''' second call adds nothing.
    ''' </summary>
    Private Sub AgregarEnG10(ByRef wCk As CheckBox)
        If wCk.Checked Then
            wg10s.AgregarAlDt()
            wCk.Checked = False
        End If
    End Sub
    Private Sub ValidaSoc()
        wg10b = New ClGes10
        Dim wCod As Integer = 0
        If Me.TxtG10sSoc.Text.Length > 0 Then
            ' If the text does not parse, G10Cod keeps its initial value. A typed "0" parses but
            ' still fails the check below.
            If Integer.TryParse(TxtG10sSoc.Text, wCod) Then wg10b.G10Cod = wCod
        End If
        If wg10b.G10Cod < 1 Then
            TxtError = "Write The Customer Code Asociated"
            HayError = True
            TxtG10sSoc.Focus()
            Exit Sub
        End If
        wg10b.LeeReg()
        If wg10b.Existe Then
            ' Only a code whose Existe flag is set is copied into the relation, and the box is
            ' refilled with its canonical form.
            wg10s.G10sSoc = wg10b.G10Cod
            TxtG10sSoc.Text = wg10b.G10Cod
            TxtG10sSocNam.Text = wg10b.G11NamApe.Trim
        Else
            TxtError = "The Customer Code Does Not Exist"
            HayError = True
            TxtG10sSoc.Focus()
        End If
    End Sub
    Private Sub ValidaDup()
        wg10s.BuscarEnDt(wg10s.Dt10Soc)
        If wg10s.Existe Then
            TxtError = "Customer Code Duplicate"
            HayError = True
            TxtG10sSoc.Focus()
        Else

        End If
    End Sub
    Private Sub ValidaRel()
        wg10s.G10sRel = TxtG10sRel.Text.Trim
        ' A blank relation or account text is stored as "N/C" rather than empty, so these two
        ' checks never raise an error.
        If wg10s.G10sRel.Length < 1 Then
            wg10s.G10sRel = "N/C"
        End If
    End Sub
    Private Sub ValidaCta()
        wg10s.G10sCta = TxtG10sCta.Text.Trim
        If wg10s.G10sCta.Length < 1 Then
            wg10s.G10sCta = "N/C"
        End If
    End Sub
    Private Sub LimpiarSocio()
        TxtG10sSoc.Text = ""
        TxtG10sSocNam.Text = ""
        TxtG10sRel.Text = ""
        TxtG10sCta.Text = ""
        TxtG10sSoc.Focus()
    End Sub
    ''' <summary>
    ''' This form is hidden while the directory form runs, and the fields are cleared whatever the
    ''' outcome. A picked entry is then validated like a typed code.
    ''' </summary>
    Private Sub VerDirectorio(pQue As Integer, pNam As String, pApe As String)
        Visible = False
        Dim wOpen As New Ge1106a
        wOpen.PrgGe1106a(pQue, pNam, pApe)
        LimpiarSocio()
        Visible = True
        If wOpen.RetornoGe1106a Is Nothing Then Exit Sub
        TxtG10sSoc.Text = wOpen.RetornoGe1106a.G10Cod
        TxtG10sSocNam.Text = wOpen.RetornoGe1106a.G11Nam.Trim + " " + wOpen.RetornoGe1106a.G11Ape.Trim
        ValidaSoc()
        MostrarError()
    End Sub

    Private Sub SoloNumeros_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtG10sSoc.KeyPress
        Dim K As Char = CChar(e.KeyChar)
        ' Only digits and backspace get through. The displayed name is cleared on any key so it
        ' never sits beside an edited code.
        If (K >= "0"c AndAlso K <= "9"c) Or (K = ChrW(Keys.Back)) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        If TxtG10sSocNam.Text.Length > 0 Then TxtG10sSocNam.Text = ""
    End Sub

    Private Sub BtnValidar_Click(sender As Object, e As EventArgs) Handles BtnValidar.Click
        ValidaTodo()
    End Sub

    Private Sub BtnNewSoc_Click(sender As Object, e As EventArgs) Handles BtnNewSoc.Click
        ValidaTodo()
        ' GrabaReg runs only when every check passed, because HayError is still set after
        ' MostrarError.
        If HayError Then Exit Sub
        wg10s.GrabaReg()
        LimpiarSocio()
        MostrarTeam()
    End Sub

    Private Sub DGRelations_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGRelations.CellClick
        ' A negative RowIndex means a header click. Only a cell in the column bound to G10Delete
        ' starts a delete.
        If e.RowIndex < 0 Then Exit Sub
        If DGRelations.RowCount > 0 Then
            If DGRelations.CurrentRow.Index >= 0 Then
                If DGRelations.Columns(DGRelations.CurrentCell.ColumnIndex).DataPropertyName = "G10Delete" Then
                    wg10s.G10sCod = DGRelations.CurrentRow.Cells("G10sCod").Value
                    wg10s.G10sSoc = DGRelations.CurrentRow.Cells("G10sSoc").Value
                    TxtError = "Confirm that you want to delete the selected TYPE "
                    wresp = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If wresp = DialogResult.Yes Then
                        ' The deleted relation's values are copied into the entry fields before
                        ' EliminarReg, so they stay on screen after the grid reloads.
                        TxtG10sSoc.Text = wg10s.G10sSoc
                        TxtG10sSocNam.Text = wg10s.G11NamSoc
                        TxtG10sRel.Text = wg10s.G10sRel
                        TxtG10sCta.Text = wg10s.G10sCta
                        wg10s.EliminarReg()
                        MostrarTeam()
                        TxtError = "Record Deleted Ok"
                    Else
                        TxtError = ""
                    End If
                End If
            End If
        End If
        MostrarError()

    End Sub

    Private Sub BtnDirectory_Click(sender As Object, e As EventArgs) Handles BtnDirectory.Click
        ' The directory opens with mode 0 and single-space name filters.
        VerDirectorio(0, " ", " ")
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

End Class
