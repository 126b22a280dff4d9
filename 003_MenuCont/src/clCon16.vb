''' <summary>
''' Keeps one voucher header row as public fields and moves it to and from its table through
''' SaguComun.Conex. The constructor settles the table names and the default company; LeeReg then
''' reads a header joined to its type and concept names and hands the first row to CargarRegistro.
''' GrabaReg, Modificar and EliminaReg insert, update and delete by C16IdeCpb, and each call
''' overwrites the shared strTabla, strCampos, strValores and strFiltro.
''' Crea_Con16_Desde_Con17_Grupo writes one header per detail group with C16St1 = 8, then
''' Completa_Con16 links the detail rows, fills in totals and counts, and sets C16St1 back to 0.
''' </summary>
Public Class clCon16



    '                                        ' Abr. 15|2016 - Vs.R003
    Dim strTabla, strCampos, strValores, strFiltro, strOrden As String, StrLibre$ = ""

    ''' <summary>
    ''' Replaced on every LeeReg call and holds that call's result.
    ''' </summary>
    Public Dt16 As DataTable = Nothing
    ''' <summary>
    ''' Existe is set only by LeeReg. IOerror holds the result of the last insert, delete or
    ''' Completa_Con16 statements.
    ''' </summary>
    Public Existe As Boolean = False, IOerror As Boolean
    Public ww17d As clCon17 = Nothing
    ''' <summary>
    ''' dr is the loop row used in Crea_Con16_Desde_Con17_Grupo.
    ''' </summary>
    Public wr() As DataRow, dr As DataRow

    ''' <summary>
    ''' C16St1 and C16St2 are strings that start as "3" and "2". C16EyP is filled only from LeeReg's
    ''' computed column and is never written back.
    ''' </summary>
    Public C16IdeCpb As Integer = 0,     C16Cia As Integer = 0,    C16Ejr As Integer = 0,
        C16Pdo As Integer = 0,           C16Tip As Integer = 0,    C16CPB As Integer = 0,
        C16Feh As String = " ",          C16Cod As Integer = 0,    C16Cpt As String = " ",
        C16Can As Integer = 0,           C16St1 As String = 3,     C16St2 As String = 2,
        C16Sys As String = "CON",        C16Mon As Decimal = 0,    C16MonD As Decimal = 0,
        C16User As String = " ",         C16FehM As String = " ",  C16EyP As Integer = 0,
        C07Nom As String = " ", C08Nom As String = " "

    ''' <summary>
    ''' The trailing spaces let the names be joined straight into SQL text.
    ''' </summary>
    Dim Con07c As String = "Con07Cpt ", Con08t As String = "Con08 ", Con16c As String = "Con16Cpb ",
        Con17d As String = "Con17Det "

    Public Sub New()

        ' For motor 3, each name gets the P01LConD prefix and a dot.
        If SaguComun.Conex.parCualMotor = 3 Then
            Con07c = SaguComun.SegSagu.Wp01a.P01LConD.Trim + "." + Con07c
            Con08t = SaguComun.SegSagu.Wp01a.P01LConD.Trim + "." + Con08t
            Con16c = SaguComun.SegSagu.Wp01a.P01LConD.Trim + "." + Con16c
            Con17d = SaguComun.SegSagu.Wp01a.P01LConD.Trim + "." + Con17d
        End If

        strTabla = Con16c
        strCampos = "*"
        C16Cia = SaguComun.ConDTMem.wCon01c.C01Cia

    End Sub
    Public Sub LeeReg()
        Dim wr As DataRow

        Existe = False


        ' Left joins keep a header even when it has no active type or matching concept; the names
        ' then come back null.
        strTabla = Con16c + "a Left Join " + Con08t +
            "on C08Cia = C16Cia and C08Tip=C16tip and C08Sts=0 Left Join " + Con07c +
            "on C07Cod = C16Cod "

        ' The year and period are packed into one number, so 2016 and period 4 give 201604.
        strCampos = "a.*, ((C16Ejr * 100)+C16Pdo) As C16EyP, rtrim(C07Nom) As C07Nom, rtrim(C08Nom) As C08Nom"

        ' The id takes precedence. Otherwise the company is always filtered, and type, year,
        ' period and number are added only when positive, so zero means "any".
        If C16IdeCpb > 0 Then
            strFiltro = "C16IdeCpb=" & C16IdeCpb
        Else

            strFiltro = "C16Cia = " & C16Cia

            If C16Tip > 0 Then
                strFiltro += " and C16Tip = " & C16Tip
            End If

            If C16Ejr > 0 Then
                strFiltro += " and C16Ejr = " & C16Ejr
            End If

            If C16Pdo > 0 Then
                strFiltro += " and C16Pdo = " & C16Pdo
            End If

            If C16CPB > 0 Then
                strFiltro += " and C16Cpb = " & C16CPB
            End If

        End If

        Dt16 = SaguComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, "")

        ' With no match, Existe stays False and the fields keep their earlier values. With several
        ' matches, only the first returned row is loaded.
        If Dt16.Rows.Count > 0 Then
            Existe = True
            wr = Dt16.Rows(0)
            CargarRegistro(wr)
        End If
    End Sub

    ''' <summary>
    ''' Every column read here must be present and non-null. C16EyP exists only in LeeReg's query,
    ''' so a row without that column fails at that step.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)

        C16IdeCpb = wr.Item("C16IDECPB")
        C16Cia = wr.Item("C16CIA")
        C16Ejr = wr.Item("C16EJR")
        C16Pdo = wr.Item("C16PDO")
        C16Tip = wr.Item("C16TIP")
        C16CPB = wr.Item("C16CPB")
        C16Feh = wr.Item("C16FEH")
        C16Cod = wr.Item("C16COD")
        C16Cpt = wr.Item("C16CPT")
        C16Can = wr.Item("C16CAN")
        C16St1 = wr.Item("C16ST1")
        C16St2 = wr.Item("C16ST2")
        C16Sys = wr.Item("C16SYS")
        C16Mon = wr.Item("C16MON")
        C16MonD = wr.Item("C16MOND")
        C16User = wr.Item("C16USER")
        C16FehM = wr.Item("C16FEHM")

        C16EyP = wr.Item("C16EyP")

        ' The joined names can be null, which makes the conversion fail; a single space is used
        ' instead.
        Try
            C07Nom = wr.Item("C07Nom")
        Catch ex As Exception
            C07Nom = " "
        End Try

        Try
            C08Nom = wr.Item("C08Nom")
        Catch ex As Exception
            C08Nom = " "
        End Try

    End Sub

    Public Sub GrabaReg()
        If C16IdeCpb <= 0 Then ' Nuevo Comprobante
            SaguComun.ConDTMem.NuevoNumeroC00IdeCpb(C16IdeCpb)
        End If
        ' The type's numbering gets the first chance to assign a voucher number. If the number is
        ' still not positive, the id doubles as the voucher number.
        If C16CPB <= 0 Then
            SaguComun.ConDTMem.wCon08a.Nuevo_Nro_Comprobante(C16Cia, C16Tip, C16CPB)
        End If
        If C16CPB <= 0 Then
            C16CPB = C16IdeCpb
        End If

        ' Runs before the values are built, so the insert carries the current user and date.
        PonAuditoria()

        strTabla = Con16c
        strCampos = "(C16IDECPB, C16CIA, C16EJR, C16PDO, C16TIP, C16CPB, C16FEH, C16COD, C16CPT, C16CAN, C16ST1, C16ST2, C16SYS, C16MON, C16MOND, C16USER, C16FEHM)"
        strValores = "(" & C16IdeCpb & "; " & C16Cia & "; " & C16Ejr & "; " & C16Pdo & "; " & C16Tip & "; " & C16CPB & "; " &
            "'" & C16Feh & "'; " & C16Cod & "; '" & Replace(C16Cpt, "'", "''") & "'; " & C16Can & "; " & C16St1 & "; " & C16St2 & "; " &
            "'" & C16Sys & "'; " & C16Mon & "; " & C16MonD & "; " &
            "'" & Replace(C16User, "'", "''") & "'; '" & C16FehM & "')"
        ' Values are joined with ";" first so that decimal commas from the current culture can be
        ' turned into dots before ";" becomes the real column separator; quoted text is kept.
        strValores = Separadores(strValores)

        ' The insert's result is kept in IOerror.
        IOerror = SaguComun.Conex.WritDatos(strTabla, strCampos, strValores)

    End Sub

    ''' <summary>
    ''' Rewrites every column except the key, selecting the row by C16IdeCpb. The result is the
    ''' negation of UpdaDatos, the opposite sense from IOerror.
    ''' </summary>
    Public Function Modificar() As Boolean

        PonAuditoria()

        strTabla = Con16c
        strFiltro = "C16IdeCpb=" & C16IdeCpb

        strValores = ""
        strValores += "C16CIA = " & C16Cia & "; "
        strValores += "C16EJR = " & C16Ejr & "; "
        strValores += "C16PDO = " & C16Pdo & "; "
        strValores += "C16TIP = " & C16Tip & "; "
        strValores += "C16CPB = " & C16CPB & "; "
        strValores += "C16FEH = '" & C16Feh & "'; "
        strValores += "C16COD = " & C16Cod & "; "
        strValores += "C16CPT = '" & Replace(C16Cpt, "'", "''") & "'; "
        strValores += "C16CAN = " & C16Can & "; "
        strValores += "C16ST1 = " & C16St1 & "; "
        strValores += "C16ST2 = " & C16St2 & "; "
        strValores += "C16SYS = '" & C16Sys & "'; "
        strValores += "C16MON = " & C16Mon & "; "
        strValores += "C16MOND = " & C16MonD & "; "
        strValores += "C16USER = '" & Replace(C16User, "'", "''") & "'; "
        strValores += "C16FEHM = '" & C16FehM & "'"

        ' Goes through the same decimal and separator conversion that GrabaReg uses.
        strValores = Separadores(strValores)

        Return (Not SaguComun.Conex.UpdaDatos(strTabla, strValores, strFiltro))

    End Function

    ''' <summary>
    ''' Only C16IdeCpb is used; the other fields play no part in the delete.
    ''' </summary>
    Public Sub EliminaReg()

        strTabla = Con16c
        strFiltro = "C16IdeCpb=" & C16IdeCpb

        IOerror = SaguComun.Conex.DeltDatos(strTabla, strFiltro)

    End Sub

    Public Sub Crea_Con16_Desde_Con17_Grupo(ByRef pCon17 As clCon17, pTex As String, pUsr As String)

        ' Fills in the session user name when it is empty, so PonAuditoria has a name to stamp.
        If SaguComun.SegSagu.Wp03a.P03aNombre.Length < 1 Then SaguComun.SegSagu.Wp03a.P03aNombre = pUsr

        ww17d = pCon17
        ' The id and number are copied from the group row. When they are zero, GrabaReg assigns
        ' new ones.
        For Each dr In ww17d.DtGr.Rows

            C16IdeCpb = dr.Item("C17IDECPB")
            C16Cia = dr.Item("C17CIA")
            C16Ejr = dr.Item("C17EJR")
            C16Pdo = dr.Item("C17PDO")
            C16Tip = dr.Item("C17TIP")
            C16CPB = dr.Item("C17CPB")
            C16Feh = dr.Item("C17FEH")
            C16Cod = 0
            C16Cpt = pTex.Trim
            ' With no text given, the concept becomes the type's name. The type table is loaded
            ' first if it is not in memory yet.
            If C16Cpt.Length < 1 Then
                If SaguComun.ConDTMem.wCon08a Is Nothing Then SaguComun.ConDTMem.CargarCon08a()
                SaguComun.ConDTMem.wCon08a.C08Tip = C16Tip
                SaguComun.ConDTMem.wCon08a.UbicaTipInDt(C16Tip)
                C16Cpt = SaguComun.ConDTMem.wCon08a.C08Nom
            End If
            C16Can = 0
            ' A status of 8 marks the header as pending, and Completa_Con16 only touches pending
            ' headers. The count and amounts stay zero until then.
            C16St1 = 8
            C16St2 = 2
            C16Sys = dr.Item("C17SYS")
            C16Mon = 0
            C16MonD = 0

            GrabaReg()

        Next

        ' Runs once, after all group headers have been inserted.
        Completa_Con16()


    End Sub

    Public Sub Completa_Con16()

        ' Links detail rows that still have id and number 0 to the pending header with the same
        ' company, year, period, type and date.
        StrLibre = "Update " + Con17d + "Set C17IdeCpb = C16IdeCpb, C17Cpb = C16Cpb
                    From " + Con16c + "a  
                             inner Join " + Con17d + "b On  
                                            C17Cia = C16Cia and 
                                            C17Ejr = C16Ejr and 
                                            C17Pdo = C16Pdo and 
                                            C17Tip = C16Tip and 
                                            C17Feh = C16Feh  
                    where C17IdeCpb = 0 and C17Cpb = 0 and C16St1 = 8"

        IOerror = SaguComun.Conex.UpdaDatos(StrLibre, "", "")


        ' Totals the debit ('D') detail amounts for each id into the header amount.
        StrLibre = "Update " + Con16c + "Set C16Mon = MontoDebe 
                    From  
                    (Select C17IdeCpb, C17DoH, Sum(C17Mon) as MontoDebe From " + Con17d + "Group by C17IdeCpb, C17DoH) as MontoDebe
                    where C16IdeCpb = C17IdeCpb and C17DoH = 'D' and C16St1 = 8"

        ' Or keeps any earlier failure flagged.
        IOerror = IOerror Or SaguComun.Conex.UpdaDatos(StrLibre, "", "")

        ' Must run last, because resetting C16St1 to 0 takes the headers out of the C16St1 = 8
        ' filter used by the two statements above.
        StrLibre = "Update " + Con16c + "Set C16Can = Cantidad, C16St1 = 0
                    From  
                    (Select C17IdeCpb, Count(*) as Cantidad From " + Con17d + "Group by C17IdeCpb) as Cantidad
                    where C16IdeCpb = C17IdeCpb and C16St1 = 8"

        IOerror = IOerror Or SaguComun.Conex.UpdaDatos(StrLibre, "", "")

    End Sub

    ''' <summary>
    ''' Trims the user name and cuts it to 20 characters. The modification date comes from C00Hoy.
    ''' </summary>
    Public Sub PonAuditoria()

        C16User = SaguComun.SegSagu.Wp03a.P03aNombre.Trim
        If C16User.Length > 20 Then C16User = C16User.Substring(0, 20)

        C16FehM = SaguComun.ConDTMem.wCon00a.C00Hoy

    End Sub
End Class
