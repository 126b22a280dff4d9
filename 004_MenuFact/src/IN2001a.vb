''' <summary>
''' Shows one product record held in a clInv20 object, lets the operator edit and save it or delete
''' it, and keeps six lines of description text with it. FactIn2001a stores the record and calls
''' ValidaPrd, which reads or defaults it; Mostrar_Prd and Mostrar_Texto then copy it into the boxes
''' before the form opens modally. On insert, ValidaResto copies the boxes back into the record and
''' validates them. The Existe flag then picks GrabaReg or ModificarReg, and the description lines
''' are joined with ¬ and saved. The combo boxes write a one-letter code into the text boxes, and
''' ValidaResto reads those text boxes when saving.
''' </summary>
Public Class IN2001a
    Dim ww20p As clInv20 = Nothing
    Dim ww20t As ClInv20t = Nothing
    Dim ww21f As clInv21 = Nothing
    Dim DT As DataTable
    Dim DTw As DataTable
    Dim Fila As DataRow
    Dim Tabla As String
    Dim Campos As String
    Dim Filtro As String
    Dim Valores As String

    ''' <summary>
    ''' Used as the caption of every message box on this form.
    ''' </summary>
    Dim PrgTitulo As String = " IN2001a - Mantenimiento Maestro de Productos "
    Dim TxtError As String
    ''' <summary>
    ''' Set by the validation steps and checked by BtnInsertar_Click to stop the save.
    ''' </summary>
    Dim HayError As Boolean
    ''' <summary>
    ''' Holds the six description lines joined by Valida_Texto and is passed to Grabar_Descripcion.
    ''' </summary>
    Dim Matriz As String
    Dim wDate As Date
    ''' <summary>
    ''' Shared by every BuscarEnComboBox call in Mostrar_Prd, and each SelectedIndex is then taken
    ''' from it.
    ''' </summary>
    Dim qb As Integer = 0
    '
    Private Sub IN2001a_Load()

    End Sub

    ''' <summary>
    ''' ShowDialog blocks, so this call returns only after the form closes through save, delete or
    ''' cancel.
    ''' </summary>
    Public Sub FactIn2001a(ByRef pww20p As clInv20)
        Me.Text = Name & ", Operador: " &
                  SaguFact.SegSagu.Wp03a.P03aNombre.Trim() & ", Nivel: " & SaguFact.SegSagu.Wp03a.P03aNIV

        ' Every helper reads ww20p, so it must be stored before ValidaPrd runs.
        Me.ww20p = pww20p
        Me.HayError = False
        Call ValidaPrd()
        Me.ShowDialog()
    End Sub
    '
    Private Sub ValidaPrd()
        BtnEliminar.Visible = False
        ' The record is read only when a code is given and it is not yet loaded; a code of 0 goes
        ' straight to the new-product path.
        If ww20p.I20Cod > 0 And ww20p.Existe = False Then
            ww20p.LeeReg()
        End If
        ' Existe, after the read, decides between a new product (defaults, no delete button) and
        ' an edit.
        If ww20p.Existe = False Then
            Call NoExistePrd()
        Else
            BtnEliminar.Visible = True
        End If
        ' Must come after NoExistePrd so the defaults are what the boxes show.
        Call Mostrar_Prd()
        Call Mostrar_Texto()
        Me.Refresh()
    End Sub
    '
    Private Sub Mostrar_Prd()
        TxtI20Cia.Text = ww20p.I20Cia
        TxtI20Tip.Text = ww20p.I20Tip
        TxtI20Cod.Text = ww20p.I20Cod
        TxtI20Nam.Text = ww20p.I20Nam.Trim
        TxtI20Sit.Text = ww20p.I20Sit
        '
        Try
            ' If reading I20Inc throws, today's date from session memory is shown instead.
            wDate = ww20p.I20Inc
        Catch ex As Exception
            wDate = SaguFact.FacDTMem.ww00a.I00Hoy
        End Try
        LblFecha.Text = "Inc. el: " & String.Format("{0:dd-MMM-yyyy}", wDate)
        ' The retirement date is appended only when the situation code is anything other than "A".
        If Not ww20p.I20Sit = "A" Then
            LblFecha.Text &= ", Ret.: " & ww20p.I20Ret
        End If
        TxtI20Ara.Text = ww20p.I20Ara
        TxtI20Prv.Text = ww20p.I20Prv
        TxtI20Lin.Text = ww20p.I20Lin
        TxtI20Sln.Text = ww20p.I20Sln
        TxtI20Fx1.Text = ww20p.I20Fx1
        TxtI20Fx2.Text = ww20p.I20Fx2
        TxtI20Fra.Text = ww20p.I20Fra
        TxtI20Pak.Text = ww20p.I20Pak
        TxtI20Vcm.Text = ww20p.I20Vcm
        TxtI20Tda.Text = ww20p.I20Tda
        TxtI20Ps1.Text = ww20p.I20Ps1
        TxtI20Ps2.Text = ww20p.I20Ps2
        TxtI20Tm1.Text = ww20p.I20Tm1
        TxtI20Tm2.Text = ww20p.I20Tm2
        TxtI20Tm3.Text = ww20p.I20Tm3
        TxtI20Tm4.Text = ww20p.I20Tm4
        TxtI20Tdm.Text = ww20p.I20Tdm
        TxtI20Maq.Text = ww20p.I20Maq
        TxtI20Min.Text = ww20p.I20Min
        TxtI20Max.Text = ww20p.I20Max

        LblCiaNam.Text = SaguFact.FacDTMem.ww01a.I01Nom
        LblTipNam.Text = ww20p.I10Nam.Trim
        LblE10Nam.Text = ww20p.E10Nam.Trim
        LblI11Nam.Text = ww20p.I11Nam.Trim
        LblI12Nam.Text = ww20p.I12Nam.Trim
        '
        ' Combos
        '
        If ww20p.Existe Then
            ' Only existing products sync this combo; for a new one it stays hidden and TxtI20Sit
            ' keeps "A".
            SaguFact.FacDTMem.BuscarEnComboBox(CBI20Sit, qb, TxtI20Sit.Text)
            CBI20Sit.SelectedIndex = qb
        End If
        ' These combos are always positioned from the code held in their text box.
        SaguFact.FacDTMem.BuscarEnComboBox(CBI20Tda, qb, TxtI20Tda.Text)
        CBI20Tda.SelectedIndex = qb
        SaguFact.FacDTMem.BuscarEnComboBox(CBI20Fx1, qb, TxtI20Fx1.Text)
        CBI20Fx1.SelectedIndex = qb
        SaguFact.FacDTMem.BuscarEnComboBox(CBI20Ps1, qb, TxtI20Ps1.Text)
        CBI20Ps1.SelectedIndex = qb
        SaguFact.FacDTMem.BuscarEnComboBox(CBI20Tm1, qb, TxtI20Tm1.Text)
        CBI20Tm1.SelectedIndex = qb
    End Sub
    Private Sub Mostrar_Texto()
        ' Loads the description rows into ww20p.ww20t; if none exist the six boxes keep their
        ' current text.
        ww20p.Ubicar_Descripcion()
        If ww20p.ww20t.Existe = False Then
            Exit Sub
        End If
        ' Each row's I20XSeq picks a box, 0 to TxtI20x01 through 5 to TxtI20x06; other sequence
        ' values are ignored and a repeated one overwrites.
        For Each Fila As DataRow In ww20p.ww20t.DT20T.Rows
            ww20p.ww20t.I20XSeq = Fila("I20XSeq")
            ww20p.ww20t.I20XNam = Fila("I20XNam")
            If ww20p.ww20t.I20XSeq = 0 Then
                TxtI20x01.Text = ww20p.ww20t.I20XNam
            End If
            If ww20p.ww20t.I20XSeq = 1 Then
                TxtI20x02.Text = ww20p.ww20t.I20XNam
            End If
            If ww20p.ww20t.I20XSeq = 2 Then
                TxtI20x03.Text = ww20p.ww20t.I20XNam
            End If
            If ww20p.ww20t.I20XSeq = 3 Then
                TxtI20x04.Text = ww20p.ww20t.I20XNam
            End If
            If ww20p.ww20t.I20XSeq = 4 Then
                TxtI20x05.Text = ww20p.ww20t.I20XNam
            End If
            If ww20p.ww20t.I20XSeq = 5 Then
                TxtI20x06.Text = ww20p.ww20t.I20XNam
            End If
        Next
    End Sub
    '
    Private Sub NoExistePrd()
        ' BtnCodFab_Click builds its key from this product's company, type and code, so the button
        ' is hidden while the product is new.
        BtnCodFab.Visible = False
        ' The defaults go to the record, which Mostrar_Prd then shows, so a product saved before
        ' in the same window does not lend its values.
        ww20p.I20Nam = " "
        ww20p.I20Sit = "A"
        ' Hidden, so the situation stays "A" through TxtI20Sit for a new product.
        CBI20Sit.Visible = False
        ww20p.I20Lin = 0
        ww20p.I11Nam = " "
        ww20p.I20Sln = 0
        ww20p.I12Nam = " "
        ww20p.I20Fx1 = "N"
        ww20p.I20Fx2 = 1
        ww20p.I20Pak = " "

    End Sub
    '
    Private Sub ValidaResto()
        ' Cleared so each attempt starts without the message or flag of the previous one.
        HayError = False
        TxtError = ""

        ww20p.I20Nam = TxtI20Nam.Text.Trim.ToUpper
        ' Changing the situation to "R" stamps I20Ret with today; changing to any other code keeps
        ' the old retirement date.
        If Not ww20p.I20Sit = TxtI20Sit.Text Then
            If TxtI20Sit.Text = "R" Then
                ww20p.I20Ret = SaguFact.FacDTMem.ww00a.I00Hoy
            End If
            ww20p.I20Sit = TxtI20Sit.Text
        End If

        ww20p.I20Ara = TxtI20Ara.Text
        ww20p.I20Prv = TxtI20Prv.Text
        ww20p.I20Lin = TxtI20Lin.Text
        ww20p.I20Sln = TxtI20Sln.Text
        ww20p.I20Fx1 = TxtI20Fx1.Text
        ww20p.I20Fx2 = TxtI20Fx2.Text
        ww20p.I20Fra = TxtI20Fra.Text.Trim.ToUpper
        ww20p.I20Pak = TxtI20Pak.Text.Trim.ToUpper
        ww20p.I20Vcm = TxtI20Vcm.Text
        ww20p.I20Tda = TxtI20Tda.Text
        ww20p.I20Ps1 = TxtI20Ps1.Text
        ww20p.I20Ps2 = TxtI20Ps2.Text
        ww20p.I20Tm1 = TxtI20Tm1.Text
        ww20p.I20Tm2 = TxtI20Tm2.Text
        ww20p.I20Tm3 = TxtI20Tm3.Text
        ww20p.I20Tm4 = TxtI20Tm4.Text
        ww20p.I20Tdm = TxtI20Tdm.Text
        ww20p.I20Maq = TxtI20Maq.Text
        ww20p.I20Min = TxtI20Min.Text
        ww20p.I20Max = TxtI20Max.Text
        '
        If HayError = False Then
            Call Valida_Nam()
        End If
        If HayError = False Then
            Call Valida_Texto()
        End If
        ' Shows any pending message and clears TxtError.
        Call Mostrar_Error()

    End Sub
    '
    Private Sub Mostrar_Error()
        ' An empty message shows nothing, so calling this after a clean validation is harmless.
        If TxtError.Length > 0 Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        TxtError = ""
    End Sub
    Private Sub Valida_Nam()
        ' I20Nam was trimmed in ValidaResto, so a name of only spaces has length 0 and fails here.
        If ww20p.I20Nam.Length < 1 Then
            TxtError = "Debe escribir la Descripcion o Nombre del Producto"
            HayError = True
        Else
            ' A blank I20Fra or I20Pak is saved as "N/A" instead of empty.
            If ww20p.I20Fra.Length < 1 Then
                ww20p.I20Fra = "N/A"
            End If
            If ww20p.I20Pak.Length < 1 Then
                ww20p.I20Pak = "N/A"
            End If
            If ww20p.I20Lin = 0 Then
                TxtError = "Debe Colocar el Numero de la Linea"
                HayError = True
                Mostrar_Error()
                Call Ver_Lineas()
            Else
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' Every piece is followed by ¬, so empty lines keep their place; for "ROJO", "GRANDE" and four
    ''' empty boxes the result is "ROJO¬GRANDE¬¬¬¬¬".
    ''' </summary>
    Private Sub Valida_Texto()
        'Vamos a concatenar las 6 zonas de texto en esta matriz
        'Y separala con el caracter de esta letra (¬)
        Matriz = TxtI20x01.Text.Trim & "¬" & TxtI20x02.Text.Trim & "¬" & TxtI20x03.Text.Trim & "¬" & TxtI20x04.Text.Trim & "¬" & TxtI20x05.Text.Trim & "¬" & TxtI20x06.Text.Trim & "¬"
    End Sub

    Private Sub Ver_Lineas()
        ' The picker is shown through IN1106a; a Nothing result means no choice, and the record is
        ' left unchanged.
        With IN1106a
            .PrgIn1106a(0)
            If .RetornoIN1106a Is Nothing Then
                Exit Sub
            End If
            ' The chosen line and sub-line go to ww20p, their boxes (read by the next save) and the
            ' name labels.
            ww20p.I20Lin = .RetornoIN1106a.I11Lin
            TxtI20Lin.Text = ww20p.I20Lin
            LblI11Nam.Text = .RetornoIN1106a.I11Nam
            ww20p.I20Sln = .RetornoIN1106a.I12Sub
            TxtI20Sln.Text = ww20p.I20Sln
            LblI12Nam.Text = .RetornoIN1106a.I12Nam
        End With
    End Sub
    '
    Private Sub BtnInsertar_Click(sender As Object, e As EventArgs) Handles BtnInsertar.Click
        ' ValidaResto copies the boxes into ww20p before validating, so a rejected attempt still
        ' leaves the edited values in the record.
        Call ValidaResto()
        If HayError Then Exit Sub

        ' The message is built before the write so the error box can say which operation failed.
        TxtError = "Operacion Errada "
        If ww20p.Existe = False Then
            TxtError &= "Grabando un nuevo Producto "
            ww20p.GrabaReg()
        Else
            TxtError &= "Modificando un nuevo Producto "
            ww20p.ModificarReg()
        End If
        ' On a failed write the form closes without saving the description lines; they are written
        ' only after the record itself succeeds.
        If ww20p.IOerror Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Close()
        Else
            Call Valida_Texto()
            ww20p.Grabar_Descripcion(Matriz)
            Close()
        End If
    End Sub
    '
    Private Sub BtnEliminar_Click(sender As Object, e As EventArgs) Handles BtnEliminar.Click
        ' If the integrity check sets ww20p.HayError, its message is shown and nothing is deleted.
        ww20p.Chequea_Integridad()
        If ww20p.HayError Then
            TxtError = ww20p.TxtError
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ww20p.EliminaReg()
        If ww20p.IOerror = False Then
            MessageBox.Show(" Registro Eliminado correctamente ", PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Close()
        Else
            MessageBox.Show(" No se pudo ELIMINAR su Registro", PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' After a failed delete the form stays open.
            HayError = True
            Exit Sub
        End If
    End Sub
    '
    Private Sub ValNro_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtI20Lin.KeyPress,
                                                                                  TxtI20Max.KeyPress,
                                                                                  TxtI20Min.KeyPress,
                                                                                  TxtI20Prv.KeyPress,
                                                                                  TxtI20Sln.KeyPress,
                                                                                  TxtI20Tm1.KeyPress,
                                                                                  TxtI20Fx2.KeyPress,
                                                                                  TxtI20Ps1.KeyPress,
                                                                                  TxtI20Ara.KeyPress,
                                                                                  TxtI20Tda.KeyPress

        ' Accepts digits, backspace, period and comma; any other key is swallowed by setting
        ' Handled to True.
        Dim k As Char = e.KeyChar
        If (k >= "0"c AndAlso k <= "9"c) Or k = ChrW(Keys.Back) Or CStr(k) = "." Or CStr(k) = "," Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    '
    Private Sub ValDec_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtI20Tm4.KeyPress,
                                                                                  TxtI20Tm3.KeyPress,
                                                                                  TxtI20Tm2.KeyPress,
                                                                                  TxtI20Ps2.KeyPress
        ' Accepts only digits and backspace, so no decimal separator can be typed in these boxes.
        Dim k As Char = e.KeyChar
        If (k >= "0"c AndAlso k <= "9"c) Or (k = ChrW(Keys.Back)) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub CBI20Sit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBI20Sit.SelectedIndexChanged
        ' Each item's first character is the stored code; for example, an item starting with "R"
        ' puts "R" in TxtI20Sit, which ValidaResto then compares with the record.
        TxtI20Sit.Text = CBI20Sit.SelectedItem.substring(0, 1)
    End Sub
    Private Sub CBI20Tda_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBI20Tda.SelectedIndexChanged
        TxtI20Tda.Text = CBI20Tda.SelectedItem.substring(0, 1)
    End Sub

    Private Sub CBI20Fx1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBI20Fx1.SelectedIndexChanged
        TxtI20Fx1.Text = CBI20Fx1.SelectedItem.substring(0, 1)
    End Sub
    Private Sub CBI20Ps1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBI20Ps1.SelectedIndexChanged
        TxtI20Ps1.Text = CBI20Ps1.SelectedItem.substring(0, 1)
    End Sub
    Private Sub CBI20Tm1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBI20Tm1.SelectedIndexChanged
        TxtI20Tm1.Text = CBI20Tm1.SelectedItem.substring(0, 1)
    End Sub

    Private Sub BtnCodFab_Click(sender As Object, e As EventArgs) Handles BtnCodFab.Click
        ' A new clInv21 keyed by this product's company, type and code is handed to IN2101a.
        ww21f = New clInv21
        ww21f.I21Cia = ww20p.I20Cia
        ww21f.I21Tip = ww20p.I20Tip
        ww21f.I21Cod = ww20p.I20Cod

        Dim wwFrm As New IN2101a
        wwFrm.PrgIn2101a(ww21f)
    End Sub
End Class
