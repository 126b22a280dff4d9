''' <summary>
''' Maintains the level table Con06h: it reads one level or all of them into Dt06h, and it inserts,
''' updates and deletes levels. It also finds a level in memory. Reads load the first row into
''' C06IdeH, C06NomH and C06CiaR through CargarRegistro. Writes set CargarDatos to True and reads
''' reset it to False. EliminaReg also removes the Con06i rows whose C06Ide equals the level, then
''' re-reads every level. Ubicar_En_Dt queries the database only when Dt06h has not been loaded;
''' otherwise it searches the rows already held.
''' </summary>
Public Class clCon06h
   '--------------------------------------------------------------------------------------------------------
   '--   Entidad:  Con06h
   '--   Titulo:   Niveles De Auxiliar en Maestro de Codigos de Codigos de
   '--               Auxiliares (Ej: Nivel "Codigo Mvto" )
   '------------   Modificaciones   --------------------------------------------------------------------------
   '   ____|____1____|____2____|____3____|____4____|____5____|____6____|____7____|____8____|____9____|___0_
#Region "Variables De Entorno De Datos Como Tabla"
   Private strTabla As String
   Private strCampos As String
   Private strValores As String
   Private strFiltro As String
   Private strOrden As String
   '--------------------------------------------------------------------------------------------------------
#End Region
#Region "Objetos Y Variables De Uso Para Ejecutar Tareas"
   Public Dt06h As DataTable = Nothing
   ''' <summary>
   ''' CargarDatos marks that a write happened after the last LeeReg.
   ''' </summary>
   Public Existe As Boolean = False : Public IOerror As Boolean : Public CargarDatos As Boolean = False
   '--------------------------------------------------------------------------------------------------------
#End Region
#Region "Propiedades De La Tabla Con06h"
   ''' <summary>
   ''' C06CiaR starts as "S" until a row or the caller replaces it.
   ''' </summary>
   Public C06IdeH As Integer = 0 : Public C06NomH As String = " " : Public C06CiaR As String = "S"
#End Region
   Private Con06h As String = "Con06h " : Private Con06i As String = "Con06i "
   Sub New()
      If SaguComun.Conex.parCualMotor = 3 Then
         Con06h = SaguComun.SegSagu.Wp01a.P01LConD.Trim & "." & Con06h
         Con06i = SaguComun.SegSagu.Wp01a.P01LConD.Trim & "." & Con06i
      End If

      strTabla = Con06h : strCampos = "*"
   End Sub
   Public Sub LeeReg()
      Existe = False : strTabla = Con06h : strCampos = "*"
      strFiltro = ""
      ' With C06IdeH at zero there is no filter, so every level is read.
      If C06IdeH > 0 Then strFiltro = "C06IdeH = " & C06IdeH
      strOrden = " Order by C06IdeH"

      Dt06h = SaguComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)

      If Dt06h.Rows.Count > 0 Then
         Existe = True
         Dim wr As DataRow = Dt06h.Rows(0)
         Call CargarRegistro(wr)
      End If
      CargarDatos = False
   End Sub
   Public Sub Lee_Todos()

      ' Clearing C06IdeH makes LeeReg read all levels; afterwards the fields hold the lowest
      ' C06IdeH.
      C06IdeH = 0 : strFiltro = ""
      Call LeeReg()

   End Sub
   Public Sub CargarRegistro(ByRef wr As DataRow)

      C06IdeH = wr.Item("C06IDEH")
      ' None of these columns is tested for DBNull.
      C06NomH = wr.Item("C06NOMH")
      C06CiaR = wr.Item("C06CIAR")

      Return
   End Sub
   Public Sub GrabaReg()

      strTabla = Con06h
      strCampos = "(C06IDEH, C06NOMH, C06CIAR) "

      strValores = "(" & C06IdeH & "; " &
      "'" & Replace(C06NomH, "'", "''") & "'; " &
      "'" & Replace(C06CiaR, "'", "''") & "')"

      ' Same as elsewhere: outside quoted text commas to periods first, then semicolons become the
      ' separators.
      strValores = Separadores(strValores)

      IOerror = SaguComun.Conex.WritDatos(strTabla, strCampos, strValores)
      CargarDatos = True

   End Sub
   Public Sub ModificarReg()

      strTabla = Con06h

      ' Only the name and C06CiaR are updated; C06IdeH serves as the key in the filter.
      strValores = "C06NOMH = '" & Replace(C06NomH, "'", "''") & "'; " &
      "C06CIAR = '" & Replace(C06CiaR, "'", "''") & "'"

      strFiltro = "C06IdeH = " & C06IdeH

      strValores = Separadores(strValores)

      IOerror = SaguComun.Conex.UpdaDatos(strTabla, strValores, strFiltro)
      CargarDatos = True

   End Sub
   Public Sub EliminaReg()

      strTabla = Con06h
      strFiltro = "C06IdeH = " & C06IdeH
      IOerror = SaguComun.Conex.DeltDatos(strTabla, strFiltro)

      ' The second delete removes every Con06i row of this level. IOerror is overwritten, so
      ' afterwards it holds only this delete's result.
      strTabla = Con06i
      strFiltro = "C06Ide = " & C06IdeH
      IOerror = SaguComun.Conex.DeltDatos(strTabla, strFiltro)

      ' The re-read refreshes Dt06h and the fields after the deletion and leaves CargarDatos
      ' False.
      Call Lee_Todos()

   End Sub
   Public Sub Ubicar_En_Dt(ByVal pGru As Integer)

      Existe = False

      ' Zeroing C06IdeH first makes a needed LeeReg load every level rather than the last one
      ' read. If nothing matches, C06IdeH stays 0 while the other fields keep their old values.
      C06IdeH = 0
      If Dt06h Is Nothing Then Call LeeReg()

      Dim wRow() As DataRow
      strFiltro = "C06IdeH = " & pGru
      ' The search runs only on rows already in Dt06h; if an earlier LeeReg was filtered, other
      ' levels are not found.
      wRow = Dt06h.Select(strFiltro)
      If wRow.Count > 0 Then
         Existe = True
         CargarRegistro(wRow(0))
      End If
      Exit Sub

   End Sub

End Class
