''' <summary>
''' Edits one transaction definition held in a clInv05 record inside a modal form. FactIn0505a
''' stores the record in ww05, applies defaults that depend on I05Trn1, then loads the saved values
''' over them when the record exists, and finally shows the dialog. Each combo box's
''' SelectedIndexChanged handler copies the leading code of the chosen item into a matching text
''' box. The Validar button checks the name, level and counterpart fields in that order, then writes
''' every text-box code back into ww05. ww05 must be set before any other member runs, because they
''' all read it.
''' </summary>
Public Class IN0505a
    ''' <summary>
    ''' Set only in FactIn0505a; every other method reads it without a null check.
    ''' </summary>
    Private ww05 As clInv05 = Nothing
    Private Tabla As String
    Private Campos As String
    Private Filtro As String
    Private Valores As String
    Private PrgTitulo As String = " IN0505a - Consulta de Transacciones "
    Private TxtError As String
    ''' <summary>
    ''' Raised by the three validators; ValidaResto tests it before each later step so that it stops
    ''' at the first failure.
    ''' </summary>
    Private HayError As Boolean
    Private StatusValida As Boolean
    Private IN49 As Boolean
    Private QueItem As Integer = 0
    Private Numero As Integer

    ''' <summary>
    ''' Defaults go in first so that MostrarValores can overwrite them for an existing record; a new
    ''' record keeps the defaults and only has its name cleared. ShowDialog blocks until the form
    ''' closes, and the function returns "Ok" whether or not anything was validated.
    ''' </summary>
    Public Function FactIn0505a(ByRef pww05 As clInv05) As String
        Me.Text = Me.Name & ", Operador: " & SaguFact.SegSagu.Wp03a.P03aNIV & ", Nivel: " & SaguFact.SegSagu.Wp03a.P03aNIV

        ww05 = pww05
        TxtI05TRN.Text = ww05.I05TRN

        ValoresDefault()

        If Not ww05.Existe Then
            Limpia_Valores()
        Else
            MostrarValores()
        End If

        Me.ShowDialog()

        Return "Ok"
    End Function

    ''' <summary>
    ''' Each SelectedIndex assignment fires the combo's change handler, so the code text boxes fill
    ''' here too. The base indexes apply to every type, and I05Trn1 values 1, 2 and 3 then override
    ''' a subset of them. For example, with 3, PRN becomes index 1, PQD 3, Csg and CEX 1, and COR
    ''' 11. Any other value keeps the base indexes.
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
            BoxI05CEX.SelectedIndex = 1
            BoxI05COR.SelectedIndex = 11
        End If
    End Sub

    ''' <summary>
    ''' Level and counterpart go straight into text boxes; every other field selects the combo item
    ''' whose code matches the stored value.
    ''' </summary>
    Private Sub MostrarValores()
        TxtI05NOM.Text = ww05.I05NOM
        BoxComun(ww05.I05LOK, BoxI05LOK)
        TxtI05NIV.Text = ww05.I05NIV
        BoxComun(ww05.I05PRN, BoxI05PRN)
        BoxComun(ww05.I05PQD, BoxI05PQD)
        TxtI05TRX.Text = ww05.I05TRX
        BoxComun(ww05.I05ISG, BoxI05Isg)       'Signo que Genera la Operacion                     

        BoxComun(ww05.I05IEX, BoxI05IEX)       'Acumulador que Lleva el Control de Entrada        
        BoxComun(ww05.I05IXX, BoxI05IXX)       'Acumulador que Lleva el Control de Salida         
        BoxComun(ww05.I05AGE, BoxI05AGE)       'Exige Una Agencia o Sucursal                  
        BoxComun(ww05.I05CAP, BoxI05CAP)       'Genera una Nueva Capa de Inventario           
        BoxComun(ww05.I05CHK, BoxI05CHK)       'Chequea Existencia Para no Dejarlo en Credito    
        BoxComun(ww05.I05ORI, BoxI05ORI)       'Origen o Naturaleza       
        BoxComun(ww05.I05CSG, BoxI05Csg)      'Signo que Genera la Operación
        BoxComun(ww05.I05CEX, BoxI05CEX)      'Documento Nuevo o a Otro Documento
        ' COR items begin with two-character codes, so a one-character value such as "5" is padded
        ' to "05". Otherwise BoxComun would compare "5" with the first character "0" of item "05"
        ' and fail to match.
        Dim xCodigo As String = ww05.I05COR
        If xCodigo.Length < 2 Then xCodigo = "0" & xCodigo
        BoxComun(xCodigo, BoxI05COR)          'Origen de Movimientos Contables Cuentase x Cobrar a Clientes
    End Sub

    ''' <summary>
    ''' Steps through the items from index 0, selecting each one so its change handler fires. It
    ''' compares the item's prefix of the same length as wValor and stops at the first match. With
    ''' no match, the last item remains selected. An empty wValor matches item 0. An item shorter
    ''' than wValor makes Substring throw.
    ''' </summary>
    Private Sub BoxComun(ByRef wValor As String, ByRef wbox As ComboBox)
        Dim wLenValor As Integer = wValor.Length
        Dim wValor2 As String = ""
        For i = 0 To wbox.Items.Count - 1
            wbox.SelectedIndex = i
            wValor2 = wbox.SelectedItem.Substring(0, wLenValor)
            If wValor2 = wValor Then Exit Sub
        Next i
    End Sub

    ''' <summary>
    ''' Only the name is cleared, because the combos and numeric boxes already hold the values set
    ''' by ValoresDefault.
    ''' </summary>
    Private Sub Limpia_Valores()
        TxtI05NOM.Text = ""
    End Sub

    Private Sub BtnValidar_Click(sender As Object, e As EventArgs) Handles BtnValidar.Click
        HayError = False
        ValidaResto()
    End Sub
    ''' <summary>
    ''' Name, level and counterpart are written into ww05 by their own validators, so a later
    ''' failure leaves the earlier fields already updated. The codes below come from the text boxes
    ''' that the combo handlers keep in step.
    ''' </summary>
    Private Sub ValidaResto()
        HayError = False
        If Not HayError Then ValidaNombre()
        If Not HayError Then ValidaNivel()
        If Not HayError Then ValidaContraPartida()
        If Not HayError Then
            ww05.I05LOK = TxtI05LOK.Text
            ww05.I05PRN = TxtI05PRN.Text
            ww05.I05PQD = TxtI05PQD.Text
            ww05.I05ISG = TxtI05ISG.Text       'Signo que Genera la Operacion                     

            ww05.I05IEX = TxtI05IEX.Text          'Acumulador que Lleva el Control de Entrada        
            ww05.I05IXX = TxtI05IXX.Text          'Acumulador que Lleva el Control de Salida         
            ww05.I05AGE = TxtI05AGE.Text          'Exige Una Agencia o Sucursal                  
            ww05.I05CAP = TxtI05CAP.Text          'Genera una Nueva Capa de Inventario           
            ww05.I05CHK = TxtI05CHK.Text          'Chequea Existencia Para no Dejarlo en Credito    
            ww05.I05ORI = TxtI05ORI.Text          'Origen o Naturaleza       
            ww05.I05CSG = TxtI05CSG.Text          'Signo que Genera la Operación
            ww05.I05CEX = TxtI05CEX.Text          'Documento Nuevo o a Otro Documento
            ww05.I05COR = TxtI05COR.Text          'Origen de Movimientos Contables Cuentase x Cobrar a Clientes
        End If
    End Sub
    ''' <summary>
    ''' The trimmed name is stored before the empty check, so spaces alone count as empty. On
    ''' success, focus moves on to the first combo.
    ''' </summary>
    Private Sub ValidaNombre()
        ww05.I05NOM = TxtI05NOM.Text.Trim
        If ww05.I05NOM = "" Then
            MessageBox.Show(" Debe escribir Nombre de la Transacción ", PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
            TxtI05NOM.Focus()
            Exit Sub
        Else : BoxI05LOK.Focus()
        End If
    End Sub
    Private Sub ValidaNivel()
        ' A blank level is saved as 0. TryParse still runs because text can reach the box by
        ' routes other than keystrokes, such as paste.
        If TxtI05NIV.Text = "" Then TxtI05NIV.Text = "0"
        Dim wNiv As Integer
        If Not Integer.TryParse(TxtI05NIV.Text, wNiv) Then
            MessageBox.Show(" El Nivel debe ser numérico ", PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
            TxtI05NIV.Focus()
            Exit Sub
        End If
        ww05.I05NIV = wNiv
    End Sub
    Private Sub ValidaContraPartida()
        ' The same rule as the level: blank becomes 0, and non-numeric text stops validation.
        If TxtI05TRX.Text = "" Then TxtI05TRX.Text = "0"
        Dim wTrx As Integer
        If Not Integer.TryParse(TxtI05TRX.Text, wTrx) Then
            MessageBox.Show(" La Contrapartida debe ser numérica ", PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
            TxtI05TRX.Focus()
            Exit Sub
        End If
        ww05.I05TRX = wTrx
    End Sub

    ''' <summary>
    ''' Only digits and backspace get through. Other keys are marked handled, so the box discards
    ''' them.
    ''' </summary>
    Private Sub ValNro_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtI05NIV.KeyPress, TxtI05TRX.KeyPress
        ' Aceptar solo numeros 0-9 
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) Or e.KeyChar = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Closing ends ShowDialog in FactIn0505a. Nothing is validated or saved here.
    ''' </summary>
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The first character of the item is the code stored in the record. MostrarValores relies on
    ''' BoxComun to choose items by this same prefix.
    ''' </summary>
    Private Sub BoxI05LOK_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BoxI05LOK.SelectedIndexChanged
        TxtI05LOK.Text = BoxI05LOK.SelectedItem.Substring(0, 1)
    End Sub

    Private Sub BoxI05PRN_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BoxI05PRN.SelectedIndexChanged
        TxtI05PRN.Text = BoxI05PRN.SelectedItem.Substring(0, 1)
    End Sub

    Private Sub BoxI05PQD_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BoxI05PQD.SelectedIndexChanged
        TxtI05PQD.Text = BoxI05PQD.SelectedItem.Substring(0, 1)
    End Sub

    Private Sub BoxI05ISG_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BoxI05Isg.SelectedIndexChanged
        TxtI05ISG.Text = BoxI05Isg.SelectedItem.Substring(0, 1) 'Signo que Genera la Operacion    
    End Sub

    Private Sub BoxI05IEX_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BoxI05IEX.SelectedIndexChanged
        TxtI05IEX.Text = BoxI05IEX.SelectedItem.Substring(0, 1)     'Acumulador que Lleva el Control de Entrada        
    End Sub

    Private Sub BoxI05IXX_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BoxI05IXX.SelectedIndexChanged
        TxtI05IXX.Text = BoxI05IXX.SelectedItem.Substring(0, 1)     'Acumulador que Lleva el Control de Salida
    End Sub

    Private Sub BoxI05AGE_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BoxI05AGE.SelectedIndexChanged
        TxtI05AGE.Text = BoxI05AGE.SelectedItem.Substring(0, 1)     'Exige Una Agencia o Sucursal                  
    End Sub

    Private Sub BoxI05CAP_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BoxI05CAP.SelectedIndexChanged
        TxtI05CAP.Text = BoxI05CAP.SelectedItem.Substring(0, 1)     'Genera una Nueva Capa de Inventario           
    End Sub

    Private Sub BoxI05CHK_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BoxI05CHK.SelectedIndexChanged
        TxtI05CHK.Text = BoxI05CHK.SelectedItem.Substring(0, 1)     'Chequea Existencia Para no Dejarlo en Credito    
    End Sub

    Private Sub BoxI05ORI_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BoxI05ORI.SelectedIndexChanged
        TxtI05ORI.Text = BoxI05ORI.SelectedItem.Substring(0, 1)     'Origen o Naturaleza       
    End Sub

    Private Sub BoxI05CSG_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BoxI05Csg.SelectedIndexChanged
        TxtI05CSG.Text = BoxI05Csg.SelectedItem.Substring(0, 1)    'Signo que Genera la Operación
    End Sub

    Private Sub BoxI05CEX_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BoxI05CEX.SelectedIndexChanged
        TxtI05CEX.Text = BoxI05CEX.SelectedItem.Substring(0, 1)    'Documento Nuevo o a Otro Documento
    End Sub

    ''' <summary>
    ''' This is the only handler that takes two characters, which matches the padding that
    ''' MostrarValores applies to I05COR.
    ''' </summary>
    Private Sub BoxI05COR_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BoxI05COR.SelectedIndexChanged
        TxtI05COR.Text = BoxI05COR.SelectedItem.Substring(0, 2)    'Origen de Movimientos Contables Cuentase x Cobrar a Clientes
    End Sub
End Class
