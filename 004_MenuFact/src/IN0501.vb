' Lets the user pick a transaction code for maintenance and opens its editor. On entry, the shared
' transaction table is loaded if it is still Nothing, and the dialog is shown modally. Seguir
' joins the combo's first digit and the typed digits into one code, positions the shared
' FacDtMem.ww05a record on it, and passes that record to IN0501a. Ver fills the combo and text box
' from a code chosen in the IN0506b list.
Imports SaguFact
Imports SaguFact.FacDtMem


Public Class IN0501
    Dim PrgTitulo As String
    Dim TxtError As String
    Dim HayError As Boolean = False
    Dim trn1 As Integer
    Public Function FactIn0501() As String
        PrgTitulo = Me.Name & ": Mant. Transacciones"
        Me.Text = Me.Name & ", Operador: " & SaguFact.SegSagu.Wp03a.P03aNIV & _
            ", Nivel: " & SaguFact.SegSagu.Wp03a.P03aNIV
        ' Loads the table only once; later calls reuse FacDtMem.ww05a.
        CargarTrn()
        ' Preselecting index 0 keeps BoxTrn1.SelectedItem from being Nothing in ValidaTrn.
        BoxTrn1.SelectedIndex = 0
        TxtI05TRN.Text = ""
        ' Blocks until the form closes, then always returns "Ok".
        Me.ShowDialog()
        Return "Ok"


    End Function

    Private Sub CargarTrn()
        If FacDTMem.ww05a Is Nothing Then
            FacDtMem.CargarInv05(0)
        End If
    End Sub
    Private Sub ValidaTrn()
        ' Reset on each call, because BtnSeguir_Click reads it straight afterwards.
        HayError = False
        'Valida el Local
        If TxtI05TRN.Text.Length < 1 Then
            TxtError = "Debe Colocar el Codigo de la Transaccion, mayor a 00"
            HayError = True
        Else
            FacDTMem.ww05a.I05TRN = TxtI05TRN.Text
            If FacDTMem.ww05a.I05TRN = 0 Then
                TxtError = "La Transaccion debe ser MAYOR a CEROS"
                HayError = True
            Else
                trn1 = BoxTrn1.SelectedItem.Substring(0, 1)
                ' The combo digit becomes the hundreds place: an item starting with "2" plus typed
                ' "15" gives 2*100+15 = 215.
                FacDTMem.ww05a.I05TRN = trn1 * 100 + FacDTMem.ww05a.I05TRN
                FacDtMem.ww05a.UbicarEnDt(FacDTMem.ww05a.Dt05t, FacDTMem.ww05a.I05TRN)

            End If
        End If

        If HayError Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            TxtI05TRN.Focus()
        End If
    End Sub

    Private Sub TxtI05TRN_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtI05TRN.KeyPress
        ' Only digits and Backspace reach the text box.
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) Or e.KeyChar = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub BtnSeguir_Click(sender As Object, e As EventArgs) Handles BtnSeguir.Click
        Me.ValidaTrn()
        ' IN0501a runs only when validation passed and the record was positioned.
        If HayError = False Then
            Dim FrmTrn As New IN0501a
            FrmTrn.FactIn0105aa(FacDtMem.ww05a)

        End If
    End Sub

    Private Sub BtnVer_Click(sender As Object, e As EventArgs) Handles BtnVer.Click
        '   Busco la Transaccion en Lista
        Dim TrnVer As New IN0506b

        TrnVer.PrgIN0506b(0, 0)


        If TrnVer.RetornoIN0506b IsNot Nothing Then
            Dim s As String = TrnVer.RetornoIN0506b.I05Trn

            FacDTMem.ww05a.I05TRN = s
            trn1 = s.Substring(0, 1)
            ' Reverses the earlier join: "215" gives digit 2, so combo index 1, and text "15".
            ' This assumes a three-character code and combo items ordered by digit from 1.
            BoxTrn1.SelectedIndex = trn1 - 1
            TxtI05TRN.Text = s.Substring(1, 2)


        End If

    End Sub

    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub
End Class
