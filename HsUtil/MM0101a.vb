''' <summary>
''' Memo screen: the free text kept in Mem01 for one record of another table (MM1Ide says which
''' kind, MM1Cod its code). PrgMEM0101a shows it; Grabar writes it (a new memo takes the next
''' MM1Mem number).
''' </summary>
Public Class MM0101a

    Private Conex As LanmedexConex
    Private wIde As enumMM1IDE
    Private wCod As Integer
    ''' <summary>
    ''' Stays 0 when no memo row exists yet for wIde/wCod, so Grabar inserts one; any value above 0
    ''' makes Grabar update that row by its MM1Mem key.
    ''' </summary>
    Private MM1Mem As Integer = 0
    Private tMem01 As String = "Mem01 "

    Public Sub PrgMEM0101a(ByVal pIde As enumMM1IDE, ByVal pCod As Integer, ByVal pTitulo As String, ByVal pConex As LanmedexConex)
        Conex = pConex
        wIde = pIde
        wCod = pCod
        ' Under engine "3" the table name gets parUtil in front, e.g. parUtil "LIB" turns "Mem01 "
        ' into "LIB.Mem01 "; other engines keep the plain name.
        If LanmedexConex.parCualMotor = "3" Then tMem01 = LanmedexConex.parUtil.Trim & "." & tMem01
        LblTitulo.Text = pCod & " - " & pTitulo
        Dim Dt As DataTable = Conex.LeerDatos(tMem01, "MM1Mem, MM1Txt", "MM1Ide = " & CInt(wIde) & " and MM1Cod = " & wCod, "")
        If Dt.Rows.Count > 0 Then
            MM1Mem = Dt.Rows(0)("MM1Mem")
            TxtMemo.Text = Dt.Rows(0)("MM1Txt").ToString
        End If
        ' The form is modal, so the caller resumes only after the form closes.
        ShowDialog()
    End Sub

    Private Sub BtnGrabar_Click(sender As Object, e As EventArgs) Handles BtnGrabar.Click
        Dim IOerror As Boolean
        ' Each single quote is doubled so a typed apostrophe stays inside the SQL literal, e.g.
        ' O'X becomes 'O''X'.
        Dim wTxt As String = "'" & TxtMemo.Text.Replace("'", "''") & "'"
        Dim wFeh As String = "'" & Now.ToString("yyyy-MM-dd") & "'"
        If MM1Mem > 0 Then
            IOerror = Conex.UpdaDatos(tMem01, "MM1Txt = " & wTxt & ", MM1Feh = " & wFeh, "MM1Mem = " & MM1Mem)
        Else
            Dim Dt As DataTable = Conex.LeerDatos(tMem01, "MM1Mem", "", "Order by MM1Mem Desc")
            ' The new number is the highest existing MM1Mem plus one, or 1 on an empty table; e.g.
            ' a highest of 41 gives 42.
            MM1Mem = If(Dt.Rows.Count > 0, CInt(Dt.Rows(0)("MM1Mem")), 0) + 1
            IOerror = Conex.WritDatos(tMem01, "(MM1Mem, MM1Ide, MM1Cod, MM1Txt, MM1Feh)",
                                      "(" & MM1Mem & ", " & CInt(wIde) & ", " & wCod & ", " & wTxt & ", " & wFeh & ")")
            ' A failed insert puts MM1Mem back to 0, so a second press tries the insert again
            ' instead of updating a row that was never written.
            If IOerror Then MM1Mem = 0
        End If
        If IOerror Then
            MessageBox.Show("No pude grabar el Memo", Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Close()
        End If
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Close()
    End Sub
End Class
