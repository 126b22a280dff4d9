' Finds products of the current company that have inventory movements but no stock record for
' their branch, then writes a zeroed stock record for each one. Prg_In2206e sets the table names
' and opens the dialog. The first button click runs the query into the shared Dt, and later clicks
' write the records from those rows.
Imports LanmedexFact
Public Class IN2206e
    Dim ww22e As clInv22 = Nothing
    Dim strLibre As String = ""
    Dim Existe As Boolean = False
    Dim Dt As DataTable = Nothing
    Dim dr As DataRow = Nothing
    Dim SavCia As Integer = 0
    Dim tInv21f As String = "INV21FAB "
    Dim tInv22e As String = "INV22EXI "
    Dim tInv32m As String = "INV32MOV "
    Public Sub Prg_In2206e()

        Text = Me.Name & " Operador: " & SegLanmedex.Wp03a.P03aNIV & ", Nivel: " & SegLanmedex.Wp03a.P03aNIV
        LblCia.Text = "Productos SIN reg. de Existencia y han tenido Mov. Inv." & vbCrLf & FacDTMem.ww01a.I01Nom.Trim


        SavCia = FacDTMem.ww01a.I01Cia

        ' When the engine is type 3, each table name is prefixed with the library in P01LInvD and
        ' a dot.
        If Conex.parCualMotor = 3 Then
            tInv21f = SegLanmedex.Wp01a.P01LInvD.Trim & "." & tInv21f
            tInv22e = SegLanmedex.Wp01a.P01LInvD.Trim & "." & tInv22e
            tInv32m = SegLanmedex.Wp01a.P01LInvD.Trim & "." & tInv32m
        End If
        Btn_Reparar.Text = "Ver Productos"
        ShowDialog()

    End Sub
    Private Sub Ubicar_Datos()
        Existe = False
        strLibre = ""
        strLibre &= "Select I32Cia, I32Tip, I32Cod, I32Prv, I32Age, I21Nam, I21Fab, I22Ex1 "
        strLibre &= "From " & tInv32m & "m "
        strLibre &= "Left Join " & tInv21f & "f On I21Cia = I32Cia and I21Tip = I32Tip and I21Cod = I32Cod and I21Prv = I32Prv and I21sor=0 "
        strLibre &= "Left Join " & tInv22e & "e On I22Cia = I32Cia and I22Tip = I32Tip and I22Cod = I32Cod and I22Prv = I32Prv and I22Age = I32Age "
        ' I22Ex1 Is Null after the left join keeps only movement rows with no matching stock row.
        ' Only types up to 4 are checked.
        strLibre &= "Where I32Cia = " & SavCia & " And I32Tip <= 4 And I22Ex1 Is Null "
        ' Grouping turns several movements of one product and branch into a single row, so each
        ' gets one record.
        strLibre &= "Group by I32Cia, I32Tip, I32Cod, I32Prv, I32Age, I21Nam, I21Fab, I22Ex1 Order by I32Cia, I32Tip, I32Cod, I32Prv, I32Age "
        Me.Cursor = Cursors.WaitCursor
        Dt = Conex.LeerLibre(strLibre)
        DGInv22.AutoGenerateColumns = False
        DGInv22.DataSource = Dt
        Me.Cursor = Cursors.Default

        If Dt.Rows.Count > 0 Then
            Existe = True
            Btn_Reparar.Text = "REPARAR"
        Else
            MessageBox.Show("No encontre Productos Errados", Me.Name, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Btn_Reparar.Visible = False
        End If

    End Sub
    Private Sub Repara_Error()
        If Dt.Rows.Count < 1 Then
            Exit Sub
        End If
        ' One object is reused for every row, and every field is set again before each GrabaReg.
        ww22e = New clInv22
        Me.Cursor = Cursors.WaitCursor
        For Each dr In Dt.Rows
            ww22e.I22Cia = CInt(dr("I32Cia"))
            ww22e.I22Tip = CInt(dr("I32Tip"))
            ww22e.I22Cod = CInt(dr("I32Cod"))
            ww22e.I22Prv = CInt(dr("I32Prv"))
            ww22e.I22Age = CInt(dr("I32Age"))
            ' I21Fab is null when no catalog row with I21sor=0 matched. An empty string is written
            ' instead.
            ww22e.I22Fab = If(IsDBNull(dr("I21Fab")), "", CStr(dr("I21Fab")))
            ww22e.I22Ex1 = 0
            ww22e.I22Ex2 = 0
            ww22e.I22Ex3 = 0
            ww22e.I22Ex7 = 0
            ww22e.I22Ex9 = 0
            ww22e.GrabaReg()
        Next
        Me.Cursor = Cursors.Default
        MessageBox.Show("Los Productos Errados Ya han sido Reparados", Me.Name, MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub
    Private Sub Btn_Reparar_Click(sender As System.Object, e As System.EventArgs) Handles Btn_Reparar.Click
        ' Dt stays Nothing until the first click loads it. After that, each click runs the repair
        ' over the same rows again.
        If Dt Is Nothing Then
            Ubicar_Datos()
            Exit Sub
        End If
        Repara_Error()
    End Sub
    Private Sub BtnSalir_Click(sender As System.Object, e As System.EventArgs) Handles BtnSalir.Click
        Close()
    End Sub
End Class
