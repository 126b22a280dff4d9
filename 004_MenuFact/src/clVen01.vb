' Wraps the vendor table Ven01 for one company: it builds SQL text, sends it through
' SaguFact.Conex, and copies result rows into the public V01 fields. Single-record reads (LeeReg)
' go to the database with a filter built from the current fields, while UbicarEnDt,
' Seleccionar_Datos and CreaACVen01 search DtMem, an in-memory copy that each one loads on first
' use with Cargar_En_DtMem(0). The V01 fields are shared state: every load overwrites them, and
' GrabaReg, ModificarReg and EliminarReg write whatever they hold. HayError is also shared, so a
' failed SeparaAcVen01 makes a later GrabaReg do nothing.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports MenuSegu
Public Class clVen01
    '-- Referencia Objetos
    Private wr() As DataRow
    Public strTabla, strCampos, strValores, strFiltro, strOrden, strLibre As String
    Public Dtv01 As DataTable = Nothing 'Ven01
    Public DtMem As DataTable = Nothing
    Public ACVen01 As AutoCompleteStringCollection = Nothing
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""
    Dim PrgTitulo As String = "clVen01: Mant. de Vendedores / Cobradores "
    '-- Campos Ven01
    Public V01CIA As Int32
    Public V01COD As Int32
    Public V01NOM As String
    Public V01Sit As String
    Public V01AGE As Int32 'Agencia de Venta 20200312
    Public V01Tip As Int32
    Public V01SUP As Int32
    Public V01ZCb As Int32
    Public V01CdV As Int32
    Public V01CdC As Int32
    '-- Tablas
    Dim tVen01 As String
    '-- Ini Variables
    Sub New()
        '-- Ini Campos
        V01CIA = SaguFact.FacDTMem.ww01a.I01Cia
        V01COD = 0
        V01NOM = " "
        V01Sit = "A"
        V01AGE = 0 '20200312 Vendedor por Ciudad
        V01Tip = 0
        V01SUP = 0
        V01ZCb = 0
        V01CdV = 0
        V01CdC = 0

        '-- Tablas locales
        tVen01 = "Ven01 "
        ' With engine 3, the table name gets the P01LInvD text as a prefix, joined by a dot. The
        ' trailing space in "Ven01 " is kept, and the SQL built later relies on it.
        If SaguFact.Conex.parCualMotor = 3 Then
            tVen01 = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + tVen01
        End If
    End Sub

    Public Sub LeeReg()
        Existe = False
        strTabla = tVen01
        strCampos = "*"
        ArmaFiltro()
        strOrden = "Order by V01Cia, V01Cod"
        Dtv01 = SaguFact.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dtv01.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dtv01.Rows(0))
            ' DtMem is only filled here when empty and the read was not filtered by code or name,
            ' so later UbicarEnDt and CreaACVen01 load the full table themselves.
            If DtMem Is Nothing AndAlso Not strFiltro.Contains(" And V01Cod = ") AndAlso Not strFiltro.Contains(" And V01Nom Like ") Then
                DtMem = Dtv01
            End If
        End If
    End Sub

    '-- Carga Toda la Tabla a Memoria 
    Public Sub Cargar_En_DtMem(pAge As Integer)
        ' No space is added before "Where", so the query depends on tVen01 ending in a space.
        ' V01Sit starts as "A", so only active vendors load unless the caller clears it first
        ' (Cargar_Ven01_Todo sets it to "").
        strLibre = "Select * from " & tVen01 & "Where V01Cia = " & SaguFact.FacDTMem.ww01a.I01Cia
        If pAge > 0 Then
            strLibre += " and V01AGE = " & pAge
        End If
        If V01Sit.Length > 0 Then
            strLibre += " and V01Sit = '" & Replace(V01Sit, "'", "''") & "'"
        End If
        strLibre += " Order by V01Cia, V01Nom"
        DtMem = SaguFact.Conex.LeerLibre(strLibre)
    End Sub

    ''' <summary>
    ''' The code has priority over the name, and the name has priority over the other filters. For
    ''' example, with V01COD = 5 and V01CIA = 1 the filter is "V01Cia = 1 And V01Cod = 5", and the
    ''' name and agency are ignored. LeeReg tests for the exact " And V01Cod = " and " And V01Nom
    ''' Like " text, so the capital "And" in those two branches must not change.
    ''' </summary>
    Private Sub ArmaFiltro()
        V01NOM = V01NOM.Trim.ToUpper
        V01Sit = V01Sit.Trim.ToUpper
        strFiltro = "V01Cia = " & V01CIA
        If V01COD > 0 Then
            strFiltro += " And V01Cod = " & V01COD
        Else
            If V01NOM.Length > 0 Then
                strFiltro += " And V01Nom Like '%" & Replace(V01NOM, "'", "''") & "%'"
            Else
                If V01AGE > 0 Then '20200312
                    strFiltro += " and V01AGE = " & V01AGE
                End If
                If V01Tip > 0 Then
                    strFiltro += " and V01TIP = " & V01Tip
                End If
                If V01SUP > 0 Then
                    strFiltro += " and V01Sup = " & V01SUP
                End If
                If V01Sit.Length > 0 Then
                    strFiltro += " and V01Sit = '" & Replace(V01Sit, "'", "''") & "'"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Values are assigned with implicit conversion, so every listed column must be present in the
    ''' row.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        V01CIA = wr("V01Cia")
        V01COD = wr("V01Cod")
        V01NOM = wr("V01Nom")
        V01Sit = wr("V01Sit")
        V01AGE = wr("V01Age") '20200312
        V01Tip = wr("V01Tip")
        V01SUP = wr("V01Sup")
        V01ZCb = wr("V01ZCb")
        V01CdV = wr("V01CdV")
        V01CdC = wr("V01CdC")
    End Sub

    Public Sub GrabaReg()
        If HayError = True Then Exit Sub
        strTabla = tVen01
        strCampos = "(V01CIA, V01COD, V01NOM, V01Sit, V01AGE, V01Tip, " &
                               "V01SUP, V01ZCb, V01CdV, V01CdC)"
        ' Fields are joined with semicolons, and the whole string goes through Separadores before
        ' WritDatos receives it. Quotes in text fields are doubled.
        strValores = "(" & V01CIA & "; " & V01COD & "; '" & Replace(V01NOM, "'", "''") & "'; '" & Replace(V01Sit, "'", "''") & "'; " &
                                V01AGE & "; " & V01Tip & "; " & V01SUP & "; " & V01ZCb & "; " &
                                V01CdV & "; " & V01CdC & ")"
        strValores = Separadores(strValores)
        IOerror = SaguFact.Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub

    Public Sub ModificarReg()
        strTabla = tVen01
        ' The filter uses the current V01CIA and V01COD, so a changed code updates the row that
        ' has the new code, not the old one.
        strValores = "V01CIA = " & V01CIA &
                  "; V01COD = " & V01COD &
                  "; V01NOM = '" & Replace(V01NOM, "'", "''") & "'" &
                  "; V01Sit = '" & Replace(V01Sit, "'", "''") & "'" &
                  "; V01AGE = " & V01AGE &
                  "; V01Tip = " & V01Tip &
                  "; V01SUP = " & V01SUP &
                  "; V01ZCb = " & V01ZCb &
                  "; V01CdV = " & V01CdV &
                  "; V01CdC = " & V01CdC
        strFiltro = "V01Cia = " & V01CIA & " and V01Cod = " & V01COD
        Modificar()
    End Sub

    Private Sub Modificar()
        IOerror = False
        strValores = Separadores(strValores)
        IOerror = SaguFact.Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    Public Sub EliminarReg()
        strTabla = tVen01
        strFiltro = "V01Cia = " & V01CIA & " and V01Cod = " & V01COD
        IOerror = False
        IOerror = SaguFact.Conex.DeltDatos(strTabla, strFiltro)
    End Sub

    ''' <summary>
    ''' Code 0 leaves a blank name with Existe False. A code that is not in DtMem keeps the
    ''' placeholder name, and the other fields keep their earlier values.
    ''' </summary>
    Public Sub UbicarEnDt(ByRef pVen As Int32)
        Existe = False
        If DtMem Is Nothing Then
            Cargar_En_DtMem(0)
        End If
        V01CIA = SaguFact.FacDTMem.ww01a.I01Cia
        V01COD = pVen
        If V01COD = 0 Then
            V01NOM = " "
            Exit Sub
        End If
        V01NOM = "(No Existe en Archivos)"
        strFiltro = "V01Cia = " & V01CIA & " and V01Cod = " & pVen
        wr = DtMem.Select(strFiltro)
        If wr.Count > 0 Then
            Existe = True
            CargarRegistro(wr(0))
        End If
    End Sub

    ''' <summary>
    ''' pFiltro uses DataTable.Select syntax, not SQL. When nothing matches, Dtv01 becomes an empty
    ''' clone, because CopyToDataTable cannot build a table from zero rows.
    ''' </summary>
    Public Sub Seleccionar_Datos(pFiltro As String)
        Existe = False
        If DtMem Is Nothing Then
            Cargar_En_DtMem(0)
        End If
        wr = DtMem.Select(pFiltro)
        If wr.Count > 0 Then
            Existe = True
            Dtv01 = wr.CopyToDataTable
        Else
            Dtv01 = DtMem.Clone
        End If
    End Sub

    '--20200322 Crear Vendedores en ACojo
    Public Sub CreaACVen01(pCia As Integer, pAge As Integer)
        ' DtMem may hold only active vendors, depending on V01Sit when it was loaded.
        ' CargarRegistro runs for each row, so after the loop the fields hold the last row's
        ' values.
        If DtMem Is Nothing Then
            Cargar_En_DtMem(0)
        End If
        ACVen01 = New AutoCompleteStringCollection
        For Each dRow As DataRow In DtMem.Rows
            CargarRegistro(dRow)
            If V01Sit = "A" Then
                ' pAge 0 accepts every agency. Each entry reads "NAME, code", the format that
                ' SeparaAcVen01 splits.
                If pAge = 0 Or pAge = V01AGE Then
                    ACVen01.Add(V01NOM.Trim + ", " & V01COD)
                End If
            End If
        Next
    End Sub
    Public Sub SeparaAcVen01(ByRef wJunto As String, ByRef wNam As String,
                           ByRef wCod As Integer)
        wNam = ""
        wCod = 0
        Try
            ' For example, "PEREZ, 12" gives "PEREZ" and 12. Text without a comma sets wNam to the
            ' whole string, fails at sAr(1), keeps wCod at 0 and sets HayError. A name that
            ' contains a comma puts text into wCod, which fails the same way.
            Dim sAr() As String = Split(wJunto, ",")
            wNam = sAr(0)
            wCod = sAr(1)
            HayError = False
        Catch
            HayError = True
        End Try
    End Sub

End Class
