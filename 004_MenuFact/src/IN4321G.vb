' Prints a stored invoice through a report and assigns pre-printed "red" form numbers to the pages
' it prints. Prg_In4321g loads the invoice and its lines, reads the saved printer and the last red
' number used for that company, agency and printer, then shows the form modally. BtnPrint_Click
' builds the report data with PrepararReporte. As each new page is formatted, NuevaPagina voids
' the invoice's previous red number, consumes the next one in Pds03 and stamps it on the invoice.
' The fields NumeroRojoFactura and NumeroRojoActual carry that state between the page events and
' the labels.
Imports SaguFact

Public Class IN4321G
    Private ww43 As clInv43 = Nothing
    Private ww33 As clInv33 = Nothing
    Private PrinterSetting As New Drawing.Printing.PrinterSettings
    Private dsIN4321GFactura As dsIN4332GFactura
    Private WithEvents repIN4321GFactura As IN4321gFactura

    Private P03HAS As Double
    Private P03USADO As Double
    Private NumeroRojoActual As Double
    Private NumeroRojoFactura As Double
    Private C11TIPAP As Int32
    Private C11IDER As Int32
    Private TotalPaginas As Int32
    Private Impresora As String = " "
    Private StrTabla As String = ""
    Private strCampos As String = ""
    Private strFiltro As String = ""
    Private StrValores As String = ""

    ''' <summary>
    ''' The trailing spaces keep the joins in PrepararReporte valid, because each name is followed
    ''' directly by "on" or "Left join".
    ''' </summary>
    Private tClt01 As String = "Clt01 "
    Private tClt11 As String = "Clt11 "
    Private tPds03 As String = "Pds03 "
    Private tPds04 As String = "Pds04 "
    Private tPds05 As String = "Pds05 "
    Private tUti53 As String = "NU53Edo "
    Private tUti54 As String = "NU54Pob "

    ''' <summary>
    ''' If no clInv33 record matches I43IDER, the method returns before the form is ever shown.
    ''' Pon_Librerias must run first so that every later query uses the qualified table names.
    ''' </summary>
    Public Sub Prg_In4321g(ByRef pww43 As clInv43)
        Impresora = ""

        Pon_Librerias()

        ww43 = pww43
        ww33 = New clInv33
        ww33.I33IDER = ww43.I43IDER
        ww33.LeeReg()
        If ww33.Existe = False Then
            Return
        End If

        ww33.Lee_Inv34()

        LblClt.Text = ww43.C01Nam.Trim
        TxtDoc.Text = ww43.I43Doc
        TxtFac.Text = ww43.I43Fact

        ' This is the same registry key that BtnCambiarImpresora_Click writes, so the printer
        ' chosen there becomes the default on the next run.
        Dim key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("SOFTWARE\\Solvetix\\Impresoras\\Factura")
        If key IsNot Nothing Then
            Impresora = key.GetValue("ImpresoraFAC", "")
            key.Close()
        End If
        If Impresora <> "" Then
            PrinterSetting.PrinterName = Impresora
        End If
        LblNombreImpresora.Text = PrinterSetting.PrinterName
        BuscarNumeroRojoFactura()
        UltimoNumeroRojo()

        ' Called directly to fill the red-number labels and checkbox before the dialog opens.
        cbUsarNumeroRojoFactura_CheckedChanged(Nothing, Nothing)

        Me.ShowDialog()
        Me.Close()
    End Sub

    ''' <summary>
    ''' When parCualMotor is 3, each table name gets a library prefix. The invoice tables take
    ''' P01LInvD and the state and town tables take parUtil.
    ''' </summary>
    Private Sub Pon_Librerias()

        If Conex.parCualMotor = 3 Then
            tClt01 = SegSagu.Wp01a.P01LInvD & "." & tClt01
            tClt11 = SegSagu.Wp01a.P01LInvD & "." & tClt11
            tPds03 = SegSagu.Wp01a.P01LInvD & "." & tPds03
            tPds04 = SegSagu.Wp01a.P01LInvD & "." & tPds04
            tPds05 = SegSagu.Wp01a.P01LInvD & "." & tPds05
            tUti53 = Conex.parUtil & "." & tUti53
            tUti54 = Conex.parUtil & "." & tUti54
        End If
    End Sub

    ''' <summary>
    ''' Runs once for each page the report formats. TotalPaginas holds the highest page already
    ''' handled, so reformatting a page, for example when the viewer pages back, uses no second
    ''' number. Example with P03USADO = 100, an invoice already on 95 and the box unchecked: page 1
    ''' voids 95 as "R", marks 101 used and stamps it; page 2 voids 101 as "M" and takes 102.
    ''' </summary>
    Private Sub NuevaPagina(e As CrystalDecisions.CrystalReports.Engine.FormatPageEventArgs) Handles repIN4321GFactura.AfterFormatPage

        If TotalPaginas < e.PageNumber Then

            ' With the box checked, page 1 keeps the invoice's current red number and nothing is
            ' written.
            If e.PageNumber = 1 And cbUsarNumeroRojoFactura.Checked = True Then
                TotalPaginas = e.PageNumber
                Exit Sub
            Else
                If NumeroRojoFactura > 0 Then
                    If e.PageNumber = 1 Then
                        AnularNumeroRojo(NumeroRojoFactura, "R", "IN4321g: Copia Documento de C.x.C")
                    Else
                        AnularNumeroRojo(NumeroRojoFactura, "M", "VAN")
                    End If
                End If
            End If

            ' The order matters here. NumeroRojoActual is first recorded as used, then stamped on
            ' the invoice, and only then re-read so the next page gets the following number.
            ActualizarNumeroRojo()
            ActualizarFactura(NumeroRojoActual)
            UltimoNumeroRojo()

            TotalPaginas = e.PageNumber
        End If

    End Sub

    Private Sub ActualizarFactura(pNumeroRojo As Int32)
        ww33.Modifica_Factura_Impresa(pNumeroRojo)
        ww43.Modifica_Factura_Impresa("S")
        ' The stamped number becomes the one the next page will void.
        NumeroRojoFactura = pNumeroRojo
    End Sub

    ''' <summary>
    ''' Inserts a Pds05 row whose from and to numbers are both pNumeroRojo, tagged with the
    ''' invoice's document data, a status and a description. Only the status, description, level and
    ''' date values are quoted.
    ''' </summary>
    Private Sub AnularNumeroRojo(pNumeroRojo As Double, P05SIT As String, P05DESC As String)

        StrTabla = tPds05
        strCampos = "(P05CIA, P05TIP, P05AGE, P05DES, P05HAS, P05QUE, P05DOC, P05SIT, P05DESC, P05CLA, P05FEH)"
        StrValores = "(" & ww33.I33Cia & " , " & C11TIPAP & " , " & ww33.I33Age & " , " &
                           pNumeroRojo & " , " & pNumeroRojo & " , " & ww33.I33Que & " , "
        StrValores &= ww33.I33Doc & " , '" & P05SIT & "' , '" & P05DESC & "' , '" & SegSagu.Wp03a.P03aNIV & "' , '" & FacDTMem.ww00a.I00Hoy & "')"
        Conex.WritDatos(StrTabla, strCampos, StrValores)

    End Sub
    Private Sub ActualizarNumeroRojo()
        StrTabla = tPds03
        strCampos = "P03Usado = " & NumeroRojoActual & ", P03QUE = " & ww33.I33Que & ", P03DOC = " & ww33.I33Doc
        ' P03TIP is fixed at 1, which matches the C11TIPAP value that BuscarNumeroRojoFactura
        ' sets.
        strFiltro = "P03Cia=" & ww33.I33Cia & " and P03AGE=" & ww33.I33Age & " and P03PRN ='" & Impresora & "' and P03TIP = 1"
        Conex.UpdaDatos(StrTabla, strCampos, strFiltro)
    End Sub


    ''' <summary>
    ''' Takes the red number already stored on the invoice. A value of 0 or less means none, which
    ''' hides the reuse checkbox.
    ''' </summary>
    Private Sub BuscarNumeroRojoFactura()
        NumeroRojoFactura = ww33.I33Rojo
        C11TIPAP = 1
        lbNumeroRojoFactura.Text = C11TIPAP & "-" & NumeroRojoFactura
    End Sub

    Private Sub UltimoNumeroRojo()

        StrTabla = tPds03
        strCampos = "P03HAS, P03USADO"
        ' The filter uses Impresora, the printer read at startup, so the number range belongs to
        ' that printer name.
        strFiltro = "P03Cia=" & ww33.I33Cia & " and P03AGE=" & ww33.I33Age & " and P03PRN ='" & Impresora & "' and P03TIP =" & C11TIPAP
        Dim DtRojo As DataTable = Conex.LeerDatos(StrTabla, strCampos, strFiltro, "")

        ' With no matching range row both values stay -1, so NumeroRojoActual becomes 0.
        P03HAS = -1
        P03USADO = -1
        If DtRojo.Rows.Count > 0 Then
            P03HAS = DtRojo.Rows(0).Item("P03HAS")
            P03USADO = DtRojo.Rows(0).Item("P03USADO")
        End If

        NumeroRojoActual = P03USADO + 1
    End Sub

    ''' <summary>
    ''' Rebuilds the dataset and report from scratch on each print, disposing the previous report.
    ''' Replacing the WithEvents field keeps the page handler attached to the new report.
    ''' </summary>
    Private Sub PrepararReporte()
        ' The local ww43 hides the form's clInv43 field inside this method.
        Dim ww43 As String = " ", DtDatos As DataTable, RowIn4341IS1 As DataRow, RowInv4341IS2 As DataRow, PlazoPago As Integer = 0
        Dim NroFactura As String = "0000000"
        Dim oTxtNotaFinal As CrystalDecisions.CrystalReports.Engine.TextObject
        Dim ee As New CrystalDecisions.CrystalReports.Engine.EventEnabledArgs

        If repIN4321GFactura IsNot Nothing Then
            repIN4321GFactura.Close()
            repIN4321GFactura.Dispose()
        End If
        dsIN4321GFactura = New dsIN4332GFactura
        repIN4321GFactura = New IN4321gFactura

        ' Event firing must be enabled on the report, otherwise the AfterFormatPage handler never
        ' runs.
        ee.FieldMappingEnabled = True
        ee.FormattingEnabled = True

        repIN4321GFactura.EnableEvent(ee)

        oTxtNotaFinal = repIN4321GFactura.Section2.ReportObjects("txMensaje")
        oTxtNotaFinal.Text = ""

        ''   CABEZAL DE LA PAGINA: ENCABEZADO DE LA FACTURA
        StrTabla = tClt11 &
                    "Left join " & tClt01 & "on C01COD = C11COD " &
                    "Left join " & tUti54 & "on U54EDO = C01EDO and U54POB = C01POB " &
                    "Left join " & tUti53 & "on U53EDO = C01EDO "
        strCampos = "C11IDER, C11COD, C01NAM, C01DI1, C01DI2, C01TLF, C01RIF, C11FEMI, C11VEN, C11PED, C11TRN, C11TRN1, C11QUE, C11FAC, U54NAM, U53NAM"
        ' The header is found by matching C11PED against the clInv33 document number within the
        ' same company and agency. Only the first row is used.
        strFiltro = "C11Cia=" & ww33.I33Cia & " and C11AGE=" & ww33.I33Age & " and C11PED =" & ww33.I33Doc
        DtDatos = Conex.LeerDatos(StrTabla, strCampos, strFiltro, "")

        If DtDatos.Rows.Count > 0 Then

            C11IDER = DtDatos.Rows(0).Item("C11IDER")

            RowIn4341IS1 = dsIN4321GFactura.Tables("Clt01").NewRow
            RowIn4341IS1.Item("ID") = 1
            RowIn4341IS1.Item("DatosCliente") = DtDatos.Rows(0).Item("C01NAM") & vbCrLf & DtDatos.Rows(0).Item("C01DI1") & vbCrLf & DtDatos.Rows(0).Item("C01DI2") & vbCrLf
            RowIn4341IS1.Item("DatosCliente") += DtDatos.Rows(0).Item("U54NAM") & ", " & DtDatos.Rows(0).Item("U53NAM") & vbCrLf
            RowIn4341IS1.Item("DatosCliente") += "Tlf.: " & DtDatos.Rows(0).Item("C01TLF") & vbCrLf & "RIF.: " & DtDatos.Rows(0).Item("C01RIF")
            dsIN4321GFactura.Tables("Clt01").Rows.Add(RowIn4341IS1)

            RowIn4341IS1 = dsIN4321GFactura.Tables("Clt11").NewRow
            RowIn4341IS1.Item("ID") = 1
            RowIn4341IS1.Item("C11COD") = DtDatos.Rows(0).Item("C11COD")
            RowIn4341IS1.Item("C11FEMI") = DtDatos.Rows(0).Item("C11FEMI")
            RowIn4341IS1.Item("C11VEN") = DtDatos.Rows(0).Item("C11VEN")
            RowIn4341IS1.Item("C11PED") = DtDatos.Rows(0).Item("C11PED")

            ' Transaction "202" is printed as credit, with the term in days taken from I33Dec. Any
            ' other value prints as cash.
            If DtDatos.Rows(0).Item("C11TRN") = "202" Then
                PlazoPago = ww33.I33Dec
                oTxtNotaFinal.Text = "Plazo a " & PlazoPago & " Dias."
                ''    Ojo <txtCondiciones> en el DataSet tiene una longitud de 15 Caracteres. "Plazo a 30 Dias."

                RowIn4341IS1.Item("CondicionPago") = "Credito " & PlazoPago & " Dias"
            Else
                RowIn4341IS1.Item("CondicionPago") = "Contado"
            End If

            ' Prefixing seven zeros and keeping the right seven characters pads the number. For
            ' example, C11FAC 123 becomes "0000000123" and then "0000123". The series part needs
            ' I02Nam to have at least three characters.
            NroFactura &= DtDatos.Rows(0).Item("C11FAC")
            RowIn4341IS1.Item("NumeroFactura") = "Serie: " & FacDTMem.ww02a.I02Nam.Substring(0, 3) & "-" & DtDatos.Rows(0).Item("C11QUE") & "-" & Microsoft.VisualBasic.Right(NroFactura, 7)
            dsIN4321GFactura.Tables("Clt11").Rows.Add(RowIn4341IS1)

            For Each RowInv4341IS2 In ww33.ww34.Dt34.Rows
                RowIn4341IS1 = dsIN4321GFactura.Tables("Inv34Mov").NewRow
                RowIn4341IS1.Item("ID") = 1
                RowIn4341IS1.Item("I34FAB") = RowInv4341IS2.Item("I34FAB")
                RowIn4341IS1.Item("I20NAM") = RowInv4341IS2.Item("I21NAM")

                ' Quantities are stored negative, so they are negated for printing. The unit price
                ' is derived from the gross amount: I34CAN -4 with I34BRU 200 prints quantity 4 at
                ' price 50.
                RowIn4341IS1.Item("I34CAN") = RowInv4341IS2.Item("I34CAN") * -1
                RowIn4341IS1.Item("I34PVP") = RowInv4341IS2.Item("I34BRU") / (RowInv4341IS2.Item("I34CAN") * -1)
                RowIn4341IS1.Item("I34BRU") = RowInv4341IS2.Item("I34BRU")
                RowIn4341IS1.Item("I34IMV") = RowInv4341IS2.Item("I34IMV")
                RowIn4341IS1.Item("I34IMVP") = RowInv4341IS2.Item("I34IMVP")
                dsIN4321GFactura.Tables("Inv34Mov").Rows.Add(RowIn4341IS1)
            Next
            oTxtNotaFinal.Text += " Toda factura vencida y no pagada causara intereses de mora y gastos de cobranza a la tasa bancaria vigente para la fecha de pago"

        End If
    End Sub

    ''' <summary>
    ''' TotalPaginas is reset before each run, so every print or preview consumes numbers again from
    ''' page 1. The viewer path also formats pages and so triggers NuevaPagina.
    ''' </summary>
    Private Sub BtnPrint_Click(sender As Object, e As EventArgs) Handles BtnPrint.Click
        Dim Opciones As New HsUtil.OpcionesImpresion
        P03HAS = 1
        Opciones.PrinterName = PrinterSetting.PrinterName
        If Opciones.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            Opciones.Dispose()
            Exit Sub
        End If

        TotalPaginas = 0
        PrepararReporte()
        repIN4321GFactura.SetDataSource(dsIN4321GFactura)
        If Opciones.OpcionesImpresion.PorImpresora Then
            repIN4321GFactura.PrintOptions.PrinterName = Opciones.OpcionesImpresion.PrinterSetting.PrinterName
            repIN4321GFactura.PrintToPrinter(1, False, 0, 0)
        Else
            Dim ImpresionPantalla As New HsUtil.ImpresionPantalla
            ImpresionPantalla.CRViewer.ReportSource = repIN4321GFactura
            ImpresionPantalla.ShowDialog()
            ImpresionPantalla.Dispose()
            ImpresionPantalla = Nothing
        End If
        Opciones.Dispose()

        ' Refreshes the labels with the numbers left after the page events.
        cbUsarNumeroRojoFactura_CheckedChanged(Nothing, Nothing)
    End Sub


    ''' <summary>
    ''' The dialog edits PrinterSetting in place, so the label reads the new name straight from it.
    ''' Impresora is not changed here.
    ''' </summary>
    Private Sub BtnCambiarImpresora_Click(sender As Object, e As EventArgs) Handles BtnCambiarImpresora.Click
        Dim PrintDialog1 As New PrintDialog
        PrintDialog1.PrinterSettings = PrinterSetting
        PrintDialog1.UseEXDialog = True
        If PrintDialog1.ShowDialog() = DialogResult.Cancel Then
            Exit Sub
        End If
        LblNombreImpresora.Text = PrinterSetting.PrinterName

        Dim key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("SOFTWARE\\Solvetix\\Impresoras\\Factura")
        If key IsNot Nothing Then
            key.SetValue("ImpresoraFAC", LblNombreImpresora.Text)
            key.Close()
        End If
    End Sub

    ''' <summary>
    ''' Also called with Nothing arguments as a plain refresh. The current-number label shows the
    ''' invoice's own number when the box is checked, and the next free one otherwise.
    ''' </summary>
    Private Sub cbUsarNumeroRojoFactura_CheckedChanged(sender As Object, e As EventArgs) Handles cbUsarNumeroRojoFactura.CheckedChanged

        lbNumeroRojoFactura.Text = NumeroRojoFactura
        lbNumeroRojoActual.Text = NumeroRojoActual

        cbUsarNumeroRojoFactura.Text = "Imprimir en el número ROJO: " & NumeroRojoFactura
        If NumeroRojoFactura > 0 Then
            cbUsarNumeroRojoFactura.Visible = True
        Else
            cbUsarNumeroRojoFactura.Visible = False
        End If

        If cbUsarNumeroRojoFactura.Checked = True Then
            lbNumeroRojoActual.Text = NumeroRojoFactura
        Else
            lbNumeroRojoActual.Text = NumeroRojoActual
        End If

    End Sub
    Private Sub IN4321G_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Showing the form first makes the message box appear over a visible window.
        Me.Show()

        If NumeroRojoFactura > 0 Then

            Dim MsjAlert As String = "La factura tienes asignado el Número ROJO: " & NumeroRojoFactura & " y se va a imprimir en el Número Rojo: " & NumeroRojoActual & vbCrLf
            MsjAlert &= "Si desea imprimir la factura en el mismo Número ROJO " & NumeroRojoFactura & " seleccione en la ventana el check: " & cbUsarNumeroRojoFactura.Text

            MessageBox.Show(MsjAlert, "Mensaje de Advertencia", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If
    End Sub

End Class
