' Reads and maintains the per-company client records of CLT04, holding one record at a time in
' public fields named after the columns. LeeReg builds its WHERE clause from those same fields
' through Arma_Filtro and joins CLT01 for the client name used in sorting and searching. It caches
' the result in Dt04 and copies the first row back into the fields. GrabaReg stamps user and date
' through PonAuditoria before inserting, and EliminaReg deletes by client code. Modificar runs an
' update whose table, values and filter the caller must already have put in the public str fields.
Imports SaguFact

Public Class clClt04
#Region "Tabla CLT04 Clientes por Sucursal "


    ''' <summary>
    ''' Public so callers can set the table, the SET list and the filter that Modificar uses.
    ''' </summary>
    Public strTabla As String
    Public strCampos As String
    Public strValores As String
    Public strFiltro As String
    Public strOrden As String

    Public Dt04 As DataTable = Nothing
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""
    Private PrgTitulo As String = "clClt04: Mant. de Clientes x Cia. "

    '                          ***Campos de la Tabla***

    Public C04Cia As Integer = 0    '  :Compañia
    Public C04Cod As Integer = 0    '  :Cod. Cliente
    Public C04Age As Integer = 0    '  :Sucursal o Agencia
    Public C04Cct As Integer = 0    '  :Cond.Cta. (de otro suc,)
    Public C04Pers As String = " "    ' :S/N
    Public C04Di1 As String = " "
    Public C04Di2 As String = " "
    Public C04Edo As Integer = 0    '  :Estado de Proveedor
    Public C04Pob As Integer = 0    '  :Poblacion
    Public C04Zop As String = " "    ' :Zona o Region
    Public C04Tlf As String = " "
    Public C04Ldc As Integer = 0    '  :Ley.Car.Cliente
    Public C04LdcD As Integer = 0
    Public C04Fel As String = ""
    ''' <summary>
    ''' The default "A" means a fresh object filters LeeReg to situation A; "T" or an empty value
    ''' drops that filter.
    ''' </summary>
    Public C04Sit As String = "A"
    Public C04Inc As String = ""
    Public C04Ret As String = ""
    Public C04Apr As Integer = 0
    Public C04Cnd As Integer = 0    '  :Cond. de Vta (contado,leyend)
    Public C04ZCb As Integer = 0    '  :Zona para Cobranza
    Public C04Zcs As Integer = 0    '  :Zona para Ventas
    Public C04Dad As Integer = 0    '  :Dia prefer Visita.
    Public C04Lpr As Integer = 1    '  :Lista de Precio
    Public C04LprD As Integer = 0
    Public C04Tip As Integer = 0
    Public C04Cla As Integer = 0
    Public C04User As String = " "
    Public C04FMod As String = ""   'Fecha de Modificacion del Registro (Fecha.Hora)

    ''' <summary>
    ''' Client name from CLT01. It is an input to the name search in Arma_Filtro, which rewrites it,
    ''' and CargarRegistro never loads it.
    ''' </summary>
    Public C01Nam As String = ""

    '                                   **Nombre de Tablas
    Private tCLT01 As String = "CLT01 "
    Private tCLT04 As String = "CLT04 "

    '                               **Inicia el Objeto
    Public Sub New()

        ' Under engine 3 both tables are qualified with the trimmed P01LInvD value and a dot.
        If Conex.parCualMotor = 3 Then
            tCLT01 = SegSagu.Wp01a.P01LInvD.Trim & "." & tCLT01
            tCLT04 = SegSagu.Wp01a.P01LInvD.Trim & "." & tCLT04
        End If

    End Sub

    Public Sub LeeReg()
        ' The trailing spaces in the table names keep the aliases separate, giving "CLT04 a Left
        ' Join CLT01 b On ...".
        strTabla = tCLT04 & "a Left Join " & tCLT01 & "b On b.C01Cod=a.C04Cod "
        strCampos = "a.*, Trim(C01NamL) as C01Nam "

        Arma_Filtro()
        strOrden = "Order By C01Nam, C04Cod, C04cia"

        Dt04 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        Existe = False
        If Dt04.Rows.Count > 0 Then
            Existe = True
            ' The filter inputs are also record fields, so loading the first row replaces them. A
            ' later LeeReg then filters by that row's values unless they are set again.
            CargarRegistro(Dt04.Rows(0))
        End If

    End Sub

    Private Sub Arma_Filtro()

        ' Company 0 selects every company above zero.
        If C04Cia = 0 Then
            strFiltro = "C04Cia > 0"
        Else
            strFiltro = "C04Cia = " & C04Cia
        End If

        If C04Age > 0 Then strFiltro &= " and C04age = " & C04Age

        If C04Sit.Length > 0 Then
            If C04Sit <> "T" Then
                strFiltro &= " and C04Sit = '" & SqlTxt(C04Sit) & "'"
            End If
        End If

        If C04Tip > 0 Then strFiltro &= " and C04Tip = " & C04Tip

        ' Only a C04Inc of exactly 10 characters adds a lower bound, and that bound compares the
        ' text as stored.
        If C04Inc.Length = 10 Then
            strFiltro &= " and C04Inc >= '" & SqlTxt(C04Inc) & "'"
        End If

        ' A client code takes priority over the name, so C01Nam is cleared and the name search
        ' below is skipped.
        If C04Cod > 0 Then
            strFiltro &= " and C04COD =" & C04Cod
            C01Nam = ""
        End If

        If C01Nam.Length < 1 Then Exit Sub

        ' The trimmed, upper-cased value is written back into C01Nam itself.
        C01Nam = C01Nam.Trim.ToUpper

        ' A single character, even "*", is searched anywhere in the name.
        If C01Nam.Length < 1 Then
            Exit Sub
        ElseIf C01Nam.Length < 2 Then
            strFiltro &= " and C01NAM Like '%" & SqlTxt(C01Nam) & "%'"
            Exit Sub
        End If

        ' A leading star means ends-with, so *PEREZ gives Like '%PEREZ'. A trailing star means
        ' starts-with, so PER* gives Like 'PER%'. Anything else is a contains search, and the star
        ' is removed from C01Nam.
        If C01Nam.Substring(0, 1) = "*" Then
            C01Nam = C01Nam.Remove(0, 1)
            strFiltro &= " and C01NAM Like '%" & SqlTxt(C01Nam) & "'"
        ElseIf C01Nam.Substring(C01Nam.Length - 1, 1) = "*" Then
            C01Nam = C01Nam.Remove(C01Nam.Length - 1, 1)
            strFiltro &= " and C01NAM Like '" & SqlTxt(C01Nam) & "%'"
        Else
            strFiltro &= " and C01NAM Like '%" & SqlTxt(C01Nam) & "%'"
        End If

    End Sub

    Public Sub CargarRegistro(ByRef wr As DataRow)
        C04Cia = wr("C04Cia")
        C04Cod = wr("C04COD")
        C04Age = wr("C04Age")
        C04Cct = wr("C04Cct")
        C04Pers = wr("C04Pers")
        C04Di1 = wr("C04Di1")
        C04Di2 = wr("C04Di2")
        C04Edo = wr("C04Edo")
        C04Pob = wr("C04Pob")
        C04Zop = wr("C04Zop")
        C04Tlf = wr("C04Tlf")
        C04Ldc = wr("C04Ldc")
        C04LdcD = wr("C04LdcD")
        C04Fel = wr("C04Fel")
        C04Sit = wr("C04Sit")
        C04Inc = wr("C04Inc")
        C04Ret = wr("C04Ret")
        C04Apr = wr("C04Apr")
        C04Cnd = wr("C04Cnd")
        C04ZCb = wr("C04ZCb")
        C04Zcs = wr("C04Zcs")
        C04Dad = wr("C04Dad")
        C04Lpr = wr("C04Lpr")
        C04LprD = wr("C04LprD")
        C04Tip = wr("C04Tip")
        C04Cla = wr("C04Cla")
        C04User = wr("C04User")
        C04FMod = wr("C04FMod")
    End Sub

    Public Sub GrabaReg()
        ' When HayError is set the insert stops before any field changes, and IOerror keeps its
        ' previous value.
        If HayError Then Exit Sub
        PonAuditoria()
        ' A zero account condition falls back to the client's own code, e.g. client 150 is stored
        ' with C04Cct 150.
        If C04Cct = 0 Then C04Cct = C04Cod
        strTabla = tCLT04
        strCampos = "(C04CIA, C04COD, C04AGE, C04CCT, C04PERS, C04DI1, C04DI2, C04EDO, C04POB, C04ZOP, C04TLF, C04LDC, C04LDCD, C04FEL, C04SIT, C04INC, C04RET, C04APR, C04CND, C04ZCB, C04ZCS, C04DAD, C04LPR, C04LPRD, C04TIP, C04CLA, C04USER, C04FMOD)"
        ' Each value sits in the same position as its column in strCampos. Text values are quoted
        ' and passed through SqlTxt, and numbers are appended as they are.
        strValores = "(" & C04Cia & "; " & C04Cod & "; " & C04Age & "; " & C04Cct & "; '" & SqlTxt(C04Pers) & "'; '" & SqlTxt(C04Di1) & "'; '" & SqlTxt(C04Di2) & "'; " & C04Edo & "; " & C04Pob & "; '" & SqlTxt(C04Zop) & "'; '" & SqlTxt(C04Tlf) & "'; " & C04Ldc & "; " & C04LdcD & "; '" & SqlTxt(C04Fel) & "'; '" & SqlTxt(C04Sit) & "'; '" & SqlTxt(C04Inc) & "'; '" & SqlTxt(C04Ret) & "'; " & C04Apr & "; " & C04Cnd & "; " & C04ZCb & "; " & C04Zcs & "; " & C04Dad & "; " & C04Lpr & "; " & C04LprD & "; " & C04Tip & "; " & C04Cla & "; '" & SqlTxt(C04User) & "'; '" & SqlTxt(C04FMod) & "')"

        ' The ";"-joined values have their commas turned into periods outside quoted text, so the
        ' text fields are stored as typed.
        strValores = Separadores(strValores)
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub

    Public Sub Modificar()
        IOerror = False

        ' Uses strTabla, strValores and strFiltro exactly as left by the caller or by the last
        ' routine that set them.
        strValores = Separadores(strValores)

        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)

    End Sub


    Public Sub EliminaReg()
        IOerror = False
        strTabla = tCLT04
        strFiltro = "C04Cod = " & C04Cod
        ' With C04Cia at 0 the filter is the code alone, so the client's rows in every company are
        ' deleted.
        If C04Cia > 0 Then strFiltro &= " and C04Cia = " & C04Cia
        IOerror = Conex.DeltDatos(strTabla, strFiltro)

    End Sub

    Public Sub PonAuditoria()
        ' The user name is trimmed and cut to its first 20 characters; the modification stamp
        ' comes from FacDTMem.ww00a.I00Hoy.
        C04User = SegSagu.Wp03a.P03aNombre.Trim
        If C04User.Length > 20 Then C04User = C04User.Substring(0, 20)
        C04FMod = FacDTMem.ww00a.I00Hoy
    End Sub

    '                   **Duplica apostrofes en textos para SQL
    Private Function SqlTxt(ByVal pTxt As String) As String
        ' Applied to every quoted value, both in the insert values and in the filter text built by
        ' Arma_Filtro.
        Return Replace(pTxt, "'", "''")
    End Function


#End Region
End Class
