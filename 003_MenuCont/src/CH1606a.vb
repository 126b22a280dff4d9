' A modal dialog that searches accounting vouchers of the current company by identifier, type,
' number and a text code, and lets the user pick one or open its detail. ConCH1606a stores the
' caller's type, year and period, runs a first search and shows the form. Each later search goes
' through ValidaTodo, which rebuilds the clCon16 filter from the boxes, then BuscarCon16CPB, which
' loads its table into the grid. The validation steps share HayError and TxtError and stop at the
' first bad box. Picking a row fills RetornoCh1606a and closes the form; the caller reads it
' afterwards.
Option Strict Off
Option Explicit On

Imports SaguComun


Public Class CH1606a

    Public RetornoCh1606a As RetornoCh1606a = Nothing
    Dim ww16 As clCon16 = Nothing

    Dim DTWrk As DataTable
    Dim strTabla As String
    Dim strCampos As String
    Dim strFiltro As String
    Dim strOrden As String
    Dim AreaRetorno As String
    Dim MatrizRetorno As String()

    Dim Titulo As String

    Dim TxtError As String
    Dim HayError As Boolean

    Dim SavIde As Integer = 0

    '---------------------
    Dim SavEjr As Integer = 0
    Dim SavPdo As Integer = 0
    Dim SavTip As Integer = 0
    Dim SavCpb As Integer = 0
    Dim SavSys As String = ""

    ''' <summary>
    ''' Returns "Ok" whatever the user did; a chosen voucher is only known through RetornoCh1606a,
    ''' which stays Nothing unless a row was selected. SavCpb is 0, so the number box starts at 0,
    ''' which ValidaComprobante then blanks.
    ''' </summary>
    Public Function ConCH1606a(pTip As Integer, pEjr As Integer, pPdo As Integer) As String
        Titulo = Me.Name + ": Consulta Comprobantes de Contabilidad "

        Text = Me.Name + ",  Operador: " + SaguComun.SegSagu.Wp03a.P03aNombre.Trim + ", " +
                    "Nivel: " & SaguComun.SegSagu.Wp03a.P03aNIV

        SavTip = pTip
        SavEjr = pEjr
        SavPdo = pPdo
        SavCpb = 0

        LblTitCia.Text = ConDTMem.wCon01c.C01Cia & ": " + ConDTMem.wCon01c.C01NomL.Trim

        TxtC16TIP.Text = SavTip
        TxtC16CPB.Text = SavCpb

        ValidaTodo()
        BuscarCon16CPB()

        ShowDialog()

        Return "Ok"

    End Function

    Private Sub ValidaTodo()

        Cursor = Cursors.WaitCursor

        ' A fresh object per search, so a field whose box is now empty does not keep the value
        ' from the previous search.
        ww16 = New clCon16
        ww16.C16Cia = ConDTMem.wCon01c.C01Cia
        ' The year and period the caller gave (0 for all) have no box, so each search takes them.
        ww16.C16Ejr = SavEjr
        ww16.C16Pdo = SavPdo

        HayError = False
        TxtError = ""

        ' The order matters: when an identifier is given, ValidaIde blanks the type, number and
        ' code boxes, so the later steps leave those filters unset. For example, identifier 57
        ' with type 3 typed clears the type box and only the identifier filters.
        If Not HayError Then ValidaIde()
        If Not HayError Then ValidaTipo()
        If Not HayError Then ValidaComprobante()
        If Not HayError Then ValidaSys()

        Cursor = Cursors.Default

        If HayError Then
            MessageBox.Show(TxtError, Titulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If


    End Sub

    Private Sub ValidaIde()

        ' The text must be a whole number in range; otherwise the search stops with a message.
        If TxtC16IdeCpb.Text.Length > 0 Then ww16.C16IdeCpb = LeeEntero(TxtC16IdeCpb)
        If HayError Then Return
        ' Zero means no identifier filter, so the box shows empty rather than 0.
        If ww16.C16IdeCpb = 0 Then
            TxtC16IdeCpb.Text = ""
        Else
            TxtC16TIP.Text = ""
            TxtC16CPB.Text = ""
            TxtC16Sys.Text = ""
        End If

    End Sub
    Private Sub ValidaTipo()

        If TxtC16TIP.Text.Length > 0 Then ww16.C16Tip = LeeEntero(TxtC16TIP)
        If HayError Then Return
        ' With no type the number box is cleared too, so a voucher number is only searched
        ' together with a type.
        If ww16.C16Tip = 0 Then
            TxtC16TIP.Text = ""
            TxtC16CPB.Text = ""
        End If

    End Sub
    Private Sub ValidaComprobante()

        If TxtC16CPB.Text.Length > 0 Then ww16.C16CPB = LeeEntero(TxtC16CPB)
        If HayError Then Return
        If ww16.C16CPB = 0 Then
            TxtC16CPB.Text = ""
        End If

    End Sub
    Private Function LeeEntero(pCaja As TextBox) As Integer

        Dim vValor As Integer = 0
        ' TryParse fails on empty text or on values beyond the Integer range; KeyPress limits
        ' typing to digits, but pasted text skips that check.
        If Not Integer.TryParse(pCaja.Text, vValor) Then
            HayError = True
            TxtError = "Valor no numérico o fuera de rango: " & pCaja.Text
            vValor = 0
        End If
        Return vValor

    End Function
    Private Sub ValidaSys()

        ' An empty box gives an empty code; any other code is compared trimmed and uppercased.
        ww16.C16Sys = TxtC16Sys.Text.Trim.ToUpper

    End Sub

    Private Sub BuscarCon16CPB()

        Cursor = Cursors.WaitCursor

        ww16.LeeReg()

        LblLeidos.Text = "Comprobantes: " & ww16.Dt16.Rows.Count & " "
        ArmaDG()

        Cursor = Cursors.Default

    End Sub

    Private Sub ArmaDG()

        ' With AutoGenerateColumns off, only the columns already defined on the grid are shown,
        ' each bound by its DataPropertyName to a Dt16 column.
        DgCon16.AutoGenerateColumns = False
        DgCon16.DataSource = ww16.Dt16

    End Sub

    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click

        ValidaTodo()
        If Not HayError Then BuscarCon16CPB()

    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click

        Close()

    End Sub

    Private Sub VerDetalle(pIde As Integer)

        Dim w16 = New CH1605a
        w16.ConCH1605a(pIde)

    End Sub

    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtC16IdeCpb.KeyPress,
     TxtC16TIP.KeyPress, TxtC16CPB.KeyPress

        'Solo 0,1,2,3,4,5,6,7,8 y 9 para validar el ingreso de un caracter
        Dim vChar As Char = e.KeyChar

        ' Only digits and Backspace reach the box; setting Handled swallows every other typed
        ' character.
        If (vChar >= "0"c AndAlso vChar <= "9"c) Or vChar = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If

    End Sub

    Private Sub DgCon16_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgCon16.CellClick

        Dim vColumnIndex As Integer = e.ColumnIndex
        Dim vColumnName As String

        ' Header clicks give a negative row or column index and are ignored.
        If vColumnIndex < 0 OrElse e.RowIndex < 0 Then Return
        vColumnName = DgCon16.Columns(vColumnIndex).Name.Trim.ToUpper

        If DgCon16.RowCount > 0 Then
            If DgCon16.CurrentRow.Index >= 0 Then

                ' Names are compared after Trim and ToUpper, so the grid's button columns match in
                ' any letter case. The clicked cell has already made its row current, so the
                ' values come from that row; with Option Strict Off each Object value converts
                ' implicitly.
                If vColumnName = "BTNSEL" Then
                    RetornoCh1606a = New RetornoCh1606a
                    RetornoCh1606a.C16IdeCpb = DgCon16.CurrentRow.Cells("C16IDECPB").Value
                    RetornoCh1606a.C16Cia = ConDTMem.wCon01c.C01Cia
                    RetornoCh1606a.C16Ejr = DgCon16.CurrentRow.Cells("C16Ejr").Value
                    RetornoCh1606a.C16Pdo = DgCon16.CurrentRow.Cells("C16Pdo").Value
                    RetornoCh1606a.C16Tip = DgCon16.CurrentRow.Cells("C16Tip").Value
                    RetornoCh1606a.C16Cpb = DgCon16.CurrentRow.Cells("C16Cpb").Value
                    RetornoCh1606a.C16Feh = DgCon16.CurrentRow.Cells("C16Feh").Value

                    Close()

                Else
                    If vColumnName = "BTNVER" Then
                        ' Opens the detail form for this identifier while this dialog stays open.
                        VerDetalle(DgCon16.CurrentRow.Cells("C16IDECPB").Value)
                    End If
                End If
            End If
        End If

    End Sub

End Class
