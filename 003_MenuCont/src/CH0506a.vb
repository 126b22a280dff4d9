' A modal lookup form lists the cost-center groups held in the shared in-memory data and lets the
' operator either select one or open its detail. ContCh0506a fills the shared connection and data
' cache, binds the group table to the grid and shows the form as a dialog. A select click copies
' the current row into RetornoCh0506a and closes the form, so callers read that field after
' ContCh0506a returns; otherwise it remains Nothing.
Imports System.Data.SqlClient
Imports HsUtil

Public Class CH0506a
    Public RetornoCh0506a As RetornoCh0506a = Nothing
    Private PrgTitulo As String
    Private HayError As Boolean
    Private TxtError As String

    Private w05CiaT As Integer = 0
    Private w05CdcT As String = " "
    Private w05NomT As String = " "

    Private strTabla As String
    Private strCampos As String
    Private strFiltro As String
    Private strOrden As String

    Public Sub ContCh0506a(Optional ByVal pConex As LanmedexConex = Nothing, Optional pDtMem As LanmedexDt = Nothing)
        PrgTitulo = Me.Name & ": Consulta Grupo de Centros de Costo"
        ' The parameters fill the shared slots only when they are empty, so a connection or cache
        ' that is already set takes precedence over the ones passed in.
        If (SaguComun.Conex Is Nothing) Then SaguComun.Conex = pConex
        If (SaguComun.ConDTMem Is Nothing) Then SaguComun.ConDTMem = pDtMem
        ' The group table is loaded only on first use and is then reused from the shared cache.
        If (SaguComun.ConDTMem.wCon05c Is Nothing) Then SaguComun.ConDTMem.CargarCon05c()

        Me.Text = Me.Name & ",   Operador: " & SaguComun.SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SaguComun.SegSagu.Wp03a.P03aNIV

        w05CiaT = SaguComun.ConDTMem.wCon01c.C01Cia
        LblCia.Text = w05CiaT.ToString & " - " & SaguComun.ConDTMem.wCon01c.C01Nom.Trim

        HayError = False
        ' Only the designer's columns are shown, so the click handler's name lookups (C05CiaT,
        ' C05NomT and so on) need columns with those exact names.
        DGCon05t.AutoGenerateColumns = False
        DGCon05t.DataSource = SaguComun.ConDTMem.wCon05c.Dt05t
        If Not HayError Then
            Me.ShowDialog()
        Else : Me.Close()
        End If
    End Sub

    Private Sub DGCon05t_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGCon05t.CellClick
        If (DGCon05t.RowCount < 1) Then Exit Sub
        If (DGCon05t.CurrentRow.Index < 0 OrElse e.RowIndex < 0) Then Exit Sub
        Dim ColIndex As Integer = e.ColumnIndex
        ' Clicks on column 0 are ignored, so the select and view button columns must sit at index
        ' 1 or later.
        If ColIndex < 1 Then Exit Sub
        Dim ColName As String = DGCon05t.Columns(ColIndex).Name.Trim.ToUpper

        If (ColName = "BTNSEL") Then
            RetornoCh0506a = New RetornoCh0506a
            RetornoCh0506a.C05Ciat = DGCon05t.CurrentRow.Cells("C05CiaT").Value
            RetornoCh0506a.C05CdCt = DGCon05t.CurrentRow.Cells("C05CdcT").Value
            RetornoCh0506a.C05Nv1t = DGCon05t.CurrentRow.Cells("C05Nv1T").Value
            RetornoCh0506a.C05Nv2t = DGCon05t.CurrentRow.Cells("C05Nv2T").Value
            RetornoCh0506a.C05Nv3t = DGCon05t.CurrentRow.Cells("C05Nv3T").Value
            RetornoCh0506a.C05Nv4t = DGCon05t.CurrentRow.Cells("C05Nv4T").Value
            RetornoCh0506a.C05Nomt = DGCon05t.CurrentRow.Cells("C05NomT").Value
            ' Closing the form ends ShowDialog, which hands control and the filled result back to
            ' the caller.
            Me.Close()
        End If

        If (ColName = "BTNVER") Then
            w05CiaT = DGCon05t.CurrentRow.Cells("C05CiaT").Value
            w05CdcT = DGCon05t.CurrentRow.Cells("C05CdcT").Value
            w05NomT = DGCon05t.CurrentRow.Cells("C05NomT").Value
            Dim xCH0506b As New CH0506b
            ' The detail form gets the group code together with the shared connection and cache.
            xCH0506b.ConCh0506b(w05CdcT, SaguComun.Conex, SaguComun.ConDTMem)
        End If

    End Sub

    Private Sub BtnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class

''' <summary>
''' Holds the values of the selected grid row, one field per copied column.
''' </summary>
Public Class RetornoCh0506a
    Public C05Ciat As Integer
    Public C05CdCt As String
    Public C05Nv1t As String
    Public C05Nv2t As String
    Public C05Nv3t As String
    Public C05Nv4t As String
    Public C05Nomt As String
End Class
