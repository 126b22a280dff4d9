''' <summary>
''' Maintains the internal code table Con06i, whose rows are keyed by C06Ide and C06Aux; clCon06h
''' deletes all rows of a C06Ide when it removes that level. LeeReg fills Dt06i and loads the first
''' row into the public fields. GrabaReg, ModificarReg and EliminaReg write single rows or whole
''' groups and set CargarDatos. The three lookup methods filter Dt06i in memory and copy the matches
''' into Dt06w. Two of them read the whole table first when Dt06i is Nothing, while Crea_Dt_From_Dv
''' then returns with nothing found.
''' </summary>
Public Class clCon06i
   '--------------------------------------------------------------------------------------------------------
   '--   Entidad:  Con08aA
   '--   Titulo:   Maestro De Tablas De Codigo Internos
   '------------   Modificaciones   --------------------------------------------------------------------------
   '-- 11/02/2014 Se crea la clase Con01i con datos extraidos desde la entidad Con08aa  --
   '   ____|____1____|____2____|____3____|____4____|____5____|____6____|____7____|____8____|____9____|___0_
#Region "Variables De Entorno De Datos Como Tabla"
   Private strTabla As String
   Private strCampos As String
   Private strValores As String
   Private strFiltro As String
   Private strOrden As String

#End Region
#Region "Objetos Y Variables De Uso Para Ejecutar Tareas"
   ''' <summary>
   ''' Dt06w holds the matches of the last successful lookup. Only Crea_Dt_From_Dv resets it to
   ''' Nothing; the other lookups leave the previous table in place when nothing matches.
   ''' </summary>
   Public Dt06i As DataTable = Nothing : Public Dt06w As DataTable = Nothing
   Public Existe As Boolean = False : Public IOerror As Boolean : Public CargarDatos As Boolean = False
#End Region
#Region "Propiedades De La Tabla Con06i"
   Public C06Ide As Integer = 0 : Public C06Aux As Integer = 0
   Public C06Nom As String = " " : Public C06Feh As String = " " : Public C06Sys As String = " "
   Public C06Cia As Integer = 0 : Public C06Cod As Integer = 0
#End Region
   Private Con06h As String = "Con06h " : Private Con06i As String = "Con06i "
   Sub New()

      If SaguComun.Conex.parCualMotor = 3 Then
         Con06h = SaguComun.SegSagu.Wp01a.P01LConD.Trim & "." & Con06h
         Con06i = SaguComun.SegSagu.Wp01a.P01LConD.Trim & "." & Con06i
      End If

      strTabla = Con06i : strCampos = ""

   End Sub
   Public Sub LeeReg()
      Existe = False : strTabla = Con06i

      ' The name is trimmed in the query, so the loaded C06Nom and the rows searched by
      ' Ubicar_En_Dt_Nam carry no padding.
      strCampos = "C06Ide, C06Aux, Trim(C06Nom) as C06Nom, C06Feh, C06Sys, C06Cia, C06Cod"
      strFiltro = ""
      ' The Aux filter applies only inside a positive Ide, so Ide 0 with Aux 5 still reads the
      ' whole table.
      If C06Ide > 0 Then
         strFiltro = "C06Ide = " & C06Ide
         If C06Aux > 0 Then strFiltro &= " and C06Aux = " & C06Aux
      End If

      strOrden = " Order by C06Ide, C06Aux"

      Dt06i = SaguComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)

      If Dt06i.Rows.Count > 0 Then
         Existe = True
         Dim wr As DataRow = Dt06i.Rows(0)
         Call CargarRegistro(wr)
      End If
      Exit Sub
   End Sub
   Public Sub LeeTodo()

      ' Zeroing both keys makes LeeReg read every row.
      C06Ide = 0 : C06Aux = 0 : C06Nom = ""
      strFiltro = ""
      Call LeeReg()
      CargarDatos = False

   End Sub
   Public Sub CargarRegistro(ByRef wr As DataRow)
      '-- 11/02/2014  Cambio de Columnas: C08... a leer ahora C06...

      C06Ide = wr.Item("C06Ide")
      C06Aux = wr.Item("C06AUX")
      C06Nom = wr.Item("C06NOM")
      C06Feh = wr.Item("C06FEH")
      C06Sys = wr.Item("C06Sys")
      C06Cia = wr.Item("C06CIA")
      C06Cod = wr.Item("C06COD")

      Return
   End Sub
   Public Sub GrabaReg()

      ' The date and the 40-character limit are applied only on insert; ModificarReg writes the
      ' fields as they stand.
      Call Pon_Auditoria()

      strTabla = Con06i
      strCampos = "(C06Ide, C06Aux, C06Nom, C06Feh, C06Sys, C06Cia, C06Cod) "

      ' The numeric fields go in unquoted, and text values have their quotes doubled.
      strValores = "(" & C06Ide & "; " & C06Aux & "; " &
      "'" & Replace(C06Nom, "'", "''") & "'; " &
      "'" & Replace(C06Feh, "'", "''") & "'; " &
      "'" & Replace(C06Sys, "'", "''") & "'; " & C06Cia & "; " &
      C06Cod & ")"

      strValores = Separadores(strValores)

      IOerror = SaguComun.Conex.WritDatos(strTabla, strCampos, strValores)

      CargarDatos = True

   End Sub
   Public Sub ModificarReg()

      strTabla = Con06i

      strValores = "C06Nom = '" & Replace(C06Nom, "'", "''") & "'; " &
      "C06Feh = '" & Replace(C06Feh, "'", "''") & "'; " &
      "C06Sys = '" & Replace(C06Sys, "'", "''") & "'; " &
      "C06Cia = " & C06Cia & "; " &
      "C06Cod = " & C06Cod
      ' The keys are used only to select the row and are never changed by the update.
      strFiltro = "C06Ide = " & C06Ide & " And C06Aux = " & C06Aux

      strValores = Separadores(strValores)

      IOerror = SaguComun.Conex.UpdaDatos(strTabla, strValores, strFiltro)

      CargarDatos = True
   End Sub
   Public Sub EliminaReg()

      strTabla = Con06i
      strFiltro = "C06Ide = " & C06Ide
      ' With C06Aux at zero, every row of the C06Ide group is deleted.
      If C06Aux > 0 Then strFiltro &= " and C06Aux = " & C06Aux

      IOerror = SaguComun.Conex.DeltDatos(strTabla, strFiltro)

      CargarDatos = True

   End Sub
   Public Sub Ubicar_En_Dt(ByVal pIde As Integer, ByVal pAux As Integer)

      Existe = False

      Dim wIde As Integer = pIde
      Dim wAux As Integer = pAux

      ' The parameters were copied before this call, because LeeTodo zeroes C06Ide and C06Aux. A
      ' Dt06i left from a filtered LeeReg limits the search to those rows.
      If Dt06i Is Nothing Then Call LeeTodo()

      Dim wRow() As DataRow
      strFiltro = "C06Ide = " & wIde & " And C06Aux = " & wAux
      wRow = Dt06i.Select(strFiltro)
      If wRow.Count > 0 Then
         Existe = True
         CargarRegistro(wRow(0))
         ' The first match is loaded into the fields, and every match is copied to Dt06w.
         Dt06w = wRow.CopyToDataTable
      End If
      Exit Sub

   End Sub
   Public Sub Ubicar_En_Dt_Nam(ByVal pIde As Integer, pNam As String)

      Existe = False
      Dim Ide As Integer = pIde : Dim Nom As String = pNam.Trim()
      If Dt06i Is Nothing Then Call LeeTodo()

      Dim wRow() As DataRow
      ' A name that is empty after trimming selects the whole group. For example, Ide 2 and " caja
      ' " give "C06Ide = 2 And C06Nom like '%caja%'". The fields are not loaded here.
      strFiltro = "C06Ide = " & pIde
      ' The length test and the pattern both use the trimmed text; quotes are doubled for the
      ' DataTable expression.
      If Nom.Length > 0 Then strFiltro &= " And C06Nom like '%" & Replace(Nom, "'", "''") & "%'"
      wRow = Dt06i.Select(strFiltro)
      If wRow.Count > 0 Then
         Existe = True
         Dt06w = wRow.CopyToDataTable
      End If

      Exit Sub

   End Sub
   Public Sub Crea_Dt_From_Dv(ByVal pIde As Integer)

      Existe = False
      Dt06w = Nothing
      ' Nothing is read here, so without a prior load the method ends with Dt06w Nothing and
      ' Existe False.
      If Dt06i Is Nothing Then
         Return
      End If

      ' An Ide below 1 also leaves Dt06w Nothing.
      If pIde < 1 Then Return

      Dim wRow() As DataRow
      strFiltro = "C06Ide = " & pIde
      wRow = Dt06i.Select(strFiltro)
      If wRow.Count > 0 Then
         Existe = True
         Dt06w = wRow.CopyToDataTable
      End If

      Exit Sub

   End Sub

   Private Sub Pon_Auditoria()
      '--------------------------------------------------------------------------------------------------------
      C06Feh = SaguComun.ConDTMem.wCon00a.C00Hoy

      ' Names are cut to their first 40 characters, so a 45-character name loses its last 5.
      If C06Nom.Length > 40 Then C06Nom = C06Nom.Substring(0, 40)
      '--------------------------------------------------------------------------------------------------------
   End Sub

End Class
