Imports SaguFact

''' <summary>
''' Approval of a sale document of the day (Inv43): when every prior approval is done it is made
''' definitive (sales history Inv33/Inv34, stock, approval mark), its AR documents are created
''' (Clt14, Clt11) and the invoice is printed (IN4321G). A document already approved only goes
''' to printing.
''' </summary>
Public Class IN4302
    Dim ww43 As clInv43 = Nothing
    Dim ww33 As clInv33 = Nothing
    Dim PrgTitulo As String = "IN4302 - Aprobar e Imprimir Documento de Venta "
    Dim TxtError As String = ""
    Dim HayError As Boolean = False

    ''' <summary>
    ''' Entry point from IN4305a with the document it shows. Blocks until the form closes; the
    ''' caller reads the document again afterwards.
    ''' </summary>
    Public Sub PrgIN4302_a(ByRef pww43 As clInv43)
        Text = Text & ", Operador: " & SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SegSagu.Wp03a.P03aNIV
        ww43 = pww43
        TxtAge.Text = ww43.I43Age
        TxtDoc.Text = ww43.I43Doc
        TxtFac.Text = ww43.I43Fact.Trim
        LblClt.Text = ww43.I43Clt & "-" & ww43.C01Nam.Trim
        LblNet.Text = Format(ww43.I43Net, "N2")
        LblNetD.Text = Format(ww43.I43NetD, "N2")
        LblSitu.Text = ww43.I43Situ.Trim
        Muestra_Nivel()
        ShowDialog()
    End Sub

    ''' <summary>
    ''' Level 4 approves and prints, level 5 only prints; the others say what is still pending
    ''' and leave the button off.
    ''' </summary>
    Private Sub Muestra_Nivel()
        BtnAprobar.Enabled = False
        Select Case ww43.NivelAprob
            Case 4
                LblMsg.Text = "Documento listo: se hace DEFINITIVO y se imprime la Factura"
                BtnAprobar.Text = "Aprobar"
                BtnAprobar.Enabled = True
            Case 5
                LblMsg.Text = "Documento Aprobado: falta IMPRIMIR la FACTURA o DEV."
                BtnAprobar.Text = "Imprimir"
                BtnAprobar.Enabled = True
            Case 0
                LblMsg.Text = "Documento ha sido Facturado e Impreso"
            Case 1
                LblMsg.Text = "Tiene PRODUCTOS con PVP Manual Inferior al Permitido"
            Case 2
                LblMsg.Text = "Es una Venta a CREDITO que debe ser Aprobada (IN4357)"
            Case 3
                LblMsg.Text = "La RECOLECTA de Materiales esta Pendiente"
            Case Else
                LblMsg.Text = "Documento En Proceso o con ERROR (Revise)"
        End Select
    End Sub

    Private Sub Aprobar()
        HayError = False
        Me.Cursor = Cursors.WaitCursor
        ww33 = New clInv33
        ww33.Agregar_Factura(ww43)
        Me.Cursor = Cursors.Default
        If ww33.HayError Then
            TxtError = ww33.TxtError
            HayError = True
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' The posted invoice becomes the new AR documents of the daily process and of the
        ' receivables.
        Dim wC14 As New clClt14New
        wC14.CreaClt14(ww33)
    End Sub

    Private Sub Imprimir()
        Dim wIN4321G As New IN4321G
        wIN4321G.Prg_In4321g(ww43)
    End Sub

    Private Sub BtnAprobar_Click(sender As Object, e As EventArgs) Handles BtnAprobar.Click
        If ww43.NivelAprob = 4 Then
            TxtError = "¿Hace DEFINITIVO el Documento " & ww43.I43Doc & " de " & ww43.C01Nam.Trim & " por " & LblNet.Text & "?"
            If MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
            Aprobar()
            If HayError Then Exit Sub
        End If
        Me.Visible = False
        Imprimir()
        Me.Close()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
