' Shows one branch of a company in a read-only dialog, with its codes turned into readable labels.
' PrgIn0201a loads the branch by company and branch number into ww02, fills the fields through
' Mostrar_Datos and then opens the form modally. Mostrar_Datos ends by calling AnalizarValores,
' which reads the text boxes just filled. If the branch is not found, an error text is stored and
' the dialog is never shown.
Imports SaguFact

Public Class In0201a
    Dim TxtError As String = ""
    ''' <summary>
    ''' Branch record filled by PrgIn0201a; Mostrar_Datos reads it, so it stays Nothing until then.
    ''' </summary>
    Dim ww02 As clInv02 = Nothing

    Public Sub PrgIn0201a(ByVal CodCia As Integer, ByVal CodAge As Integer)
        Me.Text = Me.Name & " Operador: " & SegSagu.Wp03a.P03aNIV & ", Nivel: " & SegSagu.Wp03a.P03aNIV

        ' The branch is read whole into its own record, so the session's branch (FacDTMem.ww02a)
        ' stays as it is.
        ww02 = New clInv02
        ' Lee_Una_Age looks the branch up by these two keys, so both must be set before the call.
        ww02.I02Cia = CodCia : ww02.I02Age = CodAge
        ww02.Lee_Una_Age()
        If Not ww02.Existe Then
            TxtError = "En la Compañia: " & CodCia & ", No Existe la Agencia Numero: " & CodAge : Me.Close()
            Exit Sub
        End If

        ' Fields are filled before ShowDialog, which blocks until the form closes.
        Mostrar_Datos()
        Me.ShowDialog()
    End Sub

    Private Sub Mostrar_Datos()
        TxtCodCia.Text = ww02.I02Cia
        ' Company name comes from the session's company record, not from ww02.
        LblNamCia.Text = FacDTMem.ww01a.I01Nom
        TxtCodAge.Text = ww02.I02Age
        LblNamAge.Text = ww02.I02Nam
        TxtDir.Text = ww02.I02Di1 & ", " & ww02.I02Di2
        TxtEdo.Text = ww02.I02Edo
        LblEdo.Text = ww02.U53Nam
        TxtPob.Text = ww02.I02Pob
        LblPob.Text = ww02.U54Nam
        TxtReg.Text = ww02.I02Reg
        TxtZop.Text = ww02.I02Zpt
        TxtTlf1.Text = ww02.I02Tlf
        TxtSit.Text = ww02.I02Sit
        TxtFehIng.Text = ww02.I02Fehinc
        TxtFehEgr.Text = ww02.I02Fehegr
        TxtUso.Text = ww02.I02Uso
        TxtTip.Text = ww02.I02Tip
        AnalizarValores()
    End Sub

    Private Sub AnalizarValores()
        ' Only "A" hides the withdrawal date; other codes keep it visible.
        Select Case TxtSit.Text
            Case "A"
                LblSit.Text = "Activo"
                LblFechaRet.Visible = False : TxtFehEgr.Visible = False
            Case "R"
                LblSit.Text = "Retirado"
            Case "S"
                LblSit.Text = "Solo Ref."
            Case Else
                LblSit.Text = "Valor no Reconocido"
        End Select

        ' Codes are compared as text, so "3" shows "Valor no Reconocido".
        Select Case TxtUso.Text
            Case "0"
                LblUso.Text = "Disponible"
            Case "1"
                LblUso.Text = "CIerre de Día"
            Case "2"
                LblUso.Text = "Cierre de Mes"
            Case "9"
                LblUso.Text = "Bloqueada"
            Case Else
                LblUso.Text = "Valor no Reconocido"
        End Select

        Select Case TxtTip.Text
            Case "0"
                LblTip.Text = "Normal"
            Case "1"
                LblTip.Text = "Virtual"
            Case "2"
                LblTip.Text = "Vendedor (Maletin)"
            Case "4"
                LblTip.Text = "Consignacion"
            Case Else
                LblTip.Text = "Valor no Reconocido"
        End Select
    End Sub

    ''' <summary>
    ''' Closing ends ShowDialog and returns control to PrgIn0201a.
    ''' </summary>
    Private Sub BtnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

End Class
