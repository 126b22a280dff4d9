' Shows one internal inventory movement document read-only in a modal dialog: a clInv31 header and
' its clInv32 item lines. Callers either pass an already loaded header to In3105a_Cla, or pass key
' values to In3105a_Doc, which reads the record first. Both paths go through Entrada_Comun, which
' fills the labels, loads the items and then opens the dialog. Operators above level 2 see no cost
' figures in either the header or the grid.
Option Strict On
Option Explicit On
Imports SaguFact

Public Class In3105a
    Dim ww31h As clInv31
    Dim PrgTitulo As String = "In3105 - Mov. Interno de Inventario "

    Dim Filaw As DataRow
    Dim TxtError As String
    Dim HayError As Boolean = False
    Dim wDate As Date
    Dim StrFecha As String
    Dim SumCan As Integer = 0
    Dim wCosBs As Decimal
    Dim wCosUs As Decimal

    Public Sub In3105a_Cla(ByRef pw31 As clInv31)
        ww31h = pw31
        Call Entrada_Comun()

    End Sub
    Public Sub In3105a_Doc(ByRef pIde As Integer, ByRef pAge As Integer, ByRef pQue As Integer, ByRef pAut As Integer)
        ww31h = New clInv31
        ww31h.I31IDER = pIde
        ww31h.I31Age = pAge
        ww31h.I31Que = pQue
        ww31h.I31Aut = pAut
        ww31h.LeeReg()

        ' When the keys match no record, only an error message appears and the dialog never opens.
        If ww31h.Existe = False Then
            TxtError = "El Documento ID: " & pIde.ToString & vbCrLf &
                       "No Existe en el Archivo Historico." & vbCrLf &
                       "No Esta Actualizado."
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
        Else
            Call Entrada_Comun()
        End If
    End Sub

    Private Sub Entrada_Comun()
        Me.Text = Me.Text & ", Operador: " & SegSagu.Wp03a.P03aNombre.Trim &
                  ", Nivel:" & CStr(SegSagu.Wp03a.P03aNIV)
        Call Muestra31()
        Call BuscarInv32()
        ' Called last so that the labels and grid are filled before the form is shown; it returns
        ' only when the form closes.
        ShowDialog()

    End Sub

    Private Sub BuscarInv32()
        Cursor = Cursors.WaitCursor

        ww31h.ww32m = New clInv32
        ww31h.ww32m.I32IDER = ww31h.I31IDER
        ww31h.ww32m.LeeReg()

        DG32.AutoGenerateColumns = False
        DG32.DataSource = ww31h.ww32m.Dt32m
        LblCanReg.Text = "Items: " & ww31h.ww32m.Dt32m.Rows.Count

        SumCan = 0
        If ww31h.ww32m.Dt32m.Rows.Count > 0 Then
            ' The row count check keeps Compute from running on an empty table, where Sum yields
            ' DBNull and CInt would throw; with no items SumCan stays 0 and LblCan keeps its
            ' design text.
            SumCan = CInt(ww31h.ww32m.Dt32m.Compute("Sum(I32Can)", ""))
            LblCan.Text = "Unidades: " & SumCan
        End If

        ' Uses the same level threshold as Muestra31, which fills cost boxes only for levels 2 and
        ' below.
        If SegSagu.Wp03a.P03aNIV > 2 Then
            DG32.Columns("I32Cos").Visible = False
            DG32.Columns("I32Cot").Visible = False
            DG32.Columns("I32Cus").Visible = False
            DG32.Columns("I32CotD").Visible = False
        End If

        Cursor = Cursors.Default
    End Sub

    Private Sub Muestra31()
        LblI31Ider.Text = LblI31Ider.Text & vbCrLf & CStr(ww31h.I31IDER)

        LblCia.Text = SaguFact.FacDTMem.ww01a.I01Nom.Trim
        LblAge.Text = SaguFact.FacDTMem.ww02a.UbicarNombreAge(ww31h.I31Cia, ww31h.I31Age)
        LblAge.Text = CStr(ww31h.I31Age) & " - " & LblAge.Text.Trim
        ' The alternate agency is appended only when it is set and differs from the main one.
        If ww31h.I31Ag3 > 0 And ww31h.I31Ag3 <> ww31h.I31Age Then LblAge.Text &= ",   Age.Alt.: " & CStr(ww31h.I31Ag3)
        If ww31h.I31Clt > 0 Then
            LblClt.Text = CStr(ww31h.I31Clt) & " - " & ww31h.C01NamL.Trim
        End If

        ' If I31Feh does not parse as a date, the raw stored text is shown instead.
        Try
            wDate = CDate(ww31h.I31Feh)
            StrFecha = Format(wDate, "dd-MMM-yyyy")
        Catch ex As Exception
            StrFecha = ww31h.I31Feh
        End Try

        LblDoc.Text = CStr(ww31h.I31Doc)
        LblAut.Text = CStr(ww31h.I31Que) & "-" & CStr(ww31h.I31Aut) &
                      "   De Fecha: " & StrFecha
        LblTrn.Text = CStr(ww31h.I31Trn) & " - " & ww31h.I05Nom.Trim
        LblI31Cla.Text = "Operador: " & ww31h.I31Cla

        If SegSagu.Wp03a.P03aNIV <= 2 Then
            TxtCosTotBs.Text = Format(ww31h.I31Cos, "#,##0.00")
            TxtIvaTotBs.Text = Format(ww31h.I31Imp, "#,##0.00")
            ' The net amount is cost plus tax, for example 100.00 + 16.00 gives 116.00; the dollar
            ' amounts below use four decimals.
            wCosBs = ww31h.I31Cos + ww31h.I31Imp
            TxtCosNetBs.Text = Format(wCosBs, "#,##0.00")

            TxtCosTotUs.Text = Format(ww31h.I31CosD, "#,##0.0000")
            TxtIvaTotUs.Text = Format(ww31h.I31ImpD, "#,##0.0000")
            wCosUs = ww31h.I31CosD + ww31h.I31ImpD
            TxtCosNetUs.Text = Format(wCosUs, "#,##0.0000")
        End If
    End Sub

    Private Sub BtnMov_Click(sender As Object, e As EventArgs) Handles BtnMov.Click
        Cursor = Cursors.WaitCursor
        ' The form is hidden during the call and shown again once it returns.
        Me.Visible = False
        Dim frmW As New In3206c2
        frmW.PrgIn3206c2_Doc(ww31h.I31Doc, ww31h.I31Clt)
        Me.Visible = True

        Cursor = Cursors.Default
    End Sub

    Private Sub BtnPrintR_Click(sender As Object, e As EventArgs) Handles BtnPrintR.Click
        Dim frmW As New RpIn3109a
        frmW.Prg_In3109a(ww31h)
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

End Class
