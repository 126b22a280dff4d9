''' <summary>
''' Holds one detail line of an accounting voucher from the Con17Det table in the public C17 fields,
''' and moves it between those fields, the database and the DataTable Dt17. LeeReg reads by voucher
''' or by movement number and loads the first row through CargarRegistro. GrabaReg inserts the
''' fields as a new row after numbering the movement and rebuilding the linear auxiliary and
''' cost-center keys. GrabarFromDt17 and Grabar_From_Dt_CliFac push each row of Dt17 through
''' CargarRegistro and GrabaReg; the latter first refreshes account data from ConDTMem.wCon03a. The
''' DataTable methods copy the fields into a new or matching Dt17 row without touching the database.
''' </summary>
Public Class clCon17
#Region "Variables Colocar el Último Nro. de Item"
    ''' <summary>
    ''' Scratch SQL pieces shared by every method; each method sets the ones it uses before calling
    ''' Conex, so nothing carries over between calls except what is overwritten.
    ''' </summary>
    Dim strTabla As String '  As Variables de clases
    Dim strCampos As String
    Dim strValores As String
    Dim strFiltro As String
    Dim strOrden As String
    Dim strLibre As String = ""
#End Region

#Region "Variables Públicas"
    Public Dt17 As DataTable = Nothing
    Public DtGr As DataTable = Nothing
    Public Dr As DataRow
    ''' <summary>
    ''' Set by LeeReg only: True when the read returned at least one row.
    ''' </summary>
    Public Existe As Boolean = False
    ''' <summary>
    ''' Receives the result of the last WritDatos or DeltDatos call.
    ''' </summary>
    Public IOerror As Boolean

    Public C17IdeCpb As Integer = 0

    Public C17IdeMov As Integer = 0

    Public C17Cia As Integer = 0

    Public C17Ct1 As Integer = 0

    Public C17Ct2 As Integer = 0

    Public C17Ct3 As Integer = 0

    Public C17Ct4 As Integer = 0

    Public C17Ct5 As Integer = 0

    Public C17Ct6 As Integer = 0

    Public C17Ct7 As Integer = 0

    ''' <summary>
    ''' Text fields start as a single space, the same value Auditoria and ArmaCdcL fall back to for
    ''' blank input.
    ''' </summary>
    Public C17CtaL As String = " "

    Public C17CtaE As String = " "

    Public C17Ide As Integer = 0

    Public C17Aux As Integer = 0

    Public C17AuxL As String = " "

    Public C17CdC As String = " "

    Public C17Nv1 As Integer = 0

    Public C17Nv2 As Integer = 0

    Public C17Nv3 As Integer = 0

    Public C17Nv4 As Integer = 0

    Public C17CdcL As String = " "

    Public C17Ejr As Integer = 0

    Public C17Pdo As Integer = 0

    Public C17Tip As Integer = 0

    Public C17CPB As Integer = 0

    Public C17Feh As String = " "

    Public C17DoH As String = " "

    Public C17Mon As Decimal = 0

    Public C17MonD As Decimal = 0

    Public C17Cod As Integer = 0

    Public C17Cpt As String = " "

    Public C17Ref As Integer = 0

    Public C17FehR As String = " "

    Public C17Orden As Integer = 0

    Public C17Sys As String = "CON"

#End Region

#Region "Variables con los nombres de las bases"
    ''' <summary>
    ''' The trailing space is required: each name is concatenated directly before the alias "a " or
    ''' before "on" in the SQL text.
    ''' </summary>
    Dim Con03c As String = "Con03 " 'Nombres con Libreria
    Dim Con17d As String = "Con17Det "
    Dim Con17c As String = "Con17Cli "
#End Region

#Region "Inicia la Clase ordenando los nombres de las bases"
    Public Sub New(Optional ByRef pDtMem As LanmedexDt = Nothing)

        ' ConDTMem is only assigned while still Nothing, so once it is set, a pDtMem passed to a
        ' later instance is ignored.
        If ConDTMem Is Nothing Then ConDTMem = pDtMem

        ' With engine 3 every table name is prefixed with the library from P01LConD, giving
        ' "Lib.Con17Det ".
        If Conex.parCualMotor = 3 Then
            Con03c = SegSagu.Wp01a.P01LConD.Trim & "." & Con03c
            Con17d = SegSagu.Wp01a.P01LConD.Trim & "." & Con17d
            Con17c = SegSagu.Wp01a.P01LConD.Trim & "." & Con17c
        End If
        strTabla = Con17d
        strCampos = "*"
    End Sub
#End Region

#Region "Lee registro de Detalle , con Indice por Ide y Ejerc y Pdo"
    Public Sub LeeReg()

        Existe = False

        ' Joins each line to its Con03 account by linear account, restricted to the company
        ' account C01Cta; lines with no match still come back, with null Con03 columns.
        strTabla = Con17d & "a Left Join " & Con03c & "on C03Cia=" & SaguComun.ConDTMem.wCon01c.C01Cta &
                                 " and C03CtaL=C17Ctal "
        ' C17MDeb and C17MHab come back as blank text columns, so Dt17 carries them alongside the
        ' stored fields.
        strCampos = "a.*, C03CtaE, rtrim(C03Nom) as C03Nom, ' ' as C17MDeb, ' ' as C17MHab "
        strFiltro = "C17IdeCpb=" & C17IdeCpb         'junto con los datos necesarios

        ' A positive movement number takes precedence and selects a single line; otherwise every
        ' line of voucher C17IdeCpb is read.
        If C17IdeMov > 0 Then
            strFiltro = "C17IdeMov=" & C17IdeMov
        End If

        strOrden = " Order by C17DoH, C17CtaL, C17AuxL, C17CdcL"

        Dt17 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        ' Dt17 keeps all rows read, but only the first is loaded into the fields.
        If Dt17.Rows.Count > 0 Then
            Existe = True
            Call CargarRegistro(Dt17.Rows(0))
        End If
    End Sub

    ''' <summary>
    ''' Copies by column name with implicit conversion into each field; a NULL in any of these
    ''' columns fails the conversion. The row needs all 35 columns, so Dt17 must come from a read of
    ''' Con17Det.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        C17IdeCpb = wr.Item("C17IdeCpb")

        C17IdeMov = wr.Item("C17IdeMov")

        C17Cia = wr.Item("C17CIA")

        C17Ct1 = wr.Item("C17Ct1")

        C17Ct2 = wr.Item("C17Ct2")

        C17Ct3 = wr.Item("C17Ct3")

        C17Ct4 = wr.Item("C17Ct4")

        C17Ct5 = wr.Item("C17Ct5")

        C17Ct6 = wr.Item("C17Ct6")

        C17Ct7 = wr.Item("C17Ct7")

        C17CtaL = wr.Item("C17CtaL")

        C17CtaE = wr.Item("C17CtaE")

        C17Ide = wr.Item("C17Ide")

        C17Aux = wr.Item("C17Aux")

        C17AuxL = wr.Item("C17AuxL")

        C17CdC = wr.Item("C17CdC")

        C17Nv1 = wr.Item("C17Nv1")

        C17Nv2 = wr.Item("C17Nv2")

        C17Nv3 = wr.Item("C17Nv3")

        C17Nv4 = wr.Item("C17Nv4")

        C17CdcL = wr.Item("C17CdcL")

        C17Ejr = wr.Item("C17EJR")

        C17Pdo = wr.Item("C17PDO")

        C17Tip = wr.Item("C17TIP")

        C17CPB = wr.Item("C17CPB")

        C17Feh = wr.Item("C17FEH")

        C17DoH = wr.Item("C17DoH")

        C17Mon = wr.Item("C17MON")

        C17MonD = wr.Item("C17MOND")

        C17Cod = wr.Item("C17COD")

        C17Cpt = wr.Item("C17Cpt")

        C17Ref = wr.Item("C17Ref")

        C17FehR = wr.Item("C17FEHR")

        C17Orden = wr.Item("C17Orden")

        C17Sys = wr.Item("C17SYS")

    End Sub
#End Region

#Region "Procedimiento de Grabación desde Vbles a DataTable"
    Public Sub GrabaReg()
        ' Zero or negative means a new line; only then is a number requested, so an existing
        ' C17IdeMov is kept.
        If C17IdeMov <= 0 Then      'Nro. Identificatorio del Registro
            ConDTMem.NuevoNumeroC00IdeMov(C17IdeMov)   ' Dentro del Compro.
        End If
        ' The linear keys are rebuilt on every save from C17Ide/C17Aux and C17CdC/C17Nv1-4, so any
        ' earlier C17AuxL or C17CdcL value is replaced; Auditoria then trims the concept before it
        ' goes into the SQL.
        Call ArmaAuxL()
        Call ArmaCdcL()
        Call Auditoria()
        strTabla = Con17d
        'Arma los Campos a Grabar
        strCampos = "(C17IdeCpb, C17IdeMov, C17Cia, C17Ct1, C17Ct2, C17Ct3, C17Ct4, C17Ct5, " &
                    "C17Ct6, C17Ct7, C17CtaL, C17CtaE, C17Ide, C17Aux, C17AuxL, C17CdC, " &
                    "C17Nv1, C17Nv2, C17Nv3, C17Nv4, C17CdcL, C17Ejr, C17Pdo, " &
                    "C17Tip, C17CPB, C17Feh, C17DoH, C17Mon, C17MonD, " &
                    "C17Cod, C17Cpt, C17Ref, C17FehR, C17Orden, C17Sys)"
        'Arma los Valores a grabar
        strValores = "(" & C17IdeCpb & "; " & C17IdeMov & "; " & C17Cia & "; " & C17Ct1 & "; " &
                            C17Ct2 & "; " & C17Ct3 & "; " & C17Ct4 & "; " & C17Ct5 & "; " & C17Ct6 &
                            "; " & C17Ct7 & "; '" & Literal(C17CtaL) & "'; '" & Literal(C17CtaE) & "'; " & C17Ide &
                            "; " & C17Aux & "; '" & Literal(C17AuxL) & "'; '" & Literal(C17CdC) & "'; " &
                            C17Nv1 & "; " & C17Nv2 & "; " & C17Nv3 & "; " & C17Nv4 & "; '" & Literal(C17CdcL) & "'; " & C17Ejr & "; " & C17Pdo &
                            "; " & C17Tip & "; " & C17CPB & "; '" & Literal(C17Feh) & "'; '" & Literal(C17DoH) & "'; " & C17Mon & "; " &
                            C17MonD & "; " & C17Cod & "; '" & Literal(C17Cpt) & "'; " & C17Ref & "; '" & Literal(C17FehR) & "'; " &
                                C17Orden & "; '" & Literal(C17Sys) & "')"

        ' Build the values with ';' as the separator and only then swap. The first swap turns
        ' decimal commas in C17Mon and C17MonD into dots, and the second turns ';' into the SQL
        ' comma, both outside quoted text only, so commas and semicolons typed in text are kept.
        strValores = Separadores(strValores)

        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub

    ''' <summary>
    ''' Doubles single quotes so the text stays inside its SQL literal; Nothing becomes an empty
    ''' literal.
    ''' </summary>
    Private Shared Function Literal(ByVal pTexto As String) As String
        If pTexto Is Nothing Then Return ""
        Return pTexto.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Dt17 must already exist. The fields end up holding the last row, and rows with no movement
    ''' number get a new one as they are saved.
    ''' </summary>
    Public Sub GrabarFromDt17()

        For Each wr As DataRow In Dt17.Rows
            CargarRegistro(wr)
            GrabaReg()
        Next

    End Sub

#End Region

#Region "Grabar_From_Dt_CliFac"
    Public Sub Grabar_From_Dt_CliFac()

        ' Both in-memory tables are loaded only when not loaded yet, since the loop below needs
        ' them.
        If ConDTMem.wCon02e Is Nothing Then ConDTMem.CargarCon02()
        If ConDTMem.wCon03a Is Nothing Then ConDTMem.CargarCon03()

        Dim wOrden As Integer = 0
        For Each wr As DataRow In Dt17.Rows
            CargarRegistro(wr)  'En forma Prevista

            ConDTMem.wCon03a.Ubicar_Cta_Lineal(C17CtaL, "M")

            ' Rows whose account is not found are neither saved nor counted, so C17Orden stays
            ' consecutive among saved rows: found, missing, found gives orders 1 and 2.
            If ConDTMem.wCon03a.Existe Then
                C17Ct1 = ConDTMem.wCon03a.C03Ct1
                C17Ct2 = ConDTMem.wCon03a.C03Ct2
                C17Ct3 = ConDTMem.wCon03a.C03Ct3
                C17Ct4 = ConDTMem.wCon03a.C03Ct4
                C17Ct5 = ConDTMem.wCon03a.C03Ct5
                C17Ct6 = ConDTMem.wCon03a.C03Ct6
                C17Ct7 = ConDTMem.wCon03a.C03Ct7
                ' An account without auxiliary clears both C17Ide and C17Aux; otherwise only
                ' C17Ide is replaced and C17Aux keeps the row's value.
                If ConDTMem.wCon03a.C03Aux = 0 Then
                    C17Ide = 0
                    C17Aux = 0
                Else
                    C17Ide = ConDTMem.wCon03a.C03Aux
                End If
                ' The trimmed code is only used for the blank test; a non-blank code is stored
                ' untrimmed. Blank codes zero the levels, so ArmaCdcL produces "  00000000".
                C17CdC = ConDTMem.wCon03a.C03Cdc.Trim
                If C17CdC.Length < 1 Then
                    C17CdC = " "
                    C17Nv1 = 0
                    C17Nv2 = 0
                    C17Nv3 = 0
                    C17Nv4 = 0
                Else
                    C17CdC = ConDTMem.wCon03a.C03Cdc
                End If
                ' Runs before GrabaReg, so whatever it puts into C17Ejr and C17Pdo is what gets
                ' stored.
                ConDTMem.wCon02e.Dame_EyP_deFecha(C17Feh, C17Ejr, C17Pdo)

                wOrden += 1
                C17Orden = wOrden
                GrabaReg()
            End If

        Next

    End Sub
#End Region

#Region "Borrar Comprobante enteo - Vacía Dt17 - Con Clientes"

    Public Sub EliminaReg()
        strTabla = Con17d
        ' Same precedence as LeeReg: with C17IdeMov at 0, every line of the voucher is deleted.
        strFiltro = "C17IdeCpb=" & C17IdeCpb
        If C17IdeMov > 0 Then
            strFiltro = "C17IdeMov=" & C17IdeMov
        End If
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub

#End Region

#Region "Métodos con DataTable para ABM depende de las Variables de clase"

#Region "Agrega Nuevo Registro al Data Table"
    Public Sub AgregaRegistroAlDt()
        ' Dt17 is only created when absent, so rows are appended to whatever it already holds.
        If Dt17 Is Nothing Then Crea_DT_Vacia()
        Dim wr17 As DataRow = Dt17.NewRow
        ' Auditoria normalizes C17Cpt before the copy; C17AuxL and C17CdcL are not rebuilt here
        ' and go in as they stand.
        Call Auditoria()

        wr17.Item("C17IdeCpb") = C17IdeCpb
        wr17.Item("C17IdeMov") = C17IdeMov
        wr17.Item("C17Cia") = C17Cia
        wr17.Item("C17Ct1") = C17Ct1
        wr17.Item("C17Ct2") = C17Ct2
        wr17.Item("C17Ct3") = C17Ct3
        wr17.Item("C17Ct4") = C17Ct4
        wr17.Item("C17Ct5") = C17Ct5
        wr17.Item("C17Ct6") = C17Ct6
        wr17.Item("C17Ct7") = C17Ct7
        wr17.Item("C17CtaL") = C17CtaL
        wr17.Item("C17CtaE") = C17CtaE
        wr17.Item("C17Ide") = C17Ide
        wr17.Item("C17Aux") = C17Aux
        wr17.Item("C17AuxL") = C17AuxL
        wr17.Item("C17CdC") = C17CdC
        wr17.Item("C17Nv1") = C17Nv1
        wr17.Item("C17Nv2") = C17Nv2
        wr17.Item("C17Nv3") = C17Nv3
        wr17.Item("C17Nv4") = C17Nv4
        wr17.Item("C17CdcL") = C17CdcL
        wr17.Item("C17Ejr") = C17Ejr
        wr17.Item("C17Pdo") = C17Pdo
        wr17.Item("C17Tip") = C17Tip
        wr17.Item("C17CPB") = C17CPB
        wr17.Item("C17Feh") = C17Feh
        wr17.Item("C17DoH") = C17DoH
        wr17.Item("C17Mon") = C17Mon
        wr17.Item("C17MonD") = C17MonD
        wr17.Item("C17Cod") = C17Cod
        wr17.Item("C17Cpt") = C17Cpt
        wr17.Item("C17Ref") = C17Ref
        wr17.Item("C17FehR") = C17FehR
        wr17.Item("C17Orden") = C17Orden
        wr17.Item("C17Sys") = C17Sys

        Dt17.Rows.Add(wr17)
        ' AcceptChanges marks the row Unchanged, so the table's change tracking does not list it
        ' as added; GrabarFromDt17 reads every row regardless of state.
        Dt17.AcceptChanges()

    End Sub
    ''' <summary>
    ''' Reads with company, voucher and movement all at zero, so Dt17 takes the Con17Det columns
    ''' plus blank C03CtaE and C03Nom columns.
    ''' </summary>
    Private Sub Crea_DT_Vacia()
        strLibre = "Select a.*, ' ' as C03CtaE, ' ' as C03Nom From " & Con17d & "a " &
                   "where C17Cia=0 and C17IdeCpb=0 and C17IdeMov=0"
        Dt17 = Conex.LeerLibre(strLibre)
    End Sub
#End Region

#Region "Crea_DT_Para_Con16"
    Public Sub Crea_DT_Para_Con16(ByVal pCia As Integer)
        ' Grouping by the header columns gives DtGr one row per distinct header among lines of
        ' company pCia whose voucher id is still 0.
        strLibre = "Select C17IdeCpb, C17Cia, C17Feh, C17Ejr, C17Pdo, C17Tip, C17Cpb, C17Sys From " & Con17d & "a " &
                   "where C17Cia = " & pCia & " and C17IdeCpb = 0 " &
                   "Group By C17IdeCpb, C17Cia, C17Feh, C17Ejr, C17Pdo, C17Tip, C17Cpb, C17Sys "
        DtGr = Conex.LeerLibre(strLibre)
    End Sub
#End Region

#Region "Modifica Registro del Data Table"
    Public Sub ModificarRegistroAlDt()
        For Each wr17 As DataRow In Dt17.Rows
            ' Matches on movement number and updates only the first match; with no match nothing
            ' changes. If several rows share 0, only the first is touched.
            If wr17.Item("C17IdeMov") = C17IdeMov Then
                Call Auditoria()
                wr17.Item("C17IdeCpb") = C17IdeCpb
                wr17.Item("C17IdeMov") = C17IdeMov
                wr17.Item("C17Cia") = C17Cia
                wr17.Item("C17Ct1") = C17Ct1
                wr17.Item("C17Ct2") = C17Ct2
                wr17.Item("C17Ct3") = C17Ct3
                wr17.Item("C17Ct4") = C17Ct4
                wr17.Item("C17Ct5") = C17Ct5
                wr17.Item("C17Ct6") = C17Ct6
                wr17.Item("C17Ct7") = C17Ct7
                wr17.Item("C17CtaL") = C17CtaL
                wr17.Item("C17CtaE") = C17CtaE
                wr17.Item("C17Ide") = C17Ide
                wr17.Item("C17Aux") = C17Aux
                wr17.Item("C17AuxL") = C17AuxL
                wr17.Item("C17CdC") = C17CdC
                wr17.Item("C17Nv1") = C17Nv1
                wr17.Item("C17Nv2") = C17Nv2
                wr17.Item("C17Nv3") = C17Nv3
                wr17.Item("C17Nv4") = C17Nv4
                wr17.Item("C17CdcL") = C17CdcL
                wr17.Item("C17Ejr") = C17Ejr
                wr17.Item("C17Pdo") = C17Pdo
                wr17.Item("C17Tip") = C17Tip
                wr17.Item("C17CPB") = C17CPB
                wr17.Item("C17Feh") = C17Feh
                wr17.Item("C17DoH") = C17DoH
                wr17.Item("C17Mon") = C17Mon
                wr17.Item("C17MonD") = C17MonD
                wr17.Item("C17Cod") = C17Cod
                wr17.Item("C17Cpt") = C17Cpt
                wr17.Item("C17Ref") = C17Ref
                wr17.Item("C17FehR") = C17FehR
                wr17.Item("C17Orden") = C17Orden
                wr17.Item("C17Sys") = C17Sys
                Dt17.AcceptChanges()
                Exit For
            End If
        Next
    End Sub

#End Region
#End Region

#Region "ARMA Campo Lineal de AuxiliarL"
    'Arma un Campo Físico y operable con otros Numéricos para 
    'Totalizar j=0
    Public Sub ArmaAuxL()

        ' Builds a 9-character key when C17Ide has one or two digits: Ide 3 and Aux 45 give "03" &
        ' "0000045" = "030000045". A zero Ide gives all zeros whatever C17Aux holds.
        If C17Ide = 0 Then
            C17AuxL = "000000000"
            Exit Sub
        End If
        Dim w2de As String = C17Ide         'Primera parte Con2 char
        If w2de.Length < 2 Then
            w2de = "0" + w2de
        End If
        ' Six zeros are prepended and the last 7 characters kept: 45 gives "00000045", cut to
        ' "0000045"; 5 gives "0000005", already 7 long.
        C17AuxL = "000000" + C17Aux.ToString      'Lo lleva a 7 posiciones
        If C17AuxL.Length > 7 Then
            C17AuxL = C17AuxL.Substring(C17AuxL.Length - 7, 7)
        End If

        C17AuxL = w2de & C17AuxL      'Compone la Segunda parte

    End Sub
#End Region

#Region "ARMA Campo Lineal de Centro de Costo"
    ''' <summary>
    ''' Code "A" with levels 1, 2, 10, 0 gives "A " &amp; "01" &amp; "02" &amp; "10" &amp; "00" = "A
    ''' 01021000". A blank code gives "  00000000", with two spaces in the code position.
    ''' </summary>
    Public Sub ArmaCdcL()
        Dim wCdC As String = C17CdC.Trim
        If wCdC = "" Then
            C17CdcL = "  00000000"
            Exit Sub
        End If
        ' The untrimmed code is used, so only a one-character code is padded to two; longer codes
        ' are kept as they are.
        C17CdcL = C17CdC
        If C17CdcL.Length < 2 Then
            C17CdcL += " "
        End If
        ArmaCdcDos(C17Nv1)
        ArmaCdcDos(C17Nv2)
        ArmaCdcDos(C17Nv3)
        ArmaCdcDos(C17Nv4)
    End Sub
    ''' <summary>
    ''' Appends the level as at least two digits, 7 becoming "07"; a value of 100 or more appends
    ''' three or more characters and lengthens the key.
    ''' </summary>
    Private Sub ArmaCdcDos(ByRef pNiv As Integer)
        Dim w2de As String = pNiv
        If w2de.Length < 2 Then
            w2de = "0" + w2de
        End If
        C17CdcL = C17CdcL & w2de
    End Sub
#End Region

#Region "Auditoría Pre Grabación"
    ''' <summary>
    ''' Trims the concept, turns an empty one into a single space, and cuts anything over 40
    ''' characters down to its first 40.
    ''' </summary>
    Private Sub Auditoria()

        C17Cpt = C17Cpt.Trim
        If C17Cpt = "" Then
            C17Cpt = " "
            Exit Sub
        End If
        If C17Cpt.Length > 40 Then
            C17Cpt = C17Cpt.Substring(0, 40)
        End If

    End Sub
#End Region

End Class
