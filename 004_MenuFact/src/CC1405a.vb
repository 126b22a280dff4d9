' Shows the records loaded by clClt14 one at a time in a modal dialog, and lets the operator step
' forward and back through them or delete the current one. PrgCC1405a sets the lookup keys and the
' starting row. Comun then builds the captions, calls BuscaClt14 to load the rows, and opens the
' dialog only when rows were found. LLenarForma copies the row at NroFila into the labels and text
' boxes, then calls BuscarNombres and CalculaAtraso. The navigation buttons change NroFila and
' call LLenarForma again.
Imports System.Data
Imports System.Data.SqlClient
Imports HsCnx.util
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports HsCnx.util.Hsutil

Imports SaguFact.FacDTData
Imports SaguFact.FacDTMem
Imports SaguFact.SegSagu

Public Class CC1405a
    Private wClt14 As clClt14 = Nothing
    Private wVen01 As clVen01 = Nothing
    Dim PrgTitulo As String = "Documento NUEVO en Proceso Diario"
    Dim TxtError As String
    Dim HayError As Boolean = False
    Dim FilaOtros As DataRow
    Dim CantiFilas As Integer = 0
    Dim NroFila As Integer = 0
    Dim FechaEmi As Date
    Dim FechaVcm As Date
    Dim FechaWrk As Date
    Dim SavSeq As Integer = 0


    ''' <summary>
    ''' pSeq serves two purposes: it is the record key C14Seq, and it is also the index of the first
    ''' row shown.
    ''' </summary>
    Public Sub PrgCC1405a(ByVal pIde As Integer, ByVal pSeq As Integer)
        wClt14 = New clClt14
        wClt14.C14Ider = pIde
        wClt14.C14Seq = pSeq
        SavSeq = pSeq

        Comun()
    End Sub
    Private Sub Comun()
        ' This appends to the form's existing caption rather than replacing it.
        Text = Text + ",  Operador: " + SegSagu.Wp03a.P03aNombre.Trim + ", Nivel:" + CStr(SegSagu.Wp03a.P03aNIV)
        LblTit.Text = FacDTMem.ww01a.I01Nom.Trim + vbCrLf + PrgTitulo
        BtnDel.Visible = False

        ' HayError is reset before loading, so ShowDialog runs only if BuscaClt14 does not flag an
        ' empty result.
        HayError = False
        BuscaClt14()

        If HayError = False Then
            ShowDialog()
        End If
    End Sub

    Private Sub BuscaClt14()
        wClt14.LeeReg() ' Leemos primera ocurencia

        CantiFilas = wClt14.Dt14.Rows.Count
        ' When there are no rows, the method stops here, before any row index is used.
        If wClt14.Dt14.Rows.Count < 1 Then
            TxtError = " No Hay Datos Para mostrar "
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
            Me.Close()
            Exit Sub
        End If

        ' With a single row there is nothing to move to, so both navigation buttons are hidden.
        If wClt14.Dt14.Rows.Count < 2 Then
            BtnAnterior.Visible = False
            BtnProximo.Visible = False
        End If

        ' For example, SavSeq 1 with 3 rows shows the second row, and SavSeq 5 with 3 rows falls
        ' back to row 0.
        NroFila = SavSeq
        If NroFila >= CantiFilas Then
            NroFila = 0
        End If

        LLenarForma()

    End Sub

    Private Sub LLenarForma()
        ' CargarRegistro loads the chosen row into wClt14's properties, and every field below
        ' reads from them.
        wClt14.CargarRegistro(wClt14.Dt14.Rows(NroFila))
        LblIdeR.Text = "ID Unico: " + wClt14.C14Ider.ToString

        ' A zero C14Rojo1 means the document has no control number.
        If wClt14.C14Rojo1 = 0 Then
            LblRojo.Text = "Nro. Control: (NO TIENE)"
        Else
            LblRojo.Text = "Control: (" + wClt14.C14TiPap + ") " + wClt14.C14Rojo1.ToString
        End If
        LblC14Flg.Text = wClt14.C14Flg.ToString + ":  Actualizado"
        ' A flag below 1 overrides the text set on the line above.
        If wClt14.C14Flg < 1 Then
            LblC14Flg.Text = "No Actualizado"
        End If


        TxtC14AGE.Text = wClt14.C14Age.ToString + "  "
        LblAgeNam.Text = wClt14.I02Nam.Trim

        TxtC14CLT.Text = wClt14.C14Clt.ToString + "  "
        LblCltNam.Text = wClt14.C01Nam.Trim

        ' Document type codes 1 to 4 select the caption; any other code leaves the label
        ' unchanged.
        Select Case wClt14.C14Que
            Case 1
                LblTipDoc.Text = "Factura: "
            Case 2
                LblTipDoc.Text = "Devolucion: "
            Case 3
                LblTipDoc.Text = "Nota/Debito: "
            Case 4
                LblTipDoc.Text = "Nota/Credito: "
        End Select

        TxtQue.Text = wClt14.C14Que.ToString
        TxtFac.Text = wClt14.C14Fac.ToString + "  "
        TxtSeq.Text = wClt14.C14Seq.ToString

        ' The document fields are filled only when C14Ped is positive, and the caption switches to
        ' related document when C14Qud is also positive.
        If wClt14.C14Ped > 0 Then
            LblDocu.Text = "Numero de Documento:  "
            If wClt14.C14Qud > 0 Then
                LblDocu.Text = "Documento Relacionado:  "
            End If
            TxtC14Qud.Text = wClt14.C14Qud.ToString
            TxtC14Ped.Text = wClt14.C14Ped.ToString

        End If
        TxtC14BcoCta.Text = wClt14.C14Bco.ToString + " - " + wClt14.C14Cta.ToString
        TxtC14Chq.Text = wClt14.C14Chq.ToString

        TxtC14TRN.Text = wClt14.C14Trn.ToString + "  "
        LblTrnNam.Text = wClt14.I05Nom

        TxtC14Div.Text = wClt14.C14Div.ToString + "  "
        TxtC14Ven.Text = wClt14.C14Ven.ToString + "  "

        FechaEmi = wClt14.C14FEmi
        FechaVcm = wClt14.C14FVcm
        TxtC14FEmi.Text = String.Format("{0:dd-MMM-yyyy}", FechaEmi)
        TxtC14FVcm.Text = String.Format("{0:dd-MMM-yyyy}", FechaVcm)

        If wClt14.C14IsrP > 0 Then
            LblIVA.Text = "IVA:" + wClt14.C14IsrP.ToString + "%"
        End If

        ' N2 formats each value with group separators and two decimals in the current culture.
        TxtC14Bru.Text = Format(wClt14.C14Bru, "N2")
        TxtC14Dct.Text = Format(wClt14.C14Dct, "N2")
        TxtC14Isr.Text = Format(wClt14.C14Isr, "N2")
        TxtC14Base.Text = Format(wClt14.C14Base, "N2")
        TxtC14Sal.Text = Format(wClt14.C14Sal, "N2")
        LblMonUS.Text = "Tasa: " + Format(wClt14.C14Tasa, "N2")
        TxtC14BruD.Text = Format(wClt14.C14BruD, "N2")
        TxtC14DctD.Text = Format(wClt14.C14DctD, "N2")
        TxtC14IsrD.Text = Format(wClt14.C14IsrD, "N2")
        TxtC14BaseD.Text = Format(wClt14.C14BaseD, "N2")
        TxtC14SalD.Text = Format(wClt14.C14SalD, "N2")

        BuscarNombres()
        CalculaAtraso()
        LblC14Txt.Text = " " + wClt14.C14Tx1 + vbCrLf + " " + wClt14.C14Tx2 + vbCrLf + " " +
                                 wClt14.C14Tx3 + vbCrLf + " " + wClt14.C14Tx4 + vbCrLf + " " +
                                 wClt14.C14Tx5 + vbCrLf + " " + wClt14.C14Tx6
        ' The delete button, hidden in Comun, becomes visible when C11Ider is zero.
        If wClt14.C11Ider = 0 Then
            BtnDel.Visible = True
        End If

    End Sub

    Private Sub BuscarNombres()
        ' The vendor table is loaded on first use and kept in FacDTMem. UbicarEnDt positions it on
        ' vendor C14Ven before V01NOM is read.
        If FacDTMem.wwV01 Is Nothing Then
            FacDTMem.Cargar_Ven01_Todo()
        End If
        FacDTMem.wwV01.UbicarEnDt(wClt14.C14Ven)

        LblVenNam.Text = FacDTMem.wwV01.V01NOM.Trim

    End Sub

    Private Sub BtnProximo_Click(sender As Object, e As EventArgs) Handles BtnProximo.Click
        ' NroFila stays within 0 to CantiFilas-1. At the last row a message appears and the form
        ' is not refilled.
        If NroFila < (CantiFilas - 1) Then
            NroFila += 1
        Else
            TxtError = " No hay mas registros en esa dirección "
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        LLenarForma()
        Exit Sub
    End Sub

    Private Sub BtnAnterior_Click(sender As Object, e As EventArgs) Handles BtnAnterior.Click
        If NroFila > 0 Then
            NroFila -= 1
        Else
            TxtError = " No hay mas registros en esa dirección "
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        LLenarForma()
        Exit Sub

    End Sub

    ''' <summary>
    ''' Days overdue are today minus the due date, counted in whole days, and only when the balance
    ''' is positive. For example, a due date 10 days ago with balance 150 gives 10, a zero balance
    ''' gives 0, and a future due date gives a negative count.
    ''' </summary>
    Private Sub CalculaAtraso()
        Dim MisdiasAtraso As Integer = 0

        Dim FechaHoy As Date = Date.Now

        If wClt14.C14Sal > 0 Then
            MisdiasAtraso = FechaHoy.Subtract(FechaVcm).Days
        End If

        ' The integer is turned into text by Visual Basic's implicit conversion.
        TxtC14Atraso.Text = MisdiasAtraso

    End Sub

    Private Sub BtnDel_Click(sender As Object, e As EventArgs) Handles BtnDel.Click
        ' After the current record is deleted, the form closes instead of moving to another row.
        wClt14.EliminaReg()
        Me.Close()
    End Sub


    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
