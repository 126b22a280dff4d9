''' <summary>
''' Shows a sale document in a modal dialog: header text from a clInv43 record, its detail lines
''' from the clInv44 table bound to the grid, and totals for either the base amount columns or the
''' D-suffixed ones, chosen by CbUsd. FactIn4406a receives only the header and locates it before
''' taking its detail object, while FactIn4406b receives both objects ready to show. Both fill the
''' header boxes and grid before ShowDialog. Totals are summed once per load and cached in fields,
''' so the CbUsd and CBPVP checkboxes only switch column visibility and label text.
''' </summary>
Public Class In4406a

    Private ww43 As clInv43 = Nothing
    Private ww44 As clInv44 = Nothing

    Dim Programa As String = "In4406a"
    Dim PrgTitulo As String = Programa & " - Consulta VENTA de Productos"
    Dim TxtError As String    ' Para Guardar los Mensajes

    ''' <summary>
    ''' The b44 sums come from the base amount columns and the d44 sums from the D-suffixed columns,
    ''' both filled by Mostrar44.
    ''' </summary>
    Dim b44Bru As Decimal = 0
    Dim b44Dct As Decimal = 0
    Dim b44Imv As Decimal = 0
    Dim b44Net As Decimal = 0
    Dim d44Bru As Decimal = 0
    Dim d44Dct As Decimal = 0
    Dim d44Imv As Decimal = 0
    Dim d44Net As Decimal = 0
    ''' <summary>
    ''' Shown as the invoice reference when the header has no positive I43Aut.
    ''' </summary>
    Dim wfactura As String = "(No Tiene)"

    ''' <summary>
    ''' The detail object comes from ww43.ww44 after the lookup. If Ubicar_En_Dt43 leaves Existe
    ''' false, the dialog opens with empty header boxes and no grid data.
    ''' </summary>
    Public Sub FactIn4406a(ByRef pww43 As clInv43)
        Comun()
        ww43 = pww43
        BuscarInv43()
        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' No lookup is done here, so both objects must already hold their data. The result is "OK"
    ''' however the dialog is closed.
    ''' </summary>
    Public Function FactIn4406b(ByRef pww43 As clInv43, ByRef pww44 As clInv44) As String
        Me.Text = Me.Name & ", Operador: " & SaguFact.SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SaguFact.SegSagu.Wp03a.P03aNIV
        ww43 = pww43
        ww44 = pww44
        Mostrar43()
        Mostrar44()
        Me.ShowDialog()
        Return "OK"
    End Function

    Private Sub Comun()
        Me.Text = Me.Name & ", Operador: " & SaguFact.SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SaguFact.SegSagu.Wp03a.P03aNIV
    End Sub

    Private Sub BuscarInv43()
        ww43.Ubicar_En_Dt43()
        If ww43.Existe Then
            ww44 = ww43.ww44
            Mostrar43()
            Mostrar44()
        End If
    End Sub

    Private Sub Mostrar43()
        If ww43.I43Aut > 0 Then
            ' The reference is I43Que, a dash, then the number. For example, "F" and 123 give
            ' "F-123".
            wfactura = ww43.I43Que & "-" & ww43.I43Aut.ToString
        End If
        TexDet1.Text = vbCrLf &
            "Cia.:" & vbTab & vbTab & "" & SaguFact.FacDTMem.ww01a.I01Nom.Trim & vbCrLf &
            "Age.:" & vbTab & vbTab & "" & SaguFact.FacDTMem.ww02a.I02Nam.Trim & vbCrLf &
            "Div.:" & vbTab & vbTab & "" & SaguFact.FacDTMem.wwD01.D01Nam.Trim & vbCrLf &
            "Operacion: " & vbTab & ww43.I43Trn & "-" & ww43.I05Nom & vbTab & vbTab & "I.D.: " & ww43.I43IDER.ToString & vbCrLf &
            "Documento: " & vbTab & ww43.I43Doc & vbTab & " de Fecha: " & ww43.I43Feh.Substring(8, 2) & ww43.I43Feh.Substring(4, 4) & ww43.I43Feh.Substring(0, 4) &
                vbTab & "Factura: " & wfactura

        TexDet2.Text = vbCrLf &
            "Cliente: " & vbTab & vbTab & ww43.I43Clt & " - " & ww43.C01Nam.Trim & vbCrLf &
            "Vendedor: " & vbTab & ww43.V01Nom.Trim
    End Sub

    Private Sub Mostrar44()
        ' Only the designer's columns appear, which the visibility methods below switch by name.
        DGInv44.AutoGenerateColumns = False
        DGInv44.DataSource = ww44.Dt44

        LblCanReg.Text = "Registros: " & ww44.Dt44.Rows.Count
        ' Resetting first means an empty table shows zero totals. On zero rows, Compute's Sum
        ' gives DBNull, which cannot become a Decimal, hence the row check.
        b44Bru = 0
        b44Dct = 0
        b44Imv = 0
        b44Net = 0
        d44Bru = 0
        d44Dct = 0
        d44Imv = 0
        d44Net = 0
        If ww44.Dt44.Rows.Count > 0 Then
            b44Bru = ww44.Dt44.Compute("Sum(I44Bru)", "")
            b44Dct = ww44.Dt44.Compute("Sum(I44DctB)", "")
            b44Imv = ww44.Dt44.Compute("Sum(I44Imv)", "")
            b44Net = ww44.Dt44.Compute("Sum(I44Net)", "")

            d44Bru = ww44.Dt44.Compute("Sum(I44BruD)", "")
            d44Dct = ww44.Dt44.Compute("Sum(I44DctD)", "")
            d44Imv = ww44.Dt44.Compute("Sum(I44ImvD)", "")
            d44Net = ww44.Dt44.Compute("Sum(I44NetD)", "")
        End If
        Mostrar_Total()
    End Sub

    Private Sub Mostrar_Total()
        ' Every amount column is hidden first, then only the set matching CbUsd is shown, so the
        ' two sets never appear together.
        I44Pvp.Visible = False
        I44Bru.Visible = False
        I44DctB.Visible = False
        I44Imv.Visible = False
        I44Net.Visible = False

        I44PVU.Visible = False
        I44BruD.Visible = False
        I44DctD.Visible = False
        I44ImvD.Visible = False
        I44NetD.Visible = False

        If Not CbUsd.Checked Then
            I44Pvp.Visible = True
            I44Bru.Visible = True
            I44DctB.Visible = True
            I44Imv.Visible = True
            I44Net.Visible = True
            LblBru.Text = Format(b44Bru, "N2")
            LblDct.Text = Format(b44Dct, "N2")
            LblIva.Text = Format(b44Imv, "N2")
            LblNet.Text = Format(b44Net, "N2")
        Else
            I44PVU.Visible = True
            I44BruD.Visible = True
            I44DctD.Visible = True
            I44ImvD.Visible = True
            I44NetD.Visible = True
            LblBru.Text = Format(d44Bru, "N2")
            LblDct.Text = Format(d44Dct, "N2")
            LblIva.Text = Format(d44Imv, "N2")
            LblNet.Text = Format(d44Net, "N2")
        End If
        ' Called here so a currency change also switches the price column that CBPVP shows.
        Mostrar_PVP()
    End Sub

    Private Sub Mostrar_PVP()
        ' By default only the sequence column shows. With CBPVP checked, it is swapped for the
        ' discount-percent column plus the price column for the current currency.
        I44Seq.Visible = True
        I44PVPb.Visible = False
        I44PVPd.Visible = False
        I44Dc1P.Visible = False

        If CBPVP.Checked Then
            I44Seq.Visible = False
            I44Dc1P.Visible = True
            If Not CbUsd.Checked Then
                I44PVPb.Visible = True
            Else
                I44PVPd.Visible = True
            End If
        End If
    End Sub
    Private Sub CbUsd_CheckedChanged(sender As Object, e As EventArgs) Handles CbUsd.CheckedChanged
        ' Reuses the cached sums, with no recomputation from the table.
        Mostrar_Total()
    End Sub

    Private Sub CBPVP_CheckedChanged(sender As Object, e As EventArgs) Handles CBPVP.CheckedChanged
        Mostrar_PVP()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        ' Closing ends ShowDialog, returning control to the entry method that opened the form.
        Me.Close()
    End Sub

End Class
