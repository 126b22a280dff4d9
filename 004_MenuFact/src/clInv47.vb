' Reads, inserts, updates and deletes sales quotation header rows, holding one record at a time in
' public fields named after the table's columns. LeeReg queries the header joined to customer and
' salesperson names, keeps the result in Dt47 and loads its first row through CargarRegistro.
' Ubicar_EnDt later searches that cached table. GrabaReg, Modificar and EliminaReg build SQL text
' in the shared strTabla, strCampos, strValores and strFiltro fields, pass it to Conex and report
' the outcome in IOerror. Deletion removes the quotation's detail rows through clInv48 before it
' removes the header.
Imports SaguFact
Imports System.Data.SqlClient
Imports System.Math


Public Class clInv47
    ''' <summary>
    ''' Shared between methods as the pieces of the last SQL statement built; Modificar sends
    ''' whatever they hold at the time it is called.
    ''' </summary>
    Dim strTabla, strCampos, strValores, strFiltro, strOrden As String
    Dim ww04p As clInv04p
    Public ww35 As clInv35c
    Public ww48 As clInv48

    'Vars Mantenimiento y Control
    Public Dt47 As DataTable
    Public Existe, IOerror, HayError As Boolean
    Public TxtError As String = ""
    Public MnyUSD As Boolean = False
    Public MnyTxt As String = "Bs. "
    Private PrgTitulo As String = " ClInv47 - Cotizacion de Productos Venta"

    'vars generados Tabla: Inv47HED Cotizacion de Productos Venta  20/09/2023
    Public I47Cia As Integer = 0            'Codigo de la Empresa
    Public I47Age As Integer = 0            'Codigo de Agencia
    Public I47Doc As Integer = 0            'Nro.del Documento
    Public I47Emi As String = " "           'Fecha de Emision
    Public I47Vcm As String = " "
    Public I47Ent As Integer = 0            'Fecha de Entrega
    Public I47Trn As Integer = 0            'Nro. de Transaccion.
    Public I47Clt As Integer = 0            'Codigo del Cliente 
    Public I47CltN As String = " "          'Nombre Del cliente
    Public I47Ven As Integer = 0            'Nro. Codigo del Vendedor
    Public I47Div As Integer = 0            'Codigo de la Division
    Public I47Mda As String = "N"           'Moneda del Documento
    Public I47Taz As Decimal = 0            'Tasa de Cambio
    Public I47Pag As Integer = 1
    Public I47Inp As Integer = 0            'Fecha de Pago
    Public I47Itm As Integer = 0
    Public I47Bru As Decimal = 0            'Monto Bruto
    Public I47Dc1 As Decimal = 0            'Decuentno 1 
    Public I47Dc2 As Decimal = 0            'Decuento 2
    Public I47Imv As Decimal = 0            'Monto Total IVA
    Public I47Net As Decimal = 0            'Monto Neto
    Public I47BruD As Decimal = 0           'Total Bruto en $
    Public I47Dc1D As Decimal = 0           'Total Descuento 1 en $
    Public I47Dc2D As Decimal = 0           'Total Descuento 2 en $
    Public I47ImvD As Decimal = 0           'Total IVA en $
    Public I47NetD As Decimal = 0           'Total Neto en $
    Public I47Srv As String = " "           'Mombre del SRV
    Public I47Tx1 As String = " "           'Calle Av
    Public I47Tx2 As String = " "           'Descripcion
    Public I47St1 As Integer = 0            'Status del Registro / S =Eliminado
    Public I47Err As String = " "           'Codigo de Error
    Public I47Cla As String = " "           'Clave de Auditoria
    'Campos Aginados 
    Public I47SubB As Decimal = 0
    Public I47SubD As Decimal = 0
    Public C01Nam As String = " "
    Public V01Nom As String = " "
    Public I02Nam As String = " "
    Public D01Nam As String = " "

    ''' <summary>
    ''' The trailing space lets an alias or keyword follow directly, as in "INV47HED a left join".
    ''' </summary>
    Private tInv47h As String = "INV47HED "
    Private tClt01a As String = "CLT01 "
    Private tVen01a As String = "VEN01 "


    Public Sub New()
        ' When the connection's engine setting is 3, each table name gets the P01LInvD value and a
        ' dot as a prefix; the company code always comes from FacDTMem.ww01a.
        If Conex.parCualMotor = 3 Then
            tInv47h = SegSagu.Wp01a.P01LInvD & "." & tInv47h
            tClt01a = SegSagu.Wp01a.P01LInvD & "." & tClt01a
            tVen01a = SegSagu.Wp01a.P01LInvD & "." & tVen01a
        End If
        I47Cia = FacDTMem.ww01a.I01Cia
    End Sub

    Public Sub LeeReg()
        Existe = False
        strTabla = tInv47h & "a left join " & tClt01a & "b on C01Cod=I47Clt left join " & tVen01a & "c on V01Cia=I47Cia and V01Cod=I47Ven "
        ' SubB and SubD are computed by the query as gross plus both discounts, e.g. 100 + 5 + 0 =
        ' 105; CargarRegistro reads these columns, so the rows it loads must come from a query of
        ' this shape.
        strCampos = "a.*, (I47Bru+I47Dc1+I47Dc2) as I47SubB, (I47BruD+I47Dc1D+I47Dc2D) As I47SubD, Trim(C01Nam) As C01Nam, Trim(V01Nom) As V01Nom "
        ' Company always filters; agency, document, client, division and salesperson filter only
        ' when above zero, so zero means any. With I47Cia=1, I47Doc=25 and the rest 0, the filter
        ' is "I47CIA=1 And I47DOC=25".
        strFiltro = "I47CIA=" & I47Cia
        If I47Age > 0 Then
            strFiltro += " And I47AGE=" & I47Age
        End If
        If I47Doc > 0 Then
            strFiltro += " And I47DOC=" & I47Doc
        End If
        If I47Clt > 0 Then
            strFiltro += " And I47CLT=" & I47Clt
        End If
        If I47Div > 0 Then
            strFiltro += " And I47Div=" & I47Div
        End If
        If I47Ven > 0 Then
            strFiltro += " And I47Ven=" & I47Ven
        End If

        strOrden = "Order by I47Cia, I47AGE, I47Clt, I47DOC"
        Dt47 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        ' Only the first row in the ordering is loaded into the fields; all matching rows stay in
        ' Dt47.
        If Dt47.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt47.Rows(0))
        End If
    End Sub

    ''' <summary>
    ''' Copies each column into the matching field. A missing I47SubB or I47SubD column, or a DBNull
    ''' in a header column, makes the assignment fail, since only the two joined names are checked
    ''' for null.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        'Subrutina que se usa para transferir los valores de la tabla Inv47HED 'Cotizacion de Productos Venta' al registro del objeto  
        I47Cia = wr!I47Cia
        I47Age = wr!I47Age
        I47Doc = wr!I47Doc
        I47Emi = wr!I47Emi
        I47Vcm = wr!I47Vcm
        I47Ent = wr!I47Ent
        I47Trn = wr!I47Trn
        I47Clt = wr!I47Clt
        I47CltN = wr!I47CltN
        I47Ven = wr!I47Ven
        I47Div = wr!I47Div
        I47Mda = wr!I47Mda
        I47Taz = wr!I47Taz
        I47Pag = wr!I47Pag
        I47Inp = wr!I47Inp
        I47Itm = wr!I47Itm
        I47Bru = wr!I47Bru
        I47Dc1 = wr!I47Dc1
        I47Dc2 = wr!I47Dc2
        I47SubB = wr!I47SubB
        I47Imv = wr!I47Imv
        I47Net = wr!I47Net
        I47BruD = wr!I47BruD
        I47Dc1D = wr!I47Dc1D
        I47Dc2D = wr!I47Dc2D
        I47SubD = wr!I47SubD
        I47ImvD = wr!I47ImvD
        I47NetD = wr!I47NetD
        I47Srv = wr!I47Srv
        I47Tx1 = wr!I47Tx1
        I47Tx2 = wr!I47Tx2
        I47St1 = wr!I47St1
        I47Err = wr!I47Err
        I47Cla = wr!I47Cla

        ' The left joins give DBNull when the customer or salesperson has no match, and "*" marks
        ' that case. Agency and division names come from FacDTMem lookups.
        If IsDBNull(wr!C01Nam) Then C01Nam = "*" Else C01Nam = wr!C01Nam.trim
        If IsDBNull(wr!V01Nom) Then V01Nom = "*" Else V01Nom = wr!V01Nom.trim
        I02Nam = FacDTMem.ww02a.UbicarNombreAge(I47Cia, I47Age)
        D01Nam = FacDTMem.wwD01.UbicarEnDt(I47Cia, I47Div)
    End Sub

    Public Sub GrabaReg()
        ' Numbers the document and stamps the audit key before the values are built, so both go
        ' into the insert. Text values have their single quotes doubled.
        NuevoNumeroDoc()
        PonAuditoria()
        strTabla = tInv47h
        strCampos = "(I47CIA, I47AGE, I47DOC, I47Emi, I47Vcm, I47Ent, I47Trn, I47Clt, I47CltN, I47Ven, I47Div, I47Mda, I47Taz, I47Pag, I47Inp, I47Itm, I47Bru, I47Dc1, I47Dc2, I47Imv, I47Net, I47BruD, I47Dc1D, I47Dc2D, I47ImvD, I47NetD, I47Srv, I47Tx1, I47Tx2, I47St1, I47Err, I47Cla)"
        strValores = "(" & I47Cia & "; " &
                     I47Age & "; " &
                     I47Doc & "; " &
                     "'" & Replace(I47Emi, "'", "''") & "'; " &
                     "'" & Replace(I47Vcm, "'", "''") & "'; " &
                     I47Ent & "; " &
                     I47Trn & "; " &
                     I47Clt & "; " &
                     "'" & Replace(I47CltN, "'", "''") & "'; " &
                     I47Ven & "; " &
                     I47Div & "; " &
                     "'" & Replace(I47Mda, "'", "''") & "'; " &
                     I47Taz & "; " &
                     I47Pag & "; " &
                     I47Inp & "; " &
                     I47Itm & "; " &
                     I47Bru & "; " &
                     I47Dc1 & "; " &
                     I47Dc2 & "; " &
                     I47Imv & "; " &
                     I47Net & "; " &
                     I47BruD & "; " &
                     I47Dc1D & "; " &
                     I47Dc2D & "; " &
                     I47ImvD & "; " &
                     I47NetD & "; " &
                     "'" & Replace(I47Srv, "'", "''") & "'; " &
                     "'" & Replace(I47Tx1, "'", "''") & "'; " &
                     "'" & Replace(I47Tx2, "'", "''") & "'; " &
                     I47St1 & "; " &
                     "'" & Replace(I47Err, "'", "''") & "'; " &
                     "'" & Replace(I47Cla, "'", "''") & "')"

        ' Numbers are joined with "; " so the decimal comma some cultures produce can become a dot
        ' first, and the ";" can then become the column comma. For example, 12,5 turns into 12.5.
        ' Commas and semicolons typed inside text fields are kept as typed.
        strValores = Separadores(strValores)

        ' IOerror takes the result of Conex.WritDatos.
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)

    End Sub

    Public Sub Modificar()
        IOerror = False
        ' Turns every comma in strValores into a dot and then every semicolon into a comma, so
        ' values must be joined with ";". strTabla and strFiltro are not set here and keep what
        ' earlier calls left, for example the in-memory filter written by Ubicar_EnDt.
        strValores = Replace(strValores, ",", ".")
        strValores = Replace(strValores, ";", ",")
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    Public Sub EliminaReg()
        ' Detail rows for the same company, agency and document are deleted first through clInv48.
        ' The header is deleted only when that reports no error, and IOerror then holds the result
        ' of DeltDatos.
        ww48 = New clInv48
        ww48.I48Cia = I47Cia
        ww48.I48Age = I47Age
        ww48.I48Doc = I47Doc
        ww48.EliminaReg()
        IOerror = ww48.IOerror
        If ww48.IOerror = False Then
            IOerror = False
            strTabla = tInv47h
            strFiltro = "I47CIA=" & I47Cia & " and I47AGE=" & I47Age & " and I47DOC=" & I47Doc
            IOerror = Conex.DeltDatos(strTabla, strFiltro)
        End If
    End Sub

    Public Sub PonAuditoria()
        'Inv47HED Cotizacion de Productos Venta
        I47Cla = SegSagu.Wp03a.P03aNombre.Trim
        If I47Cla.Length > 20 Then
            I47Cla = I47Cla.Substring(0, 20)
        End If
    End Sub

    Private Sub NuevoNumeroDoc()
        ' A nonzero I47Doc is kept, so a caller can save under a chosen number. Zero asks
        ' FacDTMem.ww00a for the next number under the "I00IDE5" key.
        If I47Doc = 0 Then
            FacDTMem.ww00a.Nuevo_Numero(I47Doc, "I00IDE5")
        End If
    End Sub

    Public Sub Ubicar_EnDt(ByVal pAge As Integer, pDoc As Integer)
        ' The table is read only once, and later calls search the cached rows. A document outside
        ' the filter used when Dt47 was filled is not found.
        If Dt47 Is Nothing Then
            LeeReg()
        End If
        ' Existe is reset after LeeReg so that it reflects this search and not the query.
        Existe = False
        strFiltro = "I47AGE=" & pAge & " and I47DOC=" & pDoc
        Dim Filas() As DataRow = Dt47.Select(strFiltro)
        If Filas.Count > 0 Then
            CargarRegistro(Filas(0))
            Existe = True
        End If
    End Sub

    Public Sub Ubicar_Inv35()
        ' Reads the related clInv35c record keyed by company, agency, document and client; the
        ' result stays available in ww35.
        ww35 = New clInv35c
        ww35.I35Cia = I47Cia
        ww35.I35Age = I47Age
        ww35.I35Doc = I47Doc
        ww35.I35Clt = I47Clt
        ww35.LeeReg()
    End Sub
End Class
