' Holds company records from Con01Cia. LeeReg caches every row with C01CIA above zero in Dt01 and
' copies the first into the public C01 fields. UbicarEnDt and UbicarCia then pick another company
' from that cached table without going back to the database. GrabaReg inserts and Modificar
' updates the row from the same fields, doubling quotes with Comilla and converting separators
' with Separadores. Valida_Cia checks typed company-number text before the lookup and reports
' through HayError and TxtError.
Option Explicit On

Imports HsUtil
Imports MenuSegu

Public Class clCon01
    Private strTabla As String
    Private strCampos As String
    Private strValores As String
    Private strFiltro As String
    Private strOrden As String

    ''' <summary>
    ''' Filter text and matching rows left over from the last UbicarEnDt call.
    ''' </summary>
    Private wFilt As String
    Private wr() As DataRow

    Public Dt01 As DataTable = Nothing 'Muestra el datatable 
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""

    Public C01Cia As Integer = 0
    Public C01Uso As Integer = 0
    Public C01Nom As String = " "
    Public C01NomL As String = " "
    Public C01Di1 As String = " "
    Public C01Di2 As String = " "
    Public C01Di3 As String = " "
    Public C01Tf1 As String = "0000-0000000"
    Public C01Tf2 As String = "0000-0000000"

    Public C01RifC As String = " "
    Public C01NitC As String = " "

    Public C01Cta As Integer = 0
    Public C01Sav As Integer = 0
    Public C01Can As Integer = 12
    Public C01Ejr As Integer = 2000
    Public C01Pdo As Integer = 1

    Public C01Ax1 As Integer = 10
    Public C01Ax2 As Integer = 0
    Public C01Ax3 As Integer = 0
    Public C01Ax4 As Integer = 0
    Public C01Ax5 As Integer = 0
    Public C01Ax6 As Integer = 0
    Public C01Ax7 As Integer = 1
    Public C01Ax8 As Integer = 2

    Public C01CdC As String = " "
    Public C01Npp As Integer = 0
    Public C01Mny1 As Integer = 1
    Public C01Mny2 As Integer = 2
    Public C01Numer As String = "E"

    ''' <summary>
    ''' Table names end in a space for SQL concatenation; with motor "3" the constructor prefixes
    ''' them.
    ''' </summary>
    Private Con01c As String = "Con01Cia "
    Private Con02p As String = "Con02EyP "

    ''' <summary>
    ''' C01FehD and C01FehH are handed to DameFechaPdo in CargarFecha_Por_Cierre; SavCia, when
    ''' nonzero, is the company GrabaReg returns to after reloading.
    ''' </summary>
    Public C01FehD As String
    Public C01FehH As String
    Public C01Riff As String
    Public C01Dir As String
    Public SavCia As Integer = 0

    ''' <summary>
    ''' Shared Conex and SegSagu win when already set. The parameters only fill them when they
    ''' are empty.
    ''' </summary>
    Public Sub New(Optional pConex As HsUtil.LanmedexConex = Nothing, Optional pSegS As MenuSegu.LanmedexSys = Nothing)

        If Conex Is Nothing Then Conex = pConex
        If SegSagu Is Nothing Then SegSagu = pSegS

        ' Conex must be non-Nothing here, from the shared value or pConex, or reading parCualMotor
        ' fails.
        If Conex.parCualMotor = "3" Then
            Con01c = SegSagu.Wp01a.P01LConD.Trim & "." & Con01c
            Con02p = SegSagu.Wp01a.P01LConD.Trim & "." & Con02p
        End If

        strTabla = Con01c
        strCampos = "*"
    End Sub

    Public Sub LeeReg()
        Existe = False
        strTabla = Con01c
        strCampos = "*"
        ' Rows with C01CIA zero or below are left out of the cache, so UbicarEnDt can never find
        ' them.
        strFiltro = "C01CIA > 0"
        strOrden = "Order by C01CIA"

        Dt01 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)

        If Dt01.Rows.Count > 0 Then
            Existe = True
            ' With rows present, the lowest company number becomes current; with none, the fields
            ' keep their previous values.
            CargarRegistro(Dt01.Rows(0))
        End If
    End Sub

    Public Sub CargarRegistro(ByRef wr As DataRow)
        C01Cia = wr("C01CIA")
        C01Uso = wr("C01USO")
        C01Nom = wr("C01NOM")
        C01NomL = wr("C01NOML")
        C01Di1 = wr("C01DI1")
        C01Di2 = wr("C01DI2")
        C01Di3 = wr("C01DI3")
        C01Tf1 = wr("C01TF1")
        C01Tf2 = wr("C01TF2")

        C01RifC = wr("C01RIFC")
        C01NitC = wr("C01NITC")

        C01Cta = wr("C01CTA")
        C01Sav = wr("C01SAV")
        C01Can = wr("C01CAN")
        C01Ejr = wr("C01EJR")
        C01Pdo = wr("C01PDO")

        C01Ax1 = wr("C01AX1")
        C01Ax2 = wr("C01AX2")
        C01Ax3 = wr("C01AX3")
        C01Ax4 = wr("C01AX4")
        C01Ax5 = wr("C01AX5")
        C01Ax6 = wr("C01AX6")
        C01Ax7 = wr("C01AX7")
        C01Ax8 = wr("C01AX8")

        C01CdC = wr("C01CdC")
        C01Npp = wr("C01NPP")
        C01Mny1 = wr("C01MNY1")
        C01Mny2 = wr("C01MNY2")
        C01Numer = wr("C01Numer")

    End Sub

    Private Function Comilla(pTexto As String) As String
        ' Doubling single quotes keeps text such as O'Brien inside its SQL literal.
        Return Replace(pTexto, "'", "''")
    End Function

    Public Sub GrabaReg()
        strTabla = Con01c
        strCampos = "(C01CIA, C01USO, C01NOM, C01NOML, C01DI1, C01DI2, C01DI3, C01TF1, C01TF2, " &
                    "C01RIFC, C01NITC, C01CTA, C01SAV, C01CAN, C01EJR, C01PDO, " &
                    "C01AX1, C01AX2, C01AX3, C01AX4, C01AX5, C01AX6, C01AX7, C01AX8, " &
                    "C01CDC, C01NPP, C01MNY1, C01MNY2, C01NUMER)"

        strValores = "(" & C01Cia & "; " & C01Uso & "; '" & Comilla(C01Nom) & "'; '" & Comilla(C01NomL) & "'; '" &
                                Comilla(C01Di1) & "'; '" & Comilla(C01Di2) & "'; '" & Comilla(C01Di3) & "'; '" & Comilla(C01Tf1) & "'; '" & Comilla(C01Tf2) & "'; '" &
                                Comilla(C01RifC) & "'; '" & Comilla(C01NitC) & "'; " & C01Cta & "; " & C01Sav & "; " & C01Can & "; " & C01Ejr & "; " & C01Pdo & "; " &
                                C01Ax1 & "; " & C01Ax2 & "; " & C01Ax3 & "; " & C01Ax4 & "; " & C01Ax5 & "; " & C01Ax6 & "; " & C01Ax7 & "; " & C01Ax8 & "; '" &
                                Comilla(C01CdC) & "'; " & C01Npp & "; " & C01Mny1 & "; " & C01Mny2 & "; '" & Comilla(C01Numer) & "')"
        ' Text inside quotes is kept as typed, so "Calle 5, Local 2" is stored as it is.
        strValores = Separadores(strValores)

        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)

        ' After a successful insert the cache is reloaded so the new company can be found; without
        ' a SavCia the first company stays current.
        If Not IOerror Then
            LeeReg()
            If SavCia = 0 Then Exit Sub
            UbicarEnDt(SavCia)
        End If

    End Sub

    Public Function Modificar() As Boolean
        strTabla = Con01c
        ' The row to change is picked by the current C01Cia; the cached Dt01 is not refreshed
        ' afterwards.
        strFiltro = "C01CIA=" & C01Cia

        strValores = "C01USO = " & C01Uso & "; C01NOM = '" & Comilla(C01Nom) & "'; C01NOMl = '" & Comilla(C01NomL) & "'; C01DI1 = '" &
                    Comilla(C01Di1) & "'; C01DI2 = '" & Comilla(C01Di2) & "'; C01DI3 = '" & Comilla(C01Di3) & "'; C01TF1 = '" & Comilla(C01Tf1) & "'; C01TF2 = '" & Comilla(C01Tf2) & "'; C01RIFC = '" &
                    Comilla(C01RifC) & "'; C01NITc = '" & Comilla(C01NitC) & "'; C01CTA = " & C01Cta & "; C01SAV = " & C01Sav & "; C01CAN = " & C01Can & "; C01EJR = " & C01Ejr & "; C01PDO = " & C01Pdo & "; C01AX1 = " &
                    C01Ax1 & "; C01AX2 = " & C01Ax2 & "; C01AX3 = " & C01Ax3 & "; C01AX4 = " & C01Ax4 & "; C01AX5 = " & C01Ax5 & "; C01AX6 = " & C01Ax6 & "; C01AX7 = " & C01Ax7 & "; C01AX8 = " & C01Ax8 & "; C01CdC = '" &
                    Comilla(C01CdC) & "'; C01NPP = " & C01Npp & "; C01MNY1 = " & C01Mny1 & "; C01MNY2 = " & C01Mny2 & "; C01Numer = '" & Comilla(C01Numer) & "'"

        strValores = Separadores(strValores)

        ' The method returns the negation of UpdaDatos' result, so it is True when UpdaDatos
        ' returns False.
        Return Not Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Function

    Public Sub EliminaReg()
        strTabla = Con01c
        strFiltro = "C01CIA=" & C01Cia

        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub

    Public Sub UbicarCia(ByRef pCiaNro As String, Optional ByRef pConDtMem As LanmedexDt = Nothing)
        ' A memory table already held in the shared ConDTMem is kept; pConDtMem only fills an
        ' empty one.
        If ConDTMem Is Nothing Then ConDTMem = pConDtMem

        If Dt01 Is Nothing Then LeeReg()
        Valida_Cia(pCiaNro)
        If HayError Then Exit Sub

        UbicarEnDt(CInt(pCiaNro))
        ' A missing company is reported through Existe and TxtError, while HayError remains False
        ' from Valida_Cia.
        If Existe = False Then
            TxtError = "La Compañia No Existe. Use Boton de Consulta"
        Else
            HayError = False
        End If
    End Sub

    Public Sub Valida_Cia(ByRef pCiaNro As String)
        Dim wCia As String = pCiaNro.Trim

        TxtError = ""
        ' HayError starts True and stays True through each check until the number passes the zero
        ' test.
        HayError = True
        If wCia.Length < 1 Then
            TxtError = "Debe colocar el Numero de la Compañia"
            pCiaNro = "0"
            Exit Sub
        End If

        ' IsNumeric returning True keeps HayError True for the checks that follow; non-numeric
        ' text such as "abc" resets pCiaNro to "0".
        HayError = IsNumeric(wCia)
        If HayError = False Then
            TxtError = "El Codigo de la Compañia debe ser Numerico"
            pCiaNro = "0"
            Exit Sub
        End If

        ' Checking the rounded Double first avoids an overflow in CInt; "3000000000" is reported
        ' here and pCiaNro is left as typed.
        If Math.Round(CDbl(wCia)) > Integer.MaxValue OrElse Math.Round(CDbl(wCia)) < Integer.MinValue Then
            TxtError = "El Codigo de la Compañia esta fuera de rango"
            Exit Sub
        End If
        If CInt(wCia) = 0 Then
            TxtError = "El Numero de la Compañia no puede ser CERO"
        Else
            HayError = False
        End If

    End Sub

    Public Sub CargarFecha_Por_Cierre()
        ' Needs ConDTMem set beforehand, for example by UbicarCia, and uses the current C01Ejr and
        ' C01Pdo.
        ConDTMem.CargarCon02()
        ConDTMem.wCon02e.DameFechaPdo(C01FehD, C01FehH, C01Ejr, C01Pdo)
    End Sub

    Public Function UbicarEnDt(pCia As Integer) As String
        Existe = False
        TxtError = ""

        If Dt01 Is Nothing Then LeeReg()

        wFilt = "C01Cia = " & pCia
        ' DataTable.Select searches only the cached rows, so companies written since the last
        ' LeeReg are not seen.
        wr = Dt01.Select(wFilt)

        If wr.Count > 0 Then
            Existe = True
            CargarRegistro(wr(0))
        End If
        ' The return value is an empty string on success or the message otherwise; when nothing
        ' matches, the fields keep the previous company.
        If Existe = False Then TxtError = "No Existe el Registro de la Compañia solicitada"
        Return TxtError
    End Function

End Class
