' Runs a sales-by-product query over a date range and shows it in a grid with totals and a profit
' ratio. PrgIn3406c stores the caller's agency, type and dates, fixes the table names and opens
' the form modally. Each search goes from ValidarDatos through the Valida* readers into
' Lee_Ventas, which builds one SQL statement. Format_Data_Table then adds a ratio to each row, and
' Mostrar_Resultado and Muestra_Tot total the rows. The Sav* fields and the check boxes are state
' shared by every step, and grid clicks open detail forms using the last validated dates.
Imports System.Data.SqlClient
Imports System.Math
Imports SaguFact
Public Class In3406c
  '=======================================================
  'ANALISIS DE VENTA por ARTICULO
  '=======================================================
  Dim DtInv34a, DTw As DataTable
  Dim PrgTitulo As String = ": Consulta VENTA de Productos" 'Titulo de Presentacion(Agencia)
  ' ---------------------------------------
  ' Controles de Mensaje para el Usuario
  ' ---------------------------------------
  Dim TxtError As String = ""
  Dim HayError As Boolean = False

  ''' <summary>
  ''' The Sav* fields hold the filter values from the last validation and are read when the SQL is
  ''' built; zero or an empty string means no filter.
  ''' </summary>
  Dim SavCia As Integer = 0
  Dim SavAge As Integer = 0
  Dim SavDiv As Integer = 0
  Dim SavLin As Integer = 0
  Dim SavFab As String = ""
  Dim SavPrd As Integer = 0
  Dim SavClt As Integer = 0
  Dim SavDes As String = ""
  Dim SavHas As String = ""

  Dim wrkFecha As Date

  Dim strLibre As String = ""
  Dim strTabla As String 'Tabla y Claves de relacion Maestro-Detalle
  Dim strCampos As String 'Lista de Campos separados por Coma
  Dim strFiltro As String 'Where de Condiciones
  Dim strOrden As String 'Campos de Quiebre e instruccion 'Order by" de ordenamiento
  Dim strValores As String 'Para Campos Calculados usados con el Select

  Dim wCant As Integer

  ''' <summary>
  ''' Column totals of the current result. The B and D suffixes follow the column pairs, and CBUsd
  ''' chooses which set Muestra_Tot shows.
  ''' </summary>
  Dim wBruB, wIvaB, wNetB, wCosB As Decimal
  Dim wBruD, wIvaD, wNetD, wCosD As Decimal
  Dim wRata As Decimal

  ' -- Tablas Asociadas (se les antepone la libreria)
  Dim tInv21f As String = "INV21FAB "
  ''' <summary>
  ''' The trailing space matters because these names are joined directly to following SQL text, such
  ''' as "Group by" or "As f".
  ''' </summary>
  Dim tInv22e As String = "INV22Exi "
  Dim tInv34m As String = "INV34MOV "
  ''' <summary>
  ''' Entry point: sets up the form, applies a security check, loads the filters and then blocks in
  ''' ShowDialog until the form closes.
  ''' </summary>
  Public Sub PrgIn3406c(ByVal pAgeNro As Integer, ByVal pDivNro As Integer, ByVal pDes As String, ByVal pHas As String)
    Me.Text = Me.Name & ", Operador:" & SegSagu.Wp03a.P03aNombre.Trim & ", Nivel:" & SegSagu.Wp03a.P03aNIV

    Me.PrgTitulo = Me.Name & Me.PrgTitulo
    ' Must run exactly once before any query, because each call adds the library prefix to the
    ' table names again.
    Agregar_Lib()

    ' Levels above 2 are refused, so the form closes before any data is read.
    If SegSagu.Wp03a.P03aNIV > 2 Then
      TxtError = "Su nivel de Seguridad, no le permite acceso a este Modulo."
      MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
      Me.Close()
      Exit Sub
    End If

    'LLenar controles del Mantenimiento
    SavCia = FacDTMem.ww01a.I01Cia
    SavAge = pAgeNro
    SavDiv = pDivNro
    SavFab = ""
    SavDes = pDes
    SavHas = pHas

    LblCia.Text = FacDTMem.ww01a.I01Nom.Trim
    TxtI34Age.Text = SavAge
    TxtI34Div.Text = SavDiv

    ' Fecha Hasta: la recibida o la actual
    ' Fecha Desde: la recibida o el dia 01 del mes
    If SavHas.Length = 10 Then
      wrkFecha = SavHas
    Else
      wrkFecha = FacDTMem.ww00a.I00Hoy
    End If
    DateHasta.Value = wrkFecha
    ' Dates are kept as yyyy-MM-dd text so they can be placed in SQL literals and compared as
    ' strings.
    SavHas = String.Format("{0:yyyy-MM-dd}", wrkFecha)

    If SavDes.Length = 10 Then
      wrkFecha = SavDes
    Else
      ' With no start date, it moves back to day 1 of the end date's month; for example, on day 17
      ' DiaIni becomes -16, and AddDays(-16) gives day 1.
      Dim DiaIni As Integer = wrkFecha.Day
      If DiaIni > 1 Then
        DiaIni = (DiaIni - 1) * -1
        wrkFecha = wrkFecha.AddDays(DiaIni)
      End If
    End If
    DateDesde.Value = wrkFecha
    SavDes = String.Format("{0:yyyy-MM-dd}", wrkFecha)

    ' Checking CBCia here raises CheckedChanged when the box was unchecked, which clears the
    ' agency box and runs a first search before the dialog opens.
    If SavAge = 0 Then CBCia.Checked = True

    Me.ShowDialog()
  End Sub

  ''' <summary>
  ''' Normalises the library text box and qualifies the three table names with the library from
  ''' P01LInvD, giving the form library.TABLE.
  ''' </summary>
  Private Sub Agregar_Lib()
    Me.TxtLib.Text = Me.TxtLib.Text.Trim.ToUpper()

    If Me.TxtLib.Text.Length < 1 Then
      Me.TxtLib.Text = SegSagu.Wp01a.P01LInvD.Trim
    End If
    tInv21f = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv21f
    tInv22e = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv22e
    tInv34m = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv34m
  End Sub

  ''' <summary>
  ''' Runs the readers in order and stops at the first one that sets HayError; the query runs only
  ''' when all of them pass.
  ''' </summary>
  Private Sub ValidarDatos()
    Me.Cursor = Cursors.WaitCursor
    Me.Refresh()
    HayError = False
    'Agencia
    If Not HayError Then ValidaAge()

    'Tipo
    If Not HayError Then ValidaDiv()

    'Linea
    If Not HayError Then ValidaLin()

    'Producto
    If Not HayError Then ValidaPrd()

    'Fechas
    If Not HayError Then ValidaFeh()

    If Not HayError Then Lee_Ventas()

    Me.Cursor = Cursors.Default
    If HayError Then MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
  End Sub

  ''' <summary>
  ''' Resets SavAge to zero before reading so that an empty box means all agencies; the text
  ''' converts implicitly, and SoloNro_KeyPress limits typing to digits.
  ''' </summary>
  Private Sub ValidaAge()
    ''Numero de Agencia
    SavAge = 0
    If TxtI34Age.Text.Length > 0 Then
      SavAge = Me.TxtI34Age.Text
    End If

    If SavAge = 0 Then Me.TxtI34Age.Text = ""
  End Sub

  Private Sub ValidaDiv()
    ''Numero de Tipo 1-Producto 2-Equipos y 9-Servicios
    SavDiv = 0
    If TxtI34Div.Text.Length > 0 Then
      SavDiv = Me.TxtI34Div.Text
    End If

    If SavDiv = 0 Then Me.TxtI34Div.Text = ""
  End Sub

  Private Sub ValidaLin()
    ''Linea de Productos
    SavLin = 0
    If TxtCodLin.Text.Length > 0 Then
      SavLin = TxtCodLin.Text
    End If

    If SavLin = 0 Then Me.TxtCodLin.Text = ""
  End Sub

  ''' <summary>
  ''' A product code wins over a manufacturer code: when SavPrd is non-zero, TxtCodFab is cleared,
  ''' so SavFab stays empty.
  ''' </summary>
  Private Sub ValidaPrd()
    SavPrd = 0
    SavFab = ""
    If Me.TxtCodPrd.Text <> "" Then
      SavPrd = TxtCodPrd.Text
    End If

    If SavPrd = 0 Then
      Me.TxtCodPrd.Text = ""
    Else
      Me.TxtCodFab.Text = ""
    End If

    SavFab = ""
    If TxtCodFab.Text <> "" Then
      ' The manufacturer code is trimmed and upper-cased before it is used in the LIKE filter.
      TxtCodFab.Text = TxtCodFab.Text.Trim.ToUpper()
    End If
    If Me.TxtCodFab.Text <> "" Then
      SavFab = TxtCodFab.Text
    End If
  End Sub

  Private Sub ValidaFeh()
    wrkFecha = DateDesde.Value.Date
    SavDes = String.Format("{0:yyyy-MM-dd}", wrkFecha)
    wrkFecha = DateHasta.Value.Date
    SavHas = String.Format("{0:yyyy-MM-dd}", wrkFecha)

    ' String comparison works because the yyyy-MM-dd format sorts the same way as the dates
    ' themselves.
    If SavDes > SavHas Then
      TxtError = " Fecha DESDE mayor que Fecha HASTA "
      HayError = True
    End If

  End Sub

  ''' <summary>
  ''' Builds one statement with two CTEs: Ventas sums the movements per product, and Existe sums the
  ''' stock. These are left-joined to the product master, filtered and sorted.
  ''' </summary>
  Private Sub Lee_Ventas()
    'Lee sumarizacion de Ventas
    strOrden = "Group By I34Cia, I34Age, I34Tip, I34Cod, I34Prv "
    'Crear tabla Temporal con los Codigos de Productos segun Filtro de Venta 
    strLibre = ""
    ' Sum(I34Can * -1) reverses the sign of the movement quantities; for example, movements of -3
    ' and -2 give 5 sold.
    strLibre = "With Ventas as (Select I34Cia, I34Age, I34Tip, I34Cod, I34Prv, " & _
                   "Sum(I34Can * -1) as I34Vta, " & _
                   "Sum(I34Bru+I34Dc1+I34Dc2) as I34BruB, " & _
                   "Sum(I34Imv) as I34IvaB, " & _
                   "Sum(I34Net) as I34NetB, " & _
                   "Sum(I34BruD+I34Dc1D+I34Dc2D) as I34BruD, " & _
                   "Sum(I34ImvD) as I34IvaD, " & _
                   "Sum(I34NetD) as I34NetD, " & _
                   "Sum(I34Cot) as I34CosB, " & _
                   "Sum(I34CotD) as I34CosD " & _
               "From " & tInv34m
    strFiltro = "Where I34Cia = " & SavCia
    If CBCia.Checked Then
      strLibre = strLibre.Replace(", I34Age", "")
      strOrden = strOrden.Replace(", I34Age", "")
    Else
      If SavAge > 0 Then
        strFiltro += " And I34Age = " & SavAge
      End If
    End If

    'Filtro de Tipo de Producto(1-Productos, 2-Equipos, 9-Servicio)
    If SavDiv > 0 Then
      strFiltro += " and I34Tip = " & SavDiv
    End If

    'Filtros x Producto
    If SavPrd > 0 Then
      strFiltro += " And I34Cod = " & SavPrd
      ' A product-code filter also drops any manufacturer filter, matching ValidaPrd.
      SavFab = ""
    End If

    ''Filtro de Fechas
    strFiltro += " And I34Feh >= '" & SavDes & "' And I34Feh <= '" & SavHas & "'"

    ' Closes the Ventas CTE: the WHERE clause applies before grouping, and the comma leads into
    ' the Existe CTE.
    strLibre += " " & strFiltro & " " & strOrden & "), "

    'Sub-Tabla sumarizada por codigo de producto para obtener la suma de unidades existentes
    strCampos = "Existe as (Select I22Cia, I22Tip, I22Cod, I22Prv, I22Age, " & _
                    "Sum(I22Ex1+I22Ex2+I22Ex3+I22Ex7+I22Ex9) As I22Exi, " & _
                    "Sum(I22Min) As I22Min, " & _
                    "Sum(I22Max) As I22Max " & _
                "From " & tInv22e & "Group by I22Cia, I22Tip, I22Cod, I22Prv, I22Age) "
    ' Existe is summed across agencies in the same way when consolidated; the Replace removes
    ' I22Age from both the select and the Group By.
    If CBCia.Checked Then strCampos = strCampos.Replace(", I22Age", "")
    strLibre += strCampos
    strLibre += "Select v.I34Cia, v.I34Age, v.I34Tip, v.I34Cod, v.I34Prv, v.I34Vta, v.I34BruB, " & _
                "v.I34IvaB, v.I34NetB, v.I34BruD, v.I34IvaD, v.I34NetD, v.I34CosB, v.I34CosD, " & _
                "0.0 As I34RatB, 0.0 As I34RatD, "

    If CBCia.Checked Then strLibre = strLibre.Replace(", v.I34Age", ", 0 as I34Age")

    strLibre += "f.I21Fab, rtrim(f.I21Nam) As I21Nam, f.I21Lin, f.I21Cos, f.I21Cus, f.I21Cop, f.I21CopD, "

    strLibre += "e.I22Exi, e.I22Min, e.I22Max " & _
                "From Ventas as v " & _
                   "Left Join Existe As e " & _
                      "On e.I22Cia=v.I34Cia And e.I22Tip=v.I34Tip And e.I22Cod=v.I34Cod And e.I22Prv=v.I34Prv "
    ' Stock is matched per agency only when agencies are kept separate.
    If Not CBCia.Checked Then strLibre += " And e.I22Age=v.I34Age "

    strLibre += "Left Join " & tInv21f & "As f " & _
                   "On f.I21Cia=v.I34Cia And f.I21Tip=v.I34Tip And f.I21Cod=v.I34Cod And f.I21Prv=v.I34Prv And f.I21Sor=0 "

    ' Rows where quantity and both gross amounts are all zero are dropped; CBCanti also drops rows
    ' with zero quantity.
    strLibre += "Where v.I34Cia = " & SavCia & " And (v.I34Vta<>0 or v.I34BruB<>0 or v.I34BruD<>0)"
    'Ignorar registros con Cantidad Cero
    If CBCanti.Checked Then
      strLibre += " And v.I34Vta<>0"
    End If

    'Filtros Adicionales
    'Linea de Productos(0 = Todas)
    If SavLin > 0 Then
      ' The line and manufacturer filters test the joined master columns after grouping. Sales
      ' rows with no master match are excluded whenever either filter is active.
      strLibre += " And f.I21Lin = " & SavLin
    End If

    If SavFab <> "" Then
      ' Single quotes are doubled before the text goes into the LIKE literal.
      strLibre += " And f.I21Fab Like '%" & SavFab.Replace("'", "''") & "%'"
    End If

    strLibre += " Order by f.I21Fab "

    If Not CBCia.Checked Then strLibre += ", v.I34Age"

    ' The whole statement is passed as the first argument and the other three are empty. LeeInv34
    ' instead passes table, fields, filter and order separately.
    DtInv34a = Conex.LeerDatos(strLibre, "", "", "")

    Format_Data_Table()
    Mostrar_Resultado()
  End Sub
  ''' <summary>
  ''' Binds the result to the grid's predefined columns and fills the totals; an empty result shows
  ''' a message and sets every total to zero.
  ''' </summary>
  Private Sub Mostrar_Resultado()
    'Mostrar Resultado
    DGInv34.AutoGenerateColumns = False
    DGInv34.DataSource = DtInv34a

    If DtInv34a.Rows.Count < 1 Then
      TxtError = "No hay Registros para Mostrar"
      MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
      wCant = 0
      wBruB = 0
      wIvaB = 0
      wNetB = 0
      wCosB = 0
      wBruD = 0
      wIvaD = 0
      wNetD = 0
      wCosD = 0
    Else

      LblCanReg.Text = "Reg: " & DtInv34a.Rows.Count

      ' Compute returns the column sum, which is converted implicitly to the Integer or Decimal
      ' field.
      wCant = DtInv34a.Compute("Sum(I34Vta)", "")

      wBruB = DtInv34a.Compute("Sum(I34BruB)", "")
      wIvaB = DtInv34a.Compute("Sum(I34IvaB)", "")
      wNetB = DtInv34a.Compute("Sum(I34NetB)", "")
      wCosB = DtInv34a.Compute("Sum(I34CosB)", "")

      wBruD = DtInv34a.Compute("Sum(I34BruD)", "")
      wIvaD = DtInv34a.Compute("Sum(I34IvaD)", "")
      wNetD = DtInv34a.Compute("Sum(I34NetD)", "")
      wCosD = DtInv34a.Compute("Sum(I34CosD)", "")
    End If
    Muestra_Tot()
  End Sub

  ''' <summary>
  ''' Builds the same report as a single grouped query over the movements, joined to the master and
  ''' to a stock subquery. Users above level 2 get zero in the cost columns.
  ''' </summary>
  Private Sub LeeInv34()
    'Hay que juntar con Inv21 para los codigos de Fab
    Dim wInv21 As String = "Left Join " & tInv21f & _
                           "On I21Cia=I34Cia And I21Tip=I34Tip And I21Cod=I34Cod And I21Prv=I34Prv And I21Sor=0 "
    'tambien con Inv22 para las existencias actuales
    Dim wInv22 As String = "Left Join (Select I22Cia, I22Tip, I22Cod, I22Prv, I22Age, " & _
                    "Sum(I22Ex1+I22Ex2+I22Ex3+I22Ex7+I22Ex9) As I22Exi, " & _
                    "Sum(I22Min) As I22Min, " & _
                    "Sum(I22Max) As I22Max " & _
                "From " & tInv22e & "Group by I22Cia, I22Tip, I22Cod, I22Prv, I22Age) As c "
    If CBCia.Checked Then wInv22 = wInv22.Replace(", I22Age", "")
    wInv22 += "On c.I22Cia=I34Cia And c.I22Tip=I34Tip And c.I22Cod=I34Cod And c.I22Prv=I34Prv "
    If Not CBCia.Checked Then wInv22 += "And c.I22Age=I34Age "
    strTabla = tInv34m & wInv21 & wInv22

    ''Lista de Campos a extraer de la Tabla Existente
    strCampos = "I34Cia, "
    If CBCia.Checked Then
      strCampos += "0 As I34Age, "
    Else
      strCampos += "I34Age, "
    End If
    strCampos += "I34Div, I34Tip, I34Cod, I34Prv, " & _
                 "I21Fab, rtrim(I21Nam) As I21Nam, I21Lin, I21Cos, I21Cus, I21Cop, I21CopD, I22Exi, I22Min, I22Max, "

    strCampos += "Sum(I34Can * -1) As I34Vta, "

    strCampos += "Sum(I34Bru+I34Dc1+I34Dc2) As I34BruB, Sum(I34Imv) As I34IvaB, Sum(I34Net) As I34NetB, "

    strCampos += "Sum(I34BruD+I34Dc1D+I34Dc2D) As I34BruD, Sum(I34ImvD) As I34IvaD, Sum(I34NetD) As I34NetD, "

    If SegSagu.Wp03a.P03aNIV > 2 Then
      strCampos += "0.0 As I34CosB, 0.0 As I34CosD, "
    Else
      strCampos += "Sum(I34Cot) As I34CosB, Sum(I34CotD) As I34CosD, "
    End If
    strCampos += "0.0 As I34RatB, 0.0 As I34RatD "

    strFiltro = "I34Cia = " & SavCia
    If Not CBCia.Checked Then
      If SavAge > 0 Then
        strFiltro += " And I34Age = " & SavAge
      End If
    End If

    If SavPrd > 0 Then
      strFiltro += " And I34Cod = " & SavPrd
    End If
    If SavFab <> "" Then
      ' Filters on I34Fab and I34Div on the movement table, while Lee_Ventas uses the master
      ' manufacturer and I34Tip.
      strFiltro += " And I34Fab Like '%" & SavFab.Replace("'", "''") & "%'"
    End If
    If SavDiv > 0 Then
      strFiltro += " and I34Div = " & SavDiv
    End If
    If SavLin > 0 Then
      strFiltro += " and I21Lin = " & SavLin
    End If

    If SavDes <> "" Then
      strFiltro += " and I34Feh >= '" & SavDes & "'"
    End If

    If SavHas <> "" Then
      strFiltro += " and I34Feh <= '" & SavHas & "'"
    End If

    '' Group by para Sumarizar Item-Bin y Order para los datos en el GRID
    strOrden = "Group By I34Cia, I34Age, I34Div, I34Tip, I34Cod, I34Prv, I21Fab, I21Nam, I21Lin, I21Cos, I21Cus, I21Cop, I21CopD, I22Exi, I22Min, I22Max " & _
                "Order by I21Fab, I34Age "

    If CBCia.Checked Then
      strOrden = strOrden.Replace(", I34Age", "")
    End If

    DtInv34a = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)

    Format_Data_Table()

    'Mostrar Resultado
    DGInv34.AutoGenerateColumns = False
    DGInv34.DataSource = DtInv34a
    If DtInv34a.Rows.Count < 1 Then
      TxtError = "No hay Registros para Mostrar"
      MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
      wCant = 0
      wBruB = 0
      wIvaB = 0
      wNetB = 0
      wCosB = 0
      wBruD = 0
      wIvaD = 0
      wNetD = 0
      wCosD = 0

    Else

      LblCanReg.Text = "Reg: " & DtInv34a.Rows.Count

      wCant = DtInv34a.Compute("Sum(I34Vta)", "")

      wBruB = DtInv34a.Compute("Sum(I34BruB)", "")
      wIvaB = DtInv34a.Compute("Sum(I34IvaB)", "")
      wNetB = DtInv34a.Compute("Sum(I34NetB)", "")
      wCosB = DtInv34a.Compute("Sum(I34CosB)", "")

      wBruD = DtInv34a.Compute("Sum(I34BruD)", "")
      wIvaD = DtInv34a.Compute("Sum(I34IvaD)", "")
      wNetD = DtInv34a.Compute("Sum(I34NetD)", "")
      wCosD = DtInv34a.Compute("Sum(I34CosD)", "")
    End If
    Muestra_Tot()
  End Sub


  ''' <summary>
  ''' Writes the quantity total, then the gross, tax, net and cost totals for the chosen currency
  ''' set, and the ratio computed from that set.
  ''' </summary>
  Private Sub Muestra_Tot()
    LblCan.Text = wCant
    If Not CBUsd.Checked Then
      LblBru.Text = Format(wBruB, "N2")
      TxtIVA.Text = Format(wIvaB, "N2")
      TxtNet.Text = Format(wNetB, "N2")
      LblCos.Text = Format(wCosB, "N2")
      Cal_Rata(wBruB, wCosB, wRata)
    Else
      LblBru.Text = Format(wBruD, "N2")
      TxtIVA.Text = Format(wIvaD, "N2")
      TxtNet.Text = Format(wNetD, "N2")
      LblCos.Text = Format(wCosD, "N2")
      Cal_Rata(wBruD, wCosD, wRata)
    End If
    LblRat.Text = Format(wRata, "N2")
  End Sub

  ''' <summary>
  ''' Works out the ratio as gross divided by the negated cost; for example, gross 150 and cost -100
  ''' give 1.5. When either value is zero the ratio stays 0, which avoids dividing by zero.
  ''' </summary>
  Private Sub Cal_Rata(ByRef pBru As Decimal, ByRef pCos As Decimal, ByRef pRat As Decimal)
    ' Utilidad Neta
    pRat = 0.00
    ' Si no hay Costo de Venta (p.ej. Ingreso de Servicio Tecnico) no se Calcula el % de Utilidad
    If pBru <> 0 And pCos <> 0 Then
      pRat = pBru / (pCos * -1)
    End If
  End Sub
  ''' <summary>
  ''' Fills I34RatB and I34RatD for every row. Because VB copies ByRef row items back, the result
  ''' lands in the row, and AcceptChanges then marks the rows unchanged.
  ''' </summary>
  Private Sub Format_Data_Table()
    'Calcula el % de Utilidad de cada registro

    If DtInv34a.Rows.Count < 1 Then Exit Sub
    For Each x In DtInv34a.Rows
      Call Cal_Rata(x("I34BruB"), x("I34CosB"), x("I34RatB"))
      Call Cal_Rata(x("I34BruD"), x("I34CosD"), x("I34RatD"))
    Next x
    DtInv34a.AcceptChanges()

  End Sub


  ''' <summary>
  ''' Opens the movement detail for one product, using the date range from the last validated
  ''' search.
  ''' </summary>
  Private Sub Ver_Mov_Prd(ByVal pAge As Object, ByVal pTip As Object, ByVal pCod As Object, ByVal pPrv As Object, ByVal pFab As Object) 'Ver Movimiento del Producto
    Me.Cursor = Cursors.WaitCursor
    Dim Cons_Mov As New In3406a
    Cons_Mov.PrgIN3406a(pTip, pCod, pPrv, pFab, pAge, SavDes, SavHas)
    Me.Cursor = Cursors.Default
  End Sub

  Private Sub Ver_Existencia(ByVal pTip As Object, ByVal pCod As Object, ByVal pPrv As Object) 'Ver Existencia del Producto
    Me.Cursor = Cursors.WaitCursor
    Dim Cons_Exi As New IN2206c
    Cons_Exi.FactIN2206c(pTip, pCod, pPrv)
    Me.Cursor = Cursors.Default
  End Sub

  ''' <summary>
  ''' Hides this form while the cost form runs and shows it again when FactIN2901a returns.
  ''' </summary>
  Private Sub Modificar_Costo(ByVal pTip As Object, ByVal pCod As Object, ByVal pprv As Object)
    Me.Visible = False
    Dim mMod_Cos As New IN2901a
    mMod_Cos.FactIN2901a(pTip, pCod, pprv)
    Me.Visible = True
  End Sub


  Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
    ValidarDatos()
  End Sub


  ''' <summary>
  ''' Exports the grid's contents to a worksheet named after the form plus "-Ventas".
  ''' </summary>
  Private Sub BtnExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExcel.Click
    Me.Cursor = Cursors.WaitCursor
    Dim hoja As String = Me.Name & "-Ventas"
    Dim wExcel As New HsUtil.DgToExcel
    wExcel.HojaDeExcel(Conex.parSistema, DGInv34, hoja)
    Me.Cursor = Cursors.Default
  End Sub
  ''' <summary>
  ''' Shared by the four numeric boxes: digits and Backspace get through, and every other key is
  ''' dropped.
  ''' </summary>
  Private Sub SoloNro_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtI34Div.KeyPress, TxtI34Age.KeyPress, TxtCodLin.KeyPress, TxtCodPrd.KeyPress
    Dim k As Char
    k = e.KeyChar
    ' Backspace is allowed so that entries can be deleted.
    If (k >= "0"c AndAlso k <= "9"c) Or k = ChrW(Keys.Back) Then
      e.Handled = False
    Else
      e.Handled = True
    End If
  End Sub

  Private Sub DGInv34_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGInv34.CellClick
    If Me.DGInv34.RowCount < 1 Then Exit Sub
    Dim rowSel As Integer = e.RowIndex
    Dim columSel As Integer = e.ColumnIndex
    ' Clicks on a header row or row-header column are ignored.
    If rowSel < 0 Then Exit Sub
    If columSel < 0 Then Exit Sub
    Dim ColNom As String = Me.DGInv34.Columns(columSel).Name.Trim.ToUpper
    Dim wAge, wTip, wCod, wPrv As Integer
    ' The key values come from the current row and convert implicitly to Integer; the clicked
    ' column name decides the action.
    wAge = Me.DGInv34.CurrentRow.Cells("I34AGE").Value
    wTip = Me.DGInv34.CurrentRow.Cells("I34TIP").Value
    wCod = Me.DGInv34.CurrentRow.Cells("I34COD").Value
    wPrv = Me.DGInv34.CurrentRow.Cells("I34PRV").Value

    Dim wFab As String = Me.DGInv34.CurrentRow.Cells("I21FAB").Value.ToString
    If ColNom = "BTNMOD" Then
      Modificar_Costo(wTip, wCod, wPrv)
    ElseIf ColNom = "I34VTA" Then 'Mostrar Producto Detallado
      Me.Cursor = Cursors.WaitCursor
      Ver_Mov_Prd(wAge, wTip, wCod, wPrv, wFab)
      Me.Cursor = Cursors.Default
    ElseIf ColNom = "I22EXI" Then 'Mostrar Existencia del Producto
      Ver_Existencia(wTip, wCod, wPrv)
    ElseIf ColNom = "I21FAB" Then
      ' Copies the clicked value into the filter box for the next search; it does not re-run the
      ' query.
      Me.TxtCodFab.Text = Me.DGInv34.CurrentRow.Cells("I21FAB").Value.ToString
      Me.TxtCodFab.Focus()
    ElseIf ColNom = "I21LIN" Then
      Me.TxtCodLin.Text = Me.DGInv34.CurrentRow.Cells("I21LIN").Value.ToString
      Me.TxtCodLin.Focus()
    End If
  End Sub


  ''' <summary>
  ''' Clears and hides the agency box when consolidating, then re-runs the search at once so the
  ''' grid matches the new grouping.
  ''' </summary>
  Private Sub CBCia_CheckedChanged(sender As Object, e As EventArgs) Handles CBCia.CheckedChanged
    Me.TxtI34Age.Text = ""
    If Me.CBCia.Checked Then
      Me.TxtI34Age.Visible = False
    Else
      Me.TxtI34Age.Visible = True
    End If
    ValidarDatos()
  End Sub

  Private Sub CBMaxMin_CheckedChanged(sender As Object, e As EventArgs) Handles CBMaxMin.CheckedChanged
    Me.I22Min.Visible = False
    Me.I22Max.Visible = False
    If Me.CBMaxMin.Checked Then
      Me.I22Min.Visible = True
      Me.I22Max.Visible = True
    End If
  End Sub

  Private Sub CBCosto_CheckedChanged(sender As Object, e As EventArgs) Handles CBCosto.CheckedChanged
    Call Ver_Costos_Unit()
  End Sub

  ''' <summary>
  ''' Hides all unit-cost columns, then shows only the pair that matches the chosen currency, and
  ''' only when CBCosto is checked.
  ''' </summary>
  Private Sub Ver_Costos_Unit()
    I21Cos.Visible = False
    I21Cop.Visible = False
    I21Cus.Visible = False
    I21CopD.Visible = False
    If CBCosto.Checked Then
      If Not CBUsd.Checked Then
        I21Cos.Visible = True
        I21Cop.Visible = True
      Else
        I21Cus.Visible = True
        I21CopD.Visible = True
      End If
    End If

  End Sub


  ''' <summary>
  ''' Shows only the gross, cost and ratio columns of the chosen currency set, then refreshes the
  ''' unit-cost columns and the totals so they follow the same set.
  ''' </summary>
  Private Sub CBUsd_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBUsd.CheckedChanged
    I34BruB.Visible = False
    I34IvaB.Visible = False
    I34NetB.Visible = False
    I34CosB.Visible = False
    I34RatB.Visible = False
    I34BruD.Visible = False
    I34IvaD.Visible = False
    I34NetD.Visible = False
    I34CosD.Visible = False
    I34RatD.Visible = False
    If CBUsd.Checked Then
      I34BruD.Visible = True
      I34CosD.Visible = True
      I34RatD.Visible = True
    Else
      I34BruB.Visible = True
      I34CosB.Visible = True
      I34RatB.Visible = True
    End If
    If CBCosto.Checked Then Call Ver_Costos_Unit()
    Call Muestra_Tot()
  End Sub

  Private Sub BtnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalir.Click
    Me.Close()
  End Sub

End Class
