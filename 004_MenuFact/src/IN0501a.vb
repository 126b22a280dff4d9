''' <summary>
''' A modal form for maintaining one transaction record held in a clInv05 object passed in by the
''' caller. FactIn0105aa binds that object and presets the combo boxes from I05Trn1. It then either
''' clears the form for a new record or loads the stored values, and shows the dialog. Every combo
''' box copies the leading characters of its selected item into a companion text box, and validation
''' writes those text boxes, plus the name, level and counterpart fields, back into the object. The
''' insert, modify and delete buttons then call the object's own record methods and close the form.
''' </summary>
Public Class IN0501a
    'Declaracion de Variables y Objetos
    Private ww05 As clInv05              'Objeto que maneja a la Clase
    Dim Tabla, Campos, Filtro, Valores As String
    Dim PrgTitulo As String = " IN0501 - Mantenimiento de Transacciones "
    Dim TxtError As String
    ''' <summary>
    ''' Shared error flag: ValidaResto resets it, ValidaNombre sets it, and the insert and modify
    ''' handlers read it to decide whether to save and close.
    ''' </summary>
    Dim HayError As Boolean
    Dim StatusValida As Boolean
    Dim IN49 As Boolean
    Dim QueItem As Integer = 0
    Dim Numero As Integer
    ''' <summary>
    ''' Returns "Ok" only after the dialog closes, whichever button closed it, so the result does
    ''' not tell the caller whether anything was saved.
    ''' </summary>
    Function FactIn0105aa(ByRef pww05 As clInv05) As String
        'Muestra la Ventana 

        Text = Name & ", Operador: " & SaguFact.SegSagu.Wp03a.P03aNIV & ", Nivel: " & SaguFact.SegSagu.Wp03a.P03aNIV

        ' The object must be assigned before ValoresDefault runs, because the defaults branch on
        ' ww05.I05Trn1.
        ww05 = pww05
        TxtI05TRN.Text = ww05.I05TRN
        ValoresDefault()
        BtnEliminar.Visible = False
        ' A new record offers only Insert. An existing record offers Modify, and offers Delete
        ' only when the operator level P03aNIV is 0.
        If Not ww05.Existe Then
            BtnModificar.Visible = False
            BtnEliminar.Visible = False

            BtnInsertar.Visible = True
            Limpia_Valores()
        Else
            BtnModificar.Visible = True
            If SaguFact.SegSagu.Wp03a.P03aNIV = 0 Then
                BtnEliminar.Visible = True
            End If
            BtnInsertar.Visible = False
            ' Runs after ValoresDefault, so stored values replace the defaults; any combo box
            ' whose value BoxComun cannot match is left on the last item it tried.
            MostrarValores()
        End If

        Me.ShowDialog()
        Return "Ok"

    End Function

    ''' <summary>
    ''' Each SelectedIndex assignment raises that box's SelectedIndexChanged handler, so the
    ''' companion text boxes are filled as a side effect. The base indexes are set first, and
    ''' I05Trn1 values 1, 2 or 3 then override some of them. For example, with I05Trn1 = 3,
    ''' BoxI05COR moves to index 11 and TxtI05COR receives the first two characters of item 11.
    ''' </summary>
    Private Sub ValoresDefault()
        TxtI05NIV.Text = "9"
        TxtI05TRX.Text = "0"
        BoxI05LOK.SelectedIndex = 1
        BoxI05PRN.SelectedIndex = 3
        BoxI05PQD.SelectedIndex = 0

        BoxI05Isg.SelectedIndex = 0
        BoxI05IEX.SelectedIndex = 0
        BoxI05IXX.SelectedIndex = 0
        BoxI05AGE.SelectedIndex = 1
        BoxI05CAP.SelectedIndex = 1
        BoxI05CHK.SelectedIndex = 1
        BoxI05ORI.SelectedIndex = 0

        BoxI05Csg.SelectedIndex = 0
        BoxI05CEX.SelectedIndex = 0
        BoxI05COR.SelectedIndex = 0

        If ww05.I05Trn1 = 1 Then
            BoxI05PRN.SelectedIndex = 2
            BoxI05PQD.SelectedIndex = 5

            BoxI05IEX.SelectedIndex = 1
            BoxI05ORI.SelectedIndex = 1
        End If

        If ww05.I05Trn1 = 2 Then
            BoxI05PRN.SelectedIndex = 0
            BoxI05PQD.SelectedIndex = 1


            BoxI05Isg.SelectedIndex = 1
            BoxI05IEX.SelectedIndex = 1
            BoxI05ORI.SelectedIndex = 3
            BoxI05CEX.SelectedIndex = 1
            BoxI05COR.SelectedIndex = 1
        End If

        If ww05.I05Trn1 = 3 Then
            BoxI05PRN.SelectedIndex = 1
            BoxI05PQD.SelectedIndex = 3
            BoxI05Csg.SelectedIndex = 1
            BoxI05CEX.SelectedIndex = 2
            BoxI05COR.SelectedIndex = 11
        End If

    End Sub
    Private Sub MostrarValores()
        TxtI05NOM.Text = ww05.I05NOM
        BoxComun(ww05.I05LOK, BoxI05LOK)
        TxtI05NIV.Text = ww05.I05NIV
        BoxComun(ww05.I05PRN, BoxI05PRN)
        BoxComun(ww05.I05PQD, BoxI05PQD)
        TxtI05TRX.Text = ww05.I05TRX


        BoxComun(ww05.I05ISG, BoxI05Isg)
        BoxComun(ww05.I05IEX, BoxI05IEX)
        BoxComun(ww05.I05IXX, BoxI05IXX)
        BoxComun(ww05.I05AGE, BoxI05AGE)
        BoxComun(ww05.I05CAP, BoxI05CAP)
        BoxComun(ww05.I05CHK, BoxI05CHK)
        BoxComun(ww05.I05ORI, BoxI05ORI)

        BoxComun(ww05.I05CSG, BoxI05Csg)
        BoxComun(ww05.I05CEX, BoxI05CEX)
        ' COR items are matched on two characters, matching the Substring(0, 2) in its change
        ' handler, so a one-character value such as "5" is padded to "05" before the search.
        Dim wValor As String = ww05.I05COR
        If wValor.Length < 2 Then
            wValor = "0" + wValor
        End If
        BoxComun(wValor, BoxI05COR)

    End Sub
    ''' <summary>
    ''' Selects each item in turn and compares its prefix, taken at the length of wValor, with
    ''' wValor; it stops at the first match and leaves that item selected. Every trial selection
    ''' fires the box's change handler, so the companion text box ends with the prefix of the final
    ''' selection. An empty wValor matches index 0 at once, because a zero-length prefix equals "".
    ''' </summary>
    Private Sub BoxComun(ByRef wValor As String, ByRef wbox As ComboBox)
        Dim wLeng As Integer = wValor.Length
        Dim wValorX As String = ""
        For wx = 0 To wbox.Items.Count - 1
            wbox.SelectedIndex = wx
            wValorX = wbox.SelectedItem.Substring(0, wLeng)
            If wValorX = wValor Then Exit Sub
        Next
    End Sub
    Private Sub Limpia_Valores()
        TxtI05NOM.Text = ""
    End Sub

    Private Sub BtnValidar_Click(sender As System.Object, e As System.EventArgs) Handles BtnValidar.Click
        HayError = False
        ValidaResto()
    End Sub

    ''' <summary>
    ''' Checks run in a fixed order: name, then level, then counterpart. Each later step runs only
    ''' while HayError is still False, and only ValidaNombre can set it. The combo-derived codes are
    ''' copied from the companion text boxes, not from the combo boxes themselves.
    ''' </summary>
    Private Sub ValidaResto()   ' Area de Trabajo 1
        HayError = False
        If HayError = False Then
            ValidaNombre()
        End If
        If HayError = False Then
            ValidaNivel()
        End If
        If HayError = False Then
            ValidaContraPartida()
        End If
        If HayError = False Then
            ww05.I05LOK = TxtI05LOK.Text
            ww05.I05PRN = TxtI05PRN.Text
            ww05.I05PQD = TxtI05PQD.Text
            ww05.I05ISG = TxtI05ISG.Text
            ww05.I05IEX = TxtI05IEX.Text
            ww05.I05IXX = TxtI05IXX.Text
            ww05.I05AGE = TxtI05AGE.Text
            ww05.I05CAP = TxtI05CAP.Text
            ww05.I05CHK = TxtI05CHK.Text
            ww05.I05ORI = TxtI05ORI.Text
            ww05.I05CSG = TxtI05CSG.Text
            ww05.I05CEX = TxtI05CEX.Text
            ww05.I05COR = TxtI05COR.Text
        End If
    End Sub

    Private Sub ValidaNombre()
        ' The trimmed name is stored before the check, so a name made only of spaces counts as
        ' empty.
        ww05.I05NOM = TxtI05NOM.Text.Trim
        If ww05.I05NOM = "" Then
            MessageBox.Show(" Debe escribir Nombre de la Transacción ", PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
            TxtI05NOM.Focus()
        Else
            BoxI05LOK.Focus()
        End If
    End Sub

    Private Sub ValidaNivel()
        ' An empty level becomes "0" in both the text box and the object.
        If TxtI05NIV.Text = "" Then
            TxtI05NIV.Text = "0"
        End If
        ww05.I05NIV = TxtI05NIV.Text
    End Sub
    Private Sub ValidaContraPartida()
        If TxtI05TRX.Text = "" Then
            TxtI05TRX.Text = "0"
        End If
        ww05.I05TRX = TxtI05TRX.Text
    End Sub

    ''' <summary>
    ''' On a validation error the form stays open and GrabaReg is not called; the object may already
    ''' hold the fields written before the failing check.
    ''' </summary>
    Private Sub BtnInsertar_Click(sender As System.Object, e As System.EventArgs) Handles BtnInsertar.Click
        ValidaResto()
        If HayError = False Then
            ww05.GrabaReg()
            Me.Close()
        End If
    End Sub

    Private Sub BtnModificar_Click(sender As System.Object, e As System.EventArgs) Handles BtnModificar.Click
        ValidaResto()
        If HayError = False Then
            ww05.ModificarReg()
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Deletion skips validation entirely. It then calls CargarInv05(0) before closing, with the
    ''' wait cursor shown across both calls.
    ''' </summary>
    Private Sub BtnEliminar_Click(sender As System.Object, e As System.EventArgs) Handles BtnEliminar.Click
        Cursor = Cursors.WaitCursor
        ww05.EliminaReg()
        SaguFact.FacDTMem.CargarInv05(0)
        Cursor = Cursors.Default
        Me.Close()
    End Sub

    ''' <summary>
    ''' Setting Handled to True drops the keystroke, so typed input in these two boxes is limited to
    ''' digits and backspace.
    ''' </summary>
    Private Sub ValNro_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TxtI05NIV.KeyPress, TxtI05TRX.KeyPress
        Dim c As Char = e.KeyChar
        ' Only digits and backspace reach the level and counterpart boxes.
        If (c >= "0"c AndAlso c <= "9"c) Or c = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub BtnSalir_Click(sender As System.Object, e As System.EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    Private Sub BoxI05LOK_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles BoxI05LOK.SelectedIndexChanged
        ' Only the first character of the item text is kept as the stored code.
        TxtI05LOK.Text = BoxI05LOK.SelectedItem.Substring(0, 1)
    End Sub

    Private Sub BoxI05PRN_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles BoxI05PRN.SelectedIndexChanged
        TxtI05PRN.Text = BoxI05PRN.SelectedItem.Substring(0, 1)
    End Sub

    Private Sub BoxI05PQD_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles BoxI05PQD.SelectedIndexChanged
        TxtI05PQD.Text = BoxI05PQD.SelectedItem.Substring(0, 1)
    End Sub

    Private Sub BoxI05ISG_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles BoxI05Isg.SelectedIndexChanged
        TxtI05ISG.Text = BoxI05Isg.SelectedItem.Substring(0, 1)
    End Sub

    Private Sub BoxI05IEX_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles BoxI05IEX.SelectedIndexChanged
        TxtI05IEX.Text = BoxI05IEX.SelectedItem.Substring(0, 1)
    End Sub

    Private Sub BoxI05IXX_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles BoxI05IXX.SelectedIndexChanged
        TxtI05IXX.Text = BoxI05IXX.SelectedItem.Substring(0, 1)
    End Sub

    Private Sub BoxI05AGE_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles BoxI05AGE.SelectedIndexChanged
        TxtI05AGE.Text = BoxI05AGE.SelectedItem.Substring(0, 1)
    End Sub

    Private Sub BoxI05CAP_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles BoxI05CAP.SelectedIndexChanged
        TxtI05CAP.Text = BoxI05CAP.SelectedItem.Substring(0, 1)
    End Sub

    Private Sub BoxI05CHK_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles BoxI05CHK.SelectedIndexChanged
        TxtI05CHK.Text = BoxI05CHK.SelectedItem.Substring(0, 1)
    End Sub

    Private Sub BoxI05ORI_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles BoxI05ORI.SelectedIndexChanged
        TxtI05ORI.Text = BoxI05ORI.SelectedItem.Substring(0, 1)
    End Sub

    Private Sub BoxI05CSG_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles BoxI05Csg.SelectedIndexChanged
        TxtI05CSG.Text = BoxI05Csg.SelectedItem.Substring(0, 1)
    End Sub

    Private Sub BoxI05CEX_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles BoxI05CEX.SelectedIndexChanged
        TxtI05CEX.Text = BoxI05CEX.SelectedItem.Substring(0, 1)
    End Sub

    Private Sub BoxI05COR_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles BoxI05COR.SelectedIndexChanged
        ' COR is the only box whose code is two characters long, which matches the padding done in
        ' MostrarValores.
        TxtI05COR.Text = BoxI05COR.SelectedItem.Substring(0, 2)
    End Sub
End Class
