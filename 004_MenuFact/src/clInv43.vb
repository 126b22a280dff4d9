''' <summary>
''' Holds one header of a sales or return document in public fields that mirror the columns of the
''' Inv43Hed table, and moves it between those fields and the database through SaguFact.Conex.
''' LeeReg builds a filter from whichever key fields are set and reads the matching headers into
''' Dt43, joined with client, transaction, seller and Inv33 data. It then labels every row's
''' situation and loads the first row into the fields. GrabaReg, Modificar and the delete methods
''' write back by building table, column, value and filter strings in the shared str* fields, so
''' each call overwrites what the previous one left there. The detail lines live in a clInv44 held
''' in ww44, which Lee_Inv44 recreates and which SumaDt44, Calcular_St_Doc_Nuevo and
''' Colocar_Numeros_Unicos read, so it must be loaded before those run.
''' </summary>
Public Class clInv43
    'Transacciones del Programa
    Public wc01 As clClt01
    Public ww35 As clInv35c
    Public ww36 As clInv36
    Public ww44 As clInv44

    ''' <summary>
    ''' Shared scratch strings for every query. Each method sets the ones it needs just before
    ''' calling SaguFact.Conex, so callers of Modificar must set strTabla, strFiltro and strValores
    ''' first.
    ''' </summary>
    Public strTabla As String = ""
    Public strCampos As String = ""
    Public strValores As String = ""
    Public strFiltro As String = ""
    Public strOrden As String = ""

    ''' <summary>
    ''' Scratch rows: wr receives the Select result in Ubicar_En_Dt43, and dr is the loop variable
    ''' of Arma_Situacion and Calcular_St_Doc_Nuevo.
    ''' </summary>
    Private wr() As DataRow
    Private dr As DataRow

    ''' <summary>
    ''' Holds the rows of the last LeeReg, including the computed columns I43Fact, I43DctB, I43DctD
    ''' and I43Situ and the joined names.
    ''' </summary>
    Public Dt43 As DataTable = Nothing
    ''' <summary>
    ''' Existe tells whether the last LeeReg or Ubicar_En_Dt43 found a row. IOerror holds the result
    ''' returned by the last database write or delete.
    ''' </summary>
    Public Existe As Boolean = False, IOerror As Boolean = False, HayError As Boolean = False
    ''' <summary>
    ''' Lee_Inv44 passes this on to the new clInv44 only when it is True.
    ''' </summary>
    Public Con_Existencia As Boolean = False

    Public TxtError As String = ""

    Private PrgTitulo As String = " ClInv43 - Venta/Devolucion de Productos "

    ''' <summary>
    ''' One public field per Inv43Hed column, loaded by CargarRegistro and written by GrabaReg. Date
    ''' fields are kept as strings and default to the system date in ww00a.I00Hoy.
    ''' </summary>
    Public I43IDER As Integer = 0, I43Cia As Integer = 0, I43Age As Integer = 0, I43Doc As Integer = 0
    Public I43Que As Integer = 0, I43Aut As Integer = 0
    Public I43Feh As String = SaguFact.FacDTMem.ww00a.I00Hoy, I43Trn As Integer = 0, I43Rel As Integer = 0
    Public I43Clt As Integer = 0, I43Ven As Integer = 0, I43Div As Integer = 0
    Public I43Mda As String = "N", I43Taz As Decimal = 0
    Public I43Pag As Integer = 1, I43Cut As Integer = 0, I43Dec As Integer = 0
    Public I43Vcm As String = SaguFact.FacDTMem.ww00a.I00Hoy, I43Fpi As Integer = 1
    Public I43Itm As Integer = 0, I43Bru As Decimal = 0, I43Dc1 As Decimal = 0, I43Dc2 As Decimal = 0, I43Sub As Decimal = 0, I43Imv As Decimal = 0, I43Net As Decimal = 0
    Public I43BruD As Decimal = 0, I43Dc1D As Decimal = 0, I43Dc2D As Decimal = 0, I43SubD As Decimal = 0, I43ImvD As Decimal = 0, I43NetD As Decimal = 0
    Public I43Prn As String = "N", I43Gui As String = "N", I43GuiN As Integer = 0, I43Srv As String = " "
    Public I43TrxT As Integer = 0, I43IsgT As String = "-", I43IexT As Integer = 0, I43IxxT As Integer = 0
    Public I43CapT As String = "N", I43ChkT As String = "S", I43OriT As String = "2"
    Public I43St1 As Integer = 0, I43St2 As Integer = 0, I43St3 As Integer = 0, I43Err As Integer = 0
    Public I43Cx1 As Integer = 0, I43Cxe As String = " ", I43Cxf As String = SaguFact.FacDTMem.ww00a.I00Hoy, I43Cxn As String = " "
    Public I43Dp1 As Integer = 0, I43Dpe As String = " ", I43Dpf As String = SaguFact.FacDTMem.ww00a.I00Hoy, I43Dpn As String = " "
    Public I43ClaN As String = " ", I43FMod As String = SaguFact.FacDTMem.ww00a.I00Hoy, I43Hora As String = "00.00.00"
    ''' <summary>
    ''' Display values from the joined tables, not stored in Inv43Hed. CargarRegistro puts a single
    ''' space in a name when the join found no row.
    ''' </summary>
    Public C01Nam As String = " ", I02Nam As String = " ", V01Nom As String = " ", I05Nom As String = " ", I05IEX As Integer = 0, I05IXX As Integer = 0
    Public I43Situ As String = " ", I43Fact As String = " ", I43DctB As Decimal = 0, I43DctD As Decimal = 0
    ''' <summary>
    ''' Arma_Situacion_w sets NivelAprob to a level from 0 to 7 for each row it labels, so 99 only
    ''' remains while no row has been labelled.
    ''' </summary>
    Public I33Rojo As Integer = 0, NivelAprob As Integer = 99
    ''' <summary>
    ''' Table names end in a space so LeeReg can append the alias letter directly. When parCualMotor
    ''' is 3, the constructor prefixes them with the P01LInvD library name and a dot.
    ''' </summary>
    Private tClt01c As String = "Clt01 ", tInv05t As String = "Inv05Trn ", tInv33h As String = "Inv33Hed ", tInv43h As String = "Inv43Hed "
    Private tInv44m As String = "Inv44Mov ", tVen01a As String = "Ven01 "
    Public Sub New()
        If SaguFact.Conex.parCualMotor = 3 Then
            tClt01c = SaguFact.SegSagu.Wp01a.P01LInvD.Trim & "." & tClt01c
            tInv05t = SaguFact.SegSagu.Wp01a.P01LInvD.Trim & "." & tInv05t
            tInv33h = SaguFact.SegSagu.Wp01a.P01LInvD.Trim & "." & tInv33h
            tInv43h = SaguFact.SegSagu.Wp01a.P01LInvD.Trim & "." & tInv43h
            tInv44m = SaguFact.SegSagu.Wp01a.P01LInvD.Trim & "." & tInv44m
            tVen01a = SaguFact.SegSagu.Wp01a.P01LInvD.Trim & "." & tVen01a
        End If
        strTabla = ""
        strCampos = "*"
    End Sub

    Public Sub LeeReg()
        Existe = False
        ' The header, alias a, is left-joined to client, transaction, seller and Inv33 header, so
        ' a document still comes back when any of these is missing. This is why CargarRegistro
        ' checks the joined names for DBNull.
        strTabla = tInv43h & "a left join " & tClt01c & "c On C01Cod=I43Clt Left Join " & tInv05t & "t On I05Trn=I43Trn left join " & tVen01a & "v On V01Cia=I43Cia And V01Cod=I43Ven left join " & tInv33h & "h On I33IdeR=I43IdeR "
        ' I43Fact joins the Digits text of I43Que and I43Aut with a hyphen, and I43DctB and
        ' I43DctD add the two discounts. I43Situ is a blank placeholder that Arma_Situacion fills,
        ' and I33Rojo becomes 0 when no Inv33 row matched.
        strCampos = "a.*, Concat(Digits(I43Que), Concat('-', Digits(I43Aut))) as I43Fact, (I43Dc1+I43Dc2) as I43DctB, (I43Dc1D+I43Dc2D) as I43DctD, ' ' as I43Situ, Coalesce(I33Rojo, 0) As I33Rojo, Trim(C01Nam) As C01Nam, Trim(I05Nom) as I05Nom, I05Iex, I05Ixx, Trim(V01Nom) As V01Nom "
        Me.Arma_Filtro()
        strOrden = "Order by I43Cia, I43Age, I43Clt, I43Doc "
        Dt43 = SaguFact.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        ' Situation labels are computed for all rows before the first one is copied, so I43Situ
        ' and I43Err in the fields carry the computed label rather than the stored value.
        If Dt43.Rows.Count > 0 Then
            Existe = True
            Me.Arma_Situacion()
            CargarRegistro(Dt43.Rows(0))
        End If
    End Sub

    ''' <summary>
    ''' Key fields are tried from most to least specific. A nonzero I43IDER is used alone; otherwise
    ''' company plus agency, then document number, then Que/Aut, then the other filters only without
    ''' Aut. Example: Cia 0 with ww01a.I01Cia 2, Age 1, Doc 0, Que 3, Aut 0 and Clt 55 gives
    ''' I43CIA=2 And I43AGE = 1 And I43Que = 3 And I43Clt = 55.
    ''' </summary>
    Private Sub Arma_Filtro()
        If I43IDER > 0 Then
            strFiltro = "I43IdeR = " & I43IDER
        Else
            ' The default company is written back into I43Cia, so it stays set for later calls.
            If I43Cia = 0 Then I43Cia = SaguFact.FacDTMem.ww01a.I01Cia
            strFiltro = "I43CIA=" & I43Cia
            If I43Age > 0 Then strFiltro &= " And I43AGE = " & I43Age
            If I43Doc > 0 Then
                strFiltro &= " And I43DOC = " & I43Doc
            Else
                If I43Que > 0 Then strFiltro &= " And I43Que = " & I43Que
                If I43Aut > 0 Then
                    strFiltro &= " And I43Aut = " & I43Aut
                Else
                    If I43Clt > 0 Then strFiltro &= " And I43Clt = " & I43Clt
                    If I43Div > 0 Then strFiltro &= " And I43Div = " & I43Div
                    If I43Trn > 0 Then strFiltro &= " And I43Trn = " & I43Trn
                    If I43Ven > 0 Then strFiltro &= " And I43Ven = " & I43Ven
                    ' Here I43St1 acts as a selector, not a status. 1 picks fully invoiced rows
                    ' and 9 every other status, while 91, 92 and 93 pick status-0 rows by the same
                    ' Cx1 and Dp1 thresholds that Arma_Situacion_w uses for its labels.
                    If I43St1 = 1 Then strFiltro &= " And I43St1 = 1"
                    If I43St1 = 9 Then strFiltro &= " And I43St1 <> 1"                      'Cualquier Cosa Diferente a la Total
                    If I43St1 = 91 Then strFiltro &= " And I43St1 = 0 and I43Cx1 < 7 "
                    If I43St1 = 92 Then strFiltro &= " And I43St1 = 0 and I43Cx1 = 7 "
                    If I43St1 = 93 Then strFiltro &= " And I43St1 = 0 and I43Cx1 >= 8 and I43Dp1 < 8 "
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies every column of the row into the fields through implicit conversion from Object, so a
    ''' DBNull in one of these core columns throws instead of loading.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        I43IDER = wr.Item("I43IDER")
        I43Cia = wr.Item("I43Cia") : I43Age = wr.Item("I43Age") : I43Doc = wr.Item("I43Doc")
        I43Que = wr.Item("I43Que") : I43Aut = wr.Item("I43Aut")
        I43Feh = wr.Item("I43Feh") : I43Trn = wr.Item("I43Trn") : I43Rel = wr.Item("I43Rel")
        I43Clt = wr.Item("I43Clt") : I43Ven = wr.Item("I43Ven") : I43Div = wr.Item("I43Div")
        I43Mda = wr.Item("I43Mda") : I43Taz = wr.Item("I43Taz")
        I43Pag = wr.Item("I43Pag") : I43Cut = wr.Item("I43Cut") : I43Dec = wr.Item("I43Dec")
        I43Vcm = wr.Item("I43Vcm") : I43Fpi = wr.Item("I43Fpi")
        I43Itm = wr.Item("I43Itm") : I43Bru = wr.Item("I43Bru") : I43Dc1 = wr.Item("I43Dc1")
        I43Dc2 = wr.Item("I43Dc2") : I43Sub = wr.Item("I43Sub") : I43Imv = wr.Item("I43Imv")
        I43Net = wr.Item("I43Net")
        I43BruD = wr.Item("I43BruD") : I43Dc1D = wr.Item("I43Dc1D") : I43Dc2D = wr.Item("I43Dc2D")
        I43SubD = wr.Item("I43SubD") : I43ImvD = wr.Item("I43ImvD")
        I43NetD = wr.Item("I43NetD")
        I43Prn = wr.Item("I43Prn") : I43Gui = wr.Item("I43Gui") : I43GuiN = wr.Item("I43GuiN") : I43Srv = wr.Item("I43Srv")
        I43TrxT = wr.Item("I43TrxT") : I43IsgT = wr.Item("I43IsgT") : I43IexT = wr.Item("I43IexT") : I43IxxT = wr.Item("I43IxxT")
        I43CapT = wr.Item("I43CapT") : I43ChkT = wr.Item("I43ChkT") : I43OriT = wr.Item("I43OriT")
        I43St1 = wr.Item("I43St1") : I43St2 = wr.Item("I43St2") : I43St3 = wr.Item("I43St3") : I43Err = wr.Item("I43Err")
        I43Cx1 = wr.Item("I43Cx1") : I43Cxe = wr.Item("I43Cxe") : I43Cxf = wr.Item("I43Cxf") : I43Cxn = wr.Item("I43Cxn")
        I43Dp1 = wr.Item("I43Dp1") : I43Dpe = wr.Item("I43Dpe") : I43Dpf = wr.Item("I43Dpf") : I43Dpn = wr.Item("I43Dpn")
        I43ClaN = wr.Item("I43ClaN") : I43FMod = wr.Item("I43FMod") : I43Hora = wr.Item("I43Hora")
        ' Rows that lack the computed discount columns fail here, and the empty handler leaves
        ' I43DctB and I43DctD at their previous values.
        Try
            I43DctB = wr.Item("I43DctB") : I43DctD = wr.Item("I43DctD")
        Catch ex As Exception
        End Try
        If IsDBNull(wr.Item("C01Nam")) Then
            C01Nam = " "
        Else : C01Nam = wr.Item("C01Nam")
        End If
        ' I05IEX and I05IXX are replaced only when a transaction matched; otherwise they keep the
        ' values from the previously loaded document.
        If IsDBNull(wr.Item("I05Nom")) Then
            I05Nom = " "
        Else : I05Nom = wr.Item("I05Nom") : I05IEX = wr.Item("I05IEX") : I05IXX = wr.Item("I05IXX")
        End If
        If IsDBNull(wr.Item("V01Nom")) Then
            V01Nom = " "
        Else : V01Nom = wr.Item("V01Nom")
        End If
        ' I43Situ, I43Fact and I33Rojo come only from the LeeReg query, so a row without those
        ' columns, or with a null in them, gets the fallback value instead.
        Try
            I43Situ = wr.Item("I43Situ")
        Catch ex As Exception
            I43Situ = " "
        End Try
        Try
            I43Fact = wr.Item("I43Fact")
        Catch ex As Exception
            I43Fact = " "
        End Try
        Try
            I33Rojo = wr.Item("I33Rojo")
        Catch ex As Exception
            I33Rojo = 0
        End Try
    End Sub


    ''' <summary>
    ''' Labels each row of Dt43 in place, then calls AcceptChanges so the edits to I43Situ and
    ''' I43Err are not left as pending row changes. NivelAprob ends with the level of the last row
    ''' in the loop.
    ''' </summary>
    Private Sub Arma_Situacion()
        For Each dr In Dt43.Rows
            Me.Arma_Situacion_w(dr)
        Next
        Dt43.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Chooses a label, an I43Err code and an approval level, checking a return (I43St2 &gt; 0)
    ''' first. For statuses 0 and 3, Cx1 below 7 means CxC approval is pending, then Dp1 below 8
    ''' means collection is pending. Example: St2 0, St1 3, Cx1 8 and Dp1 0 give En Recolecta, level
    ''' 3, I43Err 2.
    ''' </summary>
    Private Sub Arma_Situacion_w(ByRef pdr As DataRow)
        NivelAprob = 0
        If pdr("I43St2") > 0 Then
            If pdr("I43Prn") <> "S" Then
                pdr("I43Situ") = "Imprimir Dev."
                NivelAprob = 5
                pdr("I43Err") = 6                                       'Error en la Factura 
            Else
                pdr("I43Situ") = "Devolucion"
                pdr("I43Err") = 21
            End If
        Else
            If pdr("I43St1") = 0 Or pdr("I43St1") = 3 Then
                If (pdr("I43Cx1") < 7) Then
                    pdr("I43Situ") = "Aprob. CxC"
                    NivelAprob = 2
                    pdr("I43Err") = 1                               'Pendinete de Aprobar las Ventas y Cobros a los Crédito/Servicio
                Else
                    If pdr("I43Dp1") < 8 Then
                        pdr("I43Situ") = "En Recolecta"
                        NivelAprob = 3
                        pdr("I43Err") = 2                          'Pendinete de Aprobar la Recolecta
                    Else
                        pdr("I43Situ") = "Por Actualizar"
                        NivelAprob = 4
                        pdr("I43Err") = 3                         'Pendinete de Aprobar totalmente
                    End If
                End If
            Else
                If (pdr("I43St1") = 1) Then
                    If (pdr("I43Prn") <> "S") Then
                        pdr("I43Situ") = "Imprimir Fac."
                        NivelAprob = 5
                        pdr("I43Err") = 6                                   'Error en la Factura
                    Else
                        pdr("I43Situ") = "Facturado"
                        NivelAprob = 0
                        pdr("I43Err") = 7                                   'Totalmente Aprobada y Facturada
                    End If
                Else
                    If pdr("I43St1") = 2 Then
                        pdr("I43Situ") = "Tiene Errores"
                        NivelAprob = 7
                        ' A nonzero error code already on the row is kept, so a specific error
                        ' stored with the document is not replaced by the generic 98.
                        If pdr("I43Err") = 0 Then
                            pdr("I43Err") = 98                              'Error en la Factura 
                        End If
                    Else
                        If pdr("I43St1") = 5 Then
                            pdr("I43Situ") = "En Proceso "
                            NivelAprob = 6
                            pdr("I43Err") = 11                          'Error en la Factura 
                        Else
                            If pdr("I43St1") = 7 Then
                                pdr("I43Situ") = "PVP Manual"
                                NivelAprob = 1                                  'Sin Aprobaciones Especiales
                                pdr("I43Err") = 4                          'Sin Aprobaciones Especiales
                            Else
                                If pdr("I43St1") = 9 Then
                                    pdr("I43Situ") = "En Uso "
                                    NivelAprob = 6                              'Error en la Factura 
                                    pdr("I43Err") = 12                          'Error en la Factura 
                                Else
                                    pdr("I43Situ") = "Error"
                                    NivelAprob = 7                              'Error en la Factura 
                                    pdr("I43Err") = 99                          'Error en la Factura 
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Sets the starting status of a new document: St1 3 and Dp1 0, with Cx1 8 only when I43Pag is
    ''' 1. By the Arma_Situacion_w thresholds, I43Pag 1 starts at En Recolecta and any other value
    ''' at Aprob. CxC. A detail line in ww44.Dt44 with I44INV 6 turns St1 into 7 (PVP Manual) and
    ''' stops the loop.
    ''' </summary>
    Public Sub Calcular_St_Doc_Nuevo()
        '**********************************************************************************************************
        'Calculamos la Situacion Básica del Documento sin Descontar Permisos o Aprobaciones
        '**********************************************************************************************************
        I43St1 = 3
        I43Cx1 = 0
        If I43Pag = 1 Then
            I43Cx1 = 8
        End If
        I43Dp1 = 0
        For Each dr In ww44.Dt44.Rows
            If dr("I44INV") = 6 Then I43St1 = 7 : Exit For
        Next
    End Sub

    ''' <summary>
    ''' Doubles single quotes so free text stays inside its SQL literal; for example, a'b becomes
    ''' a''b.
    ''' </summary>
    Private Function SqlTxt(ByVal pTxt As String) As String
        Return Replace(pTxt, "'", "''")
    End Function

    ''' <summary>
    ''' Inserts the header. IdeR and document number are drawn only while still zero and the audit
    ''' fields are stamped. A services-only document (I43Srv S) is given collection approval Dp1 8
    ''' before the values are built.
    ''' </summary>
    Public Sub GrabaReg()
        Me.Nuevo_Numero_Ide()                                                                               'Obtenemos el número único si no tiene
        Me.Nuevo_Numero_Doc()                                                                               'Obtenemos el número único si no tiene
        Me.PonAuditoria()
        If I43Srv = "S" Then
            I43Dp1 = 8 : I43Dpe = "Solo Venta Servicios" : I43Dpn = "Aprobado por Sistema"             'Aprobación de Venta Servicios
        End If
        strTabla = tInv43h
        ' The column list and the value list must stay in the same order and count, so a new
        ' column goes into both lists and into CargarRegistro.
        strCampos = "(I43IDER, 
                      I43CIA, I43AGE, I43DOC, I43QUE, I43AUT, 
                      I43Feh, I43Trn, I43Rel, 
                      I43Clt, I43Ven, I43Div, 
                      I43Mda, I43Taz, 
                      I43Pag, I43Cut, I43Dec, I43Vcm, I43Fpi,  
                      I43Itm, 
                      I43Bru, I43Dc1, I43Dc2, I43Sub, I43Imv, I43Net, 
                      I43BruD, I43Dc1D, I43Dc2D, I43SubD, I43ImvD, I43NetD, 
                      I43Prn, I43Gui, I43GuiN, I43Srv, 
                      I43TrxT, I43IsgT, I43IexT, I43IxxT,  
                      I43CapT, I43ChkT, I43OriT, 
                      I43St1, I43St2, I43St3, I43Err,  
                      I43Cx1, I43Cxe, I43Cxf, I43Cxn,  
                      I43Dp1, I43Dpe, I43Dpf, I43Dpn, 
                      I43ClaN, I43FMod, I43Hora)"
        ' Values are joined with semicolons, text and dates are wrapped in quotes, and only the
        ' free-text fields pass through SqlTxt. Numbers are concatenated with the current
        ' culture's formatting before the Separadores step.
        strValores = "(" & I43IDER & "; " & I43Cia & "; " & I43Age & "; " & I43Doc & "; " & I43Que & "; " & I43Aut & "; " &
                      "'" & I43Feh & "'; " & I43Trn & "; " & I43Rel & "; " &
                       I43Clt & "; " & I43Ven & "; " & I43Div & "; " &
                       "'" & I43Mda & "'; " & I43Taz & "; " & I43Pag & "; " & I43Cut & "; " & I43Dec & "; " & "'" & I43Vcm & "'" & "; " & I43Fpi & "; " & I43Itm & "; " &
                       I43Bru & "; " & I43Dc1 & "; " & I43Dc2 & "; " & I43Sub & "; " & I43Imv & "; " & I43Net & "; " & I43BruD & "; " & I43Dc1D & "; " & I43Dc2D & "; " & I43SubD & "; " & I43ImvD & "; " & I43NetD & "; " &
                       "'" & I43Prn & "'" & "; " & "'" & I43Gui & "'" & "; " & I43GuiN & "; " & "'" & I43Srv & "'" & "; " &
                       I43TrxT & "; " & "'" & I43IsgT & "'" & "; " & I43IexT & "; " & I43IxxT & "; " & "'" & I43CapT & "'" & "; " & "'" & I43ChkT & "'" & "; " & I43OriT & "; " &
                       I43St1 & "; " & I43St2 & "; " & I43St3 & "; " & I43Err & "; " &
                       I43Cx1 & "; " & "'" & SqlTxt(I43Cxe) & "'" & "; " & "'" & I43Cxf & "'" & "; " & "'" & SqlTxt(I43Cxn) & "'" & "; " &
                       I43Dp1 & "; " & "'" & SqlTxt(I43Dpe) & "'" & "; " & "'" & I43Dpf & "'" & "; " & "'" & SqlTxt(I43Dpn) & "'" & "; " &
                       "'" & SqlTxt(I43ClaN) & "'; " & "'" & I43FMod & "'; " & "'" & I43Hora & "'" & ")"
        strValores = Separadores(strValores)
        IOerror = SaguFact.Conex.WritDatos(strTabla, strCampos, strValores)                                  'writing RECORD... 2
    End Sub

    ''' <summary>
    ''' Writes only the status and the two approval stages (Cx1 and Dp1 with their text and date
    ''' fields). The update is keyed by IdeR when known, otherwise by company, agency and document.
    ''' </summary>
    Public Sub Modifica_Aprobacion()
        '*****************************************************************************************************************
        '*** Rutina Exclusiva para Modificar la Aprobacion, ya que un Supervisor dio el Visto Bueno
        '*****************************************************************************************************************
        Me.PonAuditoria()
        strTabla = tInv43h
        If I43IDER > 0 Then
            strFiltro = "I43IdeR = " & I43IDER
        Else
            strFiltro = "I43CIA=" & I43Cia & " and I43AGE=" & I43Age & " and I43DOC=" & I43Doc
        End If
        strValores = "I43St1 = " & I43St1 & "; I43Cx1 = " & I43Cx1 & "; I43Cxe = '" & SqlTxt(I43Cxe) & "'" &
                     "; I43Cxf = '" & I43Cxf & "'" & "; I43Cxn = '" & SqlTxt(I43Cxn) & "'; I43Dp1 = " & I43Dp1 &
                     "; I43Dpe = '" & SqlTxt(I43Dpe) & "'; I43Dpf = '" & I43Dpf & "'; I43Dpn = '" & SqlTxt(I43Dpn) & "'"
        Me.Modificar()
    End Sub

    ''' <summary>
    ''' Updates only I43Prn and is keyed by IdeR alone, so I43IDER must already be assigned.
    ''' </summary>
    Public Sub Modifica_Factura_Impresa(pPrn As String)
        '*****************************************************************************************************************
        '*** Rutina para Modificar Cuando la Factura Impresa OK
        '*****************************************************************************************************************
        Me.PonAuditoria()
        strTabla = tInv43h : strFiltro = "I43IdeR = " & I43IDER
        strValores = "I43Prn = '" & SqlTxt(pPrn) & "'"
        Me.Modificar()
    End Sub

    ''' <summary>
    ''' Falls back to the header table only when strTabla is empty. Because strTabla keeps whatever
    ''' the last call set, every caller here sets it explicitly first.
    ''' </summary>
    Public Sub Modificar()
        If strTabla.Length < 1 Then
            strTabla = tInv43h
        End If
        IOerror = False
        ' Callers must separate assignments with ";" and never with ",". Every comma outside quoted text
        ' becomes a period before the semicolons are turned into commas.
        strValores = Separadores(strValores)                    'PARA LOS CAMPOS NUMERICOS... 1
        IOerror = SaguFact.Conex.UpdaDatos(strTabla, strValores, strFiltro)                                  'writing RECORD... 2
    End Sub

    ''' <summary>
    ''' Deletes the detail lines through a clInv44 first and the header only if that succeeded. When
    ''' the detail delete fails, the header stays in place and IOerror is set True.
    ''' </summary>
    Public Sub EliminaReg()
        '****************************************************************************************************
        'Borramos el Detalle del Documento
        '****************************************************************************************************
        Dim ww44 As New clInv44
        ww44.I44IDER = I43IDER
        ww44.I44Cia = I43Cia : ww44.I44Age = I43Age : ww44.I44Doc = I43Doc
        ww44.EliminaReg()
        If ww44.IOerror = False Then
            '****************************************************************************************************
            'Borramos el Encabezado del Documento
            '****************************************************************************************************
            Me.IOerror = False
            strTabla = tInv43h
            If I43IDER > 0 Then
                strFiltro = "I43IdeR = " & I43IDER
            Else
                strFiltro = "I43CIA=" & I43Cia & " and I43AGE=" & I43Age & " and I43DOC=" & I43Doc
            End If
            IOerror = SaguFact.Conex.DeltDatos(strTabla, strFiltro)
        Else
            IOerror = True
        End If
    End Sub

    ''' <summary>
    ''' Deletes only the header, leaving any detail lines in Inv44Mov.
    ''' </summary>
    Public Sub Elimina_Reg43()
        '****************************************************************************************************
        'Borramos el Encabezado del Documento
        '****************************************************************************************************
        Me.IOerror = False
        strTabla = tInv43h
        If I43IDER > 0 Then
            strFiltro = "I43IdeR = " & I43IDER
        Else
            strFiltro = "I43CIA = " & I43Cia & " and I43AGE = " & I43Age & " and I43DOC = " & I43Doc
        End If
        IOerror = SaguFact.Conex.DeltDatos(strTabla, strFiltro)
    End Sub

    ''' <summary>
    ''' Stamps the user, date and time. The user name is trimmed and cut to 20 characters, the date
    ''' comes from ww00a.I00Hoy rather than the clock, and the time looks like 14.05.09.
    ''' </summary>
    Public Sub PonAuditoria()
        Me.I43ClaN = SaguFact.SegSagu.Wp03a.P03aNombre.Trim                        'Colocamos Clave del Usuario
        If Me.I43ClaN.Length > 20 Then Me.I43ClaN = Me.I43ClaN.Substring(0, 20)     'Limitamos Nombre
        Me.I43FMod = SaguFact.FacDTMem.ww00a.I00Hoy                                 'Pone Fecha del Sistema
        Dim Hr_Proces As DateTime = Date.Now                                        'Toma la Hora
        Me.I43Hora = Date.Now.ToString("HH.mm.ss")                                  'Coloca la Hora de Bloqueo del Documento
    End Sub

    '*******************************************************************************************************************
    '*** Colocar_Numero_Unico: Verifica si en el Registro se Obtuvo el Número Identificador I43IdeR y si no se lo coloca
    '*******************************************************************************************************************
    Public Sub Colocar_Numeros_Unicos()
        ' IdeR is settled and copied to the detail first, so the detail update below and the
        ' LeeReg reload can both filter by IdeR.
        Me.Colocar_I43IdeR()
        ' An invoice number is drawn only when Aut is still zero. Either way, the detail lines are
        ' then restamped with the current Que and Aut.
        If Me.I43Aut = 0 Then                                           'Avanzamos el Número de Factura
            Me.Nuevo_Numero_Fac()
            strTabla = tInv43h : strFiltro = "I43IdeR = " & I43IDER
            strValores = "I43Que = " & I43Que & "; I43Aut = " & I43Aut
            Me.Modificar()
        End If
        strTabla = tInv44m : strFiltro = "I44IdeR = " & I43IDER                         'Todos los Articulos
        strValores = "I44Que = " & I43Que & "; I44Aut = " & I43Aut
        Me.Modificar()
        ' LeeReg now finds the document by IdeR because it is nonzero. ww44 must already hold a
        ' loaded detail before Colocar_Numero_44IdeR1 runs, and Lee_Inv44 then replaces it with a
        ' fresh read.
        Me.LeeReg()                                   'Recargamos Todo el Documento
        Me.ww44.Colocar_Numero_44IdeR1(I43IDER)      'Atualizar el Campo Identificador de Ingreso del Articulo
        Con_Existencia = True : Me.Lee_Inv44()      'Todos los Articulos
    End Sub

    '*******************************************************************************************************************
    '*** Colocar_I43IdeR: Verifica si en el Registro se Obtuvo el Número Identificador I43IdeR y si no se lo coloca
    '*******************************************************************************************************************
    Public Sub Colocar_I43IdeR()
        ' The extra I43IdeR=0 and I44IdeR=0 conditions make both updates touch only rows not yet
        ' numbered, so calling this again renumbers nothing.
        If I43IDER = 0 Then
            Me.Nuevo_Numero_Ide()                                                       'Obtenermos el IdeR si esta en cero
            strTabla = tInv43h
            strFiltro = "I43CIA=" & I43Cia & " and I43AGE=" & I43Age & " and I43DOC=" & I43Doc & " And I43IdeR=0"
            strValores = "I43IdeR = " & I43IDER
            Me.Modificar()
        End If
        '****************************************************************************************************
        'Obtenemos el IdeR del Documento y lo colocamos al Detalle del Comprobante
        '****************************************************************************************************
        strTabla = tInv44m
        strFiltro = "I44CIA=" & I43Cia & " and I44AGE=" & I43Age & " and I44DOC=" & I43Doc & " And I44IdeR=0"
        strValores = "I44IdeR = " & I43IDER
        Me.Modificar()
    End Sub

    '***************************************************************************************************************************************
    '*** Busca el Proximo Número de Comprobante
    '***************************************************************************************************************************************
    Private Sub Nuevo_Numero_Ide()
        ' Nuevo_Numero receives the field to fill and the counter name I00IDE1, and a nonzero IdeR
        ' is never replaced.
        If I43IDER = 0 Then
            SaguFact.FacDTMem.ww00a.Nuevo_Numero(I43IDER, "I00IDE1")
        End If
    End Sub

    Private Sub Nuevo_Numero_Doc()
        If I43Doc = 0 Then
            ' Document numbers come from the separate counter I00IDE5, drawn only while I43Doc is
            ' zero.
            SaguFact.FacDTMem.ww00a.Nuevo_Numero(I43Doc, "I00IDE5")
        End If
    End Sub

    Private Sub Nuevo_Numero_Fac()
        '****************************************************************************************************************
        '**** si Aut es mayor que cero no hago nada
        '****************************************************************************************************************
        If I43Aut > 0 Then Exit Sub
        ' The shared ww04f is created on first use, and its error text is copied so HayError and
        ' TxtError can be read on this object.
        If SaguFact.FacDTMem.ww04f Is Nothing Then
            SaguFact.FacDTMem.ww04f = New clInv04f
        End If
        SaguFact.FacDTMem.ww04f.Nuevo_Numero_Aut(I43Cia, I43Age, I43Que, I43Aut)
        If SaguFact.FacDTMem.ww04f.HayError = True Then
            TxtError = SaguFact.FacDTMem.ww04f.TxtError : HayError = True
        End If
    End Sub

    ''' <summary>
    ''' Totals the detail lines of ww44.Dt44 with DataTable.Compute, and an empty table leaves the
    ''' totals unchanged. Discounts are added to the gross, so they lower the subtotal when stored
    ''' negative: Bru 100, Dc1 -10 and Dc2 -5 give Sub 85, and with Imv 10.20, Net is 95.20. The D
    ''' columns are totalled the same way.
    ''' </summary>
    Public Sub SumaDt44()
        '*****************************************************************************************************
        'Sumamos con Datatable los Valores del Detalle
        '*****************************************************************************************************
        If Me.ww44.Dt44.Rows.Count > 0 Then
            I43Itm = Me.ww44.Dt44.Rows.Count
            I43Bru = Me.ww44.Dt44.Compute("Sum(I44Bru)", "") : I43Dc1 = Me.ww44.Dt44.Compute("Sum(I44Dc1)", "") : I43Dc2 = Me.ww44.Dt44.Compute("Sum(I44Dc2)", "")
            I43Sub = I43Bru + I43Dc1 + I43Dc2 : I43Imv = Me.ww44.Dt44.Compute("Sum(I44Imv)", "")
            I43Net = I43Sub + I43Imv
            I43BruD = Me.ww44.Dt44.Compute("Sum(I44BruD)", "") : I43Dc1D = Me.ww44.Dt44.Compute("Sum(I44Dc1D)", "") : I43Dc2D = Me.ww44.Dt44.Compute("Sum(I44Dc2D)", "")
            I43SubD = I43BruD + I43Dc1D + I43Dc2D : I43ImvD = Me.ww44.Dt44.Compute("Sum(I44ImvD)", "")
            I43NetD = I43SubD + I43ImvD
        End If
    End Sub

    '****************************************************************************************************************************************
    'Verifica si existe el Documento, para colocar en el Header, con el Fin de Obtener el I44IdeR, para colocarlo en el Detalle de Ventas.
    '****************************************************************************************************************************************
    Public Sub Ubicar_En_Dt43()
        ' Searches the rows already in Dt43, not the database, so LeeReg must have filled Dt43
        ' first. Without IdeR it matches company, client, agency and document, and TxtError stays
        ' at the not-found text unless a row matches.
        Existe = False : TxtError = "(clInv43) No Existe El Documento: " & I43IDER.ToString
        If I43IDER > 0 Then
            strFiltro = "I43IdeR = " & I43IDER
        Else
            strFiltro = "I43Cia = " & I43Cia & " And I43Clt = " & I43Clt & " And I43Age = " & I43Age & " And I43Doc = " & I43Doc
        End If
        wr = Dt43.Select(strFiltro)
        If wr.Count > 0 Then
            Existe = True : TxtError = ""
            ' A match also reloads that document's detail lines into ww44.
            CargarRegistro(wr(0))
            Me.Lee_Inv44()
        End If
    End Sub

    Public Sub Lee_Inv44()
        ' ww44 is replaced by a new instance keyed by this header's fields, so it no longer refers
        ' to any earlier detail object.
        ww44 = New clInv44
        If Con_Existencia Then ww44.Con_Existencia = True
        ww44.I44IDER = I43IDER
        ww44.I44Cia = I43Cia : ww44.I44Age = I43Age : ww44.I44Doc = I43Doc
        ww44.I44Clt = I43Clt : ww44.I44Que = I43Que : ww44.I44Aut = I43Aut
        ww44.LeeReg()
    End Sub

End Class
