' Reads and writes rows of the CON36BCO table, keyed by company, bank, account and order, through
' the Conex helpers. Each method builds SQL fragments in the shared public fields strTabla,
' strCampos, strValores, strFiltro and strOrden, overwriting whatever the previous call left.
' LeeReg loads the first matching row into the C36 fields and keeps every match in Dt36.
' AgregaRegistroAlDt needs that table, so LeeReg must run first. Writes first truncate text in
' Auditoria and double quotes in Esc.
Imports SaguComun
Imports SaguComun.ClaseMensaje

Public Class clCon36

    Public strTabla, strCampos, strValores, strFiltro As String
    Public strOrden As String = ""
    Public strLibre As String = ""
    Public Dt36 As DataTable = Nothing
    Public Existe As Boolean = False
    Public HayError As Boolean = True
    Public IOerror As Boolean = False
    Public TxtError As String


    Dim wFilt As String
    Dim wr() As DataRow

    Public C36Cia As Integer = 0
    Public C36Bco As Integer = 0
    Public C36Cta As Integer = 0
    Public C36Ord As Integer = 0
    Public C36Fecha As String = " "
    Public C36Nro As String = "0"
    Public C36MonD As String = "0"
    Public C36MonH As String = "0"
    Public C36Memo As String = " "
    Public C36FehR As String = " "
    Public C36Err As String = " "
    Private tCon36b As String = "CON36BCO "

    Public Sub New()
        ' With engine 3 the table name gets the P01LConD value and a dot as a prefix; the trailing
        ' space lets LeeReg append the alias "a".
        If Conex.parCualMotor = 3 Then tCon36b = SegSagu.Wp01a.P01LConD & "." & tCon36b
        strTabla = ""
        strCampos = ""
        strFiltro = ""
        strOrden = ""
        strValores = ""
    End Sub

    Public Sub LeeReg()
        Existe = False
        strTabla = tCon36b & "a "
        strCampos = "a.* "
        strFiltro = "C36CIA = " & C36Cia
        ' A key part of zero or less is left out of the filter, so it matches any value; Cia=1,
        ' Bco=5 gives "C36CIA = 1 And C36Bco = 5".
        If C36Bco > 0 Then
            strFiltro &= " And C36Bco = " & C36Bco
        End If
        If C36Cta > 0 Then
            strFiltro &= " And C36Cta = " & C36Cta
        End If
        If C36Ord > 0 Then
            strFiltro &= " And C36Ord = " & C36Ord
        End If
        strOrden = "Order by C36Cia, C36Bco, C36Cta, C36Ord "
        Dt36 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        ' With no rows Existe stays False and the C36 fields keep their previous values.
        If Dt36.Rows.Count > 0 Then
            Existe = True
            Dim W As DataRow = Dt36.Rows(0)
            CargarRegistro(W)
        End If
    End Sub

    ''' <summary>
    ''' Values are converted implicitly to the field types, so a null column would fail the Integer
    ''' or String assignment.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        C36Cia = wr("C36CIA")
        C36Bco = wr("C36Bco")
        C36Cta = wr("C36CTA")
        C36Ord = wr("C36Ord")
        C36Fecha = wr("C36Fecha")
        C36Nro = wr("C36Nro")
        C36MonD = wr("C36MonD")
        C36MonH = wr("C36MonH")
        C36Memo = wr("C36Memo")
        C36FehR = wr("C36FehR")
        C36Err = wr("C36Err").trim
    End Sub


    Public Sub GrabaReg()
        Auditoria()
        strTabla = tCon36b
        strCampos = "(C36CIA, C36Bco, C36CTA, C36Ord, C36Fecha, C36Nro, C36MonD, C36MonH, C36Memo, C36FehR, C36Err)"
        ' Numeric keys go unquoted; text fields are quoted after Esc.
        strValores = "(" & C36Cia & "; " & C36Bco & "; " & C36Cta & "; " & C36Ord & "; '" & Esc(C36Fecha) & "'; '" & Esc(C36Nro) & "'; '" & Esc(C36MonD) & "'; '" & Esc(C36MonH) & "'; "
        ' Fields up to the amounts are joined with ";" so that commas inside values (such as a decimal comma in
        ' "1234,50") can first become periods; only then do the ";" become the column separators.
        ' Swapping these two steps would turn the separators into periods.
        strValores = Replace(strValores, ",", ".")
        strValores = Replace(strValores, ";", ",")
        ' Memo and error text are appended afterwards so their punctuation is stored as entered.
        strValores &= "'" & Esc(C36Memo) & "', '" & Replace(Esc(C36FehR), ",", ".") & "', '" & Esc(C36Err) & "')"
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub

    Public Sub Modificar_Err()
        Auditoria()
        ' Unlike LeeReg and EliminaReg, all four keys are always in the filter, so a zero key
        ' matches only rows holding zero.
        strFiltro = "C36CIA=" & C36Cia & " AND C36Bco=" & C36Bco & " AND C36Cta=" & C36Cta & " And C36Ord = " & C36Ord
        ' Modificar_Reg converts the whole string, so memo and error text here also have commas
        ' turned into periods.
        strValores = "C36Fecha = '" & Esc(C36Fecha) & "'; C36Nro = '" & Esc(C36Nro) & "'; C36MonD = '" & Esc(C36MonD) & "'; C36MonH = '" & Esc(C36MonH) & "'; C36Memo = '" & Esc(C36Memo) & "'; C36FehR = '" & Esc(C36FehR) & "'; C36Err = '" & Esc(C36Err) & "' "
        ' Modificar_Reg negates the Conex result, and Not negates it back, so IOerror ends up
        ' equal to what UpdaDatos returned.
        IOerror = Not Modificar_Reg()
    End Sub


    ''' <summary>
    ''' Callers must set strFiltro and strValores, with ";" between assignments, before calling.
    ''' </summary>
    Public Function Modificar_Reg() As Boolean
        strTabla = tCon36b
        strValores = Replace(strValores, ",", ".")
        strValores = Replace(strValores, ";", ",")
        Return Not Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Function

    Public Sub EliminaReg()
        strTabla = tCon36b
        ' With every key zero this deletes all rows of the company.
        strFiltro = "C36CIA = " & C36Cia
        If C36Bco > 0 Then
            strFiltro &= " And C36Bco = " & C36Bco
        End If
        If C36Cta > 0 Then
            strFiltro &= " And C36Cta = " & C36Cta
        End If
        If C36Ord > 0 Then
            strFiltro &= " And C36Ord = " & C36Ord
        End If
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub

    Public Sub AgregaRegistroAlDt()
        ' Dt36 must already hold the columns from LeeReg.
        Dim dr As DataRow = Dt36.NewRow()
        dr("C36Cia") = C36Cia
        dr("C36Bco") = C36Bco
        dr("C36Cta") = C36Cta
        dr("C36Ord") = C36Ord
        dr("C36Fecha") = C36Fecha
        dr("C36Nro") = C36Nro
        dr("C36MonD") = C36MonD
        dr("C36MonH") = C36MonH
        dr("C36Memo") = C36Memo
        dr("C36FehR") = C36FehR
        dr("C36Err") = C36Err.Trim
        Dt36.Rows.Add(dr)
        ' The row is marked unchanged, so it is not treated as a pending insert; nothing is
        ' written to the database.
        Dt36.AcceptChanges()
    End Sub

    Private Sub Auditoria()
        ' A 45-character memo keeps only its first 40 characters; quotes are doubled after this.
        If C36Fecha.Length > 10 Then C36Fecha = C36Fecha.Substring(0, 10)
        If C36Nro.Length > 10 Then C36Nro = C36Nro.Substring(0, 10)
        If C36MonD.Length > 20 Then C36MonD = C36MonD.Substring(0, 20)
        If C36MonH.Length > 20 Then C36MonH = C36MonH.Substring(0, 20)
        If C36Memo.Length > 40 Then C36Memo = C36Memo.Substring(0, 40)
        If C36FehR.Length > 10 Then C36FehR = C36FehR.Substring(0, 10)
        If C36Err.Length > 20 Then C36Err = C36Err.Substring(0, 20)
    End Sub

    Private Function Esc(ByVal valor As String) As String
        ' "it's" becomes "it''s" so the quote stays inside the SQL literal.
        Return Replace(valor, "'", "''")
    End Function

End Class
