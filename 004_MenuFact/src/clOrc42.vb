Imports SaguFact

''' <summary>
''' Reads purchase order detail lines (Orc42Mov) together with the product description from
''' INV20PRD.
''' </summary>
Public Class ClOrc42
    '
    ' Programa ClOrc42.vb 
    ' Variables y metodos para el Detalle de Item del Movimiento de Ordenes de Compra
    ' Fecha:  N/A
    ' Actualizacion: 09/03/2021
    '
    Dim strTabla, strCampos, strValores, strFiltro, strOrden As String
    '
    Public Dt42d As DataTable = Nothing  ' Tabla para presentar en Grillas
    Public Existe As Boolean = False ' Indica que Existe el Registro
    Public IOerror As Boolean = False ' Indica si Hay Error en el Ultimo Acceso
    Public HayError As Boolean = False ' Indica si Hay Error en el Ultimo Acceso
    Public TxtError As String = ""
    Public PrgTitulo As String = " ClOrc42 - Mov. Interno de Ordenes de Compra (Detalle)" 'Descripcion de la Conexion
    '
    ' Variables del Registro
    '
    Public O42Cia As Int32 = 0  ' Numero de Compania
    Public O42Age As Int32 = 0  ' Numero de Agencia
    Public O42Doc As Int32 = 0  ' Numero de Documento 
    Public O42Prv1 As Int32 = 0  ' Numero de Proveedor Principal
    Public O42Tip As Int32 = 0  ' Tipo de Producto
    Public O42Cod As Int32 = 0  ' Codigo del Producto
    Public O42Prv As Int32 = 0  ' Codigo del Proveedor
    Public O42Fab As String = " "  ' Codigo de Fabricacion
    Public O42Seq As Int32 = 0  ' Sequencia (si se repite el item)
    '
    Public O42Cara As Int32 = 0  ' Caracteristica
    Public O42Para As Decimal = Nothing  ' Parametro
    Public O42Can1 As Int32 = 0  ' Cantidad de Elementos
    Public O42Can2 As Int32 = 0  ' Cantidad de Circulacion
    Public O42CosU As Decimal = Nothing  ' Costo Unitario
    Public O42CosT As Decimal = Nothing  ' Costo Total
    Public O42TEmb As Decimal = Nothing  ' Costo Emb.
    Public O42Fob1 As Decimal = Nothing  ' Costo Fob. Nac.
    Public O42Fob2 As Decimal = Nothing  ' Costo Fob. Total
    Public O42TFob As Decimal = Nothing  ' Total Fob.
    Public O42TFle As Decimal = Nothing  ' Total Flete
    Public O42TSgr As Decimal = Nothing  ' Total Seguro
    Public O42TCif As Decimal = Nothing  ' Total CIF
    Public O42Tara As Decimal = Nothing  ' Total Arancel
    Public O42Tadu As Decimal = Nothing  ' Total Ad-Uarem
    Public O42Tran As Decimal = Nothing  ' Total Transporte
    Public O42TGas As Decimal = Nothing  ' Total Gastos
    Public O42Tota As Decimal = Nothing  ' Total Total
    Public O42TotU As Decimal = Nothing  ' Total Unitario
    Public O42Impt As Decimal = Nothing  ' Total Impuestos
    '
    Public O42Liqu As Int32 = 0  ' Liquidacion Cerrada
    Public O42Facp As Int32 = 0  ' Facturacion Parcial
    Public O42FPvp As Int32 = 0  ' Facturacion de Precios
    Public O42St1 As Int32 = 0  ' Cerrar Item Para Cambios
    Public O42St2 As Int32 = 0  ' Cerrar Item para Anular
    Public O42Docn As Int32 = 0  ' Numero de Documento con la Nota de Credito

    Public I20Nam As String = " " ' Descripcion Del Producto
    '
    Dim tInv02a As String = "INV02Age "
    Dim tInv20p As String = "INV20PRD "
    Dim tOrc42m As String = "Orc42Mov "


    ''' <summary>
    ''' The company is taken from FacDTMem when the object is created; with engine 3 the table names
    ''' are qualified with the P01LInvD prefix.
    ''' </summary>
    Public Sub New()
        If Conex.parCualMotor = 3 Then
            tInv02a = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv02a
            tInv20p = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv20p
            tOrc42m = SegSagu.Wp01a.P01LInvD.Trim & "." & tOrc42m
        End If
        O42Cia = FacDTMem.ww01a.I01Cia
        strFiltro = ""
    End Sub


    ''' <summary>
    ''' Dt42d keeps every matching line for the grids; only the first row is loaded into the fields,
    ''' and when nothing matches the fields keep their previous values.
    ''' </summary>
    Public Sub LeeReg()
        '
        ' Rutina para Leer y detectar si el registro existe
        '
        Existe = False
        ' The left join keeps lines whose product is missing, so I20Nam can come back null; the
        ' trailing spaces in the table names separate the alias and the On clause.
        strTabla = tOrc42m + "a Left Join " & tInv20p & "On I20Cia=O42Cia and I20Tip=O42Tip and I20Cod=O42Cod "
        strCampos = "a.*, Trim(I20Nam) As I20Nam "
        Arma_Filtro()
        Dt42d = Conex.LeerDatos(strTabla, strCampos, strFiltro, "")
        If Dt42d.Rows.Count > 0 Then
            Existe = True
            Dim wr As DataRow = Dt42d.Rows(0)
            CargarRegistro(wr)
        End If
    End Sub

    Private Sub Arma_Filtro()
        ' The company is refreshed on every read, so any value set by the caller is overwritten.
        O42Cia = FacDTMem.ww01a.I01Cia
        strFiltro = "O42Cia = " & O42Cia
        ' A key left at zero is not filtered, e.g. O42Doc 0 with O42Age 2 returns every document
        ' of branch 2; Fab and Seq are never filtered.
        If O42Age > 0 Then strFiltro += " and O42Age = " & O42Age
        If O42Doc > 0 Then strFiltro += " and O42Doc = " & O42Doc
        If O42Prv1 > 0 Then strFiltro += " and O42Prv1 = " & O42Prv1
        If O42Tip > 0 Then strFiltro += " and O42Tip = " & O42Tip
        If O42Cod > 0 Then strFiltro += " and O42Cod = " & O42Cod
        If O42Prv > 0 Then strFiltro += " and O42Prv = " & O42Prv
    End Sub

    ''' <summary>
    ''' Every column must be present; a null in any numeric column throws on conversion.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        O42Cia = wr.Item("O42Cia")
        O42Age = wr.Item("O42Age")
        O42Doc = wr.Item("O42Doc")
        O42Prv1 = wr.Item("O42Prv1")
        O42Tip = wr.Item("O42Tip")
        O42Cod = wr.Item("O42Cod")
        O42Prv = wr.Item("O42Prv")
        O42Fab = wr.Item("O42Fab")
        O42Seq = wr.Item("O42Seq")
        '
        O42Cara = wr.Item("O42Cara")
        O42Para = wr.Item("O42Para")
        O42Can1 = wr.Item("O42Can1")
        O42Can2 = wr.Item("O42Can2")
        O42CosU = wr.Item("O42CosU")
        O42CosT = wr.Item("O42CosT")
        O42TEmb = wr.Item("O42TEmb")
        O42Fob1 = wr.Item("O42Fob1")
        O42Fob2 = wr.Item("O42Fob2")
        O42TFob = wr.Item("O42TFob")
        O42TFle = wr.Item("O42TFle")
        O42TSgr = wr.Item("O42TSgr")
        O42TCif = wr.Item("O42TCif")
        O42Tara = wr.Item("O42Tara")
        O42Tadu = wr.Item("O42Tadu")
        O42Tran = wr.Item("O42Tran")
        O42TGas = wr.Item("O42TGas")
        O42Tota = wr.Item("O42Tota")
        O42TotU = wr.Item("O42Totu")
        O42Impt = wr.Item("O42Impt")
        '
        O42Liqu = wr.Item("O42Liqu")
        O42Facp = wr.Item("O42Facp")
        O42FPvp = wr.Item("O42FPvp")
        O42St1 = wr.Item("O42St1")
        O42St2 = wr.Item("O42St2")
        O42Docn = wr.Item("O42Docn")
        ' A null name from the left join, or a missing column, falls to the catch and gets the
        ' placeholder text.
        Try
            I20Nam = wr.Item("I20nam")
        Catch ex As Exception
            I20Nam = "Revise Error de Falta de Nombre"
        End Try
    End Sub

    Public Sub GrabaReg()
        ' No se Usa
    End Sub

    Public Sub GrabaFromDt()
        ' Graba a partir del DataTable
        ' No se Usa
    End Sub

    Public Sub Modificar()
        ' No se Usa
    End Sub

    Public Sub EliminaReg()
        ' No se Usa
    End Sub

End Class
