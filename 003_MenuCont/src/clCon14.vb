''' <summary>
''' Holds one voucher header row of the Con14Cpb table in public fields and moves it between the
''' database, the voucher-line class clCon15 and the other voucher tables handled by clCon12 and
''' clCon16. Every query is built by writing the public strTabla, strCampos, strFiltro and
''' strValores fields and passing them to SaguComun.Conex, so each method overwrites what the
''' previous one left there. LeeReg uses a non-empty strFiltro unchanged, so callers clear or set it
''' first. Graba_Nuevo_Comprobante_14 drives the main flow: it writes the header, lets clCon15 write
''' the lines, checks debits against credits and sets the status. A header with status 3 is then
''' passed to clCon12 and marked 1.
''' </summary>
Public Class clCon14
    Public strTabla As String = ""
    Public strCampos As String = ""
    Public strValores As String = ""
    Public strFiltro As String = ""
    Public strOrden As String = ""
    Dim ww07 As clCon07
    Dim ww08m As clCon08m
    Dim ww12 As clCon12 = Nothing
    Dim ww15 As clCon15 = Nothing
    Dim ww16 As clCon16 = Nothing
    Public wDr() As DataRow
    Public Dr As DataRow
    Public Dt14 As DataTable = Nothing
    Public Existe As Boolean = False
    Public IOerror As Boolean
    Public HayError As Boolean = False
    Public TxtError As String = ""
    Public C14IdeCpb As Integer = 0
    Public C14Cia As Integer = 0
    Public C14Ejr As Integer = 0
    Public C14Pdo As Integer = 0
    Public C14Tip As Integer = 0
    Public C14Nro As Integer = 0
    Public C14CPB As Integer = 0
    Public C14Feh As String = ""
    Public C14Cod As Integer = 0
    Public C14Can As Integer = 0
    Public C14St1 As Integer = 0
    Public C14St2 As Integer = 0
    Public C14Sys As String = ""
    Public C14Mon As Decimal = 0
    Public C14MonD As Decimal = 0
    Public C14User As String = " "
    Public C14FehM As String = " "
    ''' <summary>
    ''' Each name ends in a space, so it can be joined straight into a FROM clause such as "Con14Cpb
    ''' a Left Join ...".
    ''' </summary>
    Dim Con07c As String = "Con07Cpt "
    Dim Con08t As String = "Con08 "
    Dim Con14c As String = "Con14Cpb "
    Public C14EyP As Integer = 0
    Public C14St1N As String = " "
    Public C07Nom As String = " "
    Public C08Nom As String = " "
    Public Sub New()
        ' When parCualMotor is 3, every table name gets the trimmed P01LConD value and a dot in
        ' front. Then the company is taken from the in-memory wCon01c record.
        If SaguComun.Conex.parCualMotor = 3 Then
            Con07c = SaguComun.SegSagu.Wp01a.P01LConD.Trim + "." + Con07c
            Con08t = SaguComun.SegSagu.Wp01a.P01LConD.Trim + "." + Con08t
            Con14c = SaguComun.SegSagu.Wp01a.P01LConD.Trim + "." + Con14c
        End If
        strTabla = Con14c
        strCampos = "*"
        strFiltro = ""
        C14Cia = SaguComun.ConDTMem.wCon01c.C01Cia
    End Sub
    Public Sub LeeReg()
        Existe = False
        ' The left joins keep header rows that have no matching Con08 type or Con07 concept; their
        ' C07Nom and C08Nom come back as DBNull, which CargarRegistro turns into " ".
        strTabla = Con14c + "a Left Join " +
        Con08t + "on C08Cia=C14Cia and C08Tip=C14tip and C08Sts=0 Left Join " +
        Con07c + "on C14Cod=C07Cod "
        ' C14EyP packs year and period into one number: Ejr 24 and Pdo 3 give 24*100+3 = 2403.
        ' C14St1N starts as a blank column that Colocar_Status fills later.
        strCampos = "a.*, ((C14Ejr * 100)+C14Pdo) as C14EyP, ' ' as C14St1N, rtrim(C07Nom) as C07Nom, rtrim(C08Nom) as C08Nom"
        ' A filter set by the caller is used as is and is still set after the call, so a later
        ' LeeReg repeats it unless strFiltro is cleared.
        If strFiltro = "" Then
            ' A known id alone selects the row. Otherwise the company is always filtered, and with
            ' Cia 5, Tip 2 and Pdo 3 the result is "C14Cia = 5 and C14Tip = 2 and C14Pdo = 3";
            ' zero fields add nothing.
            If C14IdeCpb > 0 Then
                strFiltro = "C14IdeCpb=" & C14IdeCpb
            Else
                strFiltro = "C14Cia = " & C14Cia
                ' St1 set to 99 selects every status except 1, and the other field filters are
                ' then ignored.
                If C14St1 = 99 Then
                    strFiltro &= " and C14St1 <> 1 "
                Else
                    If C14St1 > 0 Then strFiltro &= " and C14St1 = " & C14St1
                    If C14Tip > 0 Then strFiltro &= " and C14Tip = " & C14Tip
                    If C14Ejr > 0 Then strFiltro &= " and C14Ejr = " & C14Ejr
                    If C14Pdo > 0 Then strFiltro &= " and C14Pdo = " & C14Pdo
                    If C14CPB > 0 Then strFiltro &= " and C14Cpb = " & C14CPB
                    If C14Nro > 0 Then strFiltro &= " and C14Nro = " & C14Nro
                    If C14Sys.Length > 0 Then strFiltro &= " and C14Sys = '" & Replace(C14Sys, "'", "''") & "'"
                End If
            End If
        End If
        strOrden = " Order by C14Cia, C14Sys, C14Ejr, C14Pdo"
        Dt14 = SaguComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        ' Only the first row is loaded into the fields; the whole result stays in Dt14.
        If Dt14.Rows.Count > 0 Then
            Existe = True
            Dim oRow As DataRow
            oRow = Dt14.Rows(0)
            CargarRegistro(oRow)
        End If
    End Sub
    Public Sub Colocar_Status()
        ' Works on the Dt14 left by LeeReg, which is the only query here that returns the C14St1N
        ' column.
        If Dt14.Rows.Count < 1 Then Exit Sub
        Dim sFilter = "C14St1 <> 1 "
        wDr = Dt14.Select(sFilter)
        If wDr.Length > 0 Then
            For i As Integer = 0 To wDr.Length - 1
                Select Case CInt(wDr(i)("C14St1"))
                    Case 1
                        wDr(i)("C14St1N") = "??"
                    Case 2
                        wDr(i)("C14St1N") = "Nulo"
                    Case 3
                        wDr(i)("C14St1N") = "Pdte."
                    Case 4
                        wDr(i)("C14St1N") = "Descuadre"
                    Case 8, 9
                        wDr(i)("C14St1N") = "Ocupado"
                    Case Else
                        wDr(i)("C14St1N") = CInt(wDr(i)("C14St1")) & "Err."
                End Select
            Next
            ' AcceptChanges marks the label edits as unchanged, so the rows do not count as
            ' pending changes.
            Dt14.AcceptChanges()
        End If
    End Sub
    Public Sub Lee_Nulo()
        Existe = False
        strTabla = Con14c
        strCampos = "*"
        ' Only fills Dt14 with the rows that match this filter. No row is loaded into the fields,
        ' and Existe stays False.
        strFiltro = "C14Cia > 99"
        Dt14 = SaguComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, "")
    End Sub
    ''' <summary>
    ''' Needs the C14EyP, C14St1N, C07Nom and C08Nom columns, so it expects a row read by LeeReg. A
    ''' blank C14Sys becomes "CON".
    ''' </summary>
    Public Sub CargarRegistro(ByRef WR As DataRow)
        C14IdeCpb = WR("C14IDECPB")
        C14Cia = WR("C14CIA")
        C14Ejr = WR("C14EJR")
        C14Pdo = WR("C14PDO")
        C14Tip = WR("C14TIP")
        C14Nro = WR("C14NRO")
        C14CPB = WR("C14CPB")
        C14Feh = WR("C14FEH")
        C14Cod = WR("C14COD")
        C14Can = WR("C14CAN")
        C14St1 = WR("C14ST1")
        C14St2 = WR("C14ST2")
        C14Sys = WR("C14SYS").trim
        If C14Sys.Length < 1 Then C14Sys = "CON"
        C14Mon = WR("C14MON")
        C14MonD = WR("C14MOND")
        C14User = WR("C14USER")
        C14FehM = WR("C14FEHM")
        C14EyP = WR("C14EyP")
        C14St1N = WR("C14St1N")
        If IsDBNull(WR("C07Nom")) Then
            C07Nom = " "
        Else
            C07Nom = WR("C07Nom")
        End If
        If IsDBNull(WR("C08Nom")) Then
            C08Nom = " "
        Else
            C08Nom = WR("C08Nom")
        End If
    End Sub
    Public Sub GrabaReg()
        ' Each number is drawn only while its field is 0, so values already set by the caller are
        ' kept. The audit user and date are then written over whatever the fields held.
        NuevoNumeroIde()
        NuevoNumeroCpb()
        NuevoNumeroAut()
        NuevoConcepto()
        PonAuditoria()
        strTabla = Con14c
        strCampos = "(C14IDECPB, C14CIA, C14EJR, C14PDO, C14TIP, C14NRO, C14CPB, " & _
        "C14FEH, C14COD, C14CAN, C14ST1, C14ST2, C14SYS, C14MON, C14MOND, C14USER, C14FEHM)"
        strValores = "(" & C14IdeCpb & "; " & C14Cia & "; " & C14Ejr & "; " & C14Pdo & "; " &
            C14Tip & "; " & C14Nro & "; " & C14CPB & "; '" & C14Feh & "'; " & C14Cod & "; " &
            C14Can & "; " & C14St1 & "; " & C14St2 & "; '" & Replace(C14Sys, "'", "''") & "'; " & C14Mon & "; " &
            C14MonD & "; '" & Replace(C14User, "'", "''") & "'; '" & C14FehM & "')"
        ' Fields are joined with ";" so that any decimal comma from the current culture can become
        ' a dot here (1234,5 becomes 1234.5). Only then do the semicolons become the SQL value
        ' separators. A comma inside C14Sys, C14User or a date string is kept as typed.
        strValores = Separadores(strValores)
        ' IOerror takes the result of WritDatos unchanged.
        IOerror = SaguComun.Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub
    Public Function Modificar() As Boolean
        PonAuditoria()
        strTabla = Con14c
        strFiltro = "C14IdeCpb=" & C14IdeCpb
        strValores = ""
        strValores &= "C14CIA = " & C14Cia & "; "
        strValores &= "C14EJR = " & C14Ejr & "; "
        strValores &= "C14PDO = " & C14Pdo & "; "
        strValores &= "C14TIP = " & C14Tip & "; "
        strValores &= "C14NRO = " & C14Nro & "; "
        strValores &= "C14CPB = " & C14CPB & "; "
        strValores &= "C14FEH = '" & C14Feh & "'; "
        strValores &= "C14COD = " & C14Cod & "; "
        strValores &= "C14CAN = " & C14Can & "; "
        strValores &= "C14ST1 = " & C14St1 & "; "
        strValores &= "C14ST2 = " & C14St2 & "; "
        strValores &= "C14SYS = '" & Replace(C14Sys, "'", "''") & "'; "
        strValores &= "C14MON = " & C14Mon & "; "
        strValores &= "C14MOND = " & C14MonD & "; "
        strValores &= "C14USER = '" & Replace(C14User, "'", "''") & "'; "
        strValores &= "C14FEHM = '" & C14FehM & "'"
        ' Same two-step swap as GrabaReg. Commas become dots, then ";" becomes the SET separator,
        ' outside quoted text, so text values keep their commas.
        strValores = Separadores(strValores)
        ' Returns the negation of UpdaDatos, and MarcaPasadoA12 reloads only when UpdaDatos
        ' returns False.
        Return Not SaguComun.Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Function
    Public Sub EliminaReg()
        strTabla = Con14c
        strFiltro = "C14IdeCpb=" & C14IdeCpb
        IOerror = SaguComun.Conex.DeltDatos(strTabla, strFiltro)
    End Sub
    ''' <summary>
    ''' Example: a new header (id 0) with no lines exits without writing. An existing header with no
    ''' lines is rewritten with status 2 and stops. Otherwise the header is saved with status 9,
    ''' then reread by id, and the lines are written.
    ''' </summary>
    Public Sub Graba_Nuevo_Comprobante_14(ByRef pww15 As clCon15)
        Dim sumDebe As Decimal = 0
        Dim sumHaber As Decimal = 0
        C14Can = pww15.Dt15.Rows.Count
        C14St1 = 9  'Ocupado
        ' sumDebe is still 0 here, so the header is first saved with amount 0.
        C14Mon = sumDebe
        C14MonD = 0
        If C14IdeCpb = 0 Then
            If C14Can < 1 Then
                Exit Sub
            Else
                C14St2 = 1  'Comprobante Vigente
                GrabaReg()
            End If
        Else
            If C14Can < 1 Then C14St1 = 2  'Nulo 'No es un Error
            Modificar()
            If C14St1 = 2 Then Exit Sub
        End If
        ' Clearing the filter makes LeeReg select by the C14IdeCpb that GrabaReg or the caller
        ' set.
        strFiltro = ""
        LeeReg()
        If Dt14.Rows.Count < 1 Then Exit Sub
        pww15.Graba_Asientos_15(Dt14)
        C14Can = pww15.Dt15.Rows.Count
        If C14Can < 1 Then
            C14St1 = 2  'Nulo => 'no es un Error
            Modificar()
            Exit Sub
        End If
        Try
            ' Compute gives DBNull when no line matches the side, and the conversion to Decimal
            ' then throws. The catch turns that into 0.
            sumDebe = pww15.Dt15.Compute("Sum(C15Mon)", "C15DOH = 'D'")
        Catch ex As Exception
            sumDebe = 0
        End Try
        Try
            sumHaber = pww15.Dt15.Compute("Sum(C15Mon)", "C15DOH = 'H'")
        Catch ex As Exception
            sumHaber = 0
        End Try
        ' Example: lines D 100 and H 100 give status 3 and amount 100 and are passed on. A single
        ' line, or D 100 with H 90, gives status 4.
        If C14Can < 2 Or sumDebe <> sumHaber Then
            C14St1 = 4  'Descuadrado
            Modificar()
        Else
            C14St1 = 3  'Pendiente
            C14Mon = sumDebe
            Modificar()
            Pasa_14a12_Uno(C14IdeCpb)
        End If
    End Sub
    Public Sub PonAuditoria()
        C14User = SaguComun.SegSagu.Wp03a.P03aNombre.Trim
        ' The user name is cut to its first 20 characters.
        If C14User.Length > 20 Then C14User = C14User.Substring(0, 20)
        C14FehM = SaguComun.ConDTMem.wCon00a.C00Hoy
    End Sub
    Public Sub MarcaPasadoA12(ByVal pIdeCpb As Integer, ByVal pSt1 As Integer, pCan As Integer)
        strTabla = Con14c
        ' This value list is sent to UpdaDatos as is, without Separadores.
        strValores = "C14St1 = " & pSt1 & ", C14Can = " & pCan
        strFiltro = "C14IdeCpb = " & pIdeCpb
        IOerror = SaguComun.Conex.UpdaDatos(strTabla, strValores, strFiltro)
        If Not IOerror Then
            C14IdeCpb = pIdeCpb
            ' strFiltro still holds the id filter set above, so LeeReg rereads exactly this row.
            LeeReg()
        End If
    End Sub
    Private Sub NuevoNumeroIde()
        If C14IdeCpb = 0 Then
            ' Nuevo_Numero is given C14IdeCpb and the name "C00IdeCpb" only while the id is 0.
            SaguComun.ConDTMem.wCon00a.Nuevo_Numero(C14IdeCpb, "C00IdeCpb")
        End If
    End Sub
    Private Sub NuevoNumeroCpb()
        If C14CPB = 0 Then
            ww08m = New clCon08m(Nothing)
            ww08m.C08Cia2 = C14Cia
            ww08m.C08Tip2 = C14Tip
            ww08m.C08Ejr2 = C14Ejr
            ww08m.C08Pdo2 = C14Pdo
            ww08m.NuevoNumeroCpb()
            C14CPB = ww08m.C08Cpb2
        End If
    End Sub
    Private Sub NuevoNumeroAut()
        If C14Nro = 0 Then
            ww08m = New clCon08m(Nothing)
            ww08m.C08Cia2 = C14Cia
            ww08m.C08Tip2 = C14Tip
            ww08m.C08Ejr2 = C14Ejr
            ' The automatic number is requested with period 0, while NuevoNumeroCpb passes the
            ' voucher's own period.
            ww08m.C08Pdo2 = 0
            ww08m.NuevoNumeroAut()
            C14Nro = ww08m.C08Nro2
        End If
    End Sub
    Private Sub NuevoConcepto()
        If C14Cod = 0 Then
            ' Called only when C14Cod is 0, with the current C07Nom text.
            SaguComun.ConDTMem.wCon07c.Asignar_Numero_ATexto(C14Cod, C07Nom)
        End If
    End Sub
    Public Sub Pasa12a14(ByRef pww12 As clCon12)
        ' Only the stored columns are copied. C14EyP, C14St1N, C07Nom and C08Nom keep their old
        ' values.
        C14IdeCpb = pww12.C12IdeCpb
        C14Cia = pww12.C12Cia
        C14Ejr = pww12.C12Ejr
        C14Pdo = pww12.C12Pdo
        C14Tip = pww12.C12Tip
        C14Nro = pww12.C12Nro
        C14CPB = pww12.C12CPB
        C14Feh = pww12.C12Feh
        C14Cod = pww12.C12Cod
        C14Can = pww12.C12Can
        C14St1 = pww12.C12St1
        C14St2 = pww12.C12St2
        C14Sys = pww12.C12Sys
        C14Mon = pww12.C12Mon
        C14MonD = pww12.C12MonD
        C14User = pww12.C12User
        C14FehM = pww12.C12FehM
    End Sub
    Public Sub Pasa_14a12_Todos()
        C14Cia = SaguComun.ConDTMem.wCon01c.C01Cia
        C14St1 = 3 'Pendientes
        ' The filter is set before LeeReg so that its own filter building is skipped. After the
        ' loop the fields hold the last row.
        strFiltro = "C14Cia = " & C14Cia & " and C14St1 = " & C14St1
        LeeReg()
        If Dt14.Rows.Count < 1 Then Exit Sub
        For Each Dr In Dt14.Rows
            CargarRegistro(Dr)
            Pasa_14a12_Uno(C14IdeCpb)
        Next
    End Sub
    Public Sub Pasa_14a12_Uno(ByVal pIdeCpb As Integer)
        ww12 = New clCon12
        ww12.Graba_Nuevo_Comprobante_12(C14IdeCpb)
        ' On a clCon12 error its message is copied and the row keeps its status. Only success sets
        ' status 1, which Colocar_Status leaves out.
        If ww12.HayError Then
            HayError = True
            TxtError = ww12.TxtError
        Else
            strTabla = Con14c
            strFiltro = "C14IdeCpb=" & C14IdeCpb
            strValores = "C14ST1 = 1"
            IOerror = SaguComun.Conex.UpdaDatos(strTabla, strValores, strFiltro)
        End If
    End Sub
    Public Sub Pasa_16a14(ByRef pww16 As clCon16)
        ww16 = pww16
        ' The in-memory concept table is loaded first, because every row below looks up its
        ' concept text in it.
        If SaguComun.ConDTMem.wCon07c Is Nothing Then SaguComun.ConDTMem.CargarCon07()
        For Each ww16.dr In ww16.Dt16.Rows
            ww16.CargarRegistro(ww16.dr)
            SaguComun.ConDTMem.wCon07c.Asignar_Numero_ATexto(ww16.C16Cod, ww16.C16Cpt)
            C14IdeCpb = ww16.C16IdeCpb
            C14Cia = ww16.C16Cia
            C14Ejr = ww16.C16Ejr
            C14Pdo = ww16.C16Pdo
            C14Tip = ww16.C16Tip
            C14Nro = 0 ' obliga a generar un numero de nro en la tabla Cont08
            C14CPB = ww16.C16CPB
            C14Feh = ww16.C16Feh
            C14Cod = ww16.C16Cod
            C07Nom = ww16.C16Cpt
            C14Can = ww16.C16Can
            C14St1 = 3      'Pendientes
            C14St2 = 1      'Comprobante Vigente
            C14Sys = ww16.C16Sys
            C14Mon = ww16.C16Mon
            C14MonD = ww16.C16MonD
            C14User = ww16.C16User
            C14FehM = ww16.C16FehM
            ' The lines are moved before GrabaReg so that their count, debit total and status go
            ' into the inserted header. The clCon16 row is deleted only after the insert.
            Pasa_17a15(C14IdeCpb)
            GrabaReg()
            ww16.EliminaReg()
        Next
    End Sub
    Public Sub Pasa_17a15(ByVal pIdeCpb)
        ww15 = New clCon15
        ww15.Pasa_17a15(pIdeCpb)
        C14Can = ww15.wCan
        C14Mon = ww15.wDeb
        ' The count test comes last, so a voucher with no lines gets status 2 even when wDif is
        ' not 0.
        If ww15.wDif <> 0 Then C14St1 = 4
        If C14Can < 1 Then C14St1 = 2  'Nulo => 'no es un Error
    End Sub
End Class
