''' <summary>
''' Shows one invoice with its header, totals and line items, found either by record identifier or
''' by agency, client, kind and number. Each entry point stores its keys in the Sav fields and calls
''' Comun. Comun sets the caption and hides the cost tab for high operator levels. It then loads the
''' record through BuscarInv33 and opens the form modally. BuscarInv33 reads the header and lines
''' into a clInv33 object, binds both grids to the same line table and fills the labels. A checkbox
''' switches the grids between local and D-suffixed amounts, and clicking a quantity cell opens a
''' stock view for that product.
''' </summary>
Public Class IN3305a
    Dim PrgTitulo As String = " - Consulta Facturas "
    '//////////////////////////////////////////////////
    '/// Tablas de Trabajo 
    '/// Inventario
    '/// Facturas de Ventas y Compras. 
    Dim ww33 As clInv33 = Nothing
    '
    Dim TxtError As String
    ''' <summary>
    ''' Set only when BuscarInv33 cannot find the requested record.
    ''' </summary>
    Dim HayError As Boolean = False
    ''' <summary>
    ''' Stays False until BuscarInv33 starts, so CBUsd_CheckedChanged does nothing before the first
    ''' load.
    ''' </summary>
    Dim YaInicio As Boolean = False
    '
    Dim StrTabla As String
    Dim StrCampos As String
    Dim StrFiltro As String
    Dim StrOrden As String

    ''' <summary>
    ''' Set only by PrgIN3305_Ide; otherwise it stays 0 and is still passed to the lookup.
    ''' </summary>
    Dim SavIde As Integer = 0

    ''' <summary>
    ''' Document keys set only by PrgIN3305_Doc; with PrgIN3305_Ide they all remain 0 and go to the
    ''' lookup that way.
    ''' </summary>
    Dim SavCia As Integer = 0
    Dim SavAge As Integer = 0
    Dim SavClt As Integer = 0
    Dim SavQue As Integer = 0
    Dim SavAut As Integer = 0
    ''' <summary>
    ''' Scratch date reused by Muestra33 for the issue, due and modification dates.
    ''' </summary>
    Dim wDate As Date

    Public Sub PrgIN3305_Ide(pIde As Integer)
        SavIde = pIde
        Comun()
    End Sub
    Public Sub PrgIN3305_Doc(ByVal pAge As Integer, ByVal pClt As Integer, ByVal pQue As Integer, ByVal pFac As String)
        ' The company is not a parameter; it comes from the in-memory company record.
        SavCia = SaguFact.FacDTMem.ww01a.I01Cia
        SavAge = pAge
        SavClt = pClt
        SavQue = pQue
        SavAut = pFac
        Comun()
    End Sub

    ''' <summary>
    ''' Shared tail of both entry points. ShowDialog comes last so the labels and grids are filled
    ''' before the modal form appears, and the call blocks until the form closes.
    ''' </summary>
    Private Sub Comun()
        Me.Text = Me.Text & ", Operador: " & SaguFact.SegSagu.Wp03a.P03aNombre.Trim & ", Nivel:" & SaguFact.SegSagu.Wp03a.P03aNIV

        ' Operators above level 3 lose the cost tab: it is hidden and removed from its parent, so
        ' it cannot be selected.
        If SaguFact.SegSagu.Wp03a.P03aNIV > 3 Then
            TabP_Costo.Visible = False
            If TabP_Costo.Parent IsNot Nothing Then
                TabP_Costo.Parent.Controls.Remove(TabP_Costo)
            End If
        End If

        ' Title used for message boxes raised during the load.
        PrgTitulo = Me.Name & PrgTitulo
        BuscarInv33()
        ShowDialog()
    End Sub
    Private Sub BuscarInv33()
        Me.Cursor = Cursors.WaitCursor
        ' Set first, so the checkbox handler is active from here on.
        YaInicio = True

        ww33 = New clInv33
        ww33.I33IDER = SavIde
        ww33.I33Cia = SavCia
        ww33.I33Age = SavAge
        ww33.I33Que = SavQue
        ww33.I33Aut = SavAut
        ww33.I33Clt = SavClt
        ww33.Calcula_PVP_Neto = True
        ww33.LeeReg()
        ' Lines are read only when the header was found.
        If ww33.Existe Then
            ww33.Lee_Inv34()
        End If

        ' Lists the keys used, so the operator sees which document failed; Comun still shows the
        ' form afterwards.
        If ww33.Existe = False Then
            Me.Cursor = Cursors.Default
            TxtError = " No pude encontrar el Registro Solicitado" & vbCrLf
            TxtError &= "Cia.: " & SavCia.ToString & vbCrLf
            TxtError &= "Age.: " & SavAge.ToString & vbCrLf
            TxtError &= "Cliente: " & SavClt.ToString & vbCrLf
            TxtError &= "Factura: " & SavQue.ToString & "-" & SavAut.ToString

            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
        Else
            Muestra33()
            '
            Dg34v.AutoGenerateColumns = False
            ' Both grids share one line table; their columns come from the designer because
            ' AutoGenerateColumns is off.
            Dg34v.DataSource = ww33.ww34.Dt34
            Dg34c.AutoGenerateColumns = False
            Dg34c.DataSource = ww33.ww34.Dt34
            '
            BuscarNombres()
            ' Applies the current checkbox state once after binding, since the handler only reacts
            ' to later changes.
            Mostrar_Columnas()

            Me.Cursor = Cursors.Default
        End If

    End Sub

    Private Sub BuscarNombres()
        LblCia.Text = SaguFact.FacDTMem.ww01a.I01Nom.Trim
        LblAgeNam.Text = SaguFact.FacDTMem.ww02a.UbicarNombreAge(ww33.I33Cia, ww33.I33Age)
        LblCltNam.Text = ww33.C01NamL.Trim
        '
        If SaguFact.FacDTMem.wwV01 Is Nothing Then
            SaguFact.FacDTMem.Cargar_Ven01_Todo()
        End If
        SaguFact.FacDTMem.wwV01.UbicarEnDt(ww33.I33Ven)
        LblVenNam.Text = SaguFact.FacDTMem.wwV01.V01NOM.Trim
        '
        If SaguFact.FacDTMem.wwD01 Is Nothing Then
            SaguFact.FacDTMem.CargarDiv()
        End If
        SaguFact.FacDTMem.wwD01.Dame_Div(ww33.I33Div, LblDiv.Text)
        ' The label shows the division code before whatever text LblDiv holds after Dame_Div, e.g.
        ' code 4 and text 'Norte' give 'Div.: 4-Norte'.
        LblDiv.Text = "Div.: " & ww33.I33Div & "-" & LblDiv.Text.Trim

        LblTrnNam.Text = ww33.I05Nom.Trim
    End Sub

    Private Sub Muestra33()
        '///////////////////////////////////////////
        '/// Mostrar Detalle de la Factura
        lblIdeR.Text = "ID.: " & vbCrLf & ww33.I33IDER
        LblAge.Text = ww33.I33Age
        LblDoc.Text = "Documento: " & ww33.I33Doc
        LblAut.Text = ww33.I33Fac
        wDate = ww33.I33Feh
        LblFehE.Text = "Fecha: " & Format(wDate, "dd-MMM-yyyy")
        ' The due date is shown only when it differs from the issue date; otherwise LblFehV keeps
        ' its design-time text.
        If ww33.I33Feh <> ww33.I33Vcm Then
            wDate = ww33.I33Vcm
            LblFehV.Text = "Vence: " & Format(wDate, "dd-MMM-yyyy")
        End If
        LblTrn.Text = ww33.I33Trn
        If ww33.I33Rel > 0 Then
            LblRel.Text = "Relacion: " & ww33.I33Rel
        End If
        ' The guide number is appended, so it follows the relation text when both are present.
        If ww33.I33GuiN > 0 Then
            LblRel.Text &= " Guia:" & ww33.I33GuiN.ToString
        End If

        LblRoj.Text = "Control: " & ww33.I33Rojo
        LblClt.Text = ww33.I33Clt
        LblVen.Text = ww33.I33Ven
        If ww33.I33Mda = "N" Then
            LblMda.Text = "Moneda Nacional"
        Else
            LblMda.Text = "Moneda Extranjera"
        End If

        LblTaz.Text = "Tasa" & vbCrLf & Format(ww33.I33Taz, "N2")
        TxtI33Bru.Text = Format(ww33.I33Bru, "N2")
        ' The shown discount is the sum of both discount fields; the D-suffixed boxes below are
        ' filled the same way.
        TxtI33Dct.Text = Format(ww33.I33Dc1 + ww33.I33Dc2, "N2")
        TxtI33Imv.Text = Format(ww33.I33Imv, "N2")
        TxtI33Net.Text = Format(ww33.I33Net, "N2")
        '
        TxtI33BruD.Text = Format(ww33.I33BruD, "N2")
        TxtI33DctD.Text = Format(ww33.I33Dc1D + ww33.I33Dc2D, "N2")
        TxtI33ImvD.Text = Format(ww33.I33ImvD, "N2")
        TxtI33NetD.Text = Format(ww33.I33NetD, "N2")
        '
        LblI33St2.Text = ww33.I33St2

        ' Status '0' hides the label, 1-3 and 9 append a description, and any other value is
        ' marked unrecognised; e.g. '2' becomes '2-Tiene Devolucion Parcial '.
        Select Case LblI33St2.Text
            Case "0"
                LblI33St2.Text = ""
                LblI33St2.Visible = False

            Case "1"
                LblI33St2.Text &= "-Es una Devolución"
            Case "2"
                LblI33St2.Text &= "-Tiene Devolucion Parcial "
            Case "3"
                LblI33St2.Text &= "-Tiene Devolucion Total "
            Case "9"
                LblI33St2.Text &= "-Documento ANULADO "
            Case Else
                LblI33St2.Text &= "-Valor No Reconocido"
        End Select

        '
        Try
            ' If the modification value cannot be converted, today's date is shown instead.
            wDate = CDate(ww33.I33FMod)
        Catch ex As Exception
            wDate = Date.Now
        End Try
        TxtI33Cla.Text = ww33.I33ClaN & ", F: " & Format(wDate, "dd-MMM-yyyy") & ", H: " & ww33.I33Hora
    End Sub
    ''' <summary>
    ''' The untyped parameters pass the grid cell values straight to the stock form.
    ''' </summary>
    Private Sub Ver_Existencia(ByVal wTip, ByVal wCod, ByVal wPrv)
        Dim frm As New IN2206c
        Call frm.FactIN2206c(wTip, wCod, wPrv)
    End Sub

    Private Sub Mostrar_Columnas()
        ' One set of five columns is visible at a time: local amounts when unchecked, the
        ' D-suffixed ones when checked.
        If CBUsd.Checked Then
            I34PVP.Visible = False
            I34Bru.Visible = False
            I34Dct.Visible = False
            I34Imv.Visible = False
            I34Net.Visible = False
            '
            I34PVU.Visible = True
            I34BRUD.Visible = True
            I34DCTD.Visible = True
            I34IMVD.Visible = True
            I34NETD.Visible = True
        Else
            I34PVP.Visible = True
            I34Bru.Visible = True
            I34Dct.Visible = True
            I34Imv.Visible = True
            I34Net.Visible = True
            '
            I34PVU.Visible = False
            I34BRUD.Visible = False
            I34DCTD.Visible = False
            I34IMVD.Visible = False
            I34NETD.Visible = False
        End If
    End Sub

    Private Sub CBUsd_CheckedChanged(sender As Object, e As EventArgs) Handles CBUsd.CheckedChanged
        If YaInicio = False Then Exit Sub

        Mostrar_Columnas()
    End Sub

    Private Sub Dg34v_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles Dg34v.CellClick
        ' Header clicks have RowIndex -1 and are ignored.
        If e.RowIndex < 0 Then Exit Sub
        Dim wCol As Integer
        Dim wTit As String

        wCol = e.ColumnIndex
        Dim wMonto As Decimal = 0

        If wCol >= 0 Then
            ' Columns are matched by upper-cased name, so only the I34CAN column reacts; the
            ' product comes from the current row.
            wTit = Dg34v.Columns(wCol).Name.Trim.ToUpper

            If Dg34v.RowCount > 0 Then
                If Dg34v.CurrentRow.Index >= 0 Then
                    Select Case wTit
                        Case "I34CAN"
                            Ver_Existencia(Dg34v.CurrentRow.Cells("I34Tip").Value,
                            Dg34v.CurrentRow.Cells("I34Cod").Value,
                            Dg34v.CurrentRow.Cells("I34Prv").Value)
                        Case Else

                    End Select

                End If
            End If
        End If
    End Sub



    Private Sub BtnVerCxC_Click(sender As Object, e As EventArgs) Handles BtnVerCxC.Click

        Me.Cursor = Cursors.WaitCursor
        Dim frm As New CC1105a
        ' Hands the already loaded invoice object to the receivables form instead of reading it
        ' again.
        frm.PrgCC1105c(ww33)
        Me.Cursor = Cursors.Default
    End Sub


    Private Sub BtnPrint_Click(sender As Object, e As EventArgs) Handles BtnPrint.Click
        Dim frm As New RpIn3309a
        ' Printing also uses the loaded object as it stands.
        frm.PrgRpIn3309a(ww33)
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
