' A modal picker: the caller passes a group code, and the form loads the matching rows of the
' shared Dt05c table for the current company into Dt05a and shows them in the grid. Typing a name
' fragment and pressing BtnBuscar narrows the grid to a filtered copy, Dt05v. Clicking the BTNSEL
' column copies that row into the public RetornoCh0506b and closes the form. The caller reads
' RetornoCh0506b after ConCh0506b returns. Connection and in-memory data come from the shared
' SaguComun state.
Imports HsUtil.ConexDb
Public Class CH0506b
    Public RetornoCh0506b As RetornoCh0506b
    Private Dt05a, Dt05v As DataTable
    Dim PrgTitulo As String
    Private HayError As Boolean
    Private TxtError As String
    Private w05CiaCta As Integer = 0
    Private wFilt As String
    Private wRow() As DataRow
    ''' <summary>
    ''' Call this method rather than Show. It stores the group code before BuscarCdCGrupo reads it,
    ''' and fills Dt05a before Buscadatos filters it. ShowDialog blocks until the form closes, so
    ''' the result is set when this returns.
    ''' </summary>
    Public Sub ConCh0506b(pCdcGru As String, Optional pConex As HsUtil.LanmedexConex = Nothing,
                           Optional pDtMem As LanmedexDt = Nothing)
        PrgTitulo = Me.Name + ": Consulta de C/Costo"
        ' The optional arguments only fill the shared state when it is empty; values already there
        ' are kept.
        If SaguComun.Conex Is Nothing Then SaguComun.Conex = pConex
        If SaguComun.ConDTMem Is Nothing Then SaguComun.ConDTMem = pDtMem
        If SaguComun.ConDTMem.wCon05c Is Nothing Then SaguComun.ConDTMem.CargarCon05c()
        Text = Me.Name + ",  Operador: " + SaguComun.SegSagu.Wp03a.P03aNombre.Trim + ", Nivel: " + CStr(SaguComun.SegSagu.Wp03a.P03aNIV)
        SaguComun.ConDTMem.wCon05c.C05CdCT = pCdcGru.Trim.ToUpper
        BuscarCdCGrupo()
        LblCia.Text = SaguComun.ConDTMem.wCon01c.C01Nom
        Buscadatos()
        ShowDialog()
    End Sub
    Private Sub BuscarCdCGrupo()
        SaguComun.ConDTMem.wCon05c.UbicaTitInDt(SaguComun.ConDTMem.wCon05c.C05CdCT)
        LblIde.Text = "GRUPO: " + SaguComun.ConDTMem.wCon05c.C05CdCT + " - " + SaguComun.ConDTMem.wCon05c.C05NomT.Trim
        ' The filter matches the company and the group code, and rows are sorted by the four level
        ' columns. For example, company 3 and group "A1" give "C05Cia = 3 and C05CDC = 'A1'".
        wFilt = "C05Cia = " + CStr(SaguComun.ConDTMem.wCon01c.C01Cia) + " and C05CDC = '" + SaguComun.ConDTMem.wCon05c.C05CdCT + "'"
        wRow = SaguComun.ConDTMem.wCon05c.Dt05c.Select(wFilt, "C05Nv1, C05Nv2, C05Nv3, C05Nv4")
        ' CopyToDataTable throws when there are no rows, so Clone supplies an empty table with the
        ' same columns instead.
        If wRow.Count > 0 Then
            Dt05a = wRow.CopyToDataTable
        Else
            Dt05a = SaguComun.ConDTMem.wCon05c.Dt05c.Clone()
        End If
    End Sub

    Private Sub Buscadatos()
        Dim TxtAux As String = TxtNam.Text.Trim.ToUpper
        ' Empty text shows every group row. Otherwise the name must contain the text, and single
        ' quotes are doubled so the filter stays valid: O'HARA becomes Like '%O''HARA%'.
        If TxtAux.Length < 1 Then
            Mostrar_Datos(Dt05a)
        Else
            wFilt = "C05CdC = '" + SaguComun.ConDTMem.wCon05c.C05CdCT + "' and C05Nom Like '%" + TxtAux.Replace("'", "''") + "%'"
            wRow = Dt05a.Select(wFilt)
            If wRow.Count > 0 Then
                Dt05v = wRow.CopyToDataTable
            Else
                Dt05v = Dt05a.Clone
            End If
            Mostrar_Datos(Dt05v)
        End If

    End Sub
    Private Sub Mostrar_Datos(pDt As DataTable)
        ' The grid keeps only its designed columns, whose names the click handler reads.
        DGCon05c.AutoGenerateColumns = False
        DGCon05c.DataSource = pDt
        LblCanReg.Text = "Cantidad de Registros: " + CStr(pDt.Rows.Count)
    End Sub
    ''' <summary>
    ''' Typing only reveals the button; filtering waits for the click.
    ''' </summary>
    Private Sub TxtNam_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtNam.KeyPress
        If Not BtnBuscar.Visible Then BtnBuscar.Visible = True
    End Sub
    Private Sub DGCon05c_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGCon05c.CellClick
        ' These checks skip empty grids and header clicks, which have index -1.
        If DGCon05c.RowCount < 1 Then Exit Sub
        If DGCon05c.CurrentRow.Index < 0 Then Exit Sub
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
        Dim columna As Integer
        'Aqui capturamos la celda cliqueada
        columna = e.ColumnIndex
        Dim columnaactual As String = DGCon05c.Columns.Item(columna).Name.Trim.ToUpper

        If columnaactual = "BTNSEL" Then
            RetornoCh0506b = New RetornoCh0506b
            RetornoCh0506b.C05Cia = CInt(DGCon05c.CurrentRow.Cells("C05Cia").Value)
            RetornoCh0506b.C05CdC = CStr(DGCon05c.CurrentRow.Cells("C05Cdc").Value)
            RetornoCh0506b.C05Nv1 = CInt(DGCon05c.CurrentRow.Cells("C05Nv1").Value)
            RetornoCh0506b.C05Nv2 = CInt(DGCon05c.CurrentRow.Cells("C05Nv2").Value)
            RetornoCh0506b.C05Nv3 = CInt(DGCon05c.CurrentRow.Cells("C05Nv3").Value)
            RetornoCh0506b.C05Nv4 = CInt(DGCon05c.CurrentRow.Cells("C05Nv4").Value)
            RetornoCh0506b.C05Flg = CInt(DGCon05c.CurrentRow.Cells("C05Flg").Value)
            RetornoCh0506b.C05Top = CStr(DGCon05c.CurrentRow.Cells("C05Top").Value)
            RetornoCh0506b.C05Nom = CStr(DGCon05c.CurrentRow.Cells("C05Nom").Value)
            Me.Close()
            Exit Sub
        End If

    End Sub
    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        Buscadatos()
    End Sub

    ''' <summary>
    ''' Closing without selecting leaves RetornoCh0506b unset.
    ''' </summary>
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
