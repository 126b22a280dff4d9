' Shows one accounting voucher, looked up by its ID, in a modal form. It loads the header through
' clCon12 and writes its date, number, origin, amounts and status into labels. It then loads the
' detail lines through clCon13 and rewrites their display columns in place. Those lines are bound
' to the grid along with debit and credit totals. While the dialog is open, the grid's view button
' opens Ch1305a for one line, and the print button hands the loaded header to Ch1210.
Imports SaguClases.DTB
Imports SaguComun
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports System.Data.SqlClient



Public Class CH1205a
    Dim ww12 As clCon12
    Dim ww13 As clCon13
    Dim TxtError As String
    Dim IN49 As Boolean


    Dim w13IdeCpb As Int32
    Dim w13IdeMov As Int32
    ''' <summary>
    ''' These text fields start as a single space and are overwritten by ArmaDatos12 before any
    ''' label reads them.
    ''' </summary>
    Dim w12Cpb As String = " "
    Dim w12st1 As String = " "
    Dim w12st2 As String = " "
    Dim w12Sys As String = " "
    Dim w12User As String = " "


    ''' <summary>
    ''' Callers use this instead of Show. ShowDialog blocks until the user closes the form. "Ok" is
    ''' returned whether or not the voucher was found.
    ''' </summary>
    Public Function ContCH1205a(pIde As Object) As String
        Text = Me.Name & ",  Operador: " & SegSagu.Wp03a.P03aNombre.Trim _
                       & ", Nivel: " & SegSagu.Wp03a.P03aNIV
        LblTit.Text = LblTit.Text & vbCrLf & ConDTMem.wCon01c.C01Nom.Trim

        ww12 = New clCon12
        ww12.C12IdeCpb = CInt(pIde)
        ww12.LeeReg()
        If ww12.Existe = True Then
            Me.Cursor = Cursors.WaitCursor
            ArmaDatos12()
            BuscarCon13()
            Me.Cursor = Cursors.Default
            Me.ShowDialog()
        Else
            TxtError = " El I.D. del Comprobante solicitado, NO EXISTE "
            MessageBox.Show(TxtError, Me.Name, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
        End If


        Return "Ok"
    End Function


    Private Sub ArmaDatos12()
        ' An unknown status code is shown with an error suffix, so "3" is displayed as "3:Error".
        Select Case ww12.C12St1
            Case "1"
                w12st1 = "Actualizado"
            Case "2"
                w12st1 = "Anulado"
            Case Else
                w12st1 = ww12.C12St1 + ":Error"
        End Select

        Select Case ww12.C12St2
            Case "1"
                w12st2 = "Manual"
            Case "2"
                w12st2 = "Automatico"
            Case "4"
                w12st2 = "Fijo"
            Case Else
                w12st2 = ww12.C12St2 + ":Error"
        End Select


        ' Reorders a year-first date string. For a value shaped yyyy-mm-dd, characters 8–9 give
        ' the day, 4–7 give "-mm-" and 0–3 give the year, producing dd-mm-yyyy. The string needs
        ' at least ten characters.
        LblFecha.Text = ww12.C12Feh.Substring(8, 2) + ww12.C12Feh.Substring(4, 4) + ww12.C12Feh.Substring(0, 4) _
                      + ", Ejercicio: " + ww12.C12Ejr.ToString _
                      + ", Periodo: " + ww12.C12Pdo.ToString

        ' Left-pads the number to seven digits. 123 becomes "000000123", and the last seven
        ' characters give "0000123".
        w12Cpb = "000000" + ww12.C12CPB.ToString
        If w12Cpb.Length > 7 Then
            w12Cpb = w12Cpb.Substring(w12Cpb.Length - 7, 7)
        End If

        LblCpb.Text = ww12.C12Tip & "-" & w12Cpb _
                    & ",  I.D.:" & ww12.C12IdeCpb _
                    & ", Automatico:" & ww12.C12Nro _
                    & ",  Tipo: " & ww12.C08Nom.Trim

        ' A blank origin system or operator is shown as "Contabilidad" or "Automatico" rather than
        ' as empty text.
        w12Sys = ww12.C12Sys.Trim
        If w12Sys.Length < 1 Then
            w12Sys = "Contabilidad"
        End If
        w12User = ww12.C12User.Trim
        If w12User.Length < 1 Then
            w12User = "Automatico"
        End If


        LblMemo.Text = ww12.C12Cod.ToString + "-" + ww12.C07Nom.Trim + vbCrLf
        LblMemo.Text += "Sistema:" + w12Sys _
                     + ",  Operador: " + w12User _
                     + ", el:" + ww12.C12FehM


        LblBs.Text = "Bs. " + Format(ww12.C12Mon, "##,##0.00")
        LblUs.Text = "Us. " + Format(ww12.C12MonD, "##,##0.000000")

        LblStatus.Text = "(" + w12st1 + ") (" + w12st2 + ")"

    End Sub

    Private Sub BuscarCon13()

        ww13 = New clCon13

        ww13.C13IdeCpb = ww12.C12IdeCpb
        ww13.LeeReg()
        ArmaDatos13()

    End Sub

    Private Sub ArmaDatos13()
        Dim wTxtEdit As String

        Dim wMon As Decimal
        Dim wTotDeb As Decimal = 0
        Dim wTotHab As Decimal = 0

        ' Each row's display columns in Dt13 are rewritten before binding, so the grid shows the
        ' edited text rather than the stored codes.
        For Each wRow As Object In ww13.Dt13.Rows

            wTxtEdit = wRow("C13AuxL")
            ' A code starting with "00" is blanked. Any other code gets a hyphen after its first
            ' two characters, so "0123" becomes "01-23".
            If wTxtEdit.Substring(0, 2) = "00" Then
                wTxtEdit = " "
            Else
                wTxtEdit = wTxtEdit.Insert(2, "-")
            End If
            wRow("C13AuxL") = wTxtEdit

            wTxtEdit = wRow("C13CdcL")
            If wTxtEdit.Substring(0, 2) = "  " Then
                wTxtEdit = " "
            Else
                wTxtEdit = wTxtEdit.Insert(2, "-")
            End If
            wRow("C13CdcL") = wTxtEdit

            ' The amount appears only in the debit column when C13DoH is "D". Any other value puts
            ' it in the credit column, and each amount is added to the matching total.
            wMon = wRow("C13Mon")
            wTxtEdit = Format(wMon, "##,##0.00")
            If wRow("C13DoH") = "D" Then
                wRow("C13Debe") = wTxtEdit
                wRow("C13Habe") = " "
                wTotDeb += wMon
            Else
                wRow("C13Debe") = " "
                wRow("C13Habe") = wTxtEdit
                wTotHab += wMon
            End If

        Next


        ' With auto-generation off, only the designer's columns appear, matched to Dt13 fields by
        ' their DataPropertyName.
        DGCon13.AutoGenerateColumns = False
        DGCon13.DataSource = ww13.Dt13
        LblCanReg.Text = "Cantidad de Asientos: " & ww13.Dt13.Rows.Count

        LblDeb.Text = "D: " & Format(wTotDeb, "#,##0.00")
        LblHab.Text = "H: " & Format(wTotHab, "#,##0.00")


    End Sub

    Private Sub DGCon13_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGCon13.CellClick
        If DGCon13.RowCount <= 0 Then Exit Sub

        If e.RowIndex < 0 OrElse DGCon13.CurrentRow.Index < 0 Then
            Exit Sub
        End If

        ' Only the column whose DataPropertyName is "BtnVer" opens the detail form. The clicked
        ' line's C13IdeMov is stored on ww13 before both loaded objects are passed on.
        If DGCon13.Columns(DGCon13.CurrentCell.ColumnIndex).DataPropertyName = "BtnVer" Then
            ww13.w13IdeMov = CInt(DGCon13.CurrentRow.Cells("C13IdeMov").Value)
            Me.Cursor = Cursors.WaitCursor
            Dim wwf As New Ch1305a
            wwf.ConCh1305a(ww12, ww13)
            Me.Cursor = Cursors.Default
        End If


    End Sub


    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    Private Sub BtnPrint_Click(sender As Object, e As EventArgs) Handles BtnPrint.Click
        Dim wwp As New Ch1210
        ' Only the loaded header is passed. The two other arguments are Nothing.
        Call wwp.PrgCh1210Con(ww12, Nothing, Nothing)
    End Sub

End Class
