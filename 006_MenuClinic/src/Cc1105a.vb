''' <summary>
''' Read-only view of one Accounts Receivable document chosen by its ID: the header fields of Clt11a
''' are copied into text boxes, and the payments applied to it (Clt12a) fill the grid. PrgCc1105a
''' stores the ID, loads the data and then shows the form modally. When the ID is not found only the
''' message is set, and the fields and payments stay empty.
''' </summary>
Public Class Cc1105a
    Private wC11a As ClClt11a = Nothing
    Private wC12a As ClClt12a = Nothing

    Private PrgTitulo As String = "Documento de Cuentas por Cobrar"
    Private SavIde As Integer = 0

    Public Sub PrgCc1105a(pIde As Integer)
        Me.Text = Me.Name & ",  Operator: " & SegLanmedex.Wp03a.P03aNombre.Trim & ", Level: " & SegLanmedex.Wp03a.P03aNIV
        SavIde = pIde
        LblTitulo.Text = PrgTitulo & "  Id: " & SavIde & vbCrLf & ClinDTMem.wg01.G01NAM.Trim
        CargarDocumento()
        Me.ShowDialog()
    End Sub

    Private Sub CargarDocumento()
        wC11a = New ClClt11a
        ' An invoice number of 0 together with the ID asks LeeUnaFactura for this single document.
        wC11a.LeeUnaFactura(ClinDTMem.wg01.G01CIA, 0, SavIde)
        If wC11a.Existe = False Then
            TxtMsg.Text = "No Existe el Documento con ID: " & SavIde
            TxtMsg.BackColor = Color.Maroon
            Exit Sub
        End If
        TxtC11Fac.Text = wC11a.C11Fac
        TxtC11Feh.Text = wC11a.C11Feh
        TxtC11Trn.Text = wC11a.C11Trn & "  " & wC11a.I05Nom.Trim
        TxtC11Doc.Text = wC11a.C11Doc
        TxtC11Clt.Text = wC11a.C11Clt & "  " & wC11a.G11NamClt.Trim
        TxtC11Cus.Text = wC11a.C11Cus & "  " & wC11a.G11NamCus.Trim
        TxtC11Bru.Text = Format(wC11a.C11Bru, "N2")
        TxtC11Iva.Text = Format(wC11a.C11IVA, "N2")
        TxtC11Net.Text = Format(wC11a.C11Net, "N2")
        TxtC11Mov.Text = Format(wC11a.C11Mov, "N2")
        TxtC11Sal.Text = Format(wC11a.C11Sal, "N2")
        TxtC11UPag.Text = wC11a.C11UPag.Trim
        TxtC11Tex.Text = wC11a.C11Tex.Trim

        '===> Pagos aplicados al documento (Clt12a)
        wC12a = New ClClt12a
        ' Payments are found by the document ID held in C12Id11.
        wC12a.C12Id11 = SavIde
        wC12a.LeeReg()
        DgC12.AutoGenerateColumns = False
        DgC12.DataSource = wC12a.Dt12a
        LblCanReg.Text = "Pagos: " & wC12a.Dt12a.Rows.Count
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
