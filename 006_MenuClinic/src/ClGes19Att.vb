' Keeps one Ges19Att attention row in public fields and a DataTable. It builds SQL pieces in the
' shared strTabla, strCampos, strFiltro and strOrden fields, which the Conex read, write, update
' and delete calls consume. Read methods fill Dt19Att and copy its first row into the fields
' through CargarRegistro. strFiltro and strOrden keep their values between calls, so a later read
' may reuse a filter or order left by an earlier one. The DataTable methods edit Dt19Att in
' memory, and GrabarTodoElDt inserts it back with the sequence renumbered.
Imports SaguComun

Public Class ClGes19Att

#Region "Declaraciones"

    Public strTabla As String = ""
    Public strCampos As String = ""
    Public strValores As String = ""
    Public strFiltro As String = ""
    Public strOrden As String = ""
    Public strLibre As String = ""

    Public Dt19Att As DataTable = Nothing     ' Es de TODOS los Customers de una App 
    Public Dt19Dup As DataTable = Nothing     ' Es para controlar si ya existe una Attention para Cda Customer
    Public Dr() As DataRow
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""

    Public wFehDes As String = ""
    Public wFehHas As String = ""
    Public wDpt As String = ""

#End Region

#Region "Atributos"

    Private PrgTitulo As String = "clGes19Att: Customers Group"

    Public G19Ide As Integer = 0
    Public G19Att As Integer = 0
    Public G19AttSeq As Integer = 0
    Public G19PagoC As Integer = 0

    Public G19Cia As Integer = 0
    Public G19Date As String = ""
    Public G19Tim1 As String = ""
    Public G11NamAtt As String = " "

    Public CanAtt As Integer = 0
    Public CanApp As Integer = 0
    ''' <summary>
    ''' The table names end with a space so they can be joined directly to an alias in
    ''' LeeAttComision_Sin_Nomina.
    ''' </summary>
    Dim s19App As String = "Ges19App "
    Dim s19Att As String = "Ges19Att "
    Dim s19Cus As String = "Ges19Cus "

#End Region

#Region "Constructor"

    Public Sub New()
        strTabla = "Ges19Att"
        strCampos = "*"
        strFiltro = ""
        strOrden = ""
    End Sub

#End Region

#Region "Leer"

    ''' <summary>
    ''' Builds a filter from G19Ide, or else from G19Att and G19Date, joins in the appointment data
    ''' and the attendant's full name, then runs it through LeeComun.
    ''' </summary>
    Public Sub LeeReg()
        strTabla = "Ges19Att a " _
                    & "Left Join Ges19App b on b.G19Ide = a.G19Ide " _
                    & "Left Join Ges11    d on d.G11Cod = a.G19Att "
        strCampos = "a.*, b.G19Cia, b.G19Date, b.G19Tim1, " _
                    & "(Rtrim(d.G11Nam) + ' ' + Rtrim(d.G11Ape)) as G11NamAtt "
        ' A filter of 6 or more characters left by the caller or an earlier call is used as is.
        ' Clear strFiltro first to have one built from the fields.
        If strFiltro.Length < 6 Then
            strFiltro = ""
            If G19Ide > 0 Then
                strFiltro += "a.G19Ide = " & G19Ide
                If G19Att > 0 Then
                    strFiltro += " and a.G19Att = " & G19Att
                End If
            Else
                If G19Att > 0 Then
                    strFiltro += " and a.G19Att = " & G19Att
                End If
                If G19Date.Length = 10 Then
                    strFiltro += " and b.G19Date = '" & Replace(G19Date, "'", "''") & "' "
                End If
                ' Each optional condition starts with " and " (5 characters), so removing them
                ' drops the leading connector. For example, G19Ide = 0 and G19Att = 7 gives " and
                ' a.G19Att = 7", which becomes "a.G19Att = 7". With no condition the filter stays
                ' empty.
                If strFiltro.Length > 5 Then strFiltro = strFiltro.Remove(0, 5)
            End If
        End If
        LeeComun()
    End Sub

    ''' <summary>
    ''' Joins customer rows as well, so one attention can come back once per customer.
    ''' EliminarDuplicados then keeps only the first row for each G19Ide and G19Att pair.
    ''' </summary>
    Public Sub LeeAttComision()
        strTabla = "Ges19Att a " _
                    & "Left Join Ges19App b on b.G19Ide = a.G19Ide " _
                    & "Left Join Ges19Cus c on c.G19Ide = a.G19Ide " _
                    & "Left Join Ges10    d on d.G10Cia = b.G19Cia and d.G10Cod = a.G19Att " _
                    & "Left Join Ges11    e on e.G11Cod = a.G19Att " _
                    & "Left Join Ges11    f on f.G11Cod = c.G19Cus "
        strCampos = " a.*, " _
                  & " b.G19Cia, b.G19Date, b.G19Tim1, b.G19Min1, b.G19Tim1E, b.G19StepG, b.G19Tex0G, b.G19Tex1, b.G19Tipo, b.G19Lugar, b.G19CanAtt, b.G19CanCus, " _
                  & " c.G19Cus, c.G19Tim2, c.G19Tim3, c.G19Tim4, c.G19Min2, c.G19Min3, c.G19Step, c.G19Tex0, " _
                  & " d.*, " _
                  & "(Rtrim(e.G11Nam) + ' ' + Rtrim(e.G11Ape)) as G11NamAtt, " _
                  & "(Rtrim(f.G11Nam) + ' ' + Rtrim(f.G11Ape)) as G11NamCus "
        strFiltro = ""
        If G19Ide > 0 Then
            strFiltro = "a.G19Ide = " & G19Ide
            If G19Att > 0 Then
                strFiltro += " and a.G19Att = " & G19Att
            End If
        Else
            ' Without an appointment id, it keeps rows for the company whose G19StepG is at least
            ' 5. A G19PagoC of 99 or more skips the payment-state condition.
            strFiltro = "b.G19Cia = " & G19Cia & " and b.G19StepG >= 5"
            If G19PagoC < 99 Then strFiltro += " and a.G19PagoC =  " & G19PagoC
            If G19Att > 0 Then
                strFiltro += " and a.G19Att = " & G19Att
            End If
            ' Date bounds apply only when at least 10 characters are given, and they are compared
            ' as text.
            If wFehDes.Length >= 10 Then strFiltro += " and b.G19Date >= '" & Replace(wFehDes, "'", "''") & "'"
            If wFehHas.Length >= 10 Then strFiltro += " and b.G19Date <= '" & Replace(wFehHas, "'", "''") & "'"
            If wDpt.Length > 0 Then strFiltro += " and d.G10Dpt = '" & Replace(wDpt, "'", "''") & "'"
        End If
        Existe = False
        ' The default order puts rows of the same attendant and appointment next to each other,
        ' which the duplicate removal relies on.
        If strOrden.Length < 1 Then strOrden = "Order by a.G19Att, a.G19Ide, G19Cus "
        Dt19Att = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt19Att.Rows.Count > 0 Then
            EliminarDuplicados()
            Existe = True
            CargarRegistro(Dt19Att.Rows(0))
        End If
    End Sub

    ''' <summary>
    ''' Counts the appointment-attention rows for the company up to G19Date that have G19StepG of at
    ''' least 5 and the given G19PagoC. The count goes into CanApp, and Existe is set when a row
    ''' comes back.
    ''' </summary>
    Public Sub LeeAttComision_Sin_Nomina()
        strLibre = _
            "Select Count(*) as CanApp from " & _
            s19App & "a Left Join " & s19Att & "b on b.G19Ide = a.G19Ide " & _
            "Where a.G19Cia = " & G19Cia & " and " & _
            "a.G19Date <= '" & Replace(G19Date, "'", "''") & "' and " & _
            "a.G19StepG >= 5 and G19PagoC = " & G19PagoC
        Existe = False
        CanApp = 0
        Dt19Att = Conex.LeerLibre(strLibre)
        If Dt19Att.Rows.Count > 0 Then
            Existe = True
            CanApp = Dt19Att.Rows(0)("CanApp")
        End If
    End Sub

    ''' <summary>
    ''' Compares each row only with the row before it, so duplicates are removed only when adjacent.
    ''' For example, rows (1,7), (1,7), (2,7) lose the second. It also trims G19Tipo, so the table
    ''' needs that column, as the LeeAttComision result has.
    ''' </summary>
    Public Sub EliminarDuplicados()
        ' Elimina las Attentions duplicadas de un Ide
        Dim wIde As Integer = 0
        Dim wAtt As Integer = 0
        Dim wTipo As String

        HayError = False
        If Not Dt19Att Is Nothing Then
            If Dt19Att.Rows.Count > 1 Then
                For Each dRow In Dt19Att.Rows
                    wTipo = dRow("G19Tipo")
                    dRow("G19Tipo") = wTipo.Trim
                    If dRow("G19Ide") = wIde And dRow("G19Att") = wAtt Then
                        dRow.Delete()
                    Else
                        wIde = dRow("G19Ide")
                        wAtt = dRow("G19Att")

                    End If
                Next
                ' Deleted rows stay in the collection during the loop and are removed only here.
                Dt19Att.AcceptChanges()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs the query held in the shared fields. Any earlier non-empty strOrden is kept; only an
    ''' empty one gets the default of id, sequence, then attendant.
    ''' </summary>
    Public Sub LeeComun()
        Existe = False
        If strOrden.Length < 1 Then strOrden = "Order by a.G19Ide, a.G19AttSeq, a.G19Att"
        Dt19Att = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt19Att.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt19Att.Rows(0))
        End If
    End Sub

    ''' <summary>
    ''' Leaves strFiltro as "G19Ide = n", which is long enough for a later LeeReg to reuse
    ''' unchanged.
    ''' </summary>
    Public Sub LeeCanAtt()
        CanAtt = 0
        strTabla = "Ges19Att"
        strCampos = "Count(*) as wCanti "
        strFiltro = "G19Ide = " & G19Ide
        CanAtt = Conex.LeerUnDato(strTabla, strCampos, strFiltro)
    End Sub

    ''' <summary>
    ''' Copies a row into the fields. When G19Cia is null, as when the left join found no
    ''' appointment, the company and date come from ClinDTMem and the time becomes "00:00". A null
    ''' name is replaced by " " in the row itself.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        G19Ide = wr("G19Ide")
        G19Att = wr("G19Att")
        G19AttSeq = wr("G19AttSeq")
        G19PagoC = wr("G19PagoC")

        If IsDBNull(wr("G19Cia")) Then
            G19Cia = ClinDTMem.wg01.G01CIA
            G19Date = ClinDTMem.wg00.G00Hoy
            G19Tim1 = "00:00"
        Else
            G19Cia = wr("G19Cia")
            G19Date = wr("G19Date")
            G19Tim1 = wr("G19Tim1")
        End If
        If IsDBNull(wr("G11NamAtt")) Then wr("G11NamAtt") = " "
        G11NamAtt = wr("G11NamAtt")
    End Sub

#End Region

#Region "Escribir"

    ''' <summary>
    ''' Inserts a row only when both G19Ide and G19Att are non-zero, otherwise it reports the values
    ''' in TxtError. G19PagoC is always reset to 0 before the insert.
    ''' </summary>
    Public Sub GrabaReg()
        HayError = False
        If G19Ide = 0 Or G19Att = 0 Then
            HayError = True
            TxtError = "ClGes19Att: Error - G19ide = " & G19Ide.ToString & _
                        ", G19Att = " & G19Att.ToString
        Else
            G19PagoC = 0
            strTabla = "Ges19Att"
            strCampos = "(G19Ide, G19Att, G19AttSeq, G19PagoC)"
            strValores = "(" & G19Ide & ", " & G19Att & ", " & G19AttSeq & ", " & G19PagoC & ")"
            IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
        End If
    End Sub

    Public Sub ModificarReg()
        strTabla = "Ges19Att"
        ' Assignments are separated with ";" because ModificarInterno turns commas into dots and
        ' then semicolons into commas.
        strValores = "G19AttSeq = " & G19AttSeq & "; G19PagoC = " & G19PagoC
        strFiltro = "G19IDE=" & G19Ide & " and G19Att = " & G19Att
        ModificarInterno()
    End Sub

    Public Sub ModificarPayRoll_1()
        strTabla = "Ges19Att"
        strValores = "G19PagoC = " & G19PagoC
        strFiltro = "G19IDE=" & G19Ide & " and G19Att = " & G19Att
        ModificarInterno()
    End Sub

    ''' <summary>
    ''' Example: "G19AttSeq = 3; G19PagoC = 1" is sent as "G19AttSeq = 3, G19PagoC = 1". Any comma
    ''' inside a value becomes a dot.
    ''' </summary>
    Public Sub ModificarInterno()
        IOerror = False
        strValores = Replace(strValores, ",", ".")
        strValores = Replace(strValores, ";", ",")
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    ''' <summary>
    ''' With G19Att = 0 it deletes every attention of the appointment. It then refreshes CanAtt.
    ''' </summary>
    Public Sub EliminarReg()
        strTabla = "Ges19Att"
        strFiltro = "G19Ide = " & G19Ide
        If G19Att > 0 Then strFiltro += " and G19Att = " & G19Att
        If strFiltro.Length > 0 Then
            IOerror = False
            IOerror = Conex.DeltDatos(strTabla, strFiltro)
            LeeCanAtt()
        End If
    End Sub

#End Region

#Region "Data Table"

    ''' <summary>
    ''' Needs Dt19Att to exist already with these columns. AcceptChanges leaves the new row
    ''' unchanged rather than marked as added.
    ''' </summary>
    Public Sub AgregarAlDt()
        Dim xR As DataRow

        HayError = False
        xR = Dt19Att.NewRow
        xR("G19Ide") = G19Ide
        xR("G19Att") = G19Att
        xR("G19AttSeq") = G19AttSeq
        xR("G19PagoC") = G19PagoC

        xR("G11NamAtt") = G11NamAtt

        Dt19Att.Rows.Add(xR)
        Dt19Att.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Removes only the first matching row, and Existe reports whether one was found.
    ''' </summary>
    Public Sub EliminarDelDt()
        Existe = False
        If Not Dt19Att Is Nothing Then
            If Dt19Att.Rows.Count > 0 Then
                strFiltro = "G19Ide = " & G19Ide & " and G19Att = " & G19Att
                Dr = Dt19Att.Select(strFiltro)
                If Dr.Length > 0 Then
                    Dr(0).Delete()
                    Existe = True
                    Dt19Att.AcceptChanges()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Renumbers G19AttSeq from 1 in the table's row order and inserts each row. GrabaReg resets
    ''' HayError on every row, so after the loop it reflects only the last row.
    ''' </summary>
    Public Sub GrabarTodoElDt()
        Dim wSeq As Integer = 0

        HayError = False
        If Not Dt19Att Is Nothing Then
            For Each drRow In Dt19Att.Rows
                CargarRegistro(drRow)
                wSeq += 1
                G19AttSeq = wSeq
                GrabaReg()
            Next
        End If
        LeeCanAtt()
    End Sub

    ''' <summary>
    ''' Stamps one appointment id on every in-memory row, so they can be saved under it with
    ''' GrabarTodoElDt.
    ''' </summary>
    Public Sub ColocarIDEaTodos(ByVal pIde As Integer)
        HayError = False
        If Not Dt19Att Is Nothing Then
            For Each drRow In Dt19Att.Rows
                drRow("G19Ide") = pIde
            Next
            Dt19Att.AcceptChanges()
        End If
    End Sub

    ''' <summary>
    ''' Clears G19Att and the filter so LeeReg reads every attention of the appointment. It then
    ''' rewrites the sequences as 1..n, so stored values 2, 5, 9 become 1, 2, 3. A single row is
    ''' left as is.
    ''' </summary>
    Public Sub ReorganizarSeq()
        HayError = False
        If G19Ide > 0 Then
            G19Att = 0
            strFiltro = ""
            LeeReg()
            If Dt19Att.Rows.Count > 1 Then
                G19AttSeq = 0
                For Each drRow In Dt19Att.Rows
                    G19Ide = drRow("G19Ide")
                    G19Att = drRow("G19Att")
                    G19PagoC = drRow("G19PagoC")
                    G19AttSeq += 1
                    ModificarReg()
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' The parameter is untyped, so any table with a Select method and these columns can be
    ''' searched. The first match is loaded into the fields.
    ''' </summary>
    Public Sub BuscarEnDt(ByRef pDTable)
        ' Buscar X el Atributo Key : G19Ide + G19Att
        Existe = False
        If Not pDTable Is Nothing Then
            If pDTable.Rows.Count > 0 Then
                strFiltro = "G19Ide = " & G19Ide & " and G19Att = " & G19Att
                Dr = pDTable.Select(strFiltro)
                If Dr.Length > 0 Then
                    Existe = True
                    CargarRegistro(Dr(0))
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Existe becomes true when attendant p19Att already has an attention on an appointment with
    ''' exactly the same date and time text. The matching rows are kept in Dt19Dup.
    ''' </summary>
    Public Sub VerSiEstaDuplicado(ByVal p19Att As Integer, ByVal p19Date As String, ByVal p19Time As String)
        ' Busca si ya existe una Attention para un Customer
        ' Estos argumentos deben ser para la misma AppId y NO Cdo Att
        '  entonces, solo cambia CusId
        Dim xTabla As String = "Ges19Att a Left Join Ges19App b on b.G19Ide = a.G19Ide "
        Dim xCampos As String = "a.G19Ide, a.G19Att, b.G19Date, b.G19Tim1 "
        Dim xFiltro As String = "a.G19Att = " & p19Att & " and G19Date = '" & Replace(p19Date, "'", "''") & "' and G19Tim1 = '" & Replace(p19Time, "'", "''") & "'"

        Existe = False
        Dt19Dup = Conex.LeerDatos(xTabla, xCampos, xFiltro, "")
        If Dt19Dup.Rows.Count > 0 Then Existe = True
    End Sub

#End Region

End Class
