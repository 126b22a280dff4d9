''' <summary>
''' Keeps one rate record per company and attendant, with a contract text and two amounts that the
''' weekly summary multiplies by hours worked. LeeReg reads through a left join to Ges11 for the
''' attendant's name and copies the first row into the public fields. Graba30, Modificar30 and
''' Eliminar30 write by the company and attendant key, and the two writing methods stamp user and
''' date through PonAuditoria first. Rows already in Dt30 can be extended and searched in memory
''' with AgregarAlDtApp and BuscarEnDt.
''' </summary>
Public Class ClGes30

    Public strTabla As String, strCampos As String, strValores As String
    Public strFiltro As String, strOrden As String

    Public Dt30 As DataTable = Nothing
    Public Dr() As DataRow
    Public Existe As Boolean = False          '   0 = No        1   = Si
    Public IOerror As Boolean = False         '   0 = No        1   = Si
    Public HayError As Boolean = False        '   0 = No        1   = Si
    Public TxtError As String = ""
    Private PrgTitulo As String = "clGes30: Rate"

    Public G30Cia As Integer = 0
    Public G30Att As Integer = 0
    Public G30Ctto As String = " "
    Public G30Mon1 As Decimal = 0
    Public G30Mon2 As Decimal = 0
    Public G30User As String = " "
    Public G30FMod As String = ""

    Public G11NamAtt As String = " "

    Public Sub New()
        G30Cia = ClinDTMem.wg01.G01CIA
        G30FMod = ClinDTMem.wg00.G00Hoy
        strTabla = "" : strCampos = "" : strValores = "" : strFiltro = "" : strOrden = ""
    End Sub


    Public Sub LeeReg()


        strTabla = "Ges30 a Left Join Ges11 b on b.G11Cod = a.G30Att "
        strCampos = " a.*, (Rtrim(b.G11Nam) + ' ' + Rtrim(b.G11Ape)) as G11NamAtt "
        ' The filter is rebuilt only while strFiltro is under six characters. With G30Att zero, it
        ' covers every rate of the company.
        If (strFiltro.Length < 6) Then
            strFiltro = "G30Cia = " & G30Cia

            If (G30Att > 0) Then
                strFiltro += " and G30Att = " & G30Att
            End If

        End If

        Existe = False
        If (strOrden.Length < 1) Then strOrden = "Order by a.G30Cia, a.G30Att "
        Dt30 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If (Dt30.Rows.Count > 0) Then
            Existe = True
            CargarRegistro(Dt30.Rows(0))
        End If

    End Sub

    Public Sub CargarRegistro(ByRef wr As DataRow)

        G30Cia = wr("G30Cia")
        G30Att = wr("G30Att")
        G30Ctto = wr("G30Ctto")
        G30Mon1 = wr("G30Mon1")
        G30Mon2 = wr("G30Mon2")
        G30User = wr("G30User")
        G30FMod = wr("G30FMod")

        Try
            ' A null name becomes a space in the row itself, and the Catch handles rows without a
            ' G11NamAtt column.
            If (IsDBNull(wr("G11NamAtt"))) Then wr("G11NamAtt") = " "
            G11NamAtt = wr("G11NamAtt")
        Catch
            G11NamAtt = " "
        End Try

    End Sub

    Public Sub Graba30()

        HayError = False
        PonAuditoria()

        If (G30Cia = 0) Then G30Cia = ClinDTMem.wg01.G01CIA
        ' Attendant zero sets HayError and nothing is written; a zero company takes the current
        ' one.
        If (G30Att = 0) Then HayError = True


        If (Not HayError) Then
            strTabla = "Ges30"
            strCampos = "(G30Cia, G30Att, G30Ctto, G30Mon1, G30Mon2, G30User, G30FMod)"
            strValores = "(" & G30Cia & "; " & G30Att & "; '" & Replace(G30Ctto, "'", "''") & "'; " & G30Mon1 & "; " & G30Mon2 & "; '" & Replace(G30User, "'", "''") & "'; '" & G30FMod & "')"
            strValores = Separadores(strValores)
            IOerror = False
            IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
        End If

    End Sub

    Public Sub Modificar30()

        PonAuditoria()
        strTabla = "Ges30"
        strValores = "G30Ctto = '" & Replace(G30Ctto, "'", "''") & "'; G30Mon1 = " & G30Mon1 & "; G30Mon2 = " & G30Mon2 & "; G30User = '" & Replace(G30User, "'", "''") & "'; G30FMod = '" & G30FMod & "'"
        ' A longer filter already in strFiltro is used instead of the key. An example is the
        ' company-wide one LeeReg leaves when G30Att is zero, which would update every rate it
        ' matches.
        If (strFiltro.Length < 6) Then strFiltro = "G30Cia = " & G30Cia & " and G30Att = " & G30Att
        ModificarInterno()

    End Sub
    Public Sub ModificarInterno()
        IOerror = False
        ' Outside quoted text, commas become dots, turning decimal commas in the amounts into
        ' dots, and the ";" separators become commas; quoted text is kept as typed.
        strValores = Separadores(strValores)
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    Public Sub Eliminar30()
        strTabla = "Ges30"
        ' As in Modificar30, a filter already in strFiltro replaces the key filter.
        If (strFiltro.Length < 6) Then strFiltro = "G30Cia = " & G30Cia & " and G30Att = " & G30Att
        EliminarComun()
    End Sub
    Public Sub EliminarComun()
        ' Filters under six characters skip the delete entirely.
        If (Not (strFiltro.Length < 6)) Then
            IOerror = False
            IOerror = Conex.DeltDatos(strTabla, strFiltro)
        End If
    End Sub


    ''' <summary>
    ''' Dt30 must already hold a table from LeeReg. AcceptChanges marks the added row unchanged, so
    ''' it exists only in memory and is not a pending insert.
    ''' </summary>
    Public Sub AgregarAlDtApp()

        HayError = False
        Dim wRow As DataRow = Dt30.NewRow
        wRow("G30Cia") = G30Cia
        wRow("G30Att") = G30Att
        wRow("G30Ctto") = G30Ctto
        wRow("G30Mon1") = G30Mon1
        wRow("G30Mon2") = G30Mon2
        wRow("G30User") = G30User
        wRow("G30FMod") = G30FMod

        Dt30.Rows.Add(wRow)
        Dt30.AcceptChanges()

    End Sub

    Public Sub BuscarEnDt()

        Existe = False
        ' The search runs on rows already in Dt30, not the database, and leaves the key filter in
        ' strFiltro for later calls.
        If (Dt30 IsNot Nothing) Then
            If (Dt30.Rows.Count > 0) Then
                strFiltro = "G30Cia = " & G30Cia & " and G30Att = " & G30Att
                Dr = Dt30.Select(strFiltro)
                If (Dr.Length > 0) Then
                    Existe = True
                    CargarRegistro(Dr(0))
                End If
            End If
        End If

    End Sub


    Public Sub PonAuditoria()

        ' The user name is trimmed and cut to 20 characters to fit G30User, and the date is
        ' today's from ClinDTMem.
        G30User = SegSagu.Wp03a.P03aNombre.Trim
        If (G30User.Length > 20) Then G30User = G30User.Substring(0, 20)
        G30FMod = ClinDTMem.wg00.G00Hoy

    End Sub

End Class
