' A modal dialog edits one transaction record held in a ClINV05t object. PrgIn0501b loads the
' record by transaction number, picks insert or update mode by whether it exists, fills the
' grouping combo from a table chosen by document, and shows the dialog. Combo selections copy
' their leading characters into the linked text boxes. Validation copies cleaned or defaulted text
' into the record, and the modify button then saves it and closes. HayError is the shared flag
' that skips later checks and the save once a check fails.
Option Strict Off
Imports SaguComun.ClinModelo
Imports SaguComun.ClinNeg

Public Class In0501b

    Dim ww05 As ClINV05t

    Private wDt5 As DataTable
    Private Tabla As String
    Private Campos As String
    Private Filtro As String
    Private Valores As String
    Private PrgTitulo As String = " IN0501 - Mantenimiento de Transacciones "
    Private TxtError As String
    Private HayError As Boolean
    Private StatusValida As Boolean
    Private IN49 As Boolean
    Private QueItem As Integer = 0

    Private Numero As Integer

    ''' <summary>
    ''' pWDoc is applied only when no record exists for pWTrn, so an existing record keeps its own
    ''' document. ShowDialog blocks until the form closes.
    ''' </summary>
    Public Sub PrgIn0501b(ByRef pWTrn As Integer, ByVal pWDoc As Integer)

        Text = Name & ", Operador: " & SaguComun.SegSagu.Wp03a.P03aNombre & ", Nivel: " & SaguComun.SegSagu.Wp03a.P03aNIV

        ww05 = New ClINV05t
        ww05.I05TRN = pWTrn
        ww05.LeeReg()

        If Not ww05.Existe Then
            ww05.I05Doc = pWDoc
            BtnModificar.Text = "INSERT"
        Else
            BtnModificar.Text = "UPDATE"
        End If

        ' The grouping list depends on the document, so it is fetched only after I05Doc is
        ' settled.
        wDt5 = SaguComun.ClinDTMem.wp05.UbicarGrupoConcepto(ww05.I05Doc)

        CargarComboQue(wDt5, BoxI05Que)

        MostrarValores()
        ShowDialog()
    End Sub


    ''' <summary>
    ''' Each row's abbreviation gets its two-digit code as a prefix, so code 7 with abbreviation X
    ''' displays as 07:X. Calling this twice on the same table would add a second prefix.
    ''' AcceptChanges leaves the table with no pending row edits.
    ''' </summary>
    Public Sub CargarComboQue(ByRef pDt As DataTable, ByRef pBox As ComboBox)

        Dim Que As String
        For Each row As DataRow In pDt.Rows
            Que = row.Item("I05rQue")
            If Que.Length < 2 Then
                Que = "0" + Que
            End If
            row.Item("I05rAbr") = Que & ":" & row.Item("I05rAbr")
        Next

        pDt.AcceptChanges()
        pBox.DataSource = pDt
        pBox.DisplayMember = "I05rAbr" 'no afecta la busqueda
        pBox.ValueMember = "I05rQue" 'Contiene la llave de la tabla

    End Sub

    Private Sub MostrarValores()

        TxtI05TRN.Text = ww05.I05TRN
        TxtI05NOM.Text = ww05.I05NOM
        TxtI05NIV.Text = ww05.I05NIV
        TxtI05TRX.Text = ww05.I05TRX


        TxtI05Doc.Text = ww05.I05Doc
        BoxComun(TxtI05Doc.Text, BoxI05Doc)
        ' The box is positioned first and then locked, so the document cannot be changed here.
        BoxI05Doc.Enabled = False

        TxtI05Sig.Text = ww05.I05Sig
        BoxComun(TxtI05Sig.Text, BoxI05Sig)

        TxtI05Que.Text = ww05.I05Que
        ' Pads to two digits so it matches the 07: style prefix that BoxComun compares against.
        If TxtI05Que.Text.Length < 2 Then
            TxtI05Que.Text = "0" & TxtI05Que.Text
        End If
        BoxComun(TxtI05Que.Text, BoxI05Que)

        TxtI05Abr.Text = ww05.I05Abr

    End Sub

    ''' <summary>
    ''' Selects items in turn until the first wLen characters of the shown text equal wValor. Each
    ''' selection fires the box's SelectedIndexChanged and rewrites the linked text box. If nothing
    ''' matches, the last item stays selected.
    ''' </summary>
    Private Sub BoxComun(ByRef wValor As String, ByRef wbox As ComboBox)

        Dim IndexI As Integer
        Dim wLen As Integer = wValor.Length()
        Dim wLeft As String = ""
        For IndexI = 0 To wbox.Items.Count - 1
            wbox.SelectedIndex = IndexI
            wLeft = wbox.Text
            wLeft = wLeft.Substring(0, wLen)
            If wLeft = wValor Then
                Exit Sub
            End If
        Next
    End Sub

    Private Sub Limpia_Valores()

        TxtI05NOM.Text = ""


    End Sub
    Private Sub BtnValidar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnValidar.Click

        HayError = False
        ValidaResto()

    End Sub

    Private Sub ValidaResto()
        ' Only the name check can fail. Level and counterpart fall back to 5 and 0.
        HayError = False

        If Not HayError Then
            ValidaNombre()
        End If
        If Not HayError Then
            ValidaNivel()
        End If
        If Not HayError Then
            ValidaContraPartida()
        End If

        ' Values taken from the combos reach the record only when every check passed.
        If Not HayError Then
            ww05.I05Sig = TxtI05Sig.Text
            ww05.I05Doc = CInt(TxtI05Doc.Text)
            ww05.I05Que = CInt(TxtI05Que.Text)
        End If

    End Sub

    Private Sub ValidaNombre()
        ww05.I05NOM = TxtI05NOM.Text.Trim.ToUpper

        If ww05.I05NOM = "" Then
            MessageBox.Show(" Debe escribir Nombre de la Transacción ", PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
            TxtI05NOM.Focus()
        End If

    End Sub

    Private Sub ValidaNivel()
        If Not IsNumeric(TxtI05NIV.Text) Then
            TxtI05NIV.Text = "5"
        End If

        ww05.I05NIV = CInt(TxtI05NIV.Text)

    End Sub

    Private Sub ValidaContraPartida()
        If Not IsNumeric(TxtI05TRX.Text) Then
            TxtI05TRX.Text = "0"
        End If

        ww05.I05TRX = CInt(TxtI05TRX.Text)

    End Sub

    Private Sub BoxI05Sig_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles BoxI05Sig.SelectedIndexChanged

        TxtI05Sig.Text = BoxI05Sig.Text
        TxtI05Sig.Text = TxtI05Sig.Text.Substring(0, 1)
    End Sub

    Private Sub BoxI05Doc_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles BoxI05Doc.SelectedIndexChanged

        TxtI05Doc.Text = BoxI05Doc.Text
        TxtI05Doc.Text = TxtI05Doc.Text.Substring(0, 1)
    End Sub
    Private Sub BoxI05Que_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles BoxI05Que.SelectedIndexChanged

        TxtI05Que.Text = BoxI05Que.Text
        ' Keeps the two-digit code and drops the :abbreviation part.
        TxtI05Que.Text = TxtI05Que.Text.Substring(0, 2)
    End Sub

    ''' <summary>
    ''' Insert or update follows the existence result read at load. On a failed check the form stays
    ''' open.
    ''' </summary>
    Private Sub BtnModificar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnModificar.Click

        ValidaResto()
        If Not HayError Then

            If Not ww05.Existe Then
                ww05.GrabaReg()
            Else
                ww05.ModificarReg()
            End If

            Close()
        End If

    End Sub

    ''' <summary>
    ''' Only digits and backspace are accepted from the keyboard. Pasted text can still be
    ''' non-numeric, which the level and counterpart checks replace with defaults.
    ''' </summary>
    Private Sub ValNro_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtI05TRX.KeyPress, TxtI05NIV.KeyPress

        Dim vchar As Char = e.KeyChar
        If ((vchar >= "0"c AndAlso vchar <= "9"c) Or vchar = ChrW(Keys.Back)) Then
            e.Handled = False
        Else
            e.Handled = True
        End If

    End Sub

    Private Sub BtnSalir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnSalir.Click
        Close()
    End Sub

End Class
