' Displays one record at a time, in a modal dialog, from the table that wClt11.LeeReg loads, with
' a grid of the wClt12 rows tied to that record. The user can page through records, delete grid
' rows, recalculate, compare amounts against a wInv33 object and delete the whole record. Each of
' the three public entry points fills the lookup keys of a new wClt11 and calls Comun, which loads
' the data and opens the dialog only if rows were found. Loading a row runs CargarRegistro, then
' BuscarPagos, then LLenarForma, in that order, because LLenarForma counts the grid's rows and
' CalculaAtraso reads the due date that LLenarForma stores. Grid clicks pass their keys through
' the shared fields to the delete and related-documents actions.
Imports System.Windows.Forms
Public Class CC1105a
    Private wClt11 As clClt11 = Nothing
    Private wClt12 As ClClt12 = Nothing
    Private wClt14 As clClt14 = Nothing
    Private wInv33 As clInv33 = Nothing
    Private PrgTitulo As String = "Documento de Cuentas por Cobrar a Clientes"
    Private TxtError As String
    Private HayError As Boolean = False
    Private wResp As DialogResult
    ''' <summary>
    ''' CantiFilas holds the row count of the last load and NroFila the index of the displayed row;
    ''' the paging buttons keep NroFila between 0 and CantiFilas - 1.
    ''' </summary>
    Private CantiFilas As Int32 = 0
    Private NroFila As Int32 = 0
    Private FechaEmi, FechaVcm As Date
    ''' <summary>
    ''' Keys taken from the clicked grid row and read by Elimina_Cobranza and Ver_Relacionados; they
    ''' keep the values of the last click until another click overwrites them.
    ''' </summary>
    Private wIdeR As Int32 = 0
    Private wIdeC As Int32 = 0
    Private wICia As Int32 = 0
    Private wIClt As Int32 = 0
    Private wIDoc As Int32 = 0
    Private wIRef As Int32 = 0
    Private wSeqC As Int32 = 0
    ''' <summary>
    ''' Row index shown after each load; PrgCC1105c never sets it, so that entry point starts at row
    ''' 0.
    ''' </summary>
    Private SavSeq As Int32 = 0
    ''' <summary>
    ''' Looks up by the five passed values; pSeq also becomes the starting row index kept in SavSeq.
    ''' </summary>
    Public Sub PrgCC1105a(pCodAge As Int32, pCodClt As Int32, pQue As Int32, pFac As String, pSeq As String)
        wClt11 = New clClt11
        wClt11.C11Age = pCodAge
        wClt11.C11Clt = pCodClt
        wClt11.C11Que = pQue
        wClt11.C11Fac = pFac
        wClt11.C11Seq = pSeq
        SavSeq = pSeq
        Comun()
    End Sub
    Public Sub PrgCC1105b(pIde As Int32, pSeq As Int32)
        wClt11 = New clClt11
        wClt11.C11Ider = pIde
        wClt11.C11Seq = pSeq
        SavSeq = pSeq
        Comun()
    End Sub
    ''' <summary>
    ''' Uses only the object's I33IDER as the lookup key and keeps the object, which enables the
    ''' amount check in Verifica_Contra_Inv33; with the other entry points wInv33 stays Nothing and
    ''' that check is skipped.
    ''' </summary>
    Public Sub PrgCC1105c(ByRef pInv33 As clInv33)
        wInv33 = pInv33
        wClt11 = New clClt11
        wClt11.C11Ider = wInv33.I33IDER
        Comun()
    End Sub
    ''' <summary>
    ''' ShowDialog blocks, so the calling entry point returns only after the form closes. Users
    ''' above level 1 lose BtnEli, and when BuscaClt11 finds no rows, HayError keeps the dialog from
    ''' opening at all.
    ''' </summary>
    Private Sub Comun()
        Me.Text += ",  Operador: " & SaguFact.SegSagu.Wp03a.P03aNombre.Trim & ", Nivel:" & SaguFact.SegSagu.Wp03a.P03aNIV
        If SaguFact.SegSagu.Wp03a.P03aNIV > 1 Then BtnEli.Visible = False
        LblTit.Text = SaguFact.FacDTMem.ww01a.I01Nom.Trim & vbNewLine & PrgTitulo
        HayError = False
        BuscaClt11()
        If HayError = False Then Me.ShowDialog()
    End Sub
    ''' <summary>
    ''' Reruns LeeReg and returns to row SavSeq, so after a grid delete or a recalculation the view
    ''' goes back to the starting row rather than the row being viewed. A start index past the end
    ''' falls back to row 0: with SavSeq 3 and two rows, row 0 is shown. With a single row the
    ''' paging buttons are hidden.
    ''' </summary>
    Private Sub BuscaClt11()
        wClt11.LeeReg()
        CantiFilas = wClt11.Dt11.Rows.Count
        If wClt11.Dt11.Rows.Count < 1 Then
            TxtError = " No Hay Datos Para mostrar "
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
            Me.Close()
        Else
            If wClt11.Dt11.Rows.Count < 2 Then
                BtnAnterior.Visible = False
                BtnProximo.Visible = False
            End If
            NroFila = SavSeq
            If NroFila < CantiFilas Then
            Else
                NroFila = 0
            End If
            wClt11.CargarRegistro(wClt11.Dt11.Rows(NroFila))
            BuscarPagos()
            LLenarForma()
        End If
    End Sub
    ''' <summary>
    ''' Copies the loaded record into the controls and decides whether BtnElimina is shown; it must
    ''' follow BuscarPagos, whose grid rows it counts.
    ''' </summary>
    Private Sub LLenarForma()
        LblIdeR.Text = "ID: " & wClt11.C11Ider
        If wClt11.C11Rojo1 = 0 Then LblRojo.Text = "Control: (No Tiene) " Else LblRojo.Text = "Control: (" & wClt11.C11TiPap & ") " & wClt11.C11Rojo1.ToString
        LblCpb.Text = "Comprobante : "
        If wClt11.C11Cpb2 = 0 Then LblCpb.Text += "(No Tiene)" Else LblCpb.Text += wClt11.C11Cpb1 & "-" & wClt11.C11Cpb2
        TxtC11AGE.Text = wClt11.C11Age & "  "
        LblAgeNam.Text = wClt11.I02Nam.Trim
        TxtC11COD.Text = wClt11.C11Cod & "  "
        LblCltNam.Text = wClt11.C01Nam.Trim
        TxtQue.Text = wClt11.C11Que.ToString
        TxtFac.Text = wClt11.C11Fac.ToString & "  "
        TxtSeq.Text = wClt11.C11Seq.ToString
        If wClt11.C11Ped > 0 Then
            LblDocu.Text = "Nro. Documento:  "
            TxtC11Qud.Text = wClt11.C11Qud.ToString
            If wClt11.C11Qud = 0 Then TxtC11Qud.Text = ""
            TxtC11Ped.Text = wClt11.C11Ped.ToString
        End If
        TxtC11BcoCta.Text = wClt11.C11Bco.ToString & " - " & wClt11.C11Cta.ToString
        TxtC11Chq.Text = wClt11.C11Chq.ToString
        TxtC11TRN.Text = wClt11.C11Trn & "  "
        LblTrnNam.Text = wClt11.I05Nom
        TxtC11Div.Text = wClt11.C11Div & "  "
        TxtC11Ven.Text = wClt11.C11Ven & "  "
        FechaEmi = wClt11.C11FEmi
        FechaVcm = wClt11.C11FVcm
        TxtC11FEmi.Text = String.Format("{0:dd-MMM-yyyy}", FechaEmi)
        TxtC11FVcm.Text = String.Format("{0:dd-MMM-yyyy}", FechaVcm)
        If wClt11.C11IsrP > 0 Then LblIVA.Text = "IVA:" & wClt11.C11IsrP.ToString & "%"
        LblC11Bru.Text = Format(wClt11.C11Bru, "N2")
        LblC11Dct.Text = Format(wClt11.C11Dct, "N2")
        LblC11Isr.Text = Format(wClt11.C11Isr, "N2")
        LblC11Net.Text = Format(wClt11.C11Net, "N2")
        LblC11Dic1.Text = Format(wClt11.C11Dic1, "N2")
        LblC11Dic2.Text = Format(wClt11.C11Dic2, "N2")
        LblC11Tot.Text = Format(wClt11.C11Tot, "N2")
        LblC11Mov.Text = Format(wClt11.C11Mov, "N2")
        LblC11Sal.Text = Format(wClt11.C11Sal, "N2")
        LblMonUS.Text = "Tasa: " & Format(wClt11.C11Tasa, "N2")
        LblC11BruD.Text = Format(wClt11.C11BruD, "N2")
        LblC11DctD.Text = Format(wClt11.C11DctD, "N2")
        LblC11IsrD.Text = Format(wClt11.C11IsrD, "N2")
        LblC11NetD.Text = Format(wClt11.C11NetD, "N2")
        LblC11Dic1D.Text = Format(wClt11.C11Dic1D, "N2")
        LblC11AjuD.Text = Format(wClt11.C11AjuD, "N2")
        LblC11TotD.Text = Format(wClt11.C11TotD, "N2")
        LblC11MovD.Text = Format(wClt11.C11MovD, "N2")
        LblC11SalD.Text = Format(wClt11.C11SalD, "N2")
        Rich11Txt.Text = " " & wClt11.C11Tx1 & vbNewLine & " " & wClt11.C11Tx2 & vbNewLine & " " & wClt11.C11Tx3 & vbNewLine & " " & wClt11.C11Tx4 & vbNewLine & " " & wClt11.C11Tx5 & vbNewLine & " " & wClt11.C11Tx6 & vbNewLine
        TxtC11Cla.Text = wClt11.C11Clan & ", " & wClt11.C11FMod & ", " & wClt11.C11Hora
        BuscarNombres()
        CalculaAtraso()
        ' The whole-document delete is offered only to users below level 2, when C11Trn is above
        ' 300, both C11Cpb2 and C11Rojo1 are 0 and the grid has no rows; any other case hides it.
        If SaguFact.SegSagu.Wp03a.P03aNIV < 2 And wClt11.C11Trn > 300 And wClt11.C11Cpb2 = 0 And wClt11.C11Rojo1 = 0 And wClt12.Dt12a.Rows.Count < 1 Then
            BtnElimina.Visible = True
        Else
            BtnElimina.Visible = False
        End If
    End Sub
    Private Sub BuscarNombres()
        ' Loads the shared table on first use, then positions it on the record's C11Ven to read
        ' the name.
        If SaguFact.FacDTMem.wwV01 Is Nothing Then SaguFact.FacDTMem.Cargar_Ven01_Todo()
        SaguFact.FacDTMem.wwV01.UbicarEnDt(wClt11.C11Ven)
        LblVenNam.Text = SaguFact.FacDTMem.wwV01.V01NOM.Trim
    End Sub
    ''' <summary>
    ''' A new wClt12 is built on every load, keyed by the current record's C11Ider and C11Seq; the
    ''' grid shows only designer-defined columns because auto-generation is off.
    ''' </summary>
    Private Sub BuscarPagos()
        wClt12 = New ClClt12
        wClt12.C12IdeR = wClt11.C11Ider
        wClt12.C12Seq = wClt11.C11Seq
        wClt12.LeeReg()
        DgClt12.AutoGenerateColumns = False
        DgClt12.DataSource = wClt12.Dt12a
    End Sub
    ''' <summary>
    ''' Days overdue are counted only while C11Sal is above 0; otherwise 0 is shown. A due date ten
    ''' days back gives 10, a future due date gives a negative number, and partial days are dropped
    ''' by TimeSpan.Days.
    ''' </summary>
    Private Sub CalculaAtraso()
        Dim wdias As Int32 = 0
        Dim Fecha As Date = Date.Now
        If wClt11.C11Sal > 0 Then
            wdias = Fecha.Subtract(FechaVcm).Days
        End If
        TxtC11Atraso.Text = wdias
    End Sub
    ''' <summary>
    ''' Does nothing when the grid is empty. The row is located by both keys; after the user
    ''' confirms, it is deleted and the record is reloaded through BuscaClt11 so that the amounts
    ''' and the grid reflect the change.
    ''' </summary>
    Private Sub Elimina_Cobranza(pIdeR As Int32, pIdeC As Int32)
        If wClt12.Dt12a.Rows.Count < 1 Then Exit Sub
        wClt12.Buscar_Cobranza_En_Dt(pIdeR, pIdeC)
        If wClt12.Existe = False Then
            TxtError = "No pude ubicar el Registro a Eliminar. "
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            TxtError = "Esta seguro que quiere ELIMINAR la Cobranza ID1: " & pIdeR.ToString & " ID2: " & pIdeC.ToString
            wResp = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If wResp = DialogResult.No Then Exit Sub
            wClt12.EliminarReg()
            BuscaClt11()
        End If
    End Sub
    Private Sub Ver_Relacionados()
        Dim xFrm As New CC1105b
        xFrm.Prg_CC1105b(wICia, wIClt, wIDoc, wIRef)
    End Sub
    ''' <summary>
    ''' Dispatches on the clicked column: BTNELI deletes that row's entry, BTNVER does nothing, and
    ''' C12DOC or C12CHQ opens the related-documents form.
    ''' </summary>
    Private Sub DgClt12_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgClt12.CellClick
        Dim wFilas As Int32 = DgClt12.RowCount
        If wFilas < 1 Then Exit Sub
        Dim wCol As Int32 = e.ColumnIndex
        ' Column 0 and the column headers (row -1) never act on click. Columns are matched by their
        ' upper-cased, trimmed name.
        If wCol < 1 OrElse e.RowIndex < 0 Then Exit Sub
        Dim wNomCol As String = DgClt12.Columns(wCol).Name.Trim.ToUpper
        If wNomCol = "BTNELI" Then
            wIdeR = DgClt12.CurrentRow.DataBoundItem("C12IdeR")
            wSeqC = DgClt12.CurrentRow.DataBoundItem("C12Seq")
            wIdeC = DgClt12.CurrentRow.DataBoundItem("C12IdeR1")
            Elimina_Cobranza(wIdeR, wIdeC)
            Exit Sub
        End If
        If wNomCol = "BTNVER" Then
            Exit Sub
        End If
        ' A C12DOC click sends the C12Doc value with reference 0, and a C12CHQ click sends the
        ' C12CHQ value with document 0, so only one of the two keys is set when CC1105b is opened.
        If wNomCol = "C12DOC" Then
            wICia = SaguFact.FacDTMem.ww01a.I01Cia
            wIClt = DgClt12.CurrentRow.DataBoundItem("C12CLT")
            wIDoc = DgClt12.CurrentRow.DataBoundItem("C12Doc")
            wIRef = 0
            Ver_Relacionados()
            Exit Sub
        End If
        If wNomCol = "C12CHQ" Then
            wICia = SaguFact.FacDTMem.ww01a.I01Cia
            wIClt = DgClt12.CurrentRow.DataBoundItem("C12CLT")
            wIRef = DgClt12.CurrentRow.DataBoundItem("C12CHQ")
            wIDoc = 0
            Ver_Relacionados()
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' With three rows, index 2 is the last; clicking at that point shows a message instead of
    ''' moving.
    ''' </summary>
    Private Sub BtnProximo_Click(sender As Object, e As EventArgs) Handles BtnProximo.Click
        If NroFila < CantiFilas - 1 Then
            NroFila += 1
            wClt11.CargarRegistro(wClt11.Dt11.Rows(NroFila))
            BuscarPagos()
            LLenarForma()
        Else
            TxtError = " No hay mas registros en esa dirección "
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub BtnAnterior_Click(sender As Object, e As EventArgs) Handles BtnAnterior.Click
        If NroFila > 0 Then
            NroFila -= 1
            wClt11.CargarRegistro(wClt11.Dt11.Rows(NroFila))
            BuscarPagos()
            LLenarForma()
        Else
            TxtError = " No hay mas registros en esa dirección "
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Verifica_Contra_Inv33 runs before the confirmation, so a mismatch repair and reload can
    ''' happen even if the user then declines the recalculation. Confirming calls
    ''' Actualiza_Clt11_Con_Cobranza with the current keys and reloads the record.
    ''' </summary>
    Private Sub BtnCalcula_Click(sender As Object, e As EventArgs) Handles BtnCalcula.Click
        Verifica_Contra_Inv33()
        TxtError = "Este BOTON, recalcula su documento nuevamente: " & vbNewLine & _
                    " 1. Actualiza la cobranza " & vbNewLine & _
                    " 2. Suma de nuevo los montos " & vbNewLine & _
                    " 3. Finalmente, Calcula el Saldo " & vbNewLine & _
                    " Quiere proceder con el RE-Calculo ?"
        wResp = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If wResp = DialogResult.No Then Exit Sub
        Cursor = Cursors.WaitCursor
        wClt11.Actualiza_Clt11_Con_Cobranza(wClt11.C11Ider, wClt11.C11Seq)
        BuscaClt11()
        Cursor = Cursors.Default
    End Sub
    Private Sub Verifica_Contra_Inv33()
        If wInv33 Is Nothing Then Exit Sub
        ' The two Dc fields are summed before being compared with C11Dct, and likewise for the D
        ' fields. A difference in any one of the eight amounts triggers the prompt.
        If wInv33.I33Bru <> wClt11.C11Bru Or _
           wInv33.I33Dc1 + wInv33.I33Dc2 <> wClt11.C11Dct Or _
           wInv33.I33Imv <> wClt11.C11Isr Or _
           wInv33.I33Net <> wClt11.C11Net Or _
           wInv33.I33BruD <> wClt11.C11BruD Or _
           wInv33.I33Dc1D + wInv33.I33Dc2D <> wClt11.C11DctD Or _
           wInv33.I33ImvD <> wClt11.C11IsrD Or _
           wInv33.I33NetD <> wClt11.C11NetD Then
            TxtError = "Los Montos no coinciden con el Documento de Inventario" & vbNewLine & _
                       "Quiere Reparar los errores o diferencias ? "
            wResp = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If wResp = DialogResult.No Then Exit Sub
            Cursor = Cursors.WaitCursor
            Repara_Clt11()
            BuscaClt11()
            Cursor = Cursors.Default
        End If
    End Sub
    ''' <summary>
    ''' Copies the wInv33 amounts into the record and rebuilds the derived totals before persisting
    ''' with the record's keys. Net adds the three parts as stored, so Bru 100, Dct -10 and Isr 12
    ''' give Net 102; Sal then adds Dic1, Dic2 and Mov to Net. The second block repeats this for the
    ''' D fields, whose balance adds Dic1D, MovD and AjuD.
    ''' </summary>
    Private Sub Repara_Clt11()
        '-------- Operacion GS 
        wClt11.C11Bru = wInv33.I33Bru
        wClt11.C11Dct = wInv33.I33Dc1 + wInv33.I33Dc2
        wClt11.C11Isr = wInv33.I33Imv
        wClt11.C11Net = wClt11.C11Bru + wClt11.C11Dct + wClt11.C11Isr
        wClt11.C11Sal = wClt11.C11Net + wClt11.C11Dic1 + wClt11.C11Dic2 + wClt11.C11Mov
        '-------- Operacion US$
        wClt11.C11BruD = wInv33.I33BruD
        wClt11.C11DctD = wInv33.I33Dc1D + wInv33.I33Dc2D
        wClt11.C11IsrD = wInv33.I33ImvD
        wClt11.C11NetD = wClt11.C11BruD + wClt11.C11DctD + wClt11.C11IsrD
        wClt11.C11SalD = wClt11.C11NetD + wClt11.C11Dic1D + wClt11.C11MovD + wClt11.C11AjuD
        wClt11.Repara_Clt11(wClt11.C11Ider, wClt11.C11Seq)
    End Sub
    ''' <summary>
    ''' After confirmation, deletes the record, then the clClt14 rows keyed by the same C11Ider and
    ''' C11Seq, and closes the form.
    ''' </summary>
    Private Sub BtnElimina_Click(sender As Object, e As EventArgs) Handles BtnElimina.Click
        TxtError = "Esta seguro que quiere ELIMINAR de forma definitiva el Documento ? "
        wResp = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If wResp = DialogResult.No Then Exit Sub
        wClt11.EliminaReg()
        wClt14 = New clClt14
        wClt14.C14Ider = wClt11.C11Ider
        wClt14.C14Seq = wClt11.C11Seq
        wClt14.EliminaReg()
        Me.Close()
    End Sub
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    Private Sub CC1105a_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

End Class
