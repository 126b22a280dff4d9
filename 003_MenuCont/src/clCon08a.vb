' Manages voucher-type rows in table Con08, keyed by company, type, status and number. Rows with
' status 0 act as each type's title: LeeTit, UbicaTipInDt and the numbering all select C08Sts = 0.
' Reads fill Dt08a or Dt08t through Conex, and CargarRegistro copies a row into the public fields.
' Writes build ";"-separated lists that Separadores converts before Conex runs them. Validation
' looks a type up in the cached Dt08a, loading it on first use. Nuevo_Nro_Comprobante hands out
' numbers by advancing the title row's C08Nro with an update guarded by its previous value.
Option Strict Off
Option Explicit On 

Imports SaguComun.ConDTMem
Imports SaguComun.Conex
Public Class clCon08a

    ''' <summary>
    ''' Shared query pieces, rebuilt by each method before it calls Conex.
    ''' </summary>
    Private strTabla, strCampos, strValores, strFiltro, strOrden As String
    Public Dt08a As DataTable = Nothing
    Public Dw08a As DataTable = Nothing
    Public Dt08t As DataTable = Nothing
    Private dr() As DataRow

    'EL TITULO SON LAS CLAVES

    'Estructura
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""

    'CAMPOS
    Public C08Cia As Int32 = 0
    Public C08Tip As Int32 = 0
    Public C08Sts As Int32 = 0
    Public C08Nro As Int32 = 0
    Public C08Nom As String = " "
    'LOK = S - solo lectura - para Asientos de Cierre / apetuas y etc
    '    = D - solo lectura en el detalle
    Public C08Lok As String = " "
    'Nivel de Seguridad del Registro = Default 9 - por las dudas 
    Public C08Niv As Int32 = 9
    'Si el comprobante borrado aparece aqui , otro puede usarlo.
    Public C08IdeCpb As Int32 = 0
    'VARIABLES GENERALES
    Private wFilt As String
    Private wRow() As DataRow

    ''' <summary>
    ''' The trailing space keeps concatenated filter text valid.
    ''' </summary>
    Private tCon08 As String = "Con08 "
    ''' <summary>
    ''' The shared ConDTMem is taken from pDtMem only when it is not already set. When parCualMotor
    ''' is 3, the table name gets the P01LConD prefix.
    ''' </summary>
    Public Sub New(Optional ByRef pDtMem As LanmedexDt = Nothing)

        '-----------------
        If ConDTMem Is Nothing Then ConDTMem = pDtMem

        If SaguComun.Conex.parCualMotor = 3 Then
            tCon08 = SegSagu.Wp01a.P01LConD + "." + tCon08
        End If

        strTabla = tCon08 : strCampos = "*"

    End Sub

    ''' <summary>
    ''' Reads the status-0 titles of the current company, taken from wCon01c, into Dt08t, ordered by
    ''' type.
    ''' </summary>
    Public Sub LeeTit()
        Existe = False
        strTabla = tCon08
        C08Cia = ConDTMem.wCon01c.C01Cia
        strCampos = "C08Tip, trim(C08Nom) as C08Nom "
        strFiltro = "C08CIA = " & C08Cia & " and C08Sts = 0"
        strOrden = "Order by C08Tip "
        Dt08t = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
    End Sub
    Public Sub CargarTit(ByRef wr As DataRow)
        C08Tip = wr.Item("C08Tip")
        C08Nom = wr.Item("C08NOM")
    End Sub
    ''' <summary>
    ''' Loads every row of the current company into Dt08a, replacing the cache that UbicaTipInDt
    ''' searches.
    ''' </summary>
    Public Sub LeeCiaTodo()
        Existe = False
        strTabla = tCon08
        C08Cia = ConDTMem.wCon01c.C01Cia
        strCampos = "*"
        strFiltro = "C08CIA = " & C08Cia
        strOrden = "Order by C08Cia, C08Tip, C08Sts, C08Nro"
        Dt08a = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)

    End Sub
    ''' <summary>
    ''' Uses C08Cia, C08Tip and C08Sts as they are currently set. The number is added to the filter
    ''' only when both status and number are positive. The result replaces Dt08a, so later cache
    ''' searches see only this subset.
    ''' </summary>
    Public Sub LeeReg()
        Existe = False
        strTabla = tCon08
        strCampos = "*"
        strFiltro = "C08CIA=" & C08Cia & " and C08Tip=" & C08Tip & " and C08Sts=" & C08Sts
        If C08Sts > 0 And C08Nro > 0 Then strFiltro &= " and C08Nro=" & C08Nro
        strOrden = "Order by C08Cia, C08Tip, C08Sts, C08Nro"
        Dt08a = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)

        If Dt08a.Rows.Count > 0 Then Existe = True : CargarRegistro(Dt08a.Rows(0))

        '-------------------------------------
    End Sub
    Public Sub CargarRegistro(ByRef wr As DataRow)

        C08Cia = wr.Item("C08CIA")
        C08Tip = wr.Item("C08Tip")
        C08Sts = wr.Item("C08Sts")
        C08Nro = wr.Item("C08Nro")
        C08Nom = wr.Item("C08NOM")
        C08Lok = wr.Item("C08Lok")
        C08Niv = wr.Item("C08Niv")
        C08IdeCpb = wr.Item("C08IdeCpb")

        '-------------------------------------
    End Sub

    Public Sub GrabaReg()
        '------------------------------------------

        strTabla = tCon08
        strCampos = "(C08CIA, C08Tip, C08STS, C08Nro, C08NOM, C08LOK, C08NIV, C08IDECPB)"
        ' Same ";" and "," swap as in Con07; a comma in C08Nom or C08Lok is stored as typed.
        strValores = "(" & C08Cia & "; " & C08Tip & "; " & C08Sts & "; " & C08Nro & "; '" & SqlTxt(C08Nom) & "'; '" & SqlTxt(C08Lok) & "'; " & C08Niv & "; " & C08IdeCpb & ")"
        strValores = Separadores(strValores)

        '------------------------------------------
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
        '------------------------------------------
    End Sub
    ''' <summary>
    ''' Returns True when UpdaDatos reports no error. The filter uses the current status, and it
    ''' adds the number only for status above 0.
    ''' </summary>
    Public Function Modificar() As Boolean
        Modificar = False
        '------------------------------------------

        strTabla = tCon08
        strValores = "C08STS = " & C08Sts & "; "
        strValores = "C08NRO = " & C08Nro & "; "
        strValores = strValores & "C08Nom = '" & SqlTxt(C08Nom) & "'; "
        strValores = strValores & "C08LOK = '" & SqlTxt(C08Lok) & "'; "
        strValores = strValores & "C08NIV = " & C08Niv

        strFiltro = "C08CIA=" & C08Cia & " and C08Tip=" & C08Tip & " and C08Sts=" & C08Sts
        If C08Sts > 0 Then strFiltro &= " and C08Nro=" & C08Nro

        strValores = Separadores(strValores)

        '------------------------------------------
        Modificar = Not Conex.UpdaDatos(strTabla, strValores, strFiltro)
        '------------------------------------------
    End Function

    ''' <summary>
    ''' With status 0, every row of the type is deleted. With a status but number 0, every number
    ''' under that status is deleted. The single-line If chains both checks, so the number is only
    ''' tested when status is above 0.
    ''' </summary>
    Public Sub EliminaReg()
        '------------------------------------------

        strTabla = tCon08

        strFiltro = "C08CIA=" & C08Cia & " and C08Tip=" & C08Tip
        If C08Sts > 0 Then strFiltro &= " and C08Sts=" & C08Sts : If C08Nro > 0 Then strFiltro &= " and C08Nro=" & C08Nro

        IOerror = Conex.DeltDatos(strTabla, strFiltro)
        '------------------------------------------

    End Sub
    ''' <summary>
    ''' Resets the fields to defaults (Lok "N", Niv 0) before searching, so on a miss they hold
    ''' those defaults. When Dt08a is Nothing, LeeReg loads it using the fields as they stand.
    ''' </summary>
    Public Sub UbicaTipInDt(ByVal pTip As Integer)

        '--------------------
        Existe = False
        If Dt08a Is Nothing Then LeeReg()
        If Dt08a.Rows.Count < 1 Then
            TxtError = "Tabla de Tipos Cpb. Vacia"
            HayError = True
            Exit Sub
        End If
        C08Cia = ConDTMem.wCon01c.C01Cia
        C08Tip = pTip
        C08Sts = 0
        C08Nro = 0
        C08Nom = ""
        C08Lok = "N" : C08Niv = 0 : C08IdeCpb = 0

        '--------------------
        'El DT tiene todas las Empresas , antes de ubicar el Detalle necesitamos la Cabecera
        'Así que además de buscar por el dia buscamos por la numeración de la empresa
        C08Cia = ConDTMem.wCon01c.C01Cia
        wFilt = "C08Cia=" & C08Cia & " and C08Tip = " & pTip & " and C08Sts=0"
        Dt08a.Select(wFilt)
        wRow = Dt08a.Select(wFilt)
        If wRow.Count > 0 Then Existe = True : CargarRegistro(wRow(0))
        '--------------------
    End Sub
    ''' <summary>
    ''' Takes Object arguments so grid cell values can be passed directly. Blank, non-numeric and
    ''' zero entries each set HayError with their own message. Blank and non-numeric entries also
    ''' reset pTipNro to "0". For example, " 7 " becomes type 7, and on success its title is
    ''' returned in pTipNam.
    ''' </summary>
    Public Sub ValidarTipCpb(ByRef pTipNro As [Object], ByRef pTipNam As [Object])
        ' Valida que el Tipo de Comprobante Exista
        Dim wTexto As String = Convert.ToString(pTipNro)
        wTexto = wTexto.Trim
        TxtError = ""
        HayError = False
        pTipNam = " "
        '-------------------
        If wTexto.Length < 1 Then
            TxtError = "Debe colocar el Tipo de Comprobante"
            pTipNro = "0"
            HayError = True
            Exit Sub
        End If
        '--------------------
        Try
            C08Cia = ConDTMem.wCon01c.C01Cia
            C08Tip = CInt(wTexto)
            C08Sts = 0
        Catch ex As Exception
            TxtError = "Tipo de Comprobante debe ser numerico"
            pTipNro = "0"
            HayError = True
            Exit Sub
        End Try
        '-------------------
        If C08Tip = 0 Then
            TxtError = "El Tipo de Comprobante no puede ser CERO"
            HayError = True
            Exit Sub
        End If
        '-------------------
        UbicaTipInDt(C08Tip)
        '-------------------
        If Not Existe Then
            TxtError = "El Tipo de Comprobante NO EXISTE"
            HayError = True
            Exit Sub
        End If
        '-------------------
        pTipNam = C08Nom
        '------------------------------------
    End Sub
    ''' <summary>
    ''' A status below 3 filters Dw08a to that status, so 0 gives only the titles. A status of 3 or
    ''' more copies everything. With no match, Clone keeps the columns.
    ''' </summary>
    Public Sub CrearDataView(ByRef pSts As Int32)
        strOrden = "C08Tip"
        Dim strFilter As String = ""
        If pSts < 3 Then strFilter = "C08Sts = " & pSts.ToString

        'Se realiza FILTRO
        If strFilter.Length < 1 Then
            Dw08a = Dt08a.Copy
        Else
            dr = Dt08a.Select(strFilter, strOrden)
            If dr.Count > 0 Then
                Dw08a = dr.CopyToDataTable
            Else
                Dw08a = Dt08a.Clone
            End If
        End If

    End Sub
    ''' <summary>
    ''' Reads the title's current number, for example 41, and sets it to 42 only where it is still
    ''' 41. When CantRegAct shows a row changed, 42 is returned. When another writer got there
    ''' first, nothing changes and the loop rereads. A missing title leaves pNroCpb at -1.
    ''' </summary>
    Public Sub Nuevo_Nro_Comprobante(ByRef pCia As Int32, ByRef pTipCpb As Int32, ByRef pNroCpb As Int32)

        Dim wDt As DataTable
        Dim wNumOri As Int32
        Dim wNumDst As Int32
        '-----------------------
        Dim strT As String : strT = tCon08
        Dim strC As String : strC = "C08Nro"
        Dim strF As String : strF = ""
        Dim strV As String = ""
        '------------------------
        pNroCpb = -1
st0:    '------------------------
        strF = "C08CIA=" & pCia & " and C08Tip=" & pTipCpb & " and C08Sts = 0"
        wDt = Conex.LeerDatos(strT, strC, strF, "")
        If wDt.Rows.Count < 1 Then Exit Sub
        wNumOri = wDt.Rows(0)(0)                                   'Número Actual que se va a actualizar si está libre para usar
        wNumDst = wNumOri + 1
        strV = "C08Nro = " & wNumDst
        strF = strF & " and C08Nro = " & wNumOri
        Call Conex.UpdaDatos(strT, strV, strF)
        '------------------------
        If Conex.CantRegAct > 0 Then pNroCpb = wNumDst : Exit Sub
        '------------------------
        GoTo st0
    End Sub

    ''' <summary>
    ''' Doubles apostrophes so text stays inside its quoted literal.
    ''' </summary>
    Private Function SqlTxt(ByVal pTxt As String) As String
        Return Replace(pTxt, "'", "''")
    End Function
End Class
