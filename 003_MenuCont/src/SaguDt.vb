''' <summary>
''' Holds one object per CON table, each loaded on demand by its Cargar routine, plus helpers that
''' depend on them. CargarCon02, 03, 05c, 08a and 08m read fields of wCon01c, so CargarCon01
''' (through Carga_Basica or Re_Carga_Basica) must run before them. DameTipCpb loads the
''' voucher-type table on first use and looks up a name by number, reporting failure through
''' TxtError and HayError. The two NuevoNumero routines hand out the next identifier stored in the
''' CON00 row whose C00Ide is '1', using a read-then-conditional-update retry loop.
''' </summary>
Public Class LanmedexDt
    '===============================================================================
    '   DataSets : Clases por Tabla
    '===============================================================================
    Public wCon00a As clCon00 = Nothing
    Public wCon01c As clCon01 = Nothing
    Public wCon02e As clCon02 = Nothing
    Public wCon03a As clCon03 = Nothing
    Public wCon05c As clCon05c = Nothing
    Public wCon06h As clCon06h = Nothing
    Public wCon06i As clCon06i = Nothing
    Public wCon07c As clCon07 = Nothing
    Public wCon08a As clCon08a = Nothing
    Public wCon08m As clCon08m = Nothing
    Public wCon16h As clCon16 = Nothing
    Public wCon17m As clCon17 = Nothing
    ''' <summary>
    ''' Shared filter text used by DameTipCpb; the NuevoNumero routines declare a local of the same
    ''' name that hides it.
    ''' </summary>
    Private strFiltro As String = ""
    Public wRow As System.Data.DataRow()
    ''' <summary>
    ''' Reset at the start of each DameTipCpb call, so they describe only the latest lookup.
    ''' </summary>
    Public TxtError As String = ""
    Public HayError As Boolean

    Public Sub Carga_Basica()
        '--- Compatibilidad con la forma de llamarlas desde las forms
        CargarCon00()
        CargarCon01()
    End Sub

    Public Sub Re_Carga_Basica()
        CargarCon00()
        CargarCon01()
        CargarCon02()
    End Sub

    Public Sub CargarCon00()
        '-----------------------------------------------------------------------
        wCon00a = New clCon00
        wCon00a.LeeReg()
        wCon00a.VerificaFecha()
        ' Runs after VerificaFecha, so the shared Conex.FechaHoy takes the date held by the record
        ' just loaded.
        Conex.FechaHoy = wCon00a.C00Hoy
    End Sub

    Public Sub CargarCon01()
        '-----------------------------------------------------------------------
        wCon01c = New clCon01(Nothing, Nothing)
        wCon01c.LeeReg()
    End Sub

    Public Sub CargarCon02()
        '-----------------------------------------------------------------------
        wCon02e = New clCon02()
        ' Needs wCon01c already loaded; if it is Nothing this line fails.
        wCon02e.C02Cia = wCon01c.C01Cia
        wCon02e.C02Ejr = 0
        wCon02e.C02Pdo = 0
        wCon02e.Lee_Reg()
    End Sub

    Public Sub CargarCon03()
        '--------------------------------------
        wCon03a = New clCon03(Nothing)
        ' The company key here is filled from C01Cta of the loaded CON01 record.
        wCon03a.C03Cia = wCon01c.C01Cta
        wCon03a.LeeRegxCia()
    End Sub

    Public Sub CargarCon05c()
        '--------------------------------------
        wCon05c = New clCon05c
        wCon05c.LeeReg_Tit(wCon01c.C01Cia)
        wCon05c.LeeReg()
    End Sub

    Public Sub CargarCon06h()
        '--------------------------------------
        wCon06h = New clCon06h
        wCon06h.LeeReg()
    End Sub

    Public Sub CargarCon06i()
        '--------------------------------------
        wCon06i = New clCon06i
        wCon06i.LeeReg()
    End Sub

    Public Sub CargarCon07()
        '--------------------------------------
        wCon07c = New clCon07
        ' The object's own DtTodos table is passed back into its BuscaLosNuevos method.
        wCon07c.BuscaLosNuevos(wCon07c.DtTodos)
    End Sub

    Public Sub CargarCon08a()
        '--------------------------------------
        If (wCon01c.C01Cia > 0) Then
            wCon08a = New clCon08a(Nothing)
            wCon08a.LeeTit()
            wCon08a.LeeCiaTodo()
        End If
    End Sub

    Public Sub CargarCon08m()
        '--------------------------------------
        If (wCon01c.C01Cia > 0) Then
            wCon08m = New clCon08m(Nothing)
            wCon08m.C08Cia2 = wCon01c.C01Cia
            wCon08m.C08Tip2 = 0
            wCon08m.LeeReg()
        End If
    End Sub

    Public Function DameTipCpb(ByRef pTipNro As Integer, _
                               ByRef pTipNam As String) As String
        '--------------------------------------
        If wCon08a Is Nothing Then CargarCon08a()
        '------------------------------------------------------
        TxtError = ""
        HayError = False
        If wCon08a Is Nothing Then
            pTipNam = ""
            TxtError = "No encontre el Tipo de Comprobante solicitado "
            HayError = True
            Return TxtError
        End If
        ' For example pTipNro 5 gives "C08Tip=5"; the name comes from the first matching row, and
        ' the function returns "" on success.
        strFiltro = "C08Tip=" & pTipNro
        Dim wRow As System.Data.DataRow() = wCon08a.Dt08t.Select(strFiltro)
        If wRow.Count > 0 Then
            pTipNam = wRow(0).Item("C08NOM")
        Else
            pTipNam = ""
            TxtError = "No encontre el Tipo de Comprobante solicitado "
            HayError = True
        End If
        Return TxtError
    End Function

    Public Sub NuevoNumeroC00IdeCpb(ByRef pIdeCpb As Integer)
        '-------------------------------------------------------
        Dim Dt As System.Data.DataTable
        Dim IdeCpb As Integer
        Dim IdeCpbNew As Integer

        Dim NomTab As String = "CON00"
        Dim strCampos As String = "C00IdeCpb"
        Dim strFiltro As String = ""
        Dim strSet As String = ""
        pIdeCpb = -1
        '-------------------------------------
        Do
            strFiltro = "C00Ide='1'"
            Dt = Conex.LeerDatos(NomTab, strCampos, strFiltro, "")
            IdeCpb = Dt.Rows(0).Item(0)
            IdeCpbNew = IdeCpb + 1
            '----------------------------------------------------------------
            strSet = "C00IdeCpb = " & IdeCpbNew
            strFiltro = "C00Ide='1' and C00IdeCpb = " & IdeCpb
            Conex.UpdaDatos(NomTab, strSet, strFiltro)
            If Conex.CantRegAct > 0 Then
                pIdeCpb = IdeCpbNew
                Exit Do
            End If
        Loop
    End Sub

    Public Sub NuevoNumeroC00IdeMov(ByRef pIdeMov As Integer)
        '-------------------------------------------------------
        Dim Dt As System.Data.DataTable
        Dim IdeMov As Integer
        Dim IdeMovNew As Integer

        Dim NomTab As String = "CON00"
        Dim strCampos As String = "C00IdeMov"
        Dim strFiltro As String = ""
        Dim strSet As String = ""
        pIdeMov = -1
        '-------------------------------------
        Do
            strFiltro = "C00Ide='1'"
            Dt = Conex.LeerDatos(NomTab, strCampos, strFiltro, "")
            IdeMov = Dt.Rows(0).Item(0)
            IdeMovNew = IdeMov + 1
            '-----------------------------------------------------------------
            strSet = "C00IdeMov = " & IdeMovNew
            strFiltro = "C00Ide='1' and C00IdeMov = " & IdeMov
            Conex.UpdaDatos(NomTab, strSet, strFiltro)
            If Conex.CantRegAct > 0 Then
                pIdeMov = IdeMovNew
                Exit Do
            End If
        Loop
    End Sub

    Public Sub BuscarEnComboBox(ByRef pBox As ComboBox, _
                                ByRef pIndex As Integer, _
                                ByVal pValor As String)
        '------------------------------------------------
        pIndex = pBox.FindString(pValor)
        pBox.SelectedIndex = pIndex
    End Sub

End Class
