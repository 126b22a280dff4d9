Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports HsUtil
Imports MenuSegu
''' <summary>
''' Holds the shared reference tables for the session. Each one is loaded on request and kept until
''' replaced.
''' </summary>
Public Class SaguDt
    '-- Tablas y Listbox Generales
    Public ww00a As clInv00 = Nothing '-- Bases
    Public ww01a As clInv01 = Nothing '-- Empresas
    Public ww02a As clInv02 = Nothing '-- Sucursales
    Public ww04p As clInv04p = Nothing '-- Plan Contable
    Public ww04f As clInv04f = Nothing '-- Plan Contable Flujo
    Public ww05a As clInv05 = Nothing '-- Bancos
    Public ww10t As clInv10 = Nothing '-- Tipos de Productos
    Public ww10c As clInv10t = Nothing '-- Tipo de Cambios
    Public ww11a As clInv11 = Nothing '-- Productos cabecera Lineas
    Public ww51p As ClInv51 = Nothing '-- Parametros
    '-- Clientes / Proveedor / Transportista
    Public wwC01 As clClt01 = Nothing
    '-- Division
    Public wwD01 As ClDiv01 = Nothing '-- Divisiones
    '-- Vendedores
    Public wwV01 As clVen01 = Nothing '-- Vendedores
    '-- clientes
    Public wwMny As clNu67m = Nothing
    Public wC11a As clClt11 = Nothing
    Public wC12a As ClClt12 = Nothing

    '-- Fechas a Utilizar en Informes
    Public C02FehD As String
    Public C02FehH As String
    Private strTabla, strCampos, strFiltro, strOrden, strValores, wFilt As String


    '-- Buscar Posicion y Cargar Combos
    Public wRow() As DataRow
    '-- Errores
    Public TxtError As String = ""
    Public HayError As Boolean = False

    Public Sub New(Optional pConex As LanmedexConex = Nothing,
                   Optional pSegu As LanmedexSys = Nothing)
        ' Connection and security objects already set are kept; the parameters only fill them when
        ' empty.
        If Conex Is Nothing Then
            SaguFact.Conex = pConex
        End If
        If SegSagu Is Nothing Then
            SaguFact.SegSagu = pSegu
        End If
        strTabla = ""
    End Sub
    '-- Evitar Varia Lectura de Tablas
    Public Sub Carga_Basica()
        '-- Datos de la Base y Empresa
        CargarInv00()
        ' The company must load before anything that reads ww01a.I01Cia, including the clVen01
        ' constructor.
        CargarInv01()
        CargarInv04p()
    End Sub
    '==== Cargar Tablas ====
    '-- Cargar Bases
    Public Sub CargarInv00()
        ww00a = New clInv00(Conex, SegSagu)
        ww00a.LeeReg()
        ww00a.VerificaFecha()
        ' Loading the bases record also fixes the connection's working date.
        Conex.FechaHoy = ww00a.I00Hoy
    End Sub

    '-- Cargar Empresas
    Public Sub CargarInv01()
        ww01a = New clInv01
        ww01a.LeeReg()
    End Sub

    '-- Cargar Sucursales
    Public Sub CargarInv02()      '-- Sucursales
        If ww01a Is Nothing Then Exit Sub
        ' Without a valid company the branch table is not loaded and ww02a keeps its previous
        ' value.
        If ww01a.I01Cia < 1 Then Exit Sub
        ww02a = New clInv02
        ww02a.I02Cia = ww01a.I01Cia
        ww02a.Lee_Basico()
        ww02a.Crea_AutoCompletar()
    End Sub

    '-- Cargar Plan de Cuentas
    Public Sub CargarInv04p()
        ww04p = New clInv04p
    End Sub

    '-- Cargar Bancos
    Public Sub CargarInv05(Optional pTrn As Integer = 0)      '-- Bancos
        ww05a = New clInv05()
        ww05a.CargarTodas()
    End Sub

    '-- Cargar Tipos de Producto (tipos)
    Public Sub CargarInv10Tip()    '-- Tipos de Productos
        ww10t = New clInv10
        ww10t.LeeReg_Tip()
    End Sub

    '-- Cargar tasas de cambio
    Public Sub CargarInv10TyC()     '-- Tipos de Cambios
        ww10c = New clInv10t
        ww10c.LeeReg_2()
        ww10c.LeeReg_3()
    End Sub

    Public Sub CargarInv11()   '-- Productos Lineas
        ww11a = New clInv11
        ww11a.I11Lin = 0
        ww11a.Lee_Reg11()
        ww11a.I11Lin = 0
        ww11a.I12Sub = 0
        ww11a.LeeLinSub()
    End Sub

    Public Sub CargarInv51()
        ww51p = New ClInv51
        ww51p.LeeReg()
    End Sub

    '-- Clientes/Proveedores
    Public Sub CargarClt01()
        wwC01 = New clClt01
        wwC01.Dt01 = New DataTable
    End Sub

    Public Sub CargarDiv()
        wwD01 = New ClDiv01
        wwD01.LeeDiv01()
        wwD01.D02Cia = ww01a.I01Cia
        wwD01.LeeDiv02()
    End Sub

    Public Sub Cargar_Ven01_Todo()
        wwV01 = New clVen01
        ' Clearing the situation removes the situation filter, so inactive agents load too.
        wwV01.V01Sit = ""
        wwV01.Cargar_En_DtMem(0)
    End Sub

    Public Sub Cargar_Ven01_Age(page As Integer)
        wwV01 = New clVen01
        ' V01CIA has no effect on the load, which takes the company from ww01a.
        wwV01.V01CIA = ww01a.I01Cia
        wwV01.V01AGE = page
        wwV01.V01Sit = "A"
        wwV01.Cargar_En_DtMem(page)
    End Sub

    Public Sub Cargar_Nu67Mny()
        wwMny = New clNu67m
        wwMny.FechaHas = FacDTMem.ww00a.I00Hoy         '-- Hoy
        wwMny.wDate = FacDTMem.ww00a.I00Hoy         '-- Hoy
        ' AddMonths clamps to the end of a shorter month, so a 31st going back to a 30-day month
        ' gives the 30th.
        wwMny.wDate = wwMny.wDate.AddMonths(-3) '-- Tres Meses para Atras
        wwMny.FechaDes = String.Format("{0:yyyy-MM-dd}", wwMny.wDate)
        wwMny.Cargar_Solo_USD()
    End Sub

    '==== Buscar Tablas ====
    Public Function UbicarTip(ByRef pTipNro As Object, ByRef pTipNam As Object) As String
        '==========================================================================
        '-- Recibe pTipNro.text, pTipNam.Text 
        '-- Devuelve pTipNro.tag lleno, pTipNam.tag lleno
        '==========================================================================
        Dim wTipo As String
        If ww10t Is Nothing Then CargarInv10Tip()

        wTipo = pTipNro
        TxtError = ""
        HayError = False
        '-- Verificar Codigo
        If wTipo.Length < 1 Then
            TxtError = "Debe colocar el Tipo de Producto"
            ' An empty or non-numeric entry writes "0" back to the caller; a zero entry leaves it
            ' unchanged.
            pTipNro = "0"
            HayError = True
            Return TxtError
        End If
        HayError = IsNumeric(wTipo)
        If HayError = False Then
            TxtError = "El Tipo de Producto debe ser Numerico"
            pTipNro = "0"
            HayError = True
            Return TxtError
        End If
        Dim xCod As Integer = wTipo
        If xCod = 0 Then
            TxtError = "El Tipo de Producto NO puede ser CEROS"
            HayError = True
            Return TxtError
        End If
        '-- Buscar en MemTable
        ww10t.Ubicar_En_Dt(xCod)
        If ww10t.Existe = False Then
            '-- No Existe en el Archivo
            TxtError = "El Tipo de Producto No Existe. Use Doble Click"
            HayError = True
            Return TxtError
        End If
        ' Both references are overwritten only when the type exists. On success the returned text
        ' is empty.
        pTipNro = ww10t.I10Tip
        pTipNam = ww10t.I10Nam.Trim
        Return TxtError
    End Function

    '-- Actualizar y obtener nuevo numero de Registro
    Public Function NuevoNumeroIdeRegINV() As Integer
        strTabla = "INV00"
        strCampos = "I00IDE1"
        Do
            ' Numbering uses optimistic concurrency. If 41 is read, 42 is written only where the
            ' value is still 41. If another session moved it first, no row changes and the loop
            ' reads again.
            strFiltro = "I00CLAVE=1"
            Dim dt As DataTable = Conex.LeerDatos(strTabla, strCampos, strFiltro, "")
            Dim vActual As Integer = dt.Rows(0)(0)
            Dim vProximo As Integer = vActual + 1
            strValores = "I00IDE1= " & vProximo
            strFiltro = "I00CLAVE=1 and I00IDE1 = " & vActual
            Conex.UpdaDatos(strTabla, strValores, strFiltro)
            If Conex.CantRegAct > 0 Then
                NuevoNumeroIdeRegINV = vProximo
                Exit Function
            End If
        Loop While True
    End Function

    '-- Validar Números y Decimales
    Public Sub Recibe_Monto(ByRef pMon As Decimal, ByRef pStr As String)
        pMon = 0
        If pStr.Length < 1 Then Exit Sub
        ' With user and system both using "," for decimals and "." for thousands, "1.234,5"
        ' becomes "1234,5" before conversion.
        If SegSagu.Signo_Dec_User = SegSagu.Signo_Dec_Sist Then
            '-- El punto decimal puede confundilo con sep. de miles
            pStr = pStr.Replace(SegSagu.Signo_Mil_Sist, "")
        Else
            '-- La coma ya no es sep de miles, no hace molestias aqui
            pStr = pStr.Replace(SegSagu.Signo_Dec_Sist, "")
        End If
        Try
            '-- Vía segura al punto decimal sist, sin estorbos
            pMon = pStr
            pStr = pMon
        Catch ex As Exception
            pMon = 0
            pStr = ""
        End Try
    End Sub
    '==== Conversor de Fechas ====
    Public Sub FechaDDMMMYYYY(ByRef wIso As String, ByRef wDate As String)
        Dim meses As String = "ENE,FEB,MAR,ABR,MAY,JUN,JUL,AGO,SEP,OCT,NOV,DIC"
        Dim metas() As String = meses.Split(",")
        ' Expects yyyy-MM-dd text with a month from 01 to 12, for example "yyyy-03-07" gives
        ' "07-MAR-yyyy".
        Dim mi As Integer = wIso.Substring(5, 2)
        wDate = wIso.Substring(8, 2) & "-" & metas(mi - 1) & "-" & wIso.Substring(0, 4)
    End Sub

    Public Sub BuscarEnComboBox(ByRef pBox As ComboBox, ByRef pIndex As Integer, pValor As String)
        ' FindString is a case-insensitive prefix match. When nothing matches it returns -1, which
        ' clears the selection.
        pIndex = pBox.FindString(pValor)
        pBox.SelectedIndex = pIndex
    End Sub

    Public Sub Dame_Usd_Hoy(ByRef pMonUsd As Decimal)
        If wwMny Is Nothing Then Cargar_Nu67Mny()
        pMonUsd = wwMny.TasaUsHoy
    End Sub

    Public Sub Ver_Largo_Max(ByRef pDato As String, pLargo As Integer)
        pDato = pDato.Trim
        If pDato.Length < 1 Then
            ' Empty input becomes a single space, never an empty string. Longer text is cut, so
            ' with pLargo 5, " ABCDEFG " gives "ABCDE".
            pDato = " "
        Else
            If pDato.Length > pLargo Then
                '-- mayor, lo hace corto
                pDato = pDato.Substring(0, pLargo)
            Else
                '-- menor o igual
            End If
        End If
    End Sub

End Class
