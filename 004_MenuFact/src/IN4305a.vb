' Shows one invoice header record (clInv43) with its detail lines in a grid, as a read-only
' consultation with buttons to print, open receivables, approve, and drill into lines. Each of the
' three public entry methods fills the shared ww43 record and then calls Comun. Comun loads the
' data through BuscarInv43 and then shows the form modally. BuscarInv43 reads the header when
' needed, fills the labels through Muestra43 and Muestra_Excep, binds the grid to ww43.ww44.Dt44
' and looks up the names. The checkbox handlers switch which grid columns are visible, and cell
' clicks open other forms using keys taken from the clicked row.
Option Strict Off
Option Explicit On
Imports LanmedexFact
Imports LanmedexFact.SegLanmedex
Partial Public Class IN4305a
    ''' <summary>
    ''' Comun prefixes the form name to this text, and the result is used as the message box
    ''' caption.
    ''' </summary>
    Dim PrgTitulo As String = " Consulta Facturas "

    ''' <summary>
    ''' Shared record read by every handler, so an entry method must set it before the form is
    ''' shown.
    ''' </summary>
    Dim ww43 As clInv43 = Nothing
    Dim TxtError As String
    ''' <summary>
    ''' Set to True by BuscarInv43 when the requested record cannot be found.
    ''' </summary>
    Dim HayError As Boolean = False

    Dim FechaEmi As Date
    Dim FechaVcm As Date

    ''' <summary>
    ''' Price-list key of the last clicked price cell, handed to In5201a; SavLpr is raised to at
    ''' least 1.
    ''' </summary>
    Dim SavLpr As Integer = 0
    Dim SavTip As Integer = 0
    Dim SavCod As Integer = 0
    Dim SavPrv As Integer = 0

    ''' <summary>
    ''' Uses the caller's record object as is; if its Existe is already True, BuscarInv43 shows it
    ''' without reading it again.
    ''' </summary>
    Public Sub PrgIN4305_Cla(ByRef pWW43 As clInv43)
        ww43 = pWW43
        Comun()
    End Sub
    ''' <summary>
    ''' Only the company and ID fields are filled before the read.
    ''' </summary>
    Public Sub PrgIN4305_Ide(ByVal pIde As Integer)
        'ID.
        ww43 = New clInv43
        ww43.I43Cia = FacDTMem.ww01a.I01Cia
        ww43.I43IDER = pIde
        Comun()
    End Sub
    ''' <summary>
    ''' The agency, document and client entered here are the values the not-found message reports.
    ''' </summary>
    Public Sub PrgIN4305_Doc(ByVal pAge As Integer, ByVal pDoc As Integer, ByVal pClt As Integer,
                             ByVal pQue As Integer, ByVal pFac As String)
        ww43 = New clInv43
        ww43.I43Cia = FacDTMem.ww01a.I01Cia
        ww43.I43Age = pAge
        ww43.I43Doc = pDoc
        ww43.I43Que = pQue
        ww43.I43Aut = pFac
        ww43.I43Clt = pClt
        Comun()
    End Sub
    ''' <summary>
    ''' The title gets the operator name and level appended before loading. BuscarInv43 runs before
    ''' ShowDialog so the labels and grid are filled first, and ShowDialog blocks the caller until
    ''' the form closes. The form still opens if the record was not found, with its fields left
    ''' unfilled.
    ''' </summary>
    Private Sub Comun()
        Me.Text = Text &
            ", Operador: " & SegLanmedex.Wp03a.P03aNombre.Trim & ", Nivel:" & SegLanmedex.Wp03a.P03aNIV

        PrgTitulo = Me.Name & PrgTitulo
        ' Operators at level 1 or 2 keep the price checkbox; level 3 and above lose it.
        If SegLanmedex.Wp03a.P03aNIV > 2 Then
            CBPVP.Visible = False
        End If
        BuscarInv43()
        Me.ShowDialog()
    End Sub
    ''' <summary>
    ''' The header is read only when Existe is False. BtnAprobar_Click clears Existe to force a
    ''' fresh read.
    ''' </summary>
    Private Sub BuscarInv43()
        Me.Cursor = Cursors.WaitCursor

        If ww43.Existe = False Then
            ww43.LeeReg()
        End If

        ' When the record is still missing after the read, the cursor is restored, the key is
        ' reported and the error flag is set, and no labels or grid are filled.
        If ww43.Existe = False Then
            Me.Cursor = Cursors.Default
            TxtError = " No pude encontrar el Registro Solicitado" & vbCrLf
            TxtError &= "Cia.: " & ww43.I43Cia.ToString & vbCrLf
            TxtError &= "Age.: " & ww43.I43Age.ToString & vbCrLf
            TxtError &= "Cliente: " & ww43.I43Clt.ToString & vbCrLf
            TxtError &= "Documento: " & ww43.I43Doc.ToString

            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
        Else
            ' The detail read happens before NivelAprob is tested here and before Muestra_Excep
            ' uses it.
            ww43.Lee_Inv44() 'Apenas calcula
            If Not (SegLanmedex.Wp03a.P03aNIV > 2) Then
                ' At approval level 1, a permitted operator gets both boxes checked, which fires
                ' their CheckedChanged handlers and switches the grid to USD price columns. A box
                ' that is already checked fires no event.
                If ww43.NivelAprob = 1 Then
                    CBPVP.Checked = True
                    CBUsd.Checked = True
                End If
            End If

            Muestra43()

            ' Either missing piece triggers another detail read, because the binding below needs
            ' Dt44.
            If ww43.ww44 Is Nothing Then
                ww43.Lee_Inv44()
            End If
            If ww43.ww44.Dt44 Is Nothing Then
                ww43.Lee_Inv44()
            End If

            ' With auto-generation off, only the columns defined on the grid appear, filled
            ' through their data property names.
            DgInv44.AutoGenerateColumns = False
            DgInv44.DataSource = ww43.ww44.Dt44

            BuscarNombres()
            Me.Cursor = Cursors.Default
        End If
    End Sub
    Private Sub BuscarNombres()
        LblCia.Text = FacDTMem.ww01a.I01Nom.Trim

        LblAgeNam.Text = FacDTMem.ww02a.UbicarNombreAge(ww43.I43Cia, ww43.I43Age)
        LblCltNam.Text = ww43.C01Nam.Trim

        ' Divisions are loaded into shared memory once, on first need.
        If FacDTMem.wwD01 Is Nothing Then
            FacDTMem.CargarDiv() 'Carga Divisiones
        End If

        FacDTMem.wwD01.Dame_Div(ww43.I43Div, LblDiv.Text)
        ' Prefixes the division code to whatever text the lookup left in the label; for division 3
        ' this gives "Div.: 3-" followed by the trimmed name.
        LblDiv.Text = "Div.: " & ww43.I43Div & "-" & LblDiv.Text.Trim
    End Sub
    Private Sub Muestra43()
        ' An ID below 1 means there is no ID, so the receivables button, which opens by ID, is
        ' hidden.
        If ww43.I43IDER < 1 Then
            lblIdeR.Text = "Sin ID."
            BtnVerCxC.Visible = False
        Else
            lblIdeR.Text = "ID.: " & vbCrLf & ww43.I43IDER
        End If

        LblAge.Text = ww43.I43Age
        LblAut.Text = ww43.I43Fact
        LblDoc.Text = "Documento: " & ww43.I43Doc
        FechaEmi = ww43.I43Feh
        LblFehE.Text = "Fecha: " & Format(FechaEmi, "dd-MMM-yyyy")
        FechaVcm = ww43.I43Vcm
        ' The due date is written only when it differs from the issue date; otherwise the label
        ' keeps its previous text.
        If ww43.I43Feh <> ww43.I43Vcm Then
            LblFehV.Text = "Vence: " & Format(FechaVcm, "dd-MMM-yyyy")
        End If

        LblTrn.Text = ww43.I43Trn
        LblTrnNam.Text = ww43.I05Nom.Trim

        ' The relation text is built first and the guide is appended; with relation 0 and guide 15
        ' the label reads " Guia:15".
        If ww43.I43Rel > 0 Then
            LblRel.Text = "Relacion: " & ww43.I43Rel
        Else
            LblRel.Text = ""
        End If
        If ww43.I43GuiN > 0 Then
            LblRel.Text &= " Guia:" & ww43.I43GuiN.ToString
        End If
        LblRoj.Text = "Control: " & ww43.I33Rojo

        LblClt.Text = ww43.I43Clt
        LblVen.Text = ww43.I43Ven
        LblVenNam.Text = ww43.V01Nom.Trim

        ' Only "N" counts as national currency; any other value, including blank, shows foreign.
        If ww43.I43Mda = "N" Then
            LblMda.Text = "Moneda Nacional"
        Else
            LblMda.Text = "Moneda Extranjera"
        End If

        LblTaz.Text = "Tasa: " & Format(ww43.I43Taz, "N2")

        ' Two total columns are shown: the plain fields and the D-suffixed fields, each formatted
        ' with thousands separators and two decimals.
        TxtIBru.Text = Format(ww43.I43Bru, "N2")
        TxtIDc1.Text = Format(ww43.I43Dc1, "N2")
        TxtIDc2.Text = Format(ww43.I43Dc2, "N2")
        TxtIImv.Text = Format(ww43.I43Imv, "N2")
        TxtINet.Text = Format(ww43.I43Net, "N2")
        TxtIBruD.Text = Format(ww43.I43BruD, "N2")
        TxtIDc1D.Text = Format(ww43.I43Dc1D, "N2")
        TxtIDc2D.Text = Format(ww43.I43Dc2D, "N2")
        TxtIImvD.Text = Format(ww43.I43ImvD, "N2")
        TxtINetD.Text = Format(ww43.I43NetD, "N2")

        LblISt1.Text = ww43.I43Situ.Trim
        ' Colors the status label by I43Err; any value not listed leaves its current back color
        ' unchanged.
        If ww43.I43Err = 1 Then LblISt1.BackColor = Color.Yellow
        If ww43.I43Err = 2 Then LblISt1.BackColor = Color.Orange
        If ww43.I43Err = 3 Then LblISt1.BackColor = Color.Navy
        If ww43.I43Err = 4 Then LblISt1.BackColor = Color.Green
        If ww43.I43Err = 6 Then LblISt1.BackColor = Color.Pink
        If ww43.I43Err = 7 Then LblISt1.BackColor = Color.YellowGreen
        If ww43.I43Err = 11 Then LblISt1.BackColor = Color.Black
        If ww43.I43Err = 12 Then LblISt1.BackColor = Color.Blue
        If ww43.I43Err = 21 Then LblISt1.BackColor = Color.Red
        Muestra_Excep()
        TxtI33Cla.Text = ww43.I43ClaN & ", " & ww43.I43FMod & ", " & ww43.I43Hora
    End Sub
    ''' <summary>
    ''' Maps NivelAprob 0 to 6, and values above 6, to a status text. The receivables button is
    ''' enabled only for 0 and 5, and the approve button is disabled from 6 up. A negative value
    ''' leaves the status text unchanged.
    ''' </summary>
    Private Sub Muestra_Excep()
        BtnVerCxC.Enabled = False
        If ww43.NivelAprob = 0 Then
            LblISt2.Text = "Documento ha sido Facturado e Impreso"
            BtnVerCxC.Enabled = True
        Else
            If ww43.NivelAprob = 1 Then
                LblISt2.Text = "Tiene PRODUCTOS con PVP Manual Inferior al Permitido"
            Else
                If ww43.NivelAprob = 2 Then
                    LblISt2.Text = "Es una Venta a CREDITO que debe ser Aprobada"
                Else
                    If ww43.NivelAprob = 3 Then
                        LblISt2.Text = "La RECOLECTA de Materiales esta Pendiente"
                    Else
                        If ww43.NivelAprob = 4 Then
                            LblISt2.Text = "Falta ACTUALIZARLO hacerlo DEFINITIVO"
                        Else
                            If ww43.NivelAprob = 5 Then
                                LblISt2.Text = "Falta IMPRIMIR la FACTURA o DEV."
                                BtnVerCxC.Enabled = True
                            Else
                                If ww43.NivelAprob = 6 Then
                                    LblISt2.Text = "Documento En Proceso o Suspendido (Revise)"
                                    BtnAprobar.Text = "NO APLICA"
                                    BtnAprobar.Enabled = False
                                Else
                                    If ww43.NivelAprob > 6 Then
                                        LblISt2.Text = "Hay un ERROR (Avise a Sistemas)"
                                        BtnAprobar.Text = "NO APLICA"
                                        BtnAprobar.Enabled = False
                                    Else

                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Hides every price and discount column, then shows the set chosen by the two checkboxes. With
    ''' PVP checked, the IVA columns are hidden and the price and discount-percent columns of the
    ''' chosen currency appear; unchecked, only the IVA column of the chosen currency is shown.
    ''' </summary>
    Private Sub Ver_PVP()
        I21Cop.Visible = False 'Bs
        I21CopD.Visible = False 'Us
        I44PVPD.Visible = False 'USD
        I44PVPB.Visible = False 'Bs
        I44Dc1P.Visible = False
        I44Dc2P.Visible = False

        If CBPVP.Checked = True Then
            I44Imv.Visible = False
            I44IMVD.Visible = False
            If CBUsd.Checked = True Then
                I21CopD.Visible = True
                I44PVPD.Visible = True
            Else
                I21Cop.Visible = True
                I44PVPB.Visible = True
            End If
            I44Dc1P.Visible = True
            I44Dc2P.Visible = True
        Else
            If CBUsd.Checked = True Then
                I44IMVD.Visible = True
            End If
            If CBUsd.Checked = False Then
                I44Imv.Visible = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Shows the five amount columns of the selected currency and hides the other five. Ver_PVP
    ''' must run last, because it may hide the IVA columns this handler just showed.
    ''' </summary>
    Private Sub CBUsd_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CBUsd.CheckedChanged
        I44PVPBN.Visible = False 'Bs. Neto aplicado
        I44DctB.Visible = False 'Bs. Dscto
        I44Sub.Visible = False 'Bs. Monto Sub Total
        I44Imv.Visible = False 'Bs. Mono IVA
        I44Net.Visible = False 'Bs. Monto Neto

        I44PVPDN.Visible = False 'USD. Neto aplicado
        I44DctD.Visible = False 'USD. Dscto
        I44SubD.Visible = False 'USD. Monto Sub Total
        I44IMVD.Visible = False 'USD. Mono IVA
        I44NETD.Visible = False 'USD. Monto Neto

        If CBUsd.Checked = True Then
            I44PVPDN.Visible = True 'USD. Neto aplicado
            I44DctD.Visible = True 'USD. Dscto
            I44SubD.Visible = True 'USD. Monto Sub Total
            I44IMVD.Visible = True 'USD. Mono IVA
            I44NETD.Visible = True 'USD. Monto Neto
        Else
            I44PVPBN.Visible = True 'Bs. Neto aplicado
            I44DctB.Visible = True 'Bs. Dscto
            I44Sub.Visible = True 'Bs. Monto Sub Total
            I44Imv.Visible = True 'Bs. Mono IVA
            I44Net.Visible = True 'Bs. Monto Neto
        End If
        Ver_PVP()
    End Sub
    ''' <summary>
    ''' Shows or hides the line ID and code columns together.
    ''' </summary>
    Private Sub CBIde_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CBIde.CheckedChanged
        If CBIde.Checked = True Then
            I44IdeR1.Visible = True
            I44Cod.Visible = True
        Else
            I44IdeR1.Visible = False
            I44Cod.Visible = False
        End If
    End Sub
    Private Sub CBPVP_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CBPVP.CheckedChanged
        Ver_PVP()
    End Sub
    Private Sub BtnPrin_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnPrin.Click
        Dim myRpIn4309a As New RpIn4309a
        myRpIn4309a.PrgIn4309a(ww43)
    End Sub
    Private Sub BtnVerCxC_Click(sender As Object, e As EventArgs) Handles BtnVerCxC.Click
        Me.Cursor = Cursors.WaitCursor
        Dim myCC1105a As New CC1105a
        ' Opens receivables by the header's internal ID, with 0 as the second argument.
        myCC1105a.PrgCC1105b(ww43.I43IDER, 0)
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' After the approval form closes, clearing Existe makes BuscarInv43 reread the header so the
    ''' labels, status and grid reflect any change.
    ''' </summary>
    Private Sub BtnAprobar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnAprobar.Click
        Dim myw2 As New IN4302
        myw2.PrgIN4302_a(ww43)
        ww43.Existe = False 'Para que lo lea otra vez
        BuscarInv43()
    End Sub
    Private Sub DgInv44_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DgInv44.CellClick
        ' Clicks on the column header row (index -1) or the row header column (index -1) are
        ' ignored.
        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex < 0 Then Exit Sub
        If DgInv44.RowCount < 1 Then Exit Sub
        If DgInv44.CurrentRow.Index < 0 Then Exit Sub

        Dim K As Integer = e.ColumnIndex
        ' The name is trimmed and uppercased, so the comparisons below use uppercase column names.
        Dim Campo As String = DgInv44.Columns(K).Name.Trim.ToUpper
        ' A click on the name column builds a fresh clInv36 keyed by the header and the current
        ' row's line ID, type, code and provider, then opens the In4301t form with it.
        If Campo = "I21NAM" Then
            ww43.ww36 = New clInv36
            ww43.ww36.Colocar_I36Ide(ww43.ww44)
            ww43.ww36.I36IDER = ww43.I43IDER
            ww43.ww36.I36Cia = ww43.I43Cia
            ww43.ww36.I36Age = ww43.I43Age
            ww43.ww36.I36Doc = ww43.I43Doc
            ww43.ww36.I36IDER1 = DgInv44.CurrentRow.Cells("I44IdeR1").Value
            ww43.ww36.I36Tip = DgInv44.CurrentRow.Cells("I44Tip").Value
            ww43.ww36.I36Cod = DgInv44.CurrentRow.Cells("I44Cod").Value
            ww43.ww36.I36Prv = DgInv44.CurrentRow.Cells("I44Prv").Value

            Dim myw2 As New In4301t
            myw2.Fact_In4301t(ww43.ww36, ww43.ww44.I44Fab, ww43.ww44.I21Nam)
        Else
            ' A click on any of the four price columns opens the price list for the current row's
            ' type, code and provider.
            If Campo = "I44PVPB" Or Campo = "I44PVPD" Or
           Campo = "I44PVPBN" Or Campo = "I44PVPDN" Then
                SavLpr = DgInv44.CurrentRow.Cells("I44Lpr").Value
                ' A list number of 0 or below becomes 1; for example, 0 is raised to 1.
                If SavLpr < 1 Then SavLpr = 1

                SavTip = DgInv44.CurrentRow.Cells("I44Tip").Value
                SavCod = DgInv44.CurrentRow.Cells("I44Cod").Value
                SavPrv = DgInv44.CurrentRow.Cells("I44Prv").Value
                Dim myw2 As New In5201a
                myw2.PrgIn5201a(SavLpr, SavTip, SavCod, SavPrv)

            Else

            End If
        End If

    End Sub
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
    Private Sub DGInv44_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DgInv44.CellFormatting
        Dim Campo As String = DgInv44.Columns(e.ColumnIndex).Name.Trim.ToUpper
        ' A null value is treated as "0", a value of "6" colors the cell green, and the text is
        ' then blanked so only the color shows.
        If Campo = "I44INV" Then
            If IsDBNull(e.Value) Then
                e.Value = "0"
            End If
            Dim Rut As String = CStr(e.Value)
            If Rut = "6" Then
                e.CellStyle.BackColor = Color.Green
            End If
            e.Value = "  "
        End If
    End Sub
    Private Sub IN4305a_Load(sender As Object, e As EventArgs) Handles Me.Load
    End Sub
End Class
