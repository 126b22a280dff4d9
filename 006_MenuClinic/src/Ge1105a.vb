''' <summary>
''' Shows one client's stored record without editing it. PrgGe1105a puts the operator, the code and
''' the company name into the titles and then calls CargarPersona. CargarPersona reads the client by
''' code and fills the text boxes, then binds the address, phone and mail tables to three grids
''' before the dialog opens modally. A code with no record shows a maroon message and leaves every
''' field and grid empty.
''' </summary>
Public Class Ge1105a
    Private wg11 As ClGes11 = Nothing
    Private wg12 As ClGes12 = Nothing
    Private wg13 As ClGes13 = Nothing
    Private wg14 As ClGes14 = Nothing

    Private PrgTitulo As String = "Personal Information (View)"

    Public Sub PrgGe1105a(pCod As Integer)
        Me.Text = Me.Name & ",  Operator: " & SegLanmedex.Wp03a.P03aNombre.Trim & ", Level: " & SegLanmedex.Wp03a.P03aNIV
        LblTitulo.Text = PrgTitulo & "  Code: " & pCod & vbCrLf & ClinDTMem.wg01.G01NAM.Trim
        CargarPersona(pCod)
        Me.ShowDialog()
    End Sub

    Private Sub CargarPersona(pCod As Integer)
        '===> Ges10 + Ges11
        wg11 = New ClGes11
        wg11.G11Cod = pCod
        wg11.LeeReg()
        ' With no record the method returns before anything is loaded, so DgG12, DgG13 and DgG14
        ' are never bound.
        If wg11.Existe = False Then
            TxtMsg.Text = "The Code: " & pCod & " Does Not Exist"
            TxtMsg.BackColor = Color.Maroon
            Exit Sub
        End If
        TxtG11Nam.Text = wg11.G11Nam.Trim
        TxtG11Ape.Text = wg11.G11Ape.Trim
        TxtG11BusNam.Text = wg11.G11BusNam.Trim
        TxtG11Nac.Text = wg11.G11Nac
        TxtG11Sex.Text = wg11.G11Sex
        TxtG11Edc.Text = wg11.G11Edc
        TxtG11Gru.Text = wg11.G11Gru
        ' The classification number and its name are joined by two spaces, so 5 and "NURSE" show
        ' as "5  NURSE".
        TxtG10Que.Text = wg11.G10Que & "  " & wg11.G03qNam.Trim
        TxtG10Sit.Text = wg11.G10Sit
        TxtG10Dpt.Text = wg11.G10Dpt.Trim

        '===> Direcciones, Telefonos y Correos
        wg12 = New ClGes12
        wg12.G12Cod = pCod
        wg12.G12QUE = ""
        wg12.LeeReg()
        DgG12.AutoGenerateColumns = False
        DgG12.DataSource = wg12.Dt12

        wg13 = New ClGes13
        wg13.G13Cod = pCod
        wg13.LeeReg()
        DgG13.AutoGenerateColumns = False
        DgG13.DataSource = wg13.Dt13

        wg14 = New ClGes14
        wg14.G14Cod = pCod
        wg14.LeeReg()
        DgG14.AutoGenerateColumns = False
        DgG14.DataSource = wg14.Dt14
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
