Public Class clClt14

#Region "Campos"

    '  CLIENTES                        00-21     A R M A D O     P O R     ESTA    CLASE
    ' clt14a                           00-11    DtCxCCli
    ' Campo     Tipo    Longi   khz     Causa                            Input   Output
    ' C14IDER   NUMBER     6     C14Ider Nro Interno de la transaccion     .        .               
    ' C14SEQ    NUMBER     2     C14Seq  Numero de Cuota tipo 01,2,3      ...      ...              
    ' C14CLT    NUMBER     5     C14Clt  Nro de Cliente                    .        .              
    ' C14CIA    NUMBER     3     C14Cia  Cia                               .        .               
    ' C14COD    NUMBER     5     C14Cod  Cod_Forma Pago = Cod Cliente
    ' C14AGE    NUMBER     2     C14Age  Agencia                           .        .           
    ' C14QUE    NUMBER     1     C14Que  Documento      1=N.Ent,2=N.Dev,3=Fact. .        ... 1-2  3-4 
    ' C14FAC    NUMBER     7     C14Fac  Nro de Factura                     .        .               
    ' C14QUD    NUMBER     1     C14Qud  Lo que Debe (1=Fact,2=Apart) Agente      .                
    ' C14BCO    NUMBER     2     C14Bco  Banco que Recibe el Pago         ...     ...                
    ' C14CTA    NUMBER     6     C14Cta  Cuenta Bancaria del Pago tarjeta ...     ...    
    ' C14CHQ    NUMBER     7     C14Chq  Nro del   Cheque                 ...     ...           
    ' C14CAJA   CHAR       2     C14Caja Nro Caja                         ...     ...           
    ' C14TiPap  CHAR       1     C14TiPap                A Pagar          ...     ...    
    ' C14ROJO1  NUMBER     1     C14Rojo1 ... C14Rojo2 Lo transmite Servidor                
    ' C14TRN    NUMBER     3     C14Trn  Tipo de Actividad(fact,Pagos...)  .       .
    ' C14TRN1   NUMBER     1     C14Trn1  Donde colocarlo en Reporte Estados CxC        
    ' C14PED    NUMBER     7     C14Ped  Nro de Factura                     .        .               
    ' C14RLC    NUMBER     5     C14Rlc  Cliente Relacionado                .        .               
    ' C14VEN    NUMBER     1     C14Ven  Ultimo Nro de Vendedor             .        .  
    ' C14DIV    NUMBER     2     C14Div  Nro de Division                   NO        .
    ' C14FEMI   CHAR       8     C14Femi Fecha de Emision                higo1       higo1         
    ' C14FVCM   CHAR       8     C14Fvcm Fecha de Vencimiento            higo2       higo2                
    ' C14BRU    NUMBER    15.2 C14Bru    Sub_Total = la primera vez...      higo3       higo3        
    ' C14DCT    NUMBER    13.2 C14Dct    Monto_Descuento_Cliente            higo3       higo3           
    ' C14ISR    NUMBER    13.2 C14Isr    Monto_Impuesto_Ventas              higo3       higo3          
    ' C14SAL    NUMBER    13.2 C14Sal    Saldo_Actualizado                  higo3       higo3          
    ' C14MNY    NUMBER        1  C14Mny MONEDA  1=Bol, 2=U$S                       BsUs        
    ' C14TASA   NUMBER    13.2 C14Tasa Tipo CAMBIO(x1 U$S)                         higo6       
    ' C14BRUD   NUMBER    13.2 C14BruD U$S Monto_Documento                         higo8       higo8      
    ' C14DCTD   NUMBER    13.2 C14DctD U$S Monto_Desc_Cliente                      higo8       higo8      
    ' C14ISRD   NUMBER    13.2 C14IsrD U$S Monto_IV                                higo8       higo8       
    ' C14SALD   NUMBER    13.2 C14SalD U$S Saldo_Actualizado                       higo8       higo8       
    ' C14ISRP   NUMBER    13   C14IsrP %Impuesto sobre Ventas = Para el I33ImvD , I33ISRC
    ' C14CHG1   NUMBER      3  C14Chg1 Para Llevar a Reporte de ANalisis ventas
    ' C14FLG    NUMBER      2  C14Flg De Facturacion                                     .
    ' CXCD2     CHAR         60       Campos del detalle de DX...
    '           CHAR         60           Generalmente para Poner Tx1=NumeroFactura
    ' C14CLAN   CHAR          <20    Agente-comuputador         .        .              
    ' C14FMOD   DATE          8     C14Femod Auditoria fecha                   .         .          
    ' C14HORA   CHAR          2     C14Hora  Auditoria hora                    .        .           
    Public strTabla As String, strCampos As String, strValores As String, strFiltro As String, strOrden As String,
           StrBalance As String, Dt14 As DataTable = Nothing,
           PrgTitulo As String = " ClClt14 - Documento de CxC ",
           Existe As Boolean = False, IOerror As Boolean = False, HayError As Boolean = False,
           RegGrabadoOk As Boolean = False, TodasLasCuotas As Boolean = True,
           EsNotaCr As Boolean = False,
           TxtError As String = ""
    Public wQueVer As Integer = 0, wQueNom As String = ""
    Public C14Ider As Integer = 0, C14Seq As Integer = 0, C14Clt As Integer = 0, C14Cia As Integer = 0, C14Cod As Integer = 0,
           C14Age As Integer = 0, C14Que As Integer = 0, C14Fac As Integer = 0, C14Qud As Integer = 0,
           C14Bco As Integer = 0, C14Cta As Integer = 0, C14Chq As Integer = 0, C14Caja As String = "00", C14TiPap As String = " ",
           C14Rojo1 As Integer = 0, C14Rojo2 As Integer = 0, C14Trn As Integer = 0, C14Trn1 As Integer = 0,
           C14Ped As Integer = 0, C14Rlc As Integer = 0, C14Ven As Integer = 0, C14Div As Integer = 0,
           C14FEmi As String = SaguFact.FacDTMem.ww00a.I00Hoy, C14FVcm As String = SaguFact.FacDTMem.ww00a.I00Hoy,
           C14Bru As Decimal = 0D, C14Dct As Decimal = 0D, C14Isr As Decimal = 0D, C14Sal As Decimal = 0D, C14Mny As Integer = 0,
           C14Tasa As Decimal = 0D, C14BruD As Decimal = 0D, C14DctD As Decimal = 0D, C14IsrD As Decimal = 0D, C14SalD As Decimal = 0D,
           C14IsrP As Decimal = 0D,
           C14Chg1 As Integer = 0, C14Flg As Integer = 0, C14Tx1 As String = " ", C14Tx2 As String = " ",
           C14Tx3 As String = " ", C14Tx4 As String = " ", C14Tx5 As String = " ", C14Tx6 As String = " ",
           C14Clan As String = "", C14FMod As String = "", C14Hora As String = "", C14Base As Decimal = 0D, C14BaseD As Decimal = 0D,
           C01Nam As String = "", I02Nam As String = "", I05Nom As String = "",
           C11Ider As Integer = 0, C11Que As Integer = 0, C11Fac As Integer = 0


    Dim tClt01 As String = "Clt01 ", tClt11 As String = "Clt11 ", tClt14 As String = "Clt14 ", tInv02 As String = "Inv02Age ", tInv05 As String = "Inv05Trn "

    Public Sub New()
        ' Engine 3 prefixes every table with the library name. Each table name ends in a space so
        ' the alias can follow it directly.
        If SaguFact.Conex.parCualMotor = 3 Then
            tClt01 = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + tClt01
            tClt11 = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + tClt11
            tClt14 = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + tClt14
            tInv02 = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + tInv02
            tInv05 = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + tInv05
        End If
        ' Company defaults to the current one, and PonAuditoria applies it again if it is still
        ' zero.
        C14Cia = SaguFact.FacDTMem.ww01a.I01Cia
        strFiltro = ""
        strOrden = ""
    End Sub
#End Region

#Region " METODOS "

    ''' <summary> leer registro </summary>
    Public Sub LeeReg()
        Existe = False : strTabla = tClt14 + "a Left Join " + tClt01 + "n on C01Cod = a.C14Clt " +
                                "Left Join " + tInv02 + "v on I02Cia = a.C14Cia and I02Age = a.C14Age " +
                                "Left Join " + tInv05 + "t On I05Trn = a.C14Trn " +
                                "Left Join " + tClt11 + "h On C11IdeR = a.C14IdeR "

        ' C14Docu and C14AgeN are blank columns reserved for Arma_Docu to fill. The base is gross
        ' plus discount, as in the balance formula.
        strCampos = "a.*, (C14Bru+C14Dct) As C14Base,  " & vbCrLf &
                    "                          (C14BruD+C14DctD) As C14BaseD,  " & vbCrLf &
                    "                          ' ' as C14Docu, ' ' as C14AgeN, " & vbCrLf &
                    "                          RTrim(C01Nam) as C01Nam, RTrim(I02Nam) as I02Nam, RTrim(I05Nom) as I05Nom, C11IdeR "

        ' With an internal number the other keys are ignored. Without one, each zero key is left
        ' out of the filter.
        If C14Ider > 0 Then
            strFiltro = "C14IdeR = " & C14Ider
            If TodasLasCuotas Then strFiltro &= " and C14Seq=" & C14Seq
        Else
            strFiltro = "C14CIA=" & C14Cia
            If C14Clt > 0 Then strFiltro &= " and C14Clt = " & C14Clt
            If C14Age > 0 Then strFiltro &= " and C14AGE = " & C14Age
            If C14Que > 0 Then strFiltro &= " and C14Que = " & C14Que
            If C14Fac > 0 Then strFiltro &= " and C14Fac = " & C14Fac
            If Not TodasLasCuotas Then strFiltro &= " and C14Seq = " & C14Seq
        End If
        ' The order is only defaulted when empty. An order left by an earlier call, such as the
        ' one from Lee_Resumen_Por_Cliente, is reused.
        If strOrden.Length < 1 Then strOrden = "Order by C14Cia, C14Age, C14Clt, C14IdeR, C14Seq"
        Dt14 = SaguFact.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        ' With no rows, Existe stays False and the fields keep their previous values.
        If Dt14.Rows.Count > 0 Then
            Existe = True
            Dim w As DataRow = Dt14.Rows.Item(0)
            CargarRegistro(w)
        End If
    End Sub
    ''' <summary> Arma_Docu </summary>
    Public Sub Arma_Docu()
        Dim strfact As String
        ' Needs Dt14 from LeeReg, whose query supplies the placeholder columns C14Docu and C14AgeN
        ' and the I02Nam name. The grouped result of Lee_Resumen_Por_Cliente has none of these.
        For Each dtdocCli In Dt14.Rows
            ' The invoice number is padded to 7 digits, and only the last 7 are kept if longer.
            ' Example: Que 3, Fac 1234, Seq 2 gives "3-0001234-2". With Seq 0 there is no suffix.
            strfact = "000000" & dtdocCli("C14Fac")
            If strfact.Length > 7 Then strfact = strfact.Substring(strfact.Length - 7, 7)
            strfact = dtdocCli("C14Que") & "-" & strfact
            If dtdocCli("C14Seq") > 0 Then strfact &= "-" & dtdocCli("C14Seq")
            dtdocCli("C14Docu") = strfact

            ' The agency is padded to two digits, and the name is appended, all cut to 6
            ' characters. Example: Age 5 with name CENTRO gives "05-CEN". Age 123 stays "123".
            strfact = "0" & dtdocCli("C14Age")
            If strfact.Length > 2 Then strfact = strfact.Remove(0, 1)   'Elimina la primera letra
            strfact = strfact & "-" & dtdocCli("I02Nam")
            If strfact.Length > 6 Then strfact = strfact.Substring(0, 6)
            dtdocCli("C14AgeN") = strfact
        Next
        ' This marks the display columns as unchanged, so the table holds no pending edits.
        Dt14.AcceptChanges()
    End Sub
    ''' <summary> Resumen_Por_Cliente </summary>
    Public Sub Lee_Resumen_Por_Cliente(pCia As Integer, pAge As Integer, pClt As Integer)
        wQueNom = wQueNom.Trim.ToUpper
        strFiltro = "" : strOrden = "Order by C14Cia, C14Clt, C14Age"


        ' This filter includes "Where" because LeerLibre receives the full statement, unlike the
        ' filter given to LeerDatos.
        strFiltro = "Where C14Cia = " & pCia
        If pAge > 0 Then strFiltro &= " and C14Age = " & pAge
        If pClt > 0 Then strFiltro &= " and C14Clt = " & pClt

        ' wQueVer 0 applies no balance filter. Transaction 300 itself falls into none of the three
        ' views.
        If wQueVer = 1 Then strFiltro &= " and C14Trn < 300 and C14Sal > 0 "    'No abono...
        If wQueVer = 2 Then strFiltro &= " and C14Trn < 300 and C14Sal < 0 "    'Han abonado
        If wQueVer = 3 Then strFiltro &= " and C14Trn > 300 "                   'Solo pagos / Abonos
        ' A name shows customers from that text onward in name order, not only exact matches.
        ' Quotes are doubled by TxtSql.
        If wQueNom.Length > 0 Then strFiltro &= " and C01Nam >= '" & TxtSql(wQueNom) & "' " : strOrden = "Order by C01Nam, C14Age, C14Clt "
        StrBalance = "Select C14Cia, C14Age, C14Clt, Trim(C01Nam) As C01Nam, Sum(C14Sal) As C14SalBs, Sum(C14SalD) As C14SalUs, Count(*) As CanFac " & vbCrLf &
                      "                      From " & tClt14 & "a" & vbCrLf &
                      "                      Left join " & tClt01 & "n on C01Cod = C14Clt " & strFiltro &
                      " Group by C14Cia, C14Age, C14Clt, C01Nam " & strOrden

        Dt14 = SaguFact.Conex.LeerLibre(StrBalance)
        Existe = (Dt14.Rows.Count > 0)

    End Sub
    ''' <summary> Cargar Datos de Clt14 a Memoria </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        C14Ider = wr.Item("C14IDER")
        C14Seq = wr.Item("C14Seq")
        C14Clt = wr.Item("C14Clt")
        C14Cia = wr.Item("C14CIA")
        C14Cod = wr.Item("C14Cod")
        C14Age = wr.Item("C14AGE")
        C14Que = wr.Item("C14QUE")
        C14Fac = wr.Item("C14Fac")
        C14Qud = wr.Item("C14Qud")
        C14Bco = wr.Item("C14Bco")
        C14Cta = wr.Item("C14Cta")
        C14Chq = wr.Item("C14Chq")
        C14Caja = wr.Item("C14Caja")
        C14TiPap = wr.Item("C14TiPap")
        C14Rojo1 = wr.Item("C14ROJO1")
        C14Rojo2 = wr.Item("C14ROJO2")
        C14Trn = wr.Item("C14TRN")
        C14Trn1 = wr.Item("C14Trn1")
        C14Ped = wr.Item("C14Ped")
        C14Rlc = wr.Item("C14Rlc")
        C14Ven = wr.Item("C14Ven")
        C14Div = wr.Item("C14Div")
        C14FEmi = wr.Item("C14FEmi")
        C14FVcm = wr.Item("C14FVcm")
        C14Bru = wr.Item("C14BRU")
        C14Dct = wr.Item("C14DCT")
        C14Isr = wr.Item("C14Isr")
        C14Sal = wr.Item("C14Sal")
        C14Mny = wr.Item("C14Mny")
        C14Tasa = wr.Item("C14Tasa")
        C14BruD = wr.Item("C14BruD")
        C14DctD = wr.Item("C14DctD")
        C14IsrD = wr.Item("C14IsrD")
        C14SalD = wr.Item("C14SalD")
        C14IsrP = wr.Item("C14IsrP")
        C14Chg1 = wr.Item("C14Chg1")
        C14Flg = wr.Item("C14Flg")
        C14Tx1 = wr.Item("C14Tx1")
        C14Tx2 = wr.Item("C14Tx2")
        C14Tx3 = wr.Item("C14Tx3")
        C14Tx4 = wr.Item("C14Tx4")
        C14Tx5 = wr.Item("C14Tx5")
        C14Tx6 = wr.Item("C14Tx6")
        ' These columns come only from the joined query in LeeReg, or are null when the join finds
        ' no match. A failed read falls back to the default text. The columns read above must
        ' exist and be non-null, or the assignment throws.
        Try
            C14Base = wr.Item("C14Base")
            C14BaseD = wr.Item("C14BaseD")
        Catch
            C14Base = 0 : C14BaseD = 0
        End Try
        Try
            C01Nam = wr.Item("C01Nam")
        Catch
            C01Nam = "No Existe Cliente"
        End Try
        Try
            I02Nam = wr.Item("I02Nam")
        Catch
            I02Nam = " "
        End Try
        Try
            I05Nom = wr.Item("I05Nom")
        Catch
            I05Nom = "Transaccion Errada"
        End Try
        Try
            C11Ider = wr.Item("C11Ider")
        Catch
            C11Ider = 0
        End Try
    End Sub
    ''' <summary> Grabr un registro en Movimientos de CxII </summary>
    Public Sub GrabaReg()

        ' Zero internal, order or invoice numbers are taken from their counters. Values already
        ' set are written as they are.
        If C14Ider = 0 Then SaguFact.FacDTMem.ww00a.Nuevo_Numero(C14Ider, "I00Ide1")
        If C14Ped = 0 Then SaguFact.FacDTMem.ww00a.Nuevo_Numero(C14Ped, "I00Ide5")
        If C14Fac = 0 Then
            Dim acINev As New clInv04c
            Dim pQue As Integer
            ' The invoice counter is series 1 for document types up to 3, and series 2 above 3.
            pQue = 1 : If C14Que = 3 Then pQue = 1
            If C14Que > 3 Then pQue = 2
            acINev.Nuevo_Numero_Aut(C14Cia, C14Age, pQue, C14Fac)
        End If


        PonAuditoria()
        strTabla = tClt14

        strCampos = "(C14IDER, C14SEQ, C14CLT, C14CIA, C14COD, C14AGE, C14QUE, C14FAC, C14QUD, C14BCO, C14CTA, C14CHQ, C14CAJA, " +
                        "C14TIPAP, C14ROJO1, C14ROJO2, C14TRN, C14TRN1, C14PED, C14RLC, C14VEN, C14DIV, C14FEMI, C14FVCM, " +
                        "C14BRU, C14DCT, C14ISR, C14SAL, C14MNY, C14TASA, C14BRUD, C14DCTD, C14ISRD, C14SALD, C14ISRP, C14CHG1, C14FLG, " +
                        "C14TX1, C14TX2, C14TX3, C14TX4, C14TX5, C14TX6, C14Clan, C14FMod, C14Hora)"

        strValores = "(" & C14Ider & "; " & C14Seq & "; " & C14Clt & "; " & C14Cia & "; " & C14Cod & "; " & C14Age & "; " & C14Que & "; " & C14Fac & "; " & C14Qud & "; " & C14Bco & "; " & C14Cta & "; " & C14Chq & "; " &
                     "'" & TxtSql(C14Caja) & "'; '" & TxtSql(C14TiPap) & "'; " & C14Rojo1 & "; " & C14Rojo2 & "; " & C14Trn & "; " & C14Trn1 & "; " & C14Ped & "; " & C14Rlc & "; " & C14Ven & "; " & C14Div & "; '" & TxtSql(C14FEmi) & "'; '" & TxtSql(C14FVcm) & "'; " & C14Bru & "; " & C14Dct & "; " & C14Isr & "; " & C14Sal & "; " & C14Mny & "; " & C14Tasa & "; " & C14BruD & "; " & C14DctD & "; " & C14IsrD & "; " & C14SalD & "; " & C14IsrP & "; " & C14Chg1 & "; " & C14Flg & "; " &
                     "'" & TxtSql(C14Tx1) & "'; '" & TxtSql(C14Tx2) & "'; '" & TxtSql(C14Tx3) & "'; '" & TxtSql(C14Tx4) & "'; '" & TxtSql(C14Tx5) & "'; '" & TxtSql(C14Tx6) & "'; '" & TxtSql(C14Clan) & "'; '" & TxtSql(C14FMod) & "'; '" & TxtSql(C14Hora) & "')"

        ' Values are joined with ';' so that a decimal comma from the regional settings can first
        ' become a point, then ';' becomes the SQL separator. Swapping these two steps would turn
        ' the separators into points too. Example: C14Bru 1234,50 is written as 1234.50.
        strValores = Separadores(strValores)
        IOerror = SaguFact.Conex.WritDatos(strTabla, strCampos, strValores)
        ' RegGrabadoOk is only set here and never cleared, so reset it before reusing the object.
        If Not IOerror Then RegGrabadoOk = True
    End Sub

    ''' <summary> Modificar un registro en Clt14a </summary>
    Public Sub Modificar()
        ' The caller must set strTabla, strFiltro and strValores before calling. strValores uses
        ' ';' between assignments because, as in GrabaReg, each ',' becomes '.' before ';' becomes
        ' ','.
        IOerror = False : strValores = Replace(strValores, ",", ".") : strValores = Replace(strValores, ";", ",")
        IOerror = SaguFact.Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub
    ''' <summary> Eliminar un registro en Clt14a </summary>
    Public Sub EliminaReg()
        IOerror = False : strTabla = tClt14
        If C14Ider > 0 Then
            ' Without an internal number and with every other key zero, every document of the
            ' company matches.
            strFiltro = "C14IdeR = " & C14Ider
            If Not TodasLasCuotas Then strFiltro &= " and C14Seq=" & C14Seq
        Else
            strFiltro = "C14CIA=" & C14Cia
            If C14Clt > 0 Then strFiltro &= " and C14Clt = " & C14Clt
            If C14Age > 0 Then strFiltro &= " and C14AGE = " & C14Age
            If C14Que > 0 Then strFiltro &= " and C14Que = " & C14Que
            If C14Fac > 0 Then strFiltro &= " and C14Fac = " & C14Fac
            If Not TodasLasCuotas Then strFiltro &= " and C14Seq = " & C14Seq
        End If
        IOerror = SaguFact.Conex.DeltDatos(strTabla, strFiltro)
    End Sub
    ''' <summary> Crea un registor en clt14 desde Inv33 </summary>
    Public Sub CreaClt14DesdeFact(ByRef pww33 As clInv33)

        ' The document keeps the invoice's internal number, so GrabaReg only allocates one when
        ' that number is zero.
        C14Ider = pww33.I33IDER
        ' Seq 0 records the invoice as one document without installments. The payment code equals
        ' the customer.
        C14Seq = 0 : C14Clt = pww33.I33Clt : C14Cia = pww33.I33Cia : C14Cod = pww33.I33Clt : C14Age = pww33.I33Age : C14Que = pww33.I33Que
        C14Fac = pww33.I33Aut : C14Qud = 0 : C14Bco = 0 : C14Cta = 0 : C14Chq = 0 : C14Caja = "00" : C14TiPap = " "
        C14Rojo1 = pww33.I33Rojo : C14Rojo2 = pww33.I33Rojo : C14Trn = pww33.I33Trn : C14Trn1 = 0
        C14Ped = pww33.I33Doc : C14Rlc = pww33.I33Rel : C14Ven = pww33.I33Ven : C14Div = pww33.I33Div
        C14FEmi = pww33.I33Feh : C14FVcm = pww33.I33Vcm
        C14Bru = pww33.I33Bru : C14Dct = pww33.I33Dc1 + pww33.I33Dc2 : C14Isr = pww33.I33Imv : C14Sal = C14Bru + C14Dct + C14Isr
        ' Currency "N" maps to 1 (Bol); any other value maps to 2 (U$S).
        If pww33.I33Mda = "N" Then C14Mny = 1 Else C14Mny = 2
        C14Tasa = pww33.I33Taz
        C14BruD = pww33.I33BruD : C14DctD = pww33.I33Dc1D + pww33.I33Dc2D : C14IsrD = pww33.I33ImvD : C14SalD = C14BruD + C14DctD + C14IsrD
        C14IsrP = 0 : C14Chg1 = 0 : C14Flg = 0 : C14Tx1 = " " : C14Tx2 = " "
        GrabaReg()
    End Sub
    ''' <summary> Pon en el registro los datos de auditoria </summary>
    Public Sub PonAuditoria()

        If C14Cia = 0 Then C14Cia = SaguFact.FacDTMem.ww01a.I01Cia
        If C14Cod = 0 Then C14Cod = C14Clt
        C14Tx1 = C14Tx1.Trim
        C14Tx2 = C14Tx2.Trim
        If C14Tx1.Length < 1 Then C14Tx1 = " "
        ' Text over 60 characters spills into the front of C14Tx2, and the combined C14Tx2 is then
        ' cut to 60. Example: a 70-character Tx1 and Tx2 "ABC" give Tx1 as the first 60 characters
        ' and Tx2 as the last 10 plus " ABC".
        If C14Tx1.Length > 60 Then
            C14Tx2 = C14Tx1 + " " + C14Tx2
            C14Tx2 = C14Tx2.Remove(0, 60)
            C14Tx1 = C14Tx1.Substring(0, 60)
        End If
        C14Tx2 = C14Tx2.Trim
        If C14Tx2.Length < 1 Then C14Tx2 = " "
        If C14Tx2.Length > 60 Then C14Tx2 = C14Tx2.Substring(0, 60)

        ' C14Trn1, the place in the receivables report, is taken from the transaction table only
        ' when it is zero.
        If C14Trn1 = 0 Then
            If SaguFact.FacDTMem.ww05a Is Nothing Then SaguFact.FacDTMem.CargarInv05(0)
            SaguFact.FacDTMem.ww05a.UbicarEnDtTodas(C14Trn)
            If SaguFact.FacDTMem.ww05a.Existe Then C14Trn1 = SaguFact.FacDTMem.ww05a.I05COR
        End If
        ' The balance always comes from its parts, so any balance set by the caller is
        ' overwritten. The discount is added, so it must already carry its sign. Example: Bru 100,
        ' Dct -10, Isr 14.4 gives Sal 104.4.
        C14Sal = C14Bru + C14Dct + C14Isr   'Recalculado
        C14SalD = C14BruD + C14DctD + C14IsrD
        Pon_Auditoria()
    End Sub
    ''' <summary> Pon en el registro los datos de auditoria </summary>
    Public Sub Pon_Auditoria()
        C14Clan = SaguFact.SegSagu.Wp03a.P03aNombre.Trim
        ' The user name is cut to 20 characters, the size of C14Clan.
        If C14Clan.Length > 20 Then C14Clan = C14Clan.Substring(0, 20)
        C14FMod = SaguFact.FacDTMem.ww00a.I00Hoy
        C14Hora = DateTime.Now.ToString("HH.mm.ss")
    End Sub

    ''' <summary> Duplica las comillas simples de un texto para SQL </summary>
    Private Function TxtSql(pTexto As String) As String
        ' Nothing is returned as is. Concatenating it yields an empty quoted value.
        If pTexto Is Nothing Then Return pTexto
        Return pTexto.Replace("'", "''")
    End Function

#End Region

End Class
