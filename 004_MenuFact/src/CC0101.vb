''' <summary>
''' Looks up an existing client by code, or checks that a new client's identification (a one-letter
''' prefix plus a number) is not already on file, then passes the record to CC0101a for maintenance.
''' FactCc0101 fills the fields from its arguments. When a code or number is given, it validates at
''' once and shows the dialog only on error. ValidaTodo puts a new clClt01 in ww01, which ValidaClt1
''' and ValidaClt2 fill and read and which LlamaCC0101a hands on. HayError and TxtError carry the
''' outcome between these steps. RetornoCC0101 stays Nothing unless ww01.Existe is true after
''' maintenance, so callers must test it.
''' </summary>
Public Class CC0101
    Private ww01 As clClt01 = Nothing
    Public RetornoCC0101 As RetornoCC0101 = Nothing
    Private PrgTitulo As String = "Ficha de Clientes"
    Private TxtError As String
    Private HayError As Boolean
    Private IN49 As Boolean
    Private SavClt As Integer = 0
    Private SavRf1 As String = " "
    Private SavRf2 As Integer = 0

Public Sub FactCc0101(pRf1 As String, pRf2 As Integer, pClt As Integer)

        Me.Text = Me.Name & ", Operador: " & SaguFact.SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SaguFact.SegSagu.Wp03a.P03aNIV
        ' Any prefix that is blank or longer than one character becomes a single space, which
        ' reaches Case Else below.
        SavRf1 = pRf1.Trim.ToUpper
        If SavRf1 = "" Then SavRf1 = " "
        If SavRf1.Length > 1 Then SavRf1 = " "
        SavRf2 = pRf2
        SavClt = pClt

        ComboRf1.Enabled = False
        TxtC01Rf1.Text = SavRf1
        ' Setting SelectedIndex raises ComboRf1_SelectedIndexChanged, which overwrites TxtC01Rf1
        ' and SavRf1 with the first character of the chosen item.
        Select Case SavRf1
            Case "V"
                ComboRf1.SelectedIndex = 0
            Case "E"
                ComboRf1.SelectedIndex = 1
            Case "J"
                ComboRf1.SelectedIndex = 2
            Case "G"
                ComboRf1.SelectedIndex = 3
            ' For an unrecognised prefix, the third entry is preselected and the combo is unlocked
            ' so the user can choose. For known prefixes the combo stays locked.
            Case Else
                ComboRf1.SelectedIndex = 2
                ComboRf1.Enabled = True
        End Select

        TxtC01Rf2.Focus()
        If SavRf2 = 0 Then
            TxtC01Rf2.Text = ""
        Else
            TxtC01Rf2.Text = SavRf2
        End If
        If SavClt = 0 Then
            TxtC01COD.Text = ""
        Else
            TxtC01COD.Text = SavClt
        End If
        ' With neither a code nor a number there is nothing to validate, so the form simply waits
        ' for input.
        If SavClt = 0 And SavRf2 = 0 Then
            Me.ShowDialog()
        Else
            ValidaTodo()
            If HayError Then
                Me.ShowDialog()
            Else
                LlamaCC0101a()
            End If
        End If
    End Sub
    Private Sub ValidaTodo()
        HayError = False
        TxtError = ""
        ' Each validation starts from a fresh clClt01, so values left by an earlier lookup do not
        ' become keys for LeeReg.
        ww01 = New clClt01
        If Not HayError Then
            ValidaClt1()
        End If
        If HayError Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        TxtError = ""
    End Sub
    Private Sub ValidaClt1()
        ww01.C01Cod = 0
        If TxtC01COD.Text.Length > 0 Then ww01.C01Cod = TxtC01COD.Text
        ' A code of zero means an unknown client code, so validation switches to the
        ' identification-number path used for new clients.
        If ww01.C01Cod = 0 Then
            ValidaClt2()
            Exit Sub
        End If
        TxtC01Rf1.Text = ""
        TxtC01Rf2.Text = ""
        ww01.wRango = 0
        ww01.LeeReg()
        If ww01.Existe = False Then
            TxtError = "NO existe un CLIENTE con el codigo: " & ww01.C01Cod.ToString &
                            vbCrLf & "Para INCORPORAR deje el Codigo en BLANCO " &
                            vbCrLf & "y coloque solo la Cedula o el R.I.F."
            HayError = True
            TxtC01COD.Text = ""
            TxtC01COD.Focus()
        End If
    End Sub
    Private Sub ValidaClt2()
        TxtC01Rf1.Text = ComboRf1.SelectedItem.substring(0, 1)
        ww01.C01Rf1 = TxtC01Rf1.Text
        ww01.C01Rf2 = 0
        If TxtC01Rf2.Text.Length > 0 Then ww01.C01Rf2 = TxtC01Rf2.Text
        ' Only the "E" prefix may have an empty number. Every other prefix needs a nonzero number
        ' before a new client can be added.
        If ww01.C01Rf1 <> "E" Then
            If ww01.C01Rf2 = 0 Then
                TxtError = "Para INCORPORAR un Cliente NUEVO, debe colocar el Número de Cédula ó de R.I.F. VALIDO"
                HayError = True
                TxtC01Rf2.Focus()
                Exit Sub
            End If
        End If
        ' The lookup uses prefix and number, with the code cleared. A match fills the form with
        ' the existing client and reports a duplicate. No match leaves Existe false, so CC0101a
        ' receives a new record.
        If ww01.C01Rf2 > 0 Then
            ww01.wRango = 0
            ww01.C01Cod = 0
            ww01.C01Sit = " "
            ww01.LeeReg()
            If ww01.Existe = True Then
                MuestraCLiente()
                TxtError = "Ya existe un Cliente con ese Numero de "
                If ww01.C01Rf1 = "V" Then
                    TxtError = TxtError & "Cedula"
                Else
                    TxtError = TxtError & "RIF o Identificacion"
                End If
                HayError = True
            End If
        End If
    End Sub
    Private Sub MuestraCLiente()
        TxtC01COD.Text = ww01.C01Cod
        TxtC01Rf1.Text = ww01.C01Rf1
        TxtC01Rf2.Text = ww01.C01Rf2
        SavRf1 = TxtC01Rf1.Text
        SavRf2 = TxtC01Rf2.Text
    End Sub
    Private Sub LlamaCC0101a()
        ' MantClt01A gets the same ww01 instance. Existe is read only after it returns.
        Me.Visible = False
        Dim Some As New CC0101a
        Some.MantClt01A(ww01)
        If ww01.Existe = True Then
            RetornoCC0101 = New RetornoCC0101
            RetornoCC0101.C01Cod = ww01.C01Cod
            RetornoCC0101.C01Naml = ww01.C01NamL
        End If
        Me.Visible = True
        Me.Close()
    End Sub
    ''' <summary>
    ''' If the search dialog returns no selection, nothing changes. Otherwise the chosen code goes
    ''' through the same validation as a typed code.
    ''' </summary>
    Private Sub ConsultaClt()
        Dim Some As New CC0106b
        Some.FactCC0106b(" ")
        If Some.RetornoCC0106b Is Nothing Then Exit Sub
        TxtC01COD.Text = Some.RetornoCC0106b.C01COD
        ValidaTodo()
        If Not HayError Then
            LlamaCC0101a()
        End If
        TxtC01Rf2.Text = ""
    End Sub
    ''' <summary>
    ''' Typing is limited to digits and backspace. All other keys are swallowed.
    ''' </summary>
    Private Sub SoloNumeros_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtC01COD.KeyPress, TxtC01Rf2.KeyPress
        Dim Grupo As Char
        Grupo = e.KeyChar
        If (Grupo >= "0"c AndAlso Grupo <= "9"c) Or Grupo = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub ComboRf1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboRf1.SelectedIndexChanged
        TxtC01Rf1.Text = ComboRf1.SelectedItem.substring(0, 1)
        SavRf1 = TxtC01Rf1.Text
    End Sub
    Private Sub BtnValidar_Click(sender As Object, e As EventArgs) Handles BtnValidar.Click
        ValidaTodo()
        If Not HayError Then
            LlamaCC0101a()
        End If
    End Sub
    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        ConsultaClt()
    End Sub
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
''' <summary>
''' Result handed back to the caller: the client code and the C01NamL value of the maintained
''' record.
''' </summary>
Public Class RetornoCC0101
    Public C01Cod As Integer
    Public C01Naml As String
End Class
