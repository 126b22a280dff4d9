' Holds one branch record of Inv02Age for a company, along with state and town names taken from
' Nu53Edo and Nu54Pob. Lee_Una_Age reads full joined rows into Dt02, and CargarRegistro copies
' them into the fields. Lee_Basico reads a short sorted list into DtCB, and Cargar_Basico copies
' from it. Ubicar_En_Dt, UbicarNombreAge and Crea_AutoCompletar search DtCB, so it must be loaded
' for the right company. Writes build SQL text from the fields as in the control record and report
' to IOerror.
Imports HsUtil
Imports SaguFact
Public Class clInv02
    ' Maestro de Agencias
    Private strTabla, strCampos, strValores, strFiltro, strOrden As String
    Public StrLibre As String = " "
    ''' <summary>
    ''' Dt02 gets full rows from Lee_Una_Age. DtCB gets the short list from Lee_Basico.
    ''' </summary>
    Public Dt02, DtCB As DataTable
    Dim wFilt As String
    Dim dr As DataRow
    Dim wr() As DataRow
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""
    Public PrgTitulo As String = " ClInv02 - Maestro de Agencia y/o Sucursales "
    ''' <summary>
    ''' Stays Nothing until Crea_AutoCompletar builds it.
    ''' </summary>
    Public ACI02Nam As AutoCompleteStringCollection = Nothing
    '-- Columnas ---'
    Public I02Cia As Integer = 0
    Public I02Age As Integer = 0
    Public I02Nam As String = ""
    Public I02Di1 As String = " "
    Public I02Di2 As String = " "
    Public I02Edo As Integer = 0
    Public I02Pob As Integer = 0
    Public I02Reg As Integer = 0
    Public I02Zpt As String = " "
    Public I02Tlf As String = " "
    Public I02Sit As String = "A"
    Public I02Fehinc As String = " "
    Public I02Fehegr As String = " "
    Public I02Cod As Integer = 0
    Public I02Uso As Integer = 0
    Public I02Pc1 As Integer = 0
    Public I02Tip As Integer = 0
    '-- Datos Auxiliares -----
    Public I02Ini As String = " "
    Public I02AgeNam As String = " "
    Public U53Nam As String = " "
    Public U54Nam As String = " "

    ' -- Nombres Temporales ---
    Public tInv02a As String = "Inv02Age "
    Public tNu53Ed As String = "Nu53Edo "
    Public tNu54Po As String = "Nu54Pob "

    ''' <summary>
    ''' Uses pConex only when the shared Conex is not yet set. When parCualMotor is 3, the branch
    ''' table takes the P01LInvD qualifier and the state and town tables take parUtil.
    ''' </summary>
    Public Sub New(Optional ByVal pConex As LanmedexConex = Nothing)
        If Conex Is Nothing Then Conex = pConex
        If Conex.parCualMotor = 3 Then
            tInv02a = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv02a
            tNu53Ed = Conex.parUtil.Trim & "." & tNu53Ed
            tNu54Po = Conex.parUtil.Trim & "." & tNu54Po
        End If
        strTabla = tInv02a : strCampos = "*" : StrLibre = ""
    End Sub

    Public Sub Lee_Una_Age()
        Existe = False
        ' Left joins keep branches that have no matching state or town. Those names arrive as
        ' DBNull and CargarRegistro turns them into "*".
        strTabla = tInv02a & "a Left Join " & tNu53Ed & "b on U53Edo=I02Edo " _
            & "Left Join " & tNu54Po & "c on U54Edo=I02Edo and U54Pob=I02Pob "
        strCampos = "a.*, Concat(Digits(I02Age), " _
            & "Concat('-', SubStr(I02Nam, 1, 3))) as I02Ini, rTrim(U53Nam) as U53Nam, rTrim(U54Nam) as U54Nam "
        strFiltro = "I02CIA=" & I02Cia
        ' With I02Age at 0, every branch of the company is read in order and the first one is
        ' loaded.
        If I02Age > 0 Then strFiltro &= " and I02AGE=" & I02Age
        strOrden = "Order By I02Cia, I02Age"
        Dt02 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt02.Rows.Count > 0 Then
            Existe = True : CargarRegistro(Dt02.Rows(0))
        End If
    End Sub

    Public Sub Lee_Basico()
        Existe = False
        ' Reads every branch of I02Cia sorted by number and loads the first row.
        StrLibre = "Select I02Cia, I02Age, Trim(I02Nam) as I02Nam, " _
            & "Concat(Digits(I02Age), Concat('-', SubStr(I02Nam, 1, 3))) as I02Ini " _
            & "From " & tInv02a & "Where I02CIA=" & I02Cia & " Order By I02Cia, I02Age "
        DtCB = Conex.LeerLibre(StrLibre)
        If DtCB.Rows.Count > 0 Then
            Existe = True : Cargar_Basico(DtCB.Rows(0))
        End If
    End Sub

    Public Sub LeeParaComboBox()
        Lee_Basico()
    End Sub

    Public Sub Cargar_Basico(ByRef wr As DataRow)
        I02Cia = wr.Item("I02Cia")
        I02Age = wr.Item("I02Age")
        I02Nam = wr.Item("I02Nam").trim
        I02Ini = wr.Item("I02Ini")
        ' I02Ini must have at least three characters, or Substring throws.
        I02AgeNam = I02Ini.Substring(0, 3) & I02Nam
    End Sub

    Public Sub CargarRegistro(ByRef wr As DataRow)
        I02Cia = wr.Item("I02Cia")
        I02Age = wr.Item("I02Age")
        I02Nam = wr.Item("I02Nam").trim
        I02Di1 = wr.Item("I02Di1").trim
        I02Di2 = wr.Item("I02Di2").trim
        I02Edo = wr.Item("I02Edo")
        I02Pob = wr.Item("I02Pob")
        I02Reg = wr.Item("I02Reg")
        I02Zpt = wr.Item("I02Zpt").trim
        I02Tlf = wr.Item("I02Tlf").trim
        I02Sit = wr.Item("I02Sit")
        I02Fehinc = wr.Item("I02Fehinc")
        I02Fehegr = wr.Item("I02Fehegr")
        I02Cod = wr.Item("I02Cod")
        I02Uso = wr.Item("I02Uso")
        I02Pc1 = wr.Item("I02Pc1")
        I02Tip = wr.Item("I02Tip")
        If IsDBNull(wr.Item("I02Ini")) Then
            I02Ini = " "
        Else
            I02Ini = wr.Item("I02Ini")
        End If
        If IsDBNull(wr.Item("U53Nam")) Then
            U53Nam = "*"
        Else
            U53Nam = wr.Item("U53Nam").trim
        End If
        If IsDBNull(wr.Item("U54Nam")) Then
            U54Nam = "*"
        Else
            U54Nam = wr.Item("U54Nam").trim
        End If
    End Sub

    ''' <summary>
    ''' Inserts all 17 columns in list order. I02Tip and the other numbers go unquoted, and dates go
    ''' as quoted text.
    ''' </summary>
    Public Sub GrabaReg()
        strTabla = tInv02a
        strCampos = "(I02Cia, I02Age, I02Nam, I02Di1, I02Di2, I02Edo, " _
            & "I02Pob, I02reg, I02Zpt, I02Tlf, I02Sit, I02Fehinc, " _
            & "I02Fehegr, I02Cod, I02Uso, I02Pc1, I02Tip) "
        strValores = "(" & I02Cia & "; " & I02Age & "; '" & SqlTexto(I02Nam) & "'; '" & SqlTexto(I02Di1) & "'; '" & SqlTexto(I02Di2) & "'; " & I02Edo _
            & "; " & I02Pob & "; " & I02Reg & "; '" & SqlTexto(I02Zpt) & "'; '" & SqlTexto(I02Tlf) & "'; '" & SqlTexto(I02Sit) & "'; '" & SqlTexto(I02Fehinc) _
            & "'; '" & SqlTexto(I02Fehegr) & "'; " & I02Cod & "; " & I02Uso & "; " & I02Pc1 & "; " & I02Tip & ")"
        ' Same separator swap as the control record; text inside quotes is stored as
        ' typed.
        strValores = Separadores(strValores)
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub

    ''' <summary>
    ''' The pair I02Cia and I02Age is the key, so neither value is updated.
    ''' </summary>
    Public Sub ModificaReg()
        strTabla = tInv02a
        strFiltro = "I02CIA=" & I02Cia & " and I02AGE=" & I02Age
        strValores = "I02Nam= '" & SqlTexto(I02Nam) & "'; I02Di1 = '" & SqlTexto(I02Di1) _
            & "'; I02Di2 = '" & SqlTexto(I02Di2) & "'; I02Edo = " & I02Edo & "; I02Pob = " & I02Pob _
            & "; I02Reg = " & I02Reg & "; I02Zpt = '" & SqlTexto(I02Zpt) & "'; I02Tlf = '" & SqlTexto(I02Tlf) _
            & "'; I02Sit = '" & SqlTexto(I02Sit) & "'; I02Fehinc = '" & SqlTexto(I02Fehinc) _
            & "'; I02Fehegr = '" & SqlTexto(I02Fehegr) & "'; I02Cod = " & I02Cod _
            & "; I02Uso = " & I02Uso & "; I02Pc1 = " & I02Pc1 & "; I02tip = " & I02Tip
        Modificar()
    End Sub

    Public Sub Modificar()
        IOerror = False
        strValores = Separadores(strValores)
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    Public Sub EliminaReg()
        IOerror = False : strTabla = tInv02a
        strFiltro = "I02CIA=" & I02Cia & " and I02AGE=" & I02Age
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub

    Private Shared Function SqlTexto(ByVal pValor As String) As String
        If pValor Is Nothing Then Return ""
        Return pValor.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Searches only DtCB and never reloads it. On a miss, the fields keep their values and
    ''' TxtError names both numbers.
    ''' </summary>
    Public Sub Ubicar_En_Dt(ByVal pCia As Integer, ByVal pAge As Integer)
        Existe = False : TxtError = ""
        wFilt = "I02Cia = " & pCia & " and I02Age = " & pAge
        wr = DtCB.Select(wFilt)
        If wr.Count > 0 Then
            Existe = True
            Cargar_Basico(wr(0))
        Else
            TxtError = "En la Compañia: " & pCia.ToString & ", No Existe la Agencia Numero: " _
                & pAge.ToString
        End If
    End Sub

    ''' <summary>
    ''' Returns "*" when the branch is not found. This instance's basic fields are put back after the search.
    ''' </summary>
    Public Function UbicarNombreAge(ByVal pCia, ByVal pAge) As String
        Dim wrt As String = "*"
        ' The current branch's row is saved because a hit overwrites the basic fields. For
        ' example, with current branch 2, asking for 5 returns 5's name and then reloads 2. If the
        ' current pair is not in DtCB, nothing is restored.
        Dim wSav() As DataRow = DtCB.Select("I02Cia = " & I02Cia & " and I02Age = " & I02Age)
        Ubicar_En_Dt(pCia, pAge)
        If Existe Then
            wrt = I02Nam
        End If
        If wSav.Count > 0 Then Cargar_Basico(wSav(0))
        Return wrt
    End Function

    Public Sub Crea_AutoCompletar()
        ' Loads the list for the current I02Cia when none is held yet.
        If DtCB Is Nothing Then Lee_Basico()
        ACI02Nam = New AutoCompleteStringCollection()
        For Each dr As DataRow In DtCB.Rows
            ' Each entry reads like "Centro, 7", the name followed by the branch number.
            ACI02Nam.Add(dr("I02Nam") & ", " & dr("I02Age"))
        Next
        ' The "all branches" entry is added last, after the real branches.
        ACI02Nam.Add("Todas las Agencias, 00")
    End Sub

End Class
