''' <summary>
''' Keeps the single parameter row of table Ges00, which holds a version text and seven integer
''' counters (G00Clt, G00Prd, G00CxC, G00Fac, G00Pag, G00Mem, G00App), and hands out the next number
''' from each counter. LeeReg loads the row that matches G00Clave into the public fields, and
''' inserts it from the current field values when it is missing. ValidaVersion and AuditarComun
''' correct single columns: each puts a "column = value" text in strValores and then calls
''' ModificarReg. Each DameNro method works only against the database, reading one counter and
''' writing it back plus one until the update succeeds. All methods share and overwrite strTabla,
''' strFiltro and strValores, so those values only hold until the next call.
''' </summary>
Public Class ClGes00
    Public strTabla, strCampos, strFiltro, strOrden As String
    ''' <summary>
    ''' Carries the SET text that ModificarReg sends; it keeps whatever the last method left, so a
    ''' caller assigns it just before calling ModificarReg.
    ''' </summary>
    Public strValores As String = ""
    Public Dt00 As DataTable = Nothing
    Public Existe, IOerror, HayError As Boolean
    Public TxtError As String = ""
    Dim PrgTitulo As String = "clGes00: Numeradores (Parametros)"
    Dim WrkDate As System.DateTime = DateTime.Now()
    ''' <summary>
    ''' These fields mirror the Ges00 columns of the same names; the counters change only through
    ''' CargarRegistro and AuditarComun, never through the DameNro methods.
    ''' </summary>
    Public G00Clave, G00Hoy, G00Hora, G00Version As String
    Public G00Clt, G00Prd, G00CxC, G00Fac, G00Pag, G00Mem, G00App As Integer

    ''' <summary>
    ''' These defaults are the values LeeReg inserts when the row is missing, except G00Version,
    ''' which LeeReg replaces with MenuClinic.StrVersion.
    ''' </summary>
    Public Sub New()
        Me.G00Clave = "1"
        Me.G00Hoy = "2016-09-13"
        Me.G00Hora = "12.00.00"
        Me.G00Version = "*"
        Me.G00Clt = 0
        Me.G00Prd = 0
        Me.G00CxC = 0
        Me.G00Fac = 0
        Me.G00Pag = 0
        Me.G00Mem = 0
        Me.G00App = 0

        strTabla = "Ges00"
        strCampos = "*"
    End Sub

    Public Sub LeeReg()
        strTabla = "Ges00"
        strCampos = "*"
        ' Doubling each apostrophe keeps a quote inside the key from ending the SQL literal; for
        ' example, the key O'B is sent as 'O''B'.
        strFiltro = "G00Clave = '" & Replace(G00Clave, "'", "''") & "'"
        Dt00 = SaguComun.Conex.LeerDatos(strTabla, strCampos,
                                strFiltro, "")

        ' When no row matches, one is created from the current field values; Existe ends True
        ' either way, and a failed insert shows only in IOerror.
        If Dt00.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt00.Rows(0))
        Else
            G00Version = MenuClinic.StrVersion
            GrabaReg()
            Existe = True
        End If
    End Sub

    ''' <summary>
    ''' Each column is converted implicitly to the type of its field, so a null column, or a
    ''' non-numeric value in a counter column, throws here.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        G00Clave = wr("G00Clave")
        G00Hoy = wr("G00Hoy")
        G00Hora = wr("G00Hora")
        G00Version = wr("G00Version")
        G00Clt = wr("G00Clt")
        G00Prd = wr("G00Prd")
        G00Fac = wr("G00Fac")
        G00CxC = wr("G00CxC")
        G00Pag = wr("G00Pag")
        G00Mem = wr("G00Mem")
        G00App = wr("G00App")

    End Sub

    Public Sub GrabaReg()
        strTabla = "Ges00"
        strCampos = "(G00Clave, G00Hoy, G00Hora, G00Version, G00Clt, G00Prd, G00Cxc, G00Fac, G00Pag, G00Mem, G00App)"
        strValores = "('" & Replace(G00Clave, "'", "''") & "'; '" & Replace(G00Hoy, "'", "''") _
                     & "'; '" & Replace(G00Hora, "'", "''") _
                     & "'; '" & Replace(G00Version, "'", "''") _
                     & "'; " & G00Clt _
                     & "; " & G00Prd _
                     & "; " & G00CxC _
                     & "; " & G00Fac _
                     & "; " & G00Pag _
                     & "; " & G00Mem _
                     & "; " & G00App _
                     & ")"
        ' Values are first joined with ";"; outside quoted text, commas become "." and the ";"
        ' separators become ",". Quoted text is kept: a version "1,2" is stored as "1,2".
        strValores = Separadores(strValores)
        IOerror = SaguComun.Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub

    Public Sub ModificarReg()
        ' Nothing is written when strValores has 6 characters or fewer; a caller's text such as
        ' "G00CLT=45" (9 characters) passes.
        If strValores.Length > 6 Then
            strTabla = "Ges00"
            strFiltro = "G00Clave = '" & Replace(G00Clave, "'", "''") & "'"
            ModificarInterno()
        End If

    End Sub

    Private Sub ModificarInterno()
        IOerror = False
        ' Separadores replaces strValores in place, so after this call the field no longer holds
        ' the caller's original text.
        strValores = Separadores(strValores)
        IOerror = SaguComun.Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    Public Sub EliminarReg()
        strTabla = "Ges00"
        strFiltro = "G00Clave = '" & Replace(G00Clave, "'", "''") & "'"
        IOerror = False
        IOerror = SaguComun.Conex.DeltDatos(strTabla, strFiltro)
    End Sub

    ''' <summary>
    ''' Compares the caller's version with the stored one as text, with a blank on either side
    ''' counted as "*". A greater caller version is written to the row. A smaller one leaves the row
    ''' as it is and returns a message naming the stored version, and equal versions return "".
    ''' Under the default binary comparison "*" sorts before digits and letters, so a row still
    ''' holding "*" takes the first real version it is given.
    ''' </summary>
    Public Function ValidaVersion(pVersion As Object) As String

        HayError = False
        TxtError = ""
        Dim Version As String = pVersion

        Version = Version.Trim
        If Version.Length < 1 Then
            Version = "*"
        End If

        G00Version = G00Version.Trim
        If G00Version.Length < 1 Then
            G00Version = "*"
        End If

        If G00Version < Version Then
            G00Version = Version
            strValores = "G00Version = '" & Replace(Version, "'", "''") & "'"
            ModificarReg()
        ElseIf G00Version > Version Then
            TxtError = "ClGes00: La Version de su Sistema ha Cambiado. Pida la: " & G00Version
            HayError = True
        End If

        Return TxtError
    End Function

    ''' <summary>
    ''' Returns the next G00Clt number through pClt. It always targets the row with key '1',
    ''' whatever G00Clave holds, and that row must exist because Rows(0) is read without a check.
    ''' </summary>
    Public Sub DameNroCliente(ByRef pClt As Integer)
        strTabla = "Ges00"
        strCampos = "G00Clt"
        strFiltro = ""
        strValores = ""
        pClt = 0

        Do While True
            strFiltro = "G00Clave='1'"
            Dt00 = SaguComun.Conex.LeerDatos(strTabla, strCampos,
                        strFiltro, "")
            Dim Clt As Integer = Dt00.Rows(0).Item(0)
            Dim NewClt As Integer = Clt + 1
            strValores = "G00Clt = " & NewClt
            ' The filter repeats the value just read, so the update matches only if no other
            ' caller has moved the counter in the meantime. For example, after reading 41 it sets
            ' 42 where G00Clt = 41; if 42 is already stored, no row matches, and the loop rereads
            ' 42 and tries 43.
            strFiltro = "G00Clave='1' and G00Clt = " & Clt
            SaguComun.Conex.UpdaDatos(strTabla, strValores, strFiltro)
            If SaguComun.Conex.CantRegAct > 0 Then
                pClt = NewClt
                Exit Do
            End If
        Loop
    End Sub

    ''' <summary>
    ''' This is the same loop of reading and conditional update as DameNroCliente, applied to
    ''' G00Prd.
    ''' </summary>
    Public Sub DameNroProducto(ByRef pPrd As Integer)
        strTabla = "Ges00"
        strCampos = "G00Prd"
        strFiltro = ""
        strValores = ""
        pPrd = 0

        Do While True
            strFiltro = "G00Clave='1'"

            Dt00 = SaguComun.Conex.LeerDatos(strTabla, strCampos,
                        strFiltro, "")
            Dim Prd As Integer = Dt00.Rows(0).Item(0)
            Dim NewPrd As Integer = Prd + 1
            strValores = "G00Prd = " & NewPrd
            strFiltro = "G00Clave='1' and G00Prd = " & Prd
            SaguComun.Conex.UpdaDatos(strTabla, strValores, strFiltro)
            If SaguComun.Conex.CantRegAct > 0 Then
                pPrd = NewPrd
                Exit Do
            End If
        Loop
    End Sub

    ''' <summary>
    ''' This is the same loop as DameNroCliente, applied to G00App.
    ''' </summary>
    Public Sub DameNroApp(ByRef pApp As Integer)
        strTabla = "Ges00"
        strCampos = "G00App"
        strFiltro = ""
        strValores = ""
        pApp = 0

        Do While True
            strFiltro = "G00Clave='1'"

            Dt00 = SaguComun.Conex.LeerDatos(strTabla, strCampos,
                        strFiltro, "")
            Dim App As Integer = Dt00.Rows(0).Item(0)
            Dim NewApp As Integer = App + 1
            strValores = "G00App = " & NewApp
            strFiltro = "G00Clave='1' and G00App = " & App
            SaguComun.Conex.UpdaDatos(strTabla, strValores, strFiltro)
            If SaguComun.Conex.CantRegAct > 0 Then
                pApp = NewApp
                Exit Do
            End If
        Loop
    End Sub

    ''' <summary>
    ''' This is the same loop as DameNroCliente, applied to G00Cxc.
    ''' </summary>
    Public Sub DameNroCxc(ByRef pCxc As Integer)
        strTabla = "Ges00"
        strCampos = "G00Cxc"
        strFiltro = ""
        strValores = ""
        pCxc = 0

        Do While True
            strFiltro = "G00Clave='1'"
            Dt00 = SaguComun.Conex.LeerDatos(strTabla, strCampos,
                        strFiltro, "")
            Dim Cxc As Integer = Dt00.Rows(0).Item(0)
            Dim NewCxc As Integer = Cxc + 1
            strValores = "G00Cxc = " & NewCxc
            strFiltro = "G00Clave='1' and G00Cxc = " & Cxc
            SaguComun.Conex.UpdaDatos(strTabla, strValores, strFiltro)
            If SaguComun.Conex.CantRegAct > 0 Then
                pCxc = NewCxc
                Exit Do
            End If
        Loop
    End Sub

    ''' <summary>
    ''' This is the same loop as DameNroCliente, applied to G00Pag.
    ''' </summary>
    Public Sub DameNroPag(ByRef pPag As Integer)
        strTabla = "Ges00"
        strCampos = "G00Pag"
        strFiltro = ""
        strValores = ""
        pPag = 0

        Do While True
            strFiltro = "G00Clave='1'"
            Dt00 = SaguComun.Conex.LeerDatos(strTabla, strCampos,
                        strFiltro, "")
            Dim Pag As Integer = Dt00.Rows(0).Item(0)
            Dim NewPag As Integer = Pag + 1
            strValores = "G00Pag = " & NewPag
            strFiltro = "G00Clave='1' and G00Pag = " & Pag
            SaguComun.Conex.UpdaDatos(strTabla, strValores, strFiltro)
            If SaguComun.Conex.CantRegAct > 0 Then
                pPag = NewPag
                Exit Do
            End If
        Loop
    End Sub

    ''' <summary>
    ''' This is the same loop as DameNroCliente, applied to G00Fac.
    ''' </summary>
    Public Sub DameNroFac(ByRef pFac As Integer)
        strTabla = "Ges00"
        strCampos = "G00Fac"
        strFiltro = ""
        strValores = ""
        pFac = 0

        Do While True
            strFiltro = "G00Clave='1'"
            Dt00 = SaguComun.Conex.LeerDatos(strTabla, strCampos,
                        strFiltro, "")
            Dim Fac As Integer = Dt00.Rows(0).Item(0)
            Dim NewFac As Integer = Fac + 1
            strValores = "G00Fac = " & NewFac
            strFiltro = "G00Clave='1' and G00Fac = " & Fac
            SaguComun.Conex.UpdaDatos(strTabla, strValores, strFiltro)
            If SaguComun.Conex.CantRegAct > 0 Then
                pFac = NewFac
                Exit Do
            End If
        Loop

    End Sub

    ''' <summary>
    ''' Sets G00Clt, G00Prd, G00App and G00Mem to the highest value of the table column paired with
    ''' each; G00CxC, G00Fac and G00Pag are left as they are.
    ''' </summary>
    Public Sub Auditar()
        Dim wTabla, wCampo, wNombre As String
        wTabla = "Ges10"
        wCampo = "G10Cod"
        wNombre = "G00CLT"
        AuditarComun(wTabla, wCampo, G00Clt, wNombre)

        wTabla = "INV20p"
        wCampo = "I20Prd"
        wNombre = "G00PRD"
        AuditarComun(wTabla, wCampo, G00Prd, wNombre)

        wTabla = "Ges19App"
        wCampo = "G19Ide"
        wNombre = "G00APP"
        AuditarComun(wTabla, wCampo, G00App, wNombre)

        wTabla = "Mem01"
        wCampo = "MM1Mem"
        wNombre = "G00MEM"
        AuditarComun(wTabla, wCampo, G00Mem, wNombre)
    End Sub

    ''' <summary>
    ''' Reads the whole column in descending order and takes the first row as the highest value, or
    ''' 0 for an empty table. If that value differs from the counter in either direction, the
    ''' counter is set to it and written back. Because wContador is ByRef, the caller's field
    ''' changes as well. For example, G00Clt 40 with a highest G10Cod of 45 becomes 45, and the row
    ''' is updated with "G00CLT=45".
    ''' </summary>
    Public Sub AuditarComun(ByRef wTabla As String, ByRef wCampo As String,
                      ByRef wContador As Integer, ByRef wNombre As String)

        Dim DtAu As DataTable
        Dim wFiltro As String = ""
        Dim wOrden As String = "Order by " & wCampo & " Desc"
        Dim wU As Integer
        DtAu = SaguComun.Conex.LeerDatos(wTabla, wCampo,
                          wFiltro, wOrden)
        If DtAu.Rows.Count < 1 Then
            wU = 0
        Else
            wU = DtAu.Rows(0).Item(wCampo)
        End If
        If wContador <> wU Then
            wContador = wU
            strValores = wNombre & "=" & wU
            ModificarReg()
        End If

    End Sub

End Class
