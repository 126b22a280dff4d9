' Shows one internal inventory movement in a read-only dialog: its header fields and its item
' lines. Both public entry points load the header record into ww41h and then go through
' Entrada_Comun. That method fills the header labels, loads the lines into DG42 and opens the form
' modally. The buttons open related screens from the same header keys. Cost figures are hidden for
' operators whose level is above 2.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports SaguFact

Public Class In4105a
    ''' <summary>
    ''' Header record that every other method reads; it must be loaded before Entrada_Comun runs.
    ''' </summary>
    Dim ww41h As clInv41
    Dim PrgTitulo As String = " - Consulta Mov. Interno de Inventario "
    Dim Filaw As DataRow
    Dim TxtError As String
    Dim HayError As Boolean = False
    Dim wDate As Date
    Dim StrFecha As String
    Dim SumCan As Integer = 0
    Dim wCosBs As Decimal
    Dim wCosUs As Decimal
    ''' <summary>
    ''' Entry point for a header that is already loaded; the caller's object is used as is.
    ''' </summary>
    Public Sub In4105a_Cla(ByRef pw41 As clInv41)
        ww41h = pw41
        Entrada_Comun()
    End Sub
    ''' <summary>
    ''' Entry point by key: it builds a new header from the four values and reads it.
    ''' </summary>
    Public Sub In4105a_Doc(ByRef pIde As Integer,
                           ByRef pAge As Integer,
                           ByRef pQue As Integer,
                           ByRef pAut As Integer)
        ww41h = New clInv41
        ww41h.I41IdeR = pIde
        ww41h.I41Age = pAge
        ww41h.I41Que = pQue
        ww41h.I41Aut = pAut
        ww41h.Lee_Reg41()
        ' If no record matches, the method returns and the form is never shown.
        If ww41h.Existe = False Then Exit Sub
        Entrada_Comun()
    End Sub
    ''' <summary>
    ''' The labels and the grid are filled before ShowDialog, which blocks until the form is closed.
    ''' </summary>
    Private Sub Entrada_Comun()
        Me.Text = Me.Text & ", Operador: " & SegSagu.Wp03a.P03aNombre.Trim & ", Nivel:" & SegSagu.Wp03a.P03aNIV
        Muestra41()
        BuscarInv42()
        Me.ShowDialog()
    End Sub
    Private Sub BuscarInv42()
        Me.Cursor = Cursors.WaitCursor
        ' The line query copies its key fields from the header, so the lines always belong to the
        ' header shown.
        ww41h.ww42m = New clInv42
        ww41h.ww42m.I42IdeR = ww41h.I41IdeR
        ww41h.ww42m.I42Cia = ww41h.I41Cia
        ww41h.ww42m.I42Age = ww41h.I41Age
        ww41h.ww42m.I42Que = ww41h.I41Que
        ww41h.ww42m.I42Aut = ww41h.I41Aut
        ww41h.ww42m.I42Doc = ww41h.I41Doc
        ww41h.ww42m.Lee_Reg42()
        DG42.AutoGenerateColumns = False
        DG42.DataSource = ww41h.ww42m.Dt42m
        LblCanReg.Text = "Items: " & ww41h.ww42m.Dt42m.Rows.Count
        SumCan = 0
        ' With zero lines the units label keeps its designer text, because Compute on an empty
        ' table has no sum to give.
        If ww41h.ww42m.Dt42m.Rows.Count > 0 Then
            SumCan = CInt(ww41h.ww42m.Dt42m.Compute("Sum(I42Can)", ""))
            LblCan.Text = "Unidades: " & SumCan
        End If
        ' Operators above level 2 get the four cost columns hidden, matching the blank cost boxes
        ' in Muestra41.
        If SegSagu.Wp03a.P03aNIV > 2 Then
            DG42.Columns("I42Cos").Visible = False
            DG42.Columns("I42Cot").Visible = False
            DG42.Columns("I42Cus").Visible = False
            DG42.Columns("I42CotD").Visible = False
        End If
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub Muestra41()
        LblI41Ider.Text = LblI41Ider.Text & vbCrLf & ww41h.I41IdeR
        LblCia.Text = FacDTMem.ww01a.I01Nom.Trim
        LblAgeNro.Text = ww41h.I41Age.ToString
        LblAge1.Text = FacDTMem.ww02a.UbicarNombreAge(ww41h.I41Cia, ww41h.I41Age)
        ' The alternate agency is shown only when it is set and differs from the main one.
        If ww41h.I41Ag3 > 0 And ww41h.I41Ag3 <> ww41h.I41Age Then
            LblAge3.Text = "Age. Alterna: " & ww41h.I41Ag3
        End If
        If ww41h.I41Clt > 0 Then
            LblCltNro.Text = CStr(ww41h.I41Clt)
            LblClt.Text = ww41h.C01NamL.Trim
        End If
        LblDocNro.Text = CStr(ww41h.I41Doc)
        LblI41Situ.Text = ww41h.I41Situ.Trim
        ' The error code picks the status colour. Codes not listed keep the label's default
        ' colour.
        If ww41h.I41Err = 1 Then LblI41Situ.BackColor = Color.Yellow
        If ww41h.I41Err = 2 Then LblI41Situ.BackColor = Color.Orange
        If ww41h.I41Err = 3 Then LblI41Situ.BackColor = Color.Yellow
        If ww41h.I41Err = 6 Then LblI41Situ.BackColor = Color.Pink
        If ww41h.I41Err = 7 Then LblI41Situ.BackColor = Color.YellowGreen
        If ww41h.I41Err = 11 Then LblI41Situ.BackColor = Color.Black
        If ww41h.I41Err = 12 Then LblI41Situ.BackColor = Color.Blue
        If ww41h.I41Err = 21 Then LblI41Situ.BackColor = Color.Red
        LblAutNro.Text = ww41h.I41Que & "-" & ww41h.I41Aut
        Try
            ' If the stored value does not parse as a date, the raw text is shown instead.
            wDate = CDate(ww41h.I41Feh)
            StrFecha = Format(wDate, "dd-MMM-yyyy")
        Catch ex As Exception
            StrFecha = ww41h.I41Feh
        End Try
        LblFeh.Text = "Fecha: " & StrFecha
        LblTrnNro.Text = ww41h.I41Trn
        LblTrn1.Text = ww41h.I05Nom.Trim
        If ww41h.I41TrxT > 0 Then LblTrn2.Text = "Trn. Contra-Partida: " & ww41h.I41TrxT & " "
        LblOperador.Text = "Operador: " & ww41h.I41Cla
        '-------------------------------
        If SegSagu.Wp03a.P03aNIV > 2 Then
        Else
            ' The cost boxes are filled only at level 2 or below. Net is cost plus tax: for
            ' example, 100.00 + 16.00 gives 116.00.
            TxtCosTotBs.Text = Format(ww41h.I41Cos, "#,##0.00")
            TxtIvaTotBs.Text = Format(ww41h.I41Imp, "#,##0.00")
            wCosBs = ww41h.I41Cos + ww41h.I41Imp
            TxtCosNetBs.Text = Format(wCosBs, "#,##0.00")
            '-------------------------------
            TxtCosTotUs.Text = Format(ww41h.I41CosD, "#,##0.0000")
            TxtIvaTotUs.Text = Format(ww41h.I41ImpD, "#,##0.0000")
            wCosUs = ww41h.I41CosD + ww41h.I41ImpD
            TxtCosNetUs.Text = Format(wCosUs, "#,##0.0000")
        End If
    End Sub

    Private Sub BtnMov_Click(sender As Object, e As EventArgs) Handles BtnMov.Click
        Dim Rpt As In3206c2
        Me.Cursor = Cursors.WaitCursor
        ' The form is hidden while the other screen's method runs, and shown again when that
        ' method returns.
        Me.Visible = False
        Rpt = New In3206c2
        Rpt.PrgIn3206c2_Doc(ww41h.I41Doc, ww41h.I41Clt)
        Me.Visible = True
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub Btn3105_Click(sender As Object, e As EventArgs) Handles Btn3105.Click
        Dim RP41 As In3105a
        Me.Cursor = Cursors.WaitCursor
        Me.Visible = False
        RP41 = New In3105a
        RP41.In3105a_Doc(ww41h.I41IdeR, ww41h.I41Age, ww41h.I41Que, ww41h.I41Aut)
        Me.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Ver_Existencia()

    End Sub

    Private Sub Dg42_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG42.CellClick
        ' These checks skip an empty grid, header-row clicks and row-header clicks (index -1).
        If DG42.Rows.Count < 1 Then Exit Sub
        If e.RowIndex < 0 Then Exit Sub
        '-------------------------------------------------
        Dim Indx As Integer = e.ColumnIndex
        If Indx < 0 Then Exit Sub
        Dim ColName As String = DG42.Columns(Indx).Name.Trim.ToUpper
        ' Only the BTNEXI column acts. It takes the type, code and supplier from the current row,
        ' which a click makes the clicked row.
        If ColName = "BTNEXI" Then
            Dim Tip As Integer = CInt(DG42.CurrentRow.Cells("I42TIP").Value.ToString)
            Dim Cod As Integer = CInt(DG42.CurrentRow.Cells("I42COD").Value.ToString)
            Dim Prv As Integer = CInt(DG42.CurrentRow.Cells("I42PRV").Value.ToString)
            Dim w As New IN2206c
            w.FactIN2206c(Tip, Cod, Prv)
        Else
        End If
    End Sub
    Private Sub BtnPrintR_Click(sender As Object, e As EventArgs) Handles BtnPrintR.Click
        Dim wr As New RpIn4109a
        ' The whole loaded header is passed on for printing.
        wr.l(ww41h)
    End Sub
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

End Class
