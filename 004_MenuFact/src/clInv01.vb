' Holds one company's control record from Inv01Cia in public fields and moves it to and from the
' database through Conex. LeeReg fills Dt01 using a filter built from I01Cia, and CargarRegistro
' copies the first row into the fields. GrabaReg and ModificarReg build SQL text from the fields
' and pass it to Conex; the result goes in IOerror. UbicarEnDt searches Dt01 only after making
' sure it holds every company. The caller sets I01Cia first, and the shared strTabla, strFiltro
' and strValores are overwritten by each call.
Imports SaguFact
Public Class clInv01
    ' Registro de Control de la Cia
    Public strTabla, strCampos, strValores, strFiltro, strOrden As String
    ''' <summary>
    ''' Holds the result of the last LeeReg call, which UbicarEnDt searches.
    ''' </summary>
    Public Dt01 As DataTable = Nothing
    Private wFilt As String
    Private wr() As DataRow
    ''' <summary>
    ''' True only when the last LeeReg ran with no filter, so Dt01 holds every company.
    ''' </summary>
    Private wDtTodas As Boolean = False
    Public Existe As Boolean = False
    ''' <summary>
    ''' Takes the result of the last Conex write, update or delete call.
    ''' </summary>
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""

    Private PrgTitulo As String = "clInv01: Registro de Control por Cia."
    '-- Columnas ---'
    Public I01Cia As Integer = 0
    Public I01Nom As String = " "
    Public I01Di1 As String = " "
    Public I01Di2 As String = " "
    Public I01Tlf As String = " "
    Public I01Rif As String = " "
    Public I01Nit As String = " "
    Public I01Uso As Integer = 0
    Public I01Pmm As Integer = 0
    Public I01Tip As String = "D"
    Public I01Si1 As Integer = 60
    Public I01Si2 As Integer = 60
    Public I01Finmes As String = "2017-01-01"
    Public I01Ucv As String = "N"
    Public I01Ucc As String = "N"
    Public I01Sic As String = "A"
    Public I01Sip As String = "D"
    Public I01Sc1 As Integer = 60
    Public I01Sc2 As Integer = 60
    Public I01Aac As Integer = 0
    Public I01mmc As Integer = 0
    Public I01Crd As String = "S"
    Public I01Ex1 As String = "Disponible"
    Public I01Ex2 As String = "Separada"
    Public I01Ex3 As String = "Libre"
    Public I01Ex7 As String = "Revision"
    Public I01Ex9 As String = "Especial"
    Public I01Age As String = "Age."
    Public I01Div As String = "Div."

    ''' <summary>
    ''' No read or write statement built here includes this field, so it keeps whatever the caller
    ''' sets.
    ''' </summary>
    Public I01IniEjr As String = "01" ' no va en reg nomas para los informes

    ' -- Nombres Temporales ---
    Dim tInv01c As String = "Inv01Cia "

    Public Sub New()
        ' With a prefix of "LIB", for example, the name becomes "LIB.Inv01Cia ".
        If Conex.parCualMotor = "3" Then
            tInv01c = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv01c
        End If
        strTabla = tInv01c
        strCampos = "*"
    End Sub

    Public Sub LeeReg()
        ' Clears the filter left behind by ModificarReg or EliminaReg, which would otherwise
        ' narrow this read.
        strTabla = tInv01c : strCampos = "*" : strFiltro = "" : Existe = False
        ' With I01Cia at 0 there is no filter, so Dt01 gets every company and the fields take the
        ' first row. Existe is cleared first and set True only when a row is found.
        If I01Cia > 0 Then strFiltro = "I01Cia = " & I01Cia
        Dt01 = Conex.LeerDatos(strTabla, strCampos, strFiltro, "")
        wDtTodas = (strFiltro = "")
        ' When no row comes back, the fields keep their earlier values and Existe stays False.
        If Dt01.Rows.Count > 0 Then
            Existe = True : CargarRegistro(Dt01.Rows(0))
        End If
    End Sub

    Public Sub CargarRegistro(ByRef wr As DataRow)
        I01Cia = wr.Item("I01CIA")
        I01Nom = wr.Item("I01NOM")
        I01Di1 = wr.Item("I01DI1")
        I01Di2 = wr.Item("I01DI2")
        I01Tlf = wr.Item("I01TLF")
        I01Rif = wr.Item("I01RIF")
        I01Nit = wr.Item("I01NIT")
        I01Uso = wr.Item("I01USO")
        I01Pmm = wr.Item("I01PMM")
        I01Tip = wr.Item("I01TIP")
        I01Si1 = wr.Item("I01Si1")
        I01Si2 = wr.Item("I01Si2")
        I01Finmes = wr.Item("I01FINMES")
        I01Ucv = wr.Item("I01UCV")
        I01Ucc = wr.Item("I01UCC")
        I01Sic = wr.Item("I01SIC")
        I01Sip = wr.Item("I01SIP")
        I01Sc1 = wr.Item("I01SC1")
        I01Sc2 = wr.Item("I01SC2")
        I01Aac = wr.Item("I01AAC")
        I01mmc = wr.Item("I01MMC")
        I01Crd = wr.Item("I01CRD")
        I01Ex1 = wr.Item("I01EX1")
        I01Ex2 = wr.Item("I01EX2")
        I01Ex3 = wr.Item("I01EX3")
        I01Ex7 = wr.Item("I01EX7")
        I01Ex9 = wr.Item("I01EX9")
        I01Age = wr.Item("I01AGE")
        I01Div = wr.Item("I01DIV")
    End Sub

    ''' <summary>
    ''' Inserts all 29 columns. The column list and the value list must stay in the same order.
    ''' </summary>
    Public Sub GrabaReg()
        strTabla = tInv01c
        strCampos = "(I01Cia, I01NOM,  I01Di1, I01DI2, I01Tlf, I01Rif, I01Nit, I01USO, I01PMM, " _
            & "I01TIP, I01Si1, I01Si2, I01FINMES, I01UCV, I01UCC, I01SIC, I01SIP, I01SC1, I01SC2, I01AAC, " _
            & "I01MMC, I01CRD, I01EX1, I01EX2, I01EX3, I01EX7, I01EX9, I01AGE, I01DIV)"
        ' Numbers go in without quotes. Text goes in quotes after SqlTexto, so "Casa D'Oro"
        ' becomes 'Casa D''Oro'.
        strValores = "(" & I01Cia & "; '" & SqlTexto(I01Nom) & "'; '" & SqlTexto(I01Di1) & "'; '" & SqlTexto(I01Di2) & "'; '" _
            & SqlTexto(I01Tlf) & "'; '" & SqlTexto(I01Rif) & "'; '" & SqlTexto(I01Nit) & "'; " & I01Uso & "; " & I01Pmm & "; '" _
            & SqlTexto(I01Tip) & "'; " & I01Si1 & "; " & I01Si2 & "; '" & SqlTexto(I01Finmes) & "'; '" & SqlTexto(I01Ucv) & "'; '" _
            & SqlTexto(I01Ucc) & "'; '" & SqlTexto(I01Sic) & "'; '" & SqlTexto(I01Sip) & "'; " & I01Sc1 & "; " & I01Sc2 & "; " _
            & I01Aac & "; " & I01mmc & "; '" & SqlTexto(I01Crd) & "'; '" & SqlTexto(I01Ex1) & "'; '" & SqlTexto(I01Ex2) & "'; '" _
            & SqlTexto(I01Ex3) & "'; '" & SqlTexto(I01Ex7) & "'; '" & SqlTexto(I01Ex9) & "'; '" _
            & SqlTexto(I01Age) & "'; '" & SqlTexto(I01Div) & "')"
        ' Values are joined with ";" so that commas outside quoted text can first be turned into
        ' periods. Only then do the ";" become the real separators. Swapping the two replaces
        ' would turn the separators into periods too. A name "Norte, 2" is stored as
        ' typed.
        strValores = Separadores(strValores)
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub

    ''' <summary>
    ''' Overwrites every column but the key, so the fields must be loaded or set first, or their
    ''' defaults get stored.
    ''' </summary>
    Public Sub ModificarReg()
        strTabla = tInv01c
        strValores = "I01NOM = '" & SqlTexto(I01Nom) & "'; I01DI1 = '" & SqlTexto(I01Di1) & "'; I01DI2 = '" & SqlTexto(I01Di2) _
            & "'; I01TLF = '" & SqlTexto(I01Tlf) & "'; I01RIF = '" & SqlTexto(I01Rif) & "'; I01NIT = '" & SqlTexto(I01Nit) _
            & "'; I01USO = " & I01Uso _
            & "; I01PMM = " & I01Pmm & "; I01TIP = '" & SqlTexto(I01Tip) & "'; I01Si1 = " & I01Si1 _
            & "; I01Si2 = " & I01Si2 & "; I01FINMES = '" & SqlTexto(I01Finmes) _
            & "'; I01UCV = '" & SqlTexto(I01Ucv) & "'; I01UCC = '" & SqlTexto(I01Ucc) & "'; I01SIC = '" & SqlTexto(I01Sic) _
            & "'; I01SIP = '" & SqlTexto(I01Sip) & "'; I01SC1 = " & I01Sc1 & "; I01SC2 = " & I01Sc2 _
            & "; I01AAC = " & I01Aac & "; I01MMC = " & I01mmc & "; I01CRD = '" & SqlTexto(I01Crd) _
            & "'; I01EX1 = '" & SqlTexto(I01Ex1) & "'; I01EX2 = '" & SqlTexto(I01Ex2) & "'; I01EX3 = '" & SqlTexto(I01Ex3) _
            & "'; I01EX7 = '" & SqlTexto(I01Ex7) & "'; I01EX9 = '" & SqlTexto(I01Ex9) _
            & "'; I01AGE = '" & SqlTexto(I01Age) & "'; I01DIV = '" & SqlTexto(I01Div) & "'"
        strFiltro = "I01CIA=" & I01Cia
        Modificar()
    End Sub

    ''' <summary>
    ''' Final step shared by ModificarReg. It uses whatever strTabla, strValores and strFiltro
    ''' already hold, and strValores still uses ";" separators at this point.
    ''' </summary>
    Public Sub Modificar()
        IOerror = False
        strValores = Separadores(strValores)
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    Public Sub EliminaReg()
        ' Deletes only the rows whose key equals the current I01Cia.
        IOerror = False : strTabla = tInv01c : strFiltro = "I01CIA=" & I01Cia
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub

    ''' <summary>
    ''' Doubles each apostrophe so the text stays inside its quotes. Nothing becomes "".
    ''' </summary>
    Private Shared Function SqlTexto(ByVal pValor As String) As String
        If pValor Is Nothing Then Return ""
        Return pValor.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Returns "" when the company is found, or a message otherwise. With I01Cia = 5 after a
    ''' filtered read, it reloads all companies, then selects company 5.
    ''' </summary>
    Public Function UbicarEnDt() As String
        Existe = False : TxtError = ""
        If Dt01 Is Nothing OrElse Not wDtTodas Then
            Dim wCia As Integer
            ' I01Cia is saved and set to 0 so LeeReg reads without a filter, then restored. Existe
            ' is cleared again because LeeReg sets it whenever any company exists.
            wCia = I01Cia : I01Cia = 0 : LeeReg() : I01Cia = wCia : Existe = False
        End If
        wFilt = "I01Cia = " & I01Cia
        wr = Dt01.Select(wFilt)
        If wr.Count > 0 Then
            Existe = True : CargarRegistro(wr(0))
        End If
        If Not Existe Then TxtError = "No Existe el Registro de la Compañia solicitada"
        Return TxtError
    End Function

End Class
