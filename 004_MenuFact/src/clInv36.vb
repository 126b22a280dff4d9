' Manages the extra text lines of document items in INV36MOV, optionally joined to INV44MOV to
' read each item's ids. LeeReg fills Dt36 from the id fields or the document and item key, and
' CargarRegistro copies a row into the public fields that every write method reads. AgregaRegistro
' appends lines to Dt36 in memory and GrabaFromDt inserts them; Colocar_I36Ide reloads a document
' with the join and copies INV44MOV ids onto lines that lack them.
Option Explicit On
Imports SaguFact

Public Class clInv36
    Public strTabla, strCampos, strValores, strFiltro, strOrden As String
    Public Dt36 As DataTable = Nothing
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public Con_Inv44 As Boolean = False 'Indica si contiene la tabla 44 mov
    Public TxtError As String = ""
    Public PrgTitulo As String = " ClInv36 - Texto Adicional del Productos (Detalle)"

    Public I36IDER As Integer = 0
    Public I36IDER1 As Integer = 0
    Public I36Cia As Integer = 0
    Public I36Age As Integer = 0
    Public I36Doc As Integer = 0
    Public I36Que As Integer = 0
    Public I36Aut As Integer = 0
    Public I36Tip As Integer = 0
    Public I36Cod As Integer = 0
    Public I36Prv As Integer = 0
    Public I36Seq As Integer = 0
    Public I36Nam As String = " "
    '/// INV44
    Public I44IDER As Integer = 0
    Public I44IDER1 As Integer = 0
    Public I44Que As Integer = 0
    Public I44Aut As Integer = 0
    Dim tInv36m As String = "INV36MOV "
    Dim tInv44m As String = "INV44MOV "

    Public Sub New()
        If Conex.parCualMotor = 3 Then
            tInv36m = SaguFact.SegSagu.Wp01a.P01LInvD.Trim & "." & tInv36m
            tInv44m = SaguFact.SegSagu.Wp01a.P01LInvD.Trim & "." & tInv44m
        End If
        strCampos = "*"
    End Sub
    Public Sub LeeReg()
        Existe = False

        strTabla = tInv36m & "a "
        ' The inner join drops any text line without a matching INV44MOV item.
        If Con_Inv44 Then
            strTabla &= "Inner Join " & tInv44m & "b On I44Cia=I36Cia And I44Age=I36Age And I44Doc=I36Doc And I44Tip=I36Tip And I44Cod=I36Cod And I44Prv=I36Prv"
        End If

        strCampos = "a.*"
        If Con_Inv44 Then
            strCampos &= ", I44IdeR, I44IdeR1, I44Que, I44Aut"
        End If

        ' A nonzero I36IDER wins over the document key; otherwise the item part is added only when
        ' I36Tip is positive, so Tip 0 reads every line of the document.
        If I36IDER > 0 Then
            strFiltro = "I36IdeR = " & I36IDER
            If I36IDER1 > 0 Then strFiltro &= " AND I36IdeR1 = " & I36IDER1
        Else
            strFiltro = "I36CIA=" & I36Cia & " and I36AGE=" & I36Age & " and I36DOC=" & I36Doc
            If I36Tip > 0 Then strFiltro &= " AND I36TIP=" & I36Tip & " AND I36COD=" & I36Cod & " AND I36PRV=" & I36Prv
        End If

        Dt36 = Conex.LeerDatos(strTabla, strCampos, strFiltro, "")
        If Dt36.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt36.Rows(0))
        End If
    End Sub
    Public Sub CargarRegistro(ByRef wr As DataRow)
        I36IDER = wr("I36IDER")
        I36IDER1 = wr("I36IDER1")
        I36Cia = wr("I36Cia")
        I36Age = wr("I36Age")
        I36Doc = wr("I36Doc")
        I36Que = wr("I36Que")
        I36Aut = wr("I36Aut")
        I36Tip = wr("I36Tip")
        I36Cod = wr("I36Cod")
        I36Prv = wr("I36Prv")
        I36Seq = wr("I36Seq")
        I36Nam = wr("I36Nam")

        ' The I44 columns exist only when LeeReg joined INV44MOV; on a plain row the first lookup
        ' fails and I44IDER becomes 0, while the other I44 fields keep earlier values.
        Try
            I44IDER = wr("I44IDER")
            I44IDER1 = wr("I44IDER1")
            I44Que = wr("I44Que")
            I44Aut = wr("I44Aut")
        Catch ex As Exception
            I44IDER = 0
        End Try
    End Sub
    Public Sub GrabaReg()

        ' Blank text is not stored and longer text is cut to 50 characters; apostrophes are
        ' doubled so the quoted literal stays intact.
        I36Nam = I36Nam.Trim
        If I36Nam.Length < 1 Then Exit Sub
        If I36Nam.Length > 50 Then I36Nam = I36Nam.Substring(0, 50)

        strTabla = tInv36m
        strCampos = "(I36IDER, I36IDER1, I36CIA, I36AGE, I36DOC, I36QUE, I36AUT, I36Tip, I36Cod, I36Prv, I36Seq, I36Nam)"
        strValores = "(" & I36IDER & ", " & I36IDER1 & ", " & I36Cia & ", " & I36Age & ", " & I36Doc & ", " & I36Que & ", " & I36Aut &
                    ", " & I36Tip & ", " & I36Cod & ", " & I36Prv & ", " & I36Seq & ", '" & I36Nam.Replace("'", "''") & "')"
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub
    Public Sub GrabaFromDt()
        ' Each row passes through the field buffer, so afterwards the fields hold the last row and
        ' IOerror reflects only the last insert.
        For Each wr As DataRow In Dt36.Rows
            CargarRegistro(wr)
            GrabaReg()
        Next
    End Sub
    Public Sub Modificar()
        IOerror = False
        strTabla = tInv36m
        ' The filter leaves out I36Seq, so every text line of that item gets the same ids, Que and
        ' Aut.
        strFiltro = "I36CIA=" & I36Cia & " And I36AGE=" & I36Age & " And I36DOC=" & I36Doc & " And I36Tip=" & I36Tip & " And I36Cod=" & I36Cod & " And I36Prv=" & I36Prv
        strValores = "I36IdeR = " & I36IDER & ", I36IdeR1 = " & I36IDER1 & ", I36Que = " & I36Que & ", I36Aut = " & I36Aut
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub
    Public Sub EliminaReg()
        IOerror = False
        strTabla = tInv36m
        If I36IDER > 0 Then
            strFiltro = "I36IdeR = " & I36IDER
            If I36IDER1 > 0 Then strFiltro &= " AND I36IdeR1 = " & I36IDER1
        Else
            strFiltro = "I36CIA=" & I36Cia & " and I36AGE=" & I36Age & " and I36DOC=" & I36Doc
            If I36Tip > 0 Then strFiltro &= " AND I36TIP=" & I36Tip & " AND I36COD=" & I36Cod & " AND I36PRV=" & I36Prv
        End If

        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub
    Public Sub AgregaRegistro()
        ' Numbering continues the loaded lines: with 3 rows the new line gets 4. Dt36 must already
        ' hold the INV36MOV columns, as after LeeReg.
        I36Seq = 0
        If Dt36 IsNot Nothing Then
            I36Seq = Dt36.Rows.Count + 1
        End If

        Dim wr As DataRow = Dt36.NewRow
        wr("I36IDER") = I36IDER
        wr("I36IDER1") = I36IDER1
        wr("I36Cia") = I36Cia
        wr("I36Age") = I36Age
        wr("I36Doc") = I36Doc
        wr("I36Que") = I36Que
        wr("I36Aut") = I36Aut
        wr("I36Tip") = I36Tip
        wr("I36Cod") = I36Cod
        wr("I36Prv") = I36Prv
        wr("I36Seq") = I36Seq
        wr("I36Nam") = I36Nam
        Dt36.Rows.Add(wr)
        ' The row is marked unchanged; it reaches the database only through GrabaFromDt.
        Dt36.AcceptChanges()
    End Sub

    Public Sub Colocar_I36Ide(ByRef pww44 As clInv44)
        ' Con_Inv44 stays True afterwards, so later LeeReg calls keep the join.
        Con_Inv44 = True

        I36Cia = pww44.I44Cia
        I36Age = pww44.I44Age
        I36Doc = pww44.I44Doc

        ' LeeReg still honours any I36IDER or I36Tip left in the fields, so both must be zero for
        ' the whole document to load.
        LeeReg()
        If Dt36.Rows.Count < 1 Then Return

        Dim wTip As Integer = 0, wCod As Integer = 0, wPrv As Integer = 0
        For Each rw36 As DataRow In Dt36.Rows
            CargarRegistro(rw36)
            ' A line missing any id, Que or Aut takes its joined INV44MOV values. Modificar
            ' updates all lines of the item at once, so a following line with the same Tip, Cod
            ' and Prv is skipped; two lines of item (1, 10, 5) cause one update. The starting key
            ' is (0, 0, 0), so a first line with that key is skipped too.
            If I36IDER = 0 Or I36IDER1 = 0 Or I36Que = 0 Or I36Aut = 0 Then
                If wTip = I36Tip And wCod = I36Cod And wPrv = I36Prv Then Continue For
                wTip = I36Tip : wCod = I36Cod : wPrv = I36Prv

                I36IDER = I44IDER
                I36IDER1 = I44IDER1
                I36Que = I44Que
                I36Aut = I44Aut
                Modificar()
            End If
        Next
    End Sub
End Class
