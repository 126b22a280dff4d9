Imports CrystalDecisions.Shared
Imports System.Windows.Forms
Imports System.Drawing.Printing

Imports Core_System
Imports CrystalDecisions.CrystalReports.Engine
Public Class clClt01

    Public wc04 As clClt04 = Nothing

    Private strTabla As String = Nothing
    Private strCampos As String = Nothing
    Private strValores As String = Nothing
    Private strFiltro As String = Nothing
    Private strOrden As String = Nothing
    Private strLibre As String = Nothing
    Private strFilNam As String = Nothing
    Public DtCodNam As DataTable = Nothing
    Public Dt01 As DataTable = Nothing
    Public DtDu As DataTable = Nothing
    Public ACClt01 As AutoCompleteStringCollection = Nothing
    Public wDt As DataTable
    Private wr() As DataRow
    Private ww00 As clInv00 = Nothing

    Public Existe As Boolean, IOerror As Boolean, HayError As Boolean
    Public TxtError As String = ""
    Public wRango As Integer = 0
    Private PrgTitulo As String = "clClt01: Mant. de Clientes "
    Private wDate As Date
    Public C01Cod As Integer = 0
    Public C01Nam As String = ""
    Public C01NamL As String = ""
    Public C01Dcm As String = ""
    Public C01Di1 As String = ""
    Public C01Di2 As String = ""
    Public C01Edo As Integer = 0
    Public C01Pob As Integer = 0
    Public C01Zop As String = ""
    Public C01Tlf As String = ""
    Public C01Tlf2 As String = ""
    Public C01Fax As String = ""
    Public C01Mail As String = ""
    Public C01Cct As Integer = 0
    Public C01Cck As Integer = 0
    Public C01Sit As String = "A"
    Public C01FInc As String = ""
    Public C01Tde As Integer = 0
    Public C01Rf1 As String = ""
    Public C01Rf2 As Integer = 0
    Public C01Rif As String = ""
    Public C01Nit As String = ""
    Public C01Tdc As String = ""
    Public C01User As String = ""
    Public C01FehM As String = ""
    Public U53Nam As String = " "
    Public U54Nam As String = " "
    Private tClt01 As String = "CLT01 "
    Private tClt01a As String = "CLT01A "
    Private tClt02 As String = "CLT02 "
    Private tClt04 As String = "CLT04 "
    Private tClt05 As String = "CLT05 "
    Private tClt11f As String = "CLT11 "
    Private tInv31h As String = "Inv31Hed "
    Private tInv33h As String = "Inv33Hed "
    Private tNu53Ed As String = "Nu53Edo "
    Private tNu54Po As String = "Nu54Pob "

    Public Sub New()
        MyBase.New()

        If Conex.parCualMotor = 3 Then
            tClt01 = SegSagu.Wp01a.P01LInvD.Trim + "." + tClt01
            tClt01a = SegSagu.Wp01a.P01LInvD.Trim + "." + tClt01a
            tClt02 = SegSagu.Wp01a.P01LInvD.Trim + "." + tClt02
            tClt04 = SegSagu.Wp01a.P01LInvD.Trim + "." + tClt04
            tClt05 = SegSagu.Wp01a.P01LInvD.Trim + "." + tClt05
            tClt11f = SegSagu.Wp01a.P01LInvD.Trim + "." + tClt11f
            tInv31h = SegSagu.Wp01a.P01LInvD.Trim + "." + tInv31h
            tInv33h = SegSagu.Wp01a.P01LInvD.Trim + "." + tInv33h
            tNu53Ed = Conex.parUtil.Trim + "." + tNu53Ed
            tNu54Po = Conex.parUtil.Trim + "." + tNu54Po
        End If

    End Sub
    ''' <summary>
    ''' Loads the first client that matches the filter built from the current fields. The join adds
    ''' the state and town names, and C01EdoPob packs state and town into one number: state 7 with
    ''' town 25 gives 7025. When no row is found, Existe stays False and the fields keep their old
    ''' values.
    ''' </summary>
    Public Sub LeeReg()
        Existe = False

        strTabla = tClt01 + "a Left Join " + tNu53Ed + "b On U53Edo = C01Edo Left Join " + tNu54Po + "c On U54Edo = C01Edo and U54Pob = C01Pob "
        strCampos = "a.*, ((C01Edo * 1000)+C01POB) as C01EdoPob, Coalesce(U53Nam, ' ') as U53Nam, Coalesce(U54Nam, ' ') as U54Nam"

        Arma_Filtro()

        strOrden = "Order By C01Nam, C01Cod "
        ' The later test wins, so a positive C01Rf2 sorts by RIF number even when C01Cod is also
        ' set.
        If C01Cod > 0 Then strOrden = "Order By C01Cod "
        If C01Rf2 > 0 Then strOrden = "Order By C01Rf2 "

        Dt01 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt01.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt01.Rows(0))
        End If
    End Sub
    ''' <summary>
    ''' Lists each client whose C01Rf2 is positive and is shared with at least one other client.
    ''' Each row also carries its count of CLT11, Inv33Hed and Inv31Hed rows, so duplicates can be
    ''' compared side by side. Two clients with RIF 123 both appear, each with RifDup 2; the
    ''' ordering keeps them next to each other. DtDu holds the result and Existe reports whether any
    ''' duplicate was found.
    ''' </summary>
    Public Sub Lee_Dup_Rif()
        strLibre = "With S_RifDup as(Select C01Rf2, Count(*) as RifDup From " + tClt01 + "Group by C01Rf2 Order by C01Rf2)," _
                 + " S_CanFac as(Select C11Cod, Count(*) as CanFac From " + tClt11f + "Group by C11Cod Order by C11Cod)," _
                 + " S_CanVta as(Select I33Clt, Count(*) as CanVta From " + tInv33h + "Group by I33Clt Order by I33Clt)," _
                 + " S_CanInv as(Select I31Clt, Count(*) as CanInv From " + tInv31h + "Where I31Clt > 0 Group by I31Clt Order by I31Clt)" _
                 + " Select a.C01Cod, a.C01Nam, a.C01Sit, a.C01Rif, a.C01Rf1, a.C01Rf2, b.RifDup, c.CanFac, d.CanVta, e.CanInv" _
                 + " From " + tClt01 + "a Left Join S_RifDup b On b.C01Rf2 = a.C01Rf2 Left Join S_CanFac c On c.C11Cod = a.C01Cod" _
                 + " Left Join S_CanVta d On d.I33Clt = a.C01Cod Left Join S_CanInv e On e.I31Clt = a.C01Cod Where a.C01Rf2 > 0 and b.RifDup > 1" _
                 + " Order by 	a.C01Rf2, a.C01Cod"

        Existe = False
        DtDu = Conex.LeerLibre(strLibre)
        If DtDu.Rows.Count > 0 Then Existe = True
    End Sub
    ''' <summary>
    ''' Copies one row into the public C01 fields. Every column read here must exist in the row. The
    ''' two name lookups are guarded, so a row without U53Nam or U54Nam, such as one from a plain
    ''' CLT01 read, leaves a single space in that field.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)

        C01Cod = wr("C01COD")
        C01Nam = wr("C01NAM")
        C01NamL = wr("C01NAML")
        C01Dcm = wr("C01Dcm")
        C01Di1 = wr("C01Di1")
        C01Di2 = wr("C01Di2")
        C01Edo = wr("C01Edo")
        C01Pob = wr("C01Pob")
        C01Zop = wr("C01Zop")
        C01Tlf = wr("C01Tlf")
        C01Tlf2 = wr("C01Tlf2")
        C01Fax = wr("C01Fax")
        C01Mail = wr("C01Mail")
        C01Cct = wr("C01Cct")
        C01Cck = wr("C01Cck")
        C01Sit = wr("C01Sit")
        C01FInc = wr("C01FInc")
        C01Tde = wr("C01Tde")
        C01Rf1 = wr("C01RF1")
        C01Rf2 = wr("C01RF2")
        C01Rif = wr("C01Rif")
        C01Nit = wr("C01Nit")
        C01Tdc = wr("C01Tdc")
        C01User = wr("C01User")
        C01FehM = wr("C01FehM")
        Try
            U53Nam = wr("U53Nam")
        Catch ex As Exception
            U53Nam = " "
        End Try
        Try
            U54Nam = wr("U54Nam")
        Catch ex As Exception
            U54Nam = " "
        End Try

    End Sub
    ''' <summary>
    ''' Inserts the current field values as a new CLT01 row. Apostrophes in the text fields become
    ''' "|" so no value closes its own single-quoted literal. A code of zero takes the next number
    ''' first.
    ''' </summary>
    Public Sub GrabaReg()

        C01Nam = Replace(C01Nam, "'", "|")
        C01NamL = Replace(C01NamL, "'", "|")
        C01Dcm = Replace(C01Dcm, "'", "|")
        C01Di1 = Replace(C01Di1, "'", "|")
        C01Di2 = Replace(C01Di2, "'", "|")
        C01Mail = Replace(C01Mail, "'", "|")
        C01Zop = Replace(C01Zop, "'", "|")
        C01Tlf = Replace(C01Tlf, "'", "|")
        C01Tlf2 = Replace(C01Tlf2, "'", "|")
        C01Fax = Replace(C01Fax, "'", "|")
        C01Rf1 = Replace(C01Rf1, "'", "|")
        C01Rif = Replace(C01Rif, "'", "|")
        C01Nit = Replace(C01Nit, "'", "|")
        C01Tdc = Replace(C01Tdc, "'", "|")

        HayError = False
        Call DameNroCliente()
        If HayError Then Exit Sub

        ' PonAuditoria must run before the values are built, because it overwrites C01User,
        ' C01FehM and C01Nam. On insert, C01Cct is set equal to the client code and the inclusion
        ' date to today.
        PonAuditoria()
        C01Cct = C01Cod
        C01FInc = FacDTMem.ww00a.I00Hoy

        strTabla = tClt01
        strCampos = "(C01COD, C01Nam, C01NAML, C01DCM, C01DI1,C01DI2, C01EDO, C01POB, "
        strCampos = strCampos + "C01ZOP, C01TLF, C01TLF2, C01FAX, C01MAIL, C01CCT, "
        strCampos = strCampos + "C01CCK, C01SIT, C01FINC, C01TDE, C01RF1, C01RF2, "
        strCampos = strCampos + "C01RIF, C01NIT, C01TDC, C01USER, C01FEHM)"

        ' The values are separated by semicolons in the same order as the column list above, and
        ' only then passed through Separadores.
        strValores = "(" + C01Cod.ToString + "; '" + C01Nam + "'; '" + C01NamL + "'; '" + C01Dcm + "'; "
        strValores = strValores + "'" + C01Di1 + "'; '" + C01Di2 + "'; "
        strValores = strValores + C01Edo.ToString + "; " + C01Pob.ToString + "; '"
        strValores = strValores + C01Zop + "'; '" + C01Tlf + "'; '" + C01Tlf2 + "'; '" + C01Fax + "'; '"
        strValores = strValores + C01Mail + "'; " + C01Cct.ToString + "; " + C01Cck.ToString + "; "
        strValores = strValores + "'" + C01Sit + "'; "
        strValores = strValores + "'" + C01FInc + "'; "
        strValores = strValores + "" + C01Tde.ToString + "; '"
        strValores = strValores + C01Rf1 + "'; " + C01Rf2.ToString + "; '" + C01Rif + "'; '" + C01Nit + "'; "
        strValores = strValores + "'" + C01Tdc + "'; '"
        strValores = strValores + C01User + "'; " + "'" + C01FehM + "')"

        strValores = Separadores(strValores)

        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)

    End Sub
    ''' <summary>
    ''' Updates the CLT01 row whose code is C01Cod, using the same apostrophe replacement and audit
    ''' stamp as GrabaReg. C01FInc is written back unchanged from whatever value the fields hold.
    ''' </summary>
    Public Sub ModificarReg()

        C01Nam = Replace(C01Nam, "'", "|")
        C01NamL = Replace(C01NamL, "'", "|")
        C01Dcm = Replace(C01Dcm, "'", "|")
        C01Di1 = Replace(C01Di1, "'", "|")
        C01Di2 = Replace(C01Di2, "'", "|")
        C01Mail = Replace(C01Mail, "'", "|")
        C01Zop = Replace(C01Zop, "'", "|")
        C01Tlf = Replace(C01Tlf, "'", "|")
        C01Tlf2 = Replace(C01Tlf2, "'", "|")
        C01Fax = Replace(C01Fax, "'", "|")
        C01Rf1 = Replace(C01Rf1, "'", "|")
        C01Rif = Replace(C01Rif, "'", "|")
        C01Nit = Replace(C01Nit, "'", "|")
        C01Tdc = Replace(C01Tdc, "'", "|")

        PonAuditoria()

        strTabla = tClt01

        strValores = "C01NAM = '" + C01Nam + "'; C01NAML = '" + C01NamL + "'; C01DCM = '" + C01Dcm + "'"
        strValores = strValores + "; C01DI1 = '" + C01Di1 + "'; C01DI2 = '" + C01Di2 + "'"
        strValores = strValores + "; C01EDO = " + C01Edo.ToString + "; C01POB = " + C01Pob.ToString
        strValores = strValores + "; C01ZOP = '" + C01Zop + "'; C01TLF = '" + C01Tlf + "'; C01TLF2 = '" + C01Tlf2 + "'; C01FAX = '" + C01Fax + "'; C01MAIL = '" + C01Mail + "'"
        strValores = strValores + "; C01CCT = " + C01Cct.ToString + "; C01CCK = " + C01Cck.ToString
        strValores = strValores + "; C01Sit = '" + C01Sit + "'; C01FinC = '" + C01FInc + "'"
        strValores = strValores + "; C01TDE = " + C01Tde.ToString + "; C01RF1 = '" + C01Rf1 + "'; C01RF2 = " + C01Rf2.ToString + "; C01Rif = '" + C01Rif + "'; C01NIT = '" + C01Nit + "'; C01Tdc = '" + C01Tdc + "'"
        strValores = strValores + "; C01USER = '" + C01User + "'; C01FEHM = '" + C01FehM + "'"

        strFiltro = "C01COD=" + C01Cod.ToString

        Call Modificar()

    End Sub
    ''' <summary>
    ''' Runs the update with whatever strTabla, strValores and strFiltro hold, so the caller must
    ''' set all three first, as ModificarReg does. IOerror takes the result of UpdaDatos.
    ''' </summary>
    Public Sub Modificar()

        IOerror = False

        strValores = Separadores(strValores)

        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)

    End Sub
    ''' <summary>
    ''' Deletes with the current strTabla and strFiltro, so those must be set immediately before the
    ''' call.
    ''' </summary>
    Public Sub Eliminar_Reg()
        IOerror = False
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub
    ''' <summary>
    ''' Removes the client from five tables in turn. Each table names its key column differently, so
    ''' the filter is rebuilt before every delete.
    ''' </summary>
    Public Sub Eliminar_Clt(ByVal pClt As Integer)

        strTabla = tClt01
        strFiltro = "C01Cod = " + pClt.ToString
        Call Eliminar_Reg()

        strTabla = tClt01a
        strFiltro = "C01Cod = " + pClt.ToString
        Call Eliminar_Reg()

        strTabla = tClt02
        strFiltro = "C02Cod = " + pClt.ToString
        Call Eliminar_Reg()

        strTabla = tClt04
        strFiltro = "C04Cod = " + pClt.ToString
        Call Eliminar_Reg()

        strTabla = tClt05
        strFiltro = "C05Cod = " + pClt.ToString
        Call Eliminar_Reg()

    End Sub
    ''' <summary>
    ''' Only a code of zero or less draws a new number from the "I00CLT" counter; a positive code is
    ''' kept as given.
    ''' </summary>
    Private Sub DameNroCliente()

        If C01Cod > 0 Then Exit Sub

        ww00 = New clInv00(Conex, SegSagu)
        ww00.Nuevo_Numero(C01Cod, "I00CLT")

    End Sub
    ''' <summary>
    ''' Stamps the record with the current user, cut to 20 characters, and with today's date. C01Nam
    ''' is always rebuilt from C01NamL and cut to 40 characters, so whatever was typed into C01Nam
    ''' itself is discarded.
    ''' </summary>
    Public Sub PonAuditoria()
        C01User = SegSagu.Wp03a.P03aNombre.Trim
        If C01User.Length > 20 Then C01User = C01User.Substring(0, 20)
        C01FehM = FacDTMem.ww00a.I00Hoy
        C01Nam = C01NamL
        If C01Nam.Length > 40 Then C01Nam = C01Nam.Substring(0, 40)
    End Sub
    ''' <summary>
    ''' Builds strFiltro from the search fields. A positive code wins alone: code 100 with wRango 5
    ''' gives "C01Cod &gt;= 100 And C01Cod &lt;= 105". Without a code, the RIF letter, RIF number
    ''' and status are combined, followed by the name pattern.
    ''' </summary>
    Private Sub Arma_Filtro()
        strFiltro = ""
        If C01Cod > 0 Then

            If wRango = 0 Then
                strFiltro = "C01Cod = " + C01Cod.ToString
            Else
                strFiltro = "C01Cod >= " + C01Cod.ToString + " And C01Cod <= " + (C01Cod + wRango).ToString
            End If

        Else

            ' Trimming and uppercasing C01Rf1 changes the field itself, so the caller sees the
            ' normalised value afterwards.
            C01Rf1 = C01Rf1.Trim.ToUpper
            C01Rf1 = C01Rf1.Replace("'", "|")
            ' Each clause starts with " And " so the clauses can be chained. For "j", 123 and "A"
            ' this gives " And C01Rf1 = 'J' And C01Rf2 = 123 And C01Sit = 'A' ", and the leading "
            ' And " is stripped just below.
            If C01Rf1.Length > 0 Then strFiltro = " And C01Rf1 = '" + C01Rf1 + "'"
            If C01Rf2 > 0 Then

                If wRango = 0 Then
                    strFiltro += " And C01Rf2 = " + C01Rf2.ToString
                Else
                    strFiltro += " And C01Rf2 >= " + C01Rf2.ToString + " And C01Rf2 <= " + (C01Rf2 + wRango).ToString
                End If

            End If
            If C01Sit = "A" Or C01Sit = "R" Or C01Sit = "I" Then strFiltro += " And C01Sit = '" + C01Sit + "' "
            If strFiltro.Length > 5 Then
                If strFiltro.Substring(0, 5) = " And " Then strFiltro = strFiltro.Remove(0, 5)
            End If

            Call Arma_Filtro_Nombre()
        End If
    End Sub
    ''' <summary>
    ''' Appends a LIKE condition on C01NamL to strFiltro, and does nothing when the name is blank. A
    ''' single letter "A" matches names starting with A. "*ABC" matches names ending in ABC, "ABC*"
    ''' matches names starting with ABC, and "ABC" matches ABC anywhere. The asterisk is removed
    ''' from C01NamL itself.
    ''' </summary>
    Private Sub Arma_Filtro_Nombre()
        strFilNam = ""
        C01NamL = C01NamL.Trim.ToUpper
        If C01NamL.Length < 1 Then Exit Sub
        C01NamL = Replace(C01NamL, "'", "|")
        If C01NamL.Length = 1 Then
            strFilNam = "C01NAML Like '" + C01NamL + "%'"
        Else
            If C01NamL.Substring(0, 1) = "*" Then
                C01NamL = C01NamL.Remove(0, 1)
                strFilNam = "C01NAML Like '%" + C01NamL + "'"
            Else
                If C01NamL.Substring(C01NamL.Length - 1, 1) = "*" Then
                    C01NamL = C01NamL.Remove(C01NamL.Length - 1, 1)
                    strFilNam = "C01NAML Like '" + C01NamL + "%'"
                Else
                    strFilNam = "C01NAML Like '%" + C01NamL + "%'"
                End If
            End If
        End If
        If strFiltro.Length > 0 Then strFilNam = " And " + strFilNam
        strFiltro += strFilNam
    End Sub
    ''' <summary>
    ''' Finds one client, first by code and then by RIF. The result is an error text, empty when the
    ''' client is found, and HayError mirrors it. A code is first looked for in the rows already
    ''' loaded in Dt01 and only then read from the database. Without a code, a RIF number of zero is
    ''' rejected. Otherwise the name fields are cleared so that they do not narrow the RIF search.
    ''' </summary>
    Public Function UbicarClt(ByVal pClt As Integer, ByVal pRf1 As String, ByVal pRf2 As Integer) As String
        Dim wx As String = pClt.ToString
        Dim wy As String = pRf1
        Dim wz As String = pRf2.ToString
        HayError = True
        TxtError = "El Cliente Numero: " + pClt.ToString + ", No Existe en la Base de Datos"
        If wx.Length < 1 Then wx = "0"
        ' A blank RIF letter falls back to "J".
        If wy.Length < 1 Then wy = "J"
        If wz.Length < 1 Then wz = "0"
        ' These assignments convert the text back to the numeric fields C01Cod and C01Rf2.
        C01Cod = wx
        C01Rf1 = wy
        C01Rf2 = wz
        If C01Cod > 0 Then
            Call UbicarEnDt(pClt)
            If Not Existe Then Call LeeReg()
            If Existe Then
                HayError = False
                TxtError = ""
            End If
            Return TxtError
        End If
        If C01Rf2 = 0 Then
            TxtError = "Debe colocar el Codigo del Cliente o el R.I.F."
            Return TxtError
        End If
        C01Nam = ""
        C01NamL = ""
        Call LeeReg()
        If Existe Then
            HayError = False
            TxtError = ""
            Return TxtError
        End If
        HayError = True
        TxtError = "El Cliente RIF Numero: " + pRf1 + "-" + pRf2.ToString + ", No Existe en la Base de Datos"
        Return TxtError
    End Function
    ''' <summary>
    ''' Searches only the rows already held in Dt01, with no database read. When the client is not
    ''' there, or Dt01 is empty or Nothing, Existe stays False and TxtError says so.
    ''' </summary>
    Public Sub UbicarEnDt(ByVal pCod As Integer)
        Existe = False
        TxtError = "(clClt01) El Cliente Numero: " + pCod.ToString + ", NO esta en la lista"
        If Dt01 Is Nothing Then Exit Sub
        If Dt01.Rows.Count < 1 Then Exit Sub
        strFiltro = "C01Cod = " + pCod.ToString
        wr = Dt01.Select(strFiltro)
        If wr.Count > 0 Then
            Existe = True
            TxtError = ""
            CargarRegistro(wr(0))
        End If
    End Sub
    ''' <summary>
    ''' Returns the client's name through pNam. The lookup list is built on first use, and a code
    ''' missing from it is read from CLT01 with LeeReg. That read replaces the current C01 fields
    ''' and is still filtered by wRango.
    ''' </summary>
    Public Sub UbicarEnDt_Por_Codigo(ByVal pClt As Integer, ByRef pNam As String)
        Existe = False
        TxtError = "(ClClt01) Cliente NO esta en la Base de Datos"
        pNam = ""
        If DtCodNam Is Nothing Then Crear_Nombres_Clientes()
        If DtCodNam Is Nothing Then Exit Sub
        strFiltro = "C01Cod = " + pClt.ToString
        wr = DtCodNam.Select(strFiltro)
        If wr.Count > 0 Then
            Existe = True
            TxtError = ""
            pNam = wr(0)("C01NamL")
        Else
            C01Cod = pClt
            Call LeeReg()
            If Not Existe Then Exit Sub
            Existe = True
            TxtError = ""
            pNam = C01NamL.Trim
        End If


    End Sub
    ''' <summary>
    ''' DtCodNam must be built before the autocomplete list, because the list is filled from its
    ''' rows.
    ''' </summary>
    Public Sub Crear_Nombres_Clientes()
        Call Arma_DtCodNam()
        Call Crea_AutoCompletar(DtCodNam)
    End Sub
    ''' <summary>
    ''' Lists each client once, with a trimmed name, as long as it has a CLT11 row with a nonzero
    ''' C11Sal for the current company and agency.
    ''' </summary>
    Private Sub Arma_DtCodNam()
        strLibre = "Select C01Cod, Trim(C01NamL) as C01NamL 
                    From " + tClt01 + "a 
                    Inner Join " + tClt11f + "b on b.C11Cod = a.C01Cod and b.C11Sal<>0" _
                 + " Where C11Cia = " + FacDTMem.ww01a.I01Cia.ToString + " and C11Age = " + FacDTMem.ww02a.I02Age.ToString _
                 + " Group By C01Cod, C01NamL Order By C01Naml "
        DtCodNam = Conex.LeerLibre(strLibre)
    End Sub
    ''' <summary>
    ''' Each entry is the name and the code joined by "||", for example "ACME||42". SeparaAcClt01
    ''' splits entries of exactly this form.
    ''' </summary>
    Private Sub Crea_AutoCompletar(ByRef pDt As DataTable)
        ACClt01 = New AutoCompleteStringCollection()
        For Each wr As DataRow In pDt.Rows
            ACClt01.Add(wr("C01NamL") & "||" & wr("C01Cod"))
        Next
    End Sub
    ''' <summary>
    ''' Splits an autocomplete entry back into name and code: "ACME||42" gives "ACME" and 42. Text
    ''' with no "||", or a code that is not numeric, sets HayError and leaves wCod at 0. In that
    ''' case wNam may already hold the text before the separator.
    ''' </summary>
    Public Sub SeparaAcClt01(ByRef wJunto As String, ByRef wNam As String, ByRef wCod As Integer)
        wNam = "" : wCod = 0
        Try
            Dim wsep() As String = Split(wJunto, "||")
            wNam = wsep(0)
            wCod = wsep(1)
            HayError = False
        Catch
            HayError = True
        End Try
    End Sub
End Class
