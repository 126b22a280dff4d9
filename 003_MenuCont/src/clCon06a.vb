''' <summary>
''' Reads, inserts and deletes rows of the auxiliary-code master for one company, and keeps the
''' current row in the public C06 fields. LeeReg builds a filter from C06Cia and any positive C06Ide
''' and C06Aux, fills Dt06a and loads the first row through CargarRegistro. GrabaReg stamps the
''' date, rebuilds C06AuxE and inserts the fields as a new row, and EliminaReg deletes by all three
''' keys. The private str fields are shared scratch that each method rebuilds before handing them to
''' SaguComun.Conex.
''' </summary>
Public Class clCon06a
   '--------------------------------------------------------------------------------------------------------
   '--   Entidad:  Con06a
   '--   Titulo:   Maestro De Codigos Auxiliares En Detallado De Movimientos
   '--               (Ej: Tipo y Codigo de Mvto.)
   '------------   Modificaciones   --------------------------------------------------------------------------
   '   ____|____1____|____2____|____3____|____4____|____5____|____6____|____7____|____8____|____9____|___0_
#Region "Variables De Entorno De Datos Como Tabla"
   Private strTabla As String
   Private strCampos As String
   Private strValores As String
   Private strFiltro As String
   Private strOrden As String
   Private strLibre As String
   '--------------------------------------------------------------------------------------------------------
#End Region
#Region "Objetos Y Variables De Uso Para Ejecutar Tareas"
   Public Dt06a As DataTable = Nothing : Public Existe As Boolean = False
   Public IOerror As Boolean = False : Public HayError As Boolean = False : Public TxtError As String = ""
   '--------------------------------------------------------------------------------------------------------
#End Region
#Region "Propiedades De La Tabla Con06a"
   Public C06Cia As Integer = 0
   Public C06Ide As Integer = 0
   Public C06Aux As Integer = 0
   Public C06Nom As String = " "
   Public C06Feh As String = " "
   Public C06AuxE As String = ""
   Public C06NomH As String = " "
   '--------------------------------------------------------------------------------------------------------
#End Region
   ''' <summary>
   ''' The trailing space in each table name leaves room for an alias. When parCualMotor is 3, the
   ''' constructor prefixes both names with P01LConD and a dot.
   ''' </summary>
   Private Con06h As String = "Con06h " : Private Con06a As String = "Con06Aux "
   Private wFilt As String
   Private wRow() As DataRow
   Sub New()
      If SaguComun.Conex.parCualMotor = 3 Then
         Con06h = SaguComun.SegSagu.Wp01a.P01LConD.Trim & "." & Con06h
         Con06a = SaguComun.SegSagu.Wp01a.P01LConD.Trim & "." & Con06a
      End If

      strTabla = Con06a : strCampos = "" : strFiltro = ""

   End Sub
   Public Sub LeeReg()
      ' Appending "a " gives "Con06Aux a ", so the "a.*" field list refers to this alias.
      Existe = False : strTabla = Con06a & "a " : strFiltro = "C06CIA = " & C06Cia
      ' A zero key is left out of the filter, so several rows can match and only the first in key
      ' order is loaded. For example, Cia 1, Ide 0 and Aux 5 give "C06CIA = 1 And C06Aux = 5".
      If C06Ide > 0 Then strFiltro &= " And C06Ide = " & C06Ide
      If C06Aux > 0 Then strFiltro &= " And C06Aux = " & C06Aux

      strCampos = "a.*"
      strOrden = "Order By C06Cia, C06Ide, C06Aux"

      ' Dt06a keeps every matching row, although only the first one reaches the fields.
      Dt06a = SaguComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)

      If Dt06a.Rows.Count > 0 Then
         Existe = True
         Dim wr As DataRow = Dt06a.Rows(0)
         Call CargarRegistro(wr)
      End If

      Exit Sub
      '--------------------------------------------------------------------------------------------------------

   End Sub
   Public Sub CargarRegistro(ByRef wr As DataRow)

      C06Cia = wr.Item("C06CIA")
      C06Ide = wr.Item("C06IDE")
      C06Aux = wr.Item("C06AUX")
      ' Only C06NomH is tested for DBNull, where it becomes a single space; the other columns are
      ' assigned directly.
      C06Nom = wr.Item("C06NOM")
      C06Feh = wr.Item("C06FEH")
      C06AuxE = wr.Item("C06AuxE")
      If IsDBNull(wr.Item("C06NomH")) Then
         C06NomH = " "
      Else
         C06NomH = wr.Item("C06NomH")
      End If

      Return

   End Sub
   Public Sub GrabaReg()

      ' Any date the caller set is replaced by C00Hoy before the insert.
      C06Feh = SaguComun.ConDTMem.wCon00a.C00Hoy
      ' C06AuxE is recomputed on every insert, so the stored value always follows the C06Ide and
      ' C06Aux being written.
      Call Arma_Aux_E()

      strTabla = Con06a
      ' C06NomH is read by CargarRegistro but is not part of the insert.
      strCampos = "(C06CIA, C06IDE, C06AUX, C06NOM, C06FEH, C06AUXE)"

      strValores = "(" & C06Cia & "; " & C06Ide & "; " & C06Aux & "; " &
      "'" & Replace(C06Nom, "'", "''") & "'; " &
      "'" & Replace(C06Feh, "'", "''") & "'; " &
      "'" & Replace(C06AuxE, "'", "''") & "')"

      ' Commas become periods before semicolons become the separators; in the other order the
      ' separators would turn into periods. A comma in the name or date is stored as typed.
      strValores = Separadores(strValores)

      IOerror = SaguComun.Conex.WritDatos(strTabla, strCampos, strValores)

      Exit Sub
   End Sub
   Public Sub EliminaReg()

      strTabla = Con06a
      ' All three keys are always used; a zero key matches rows whose value is 0 rather than being
      ' skipped.
      strFiltro = "C06CIA = " & C06Cia & " and C06Ide = " & C06Ide & " and C06Aux = " & C06Aux

      IOerror = SaguComun.Conex.DeltDatos(strTabla, strFiltro)

      Exit Sub
      '--------------------------------------------------------------------------------------------------------


   End Sub
   ''' <summary>
   ''' Builds C06AuxE as the Ide padded to two digits, a dash, then the Aux padded to seven digits.
   ''' For example, Ide 3 and Aux 45 give "03-0000045".
   ''' </summary>
   Private Sub Arma_Aux_E()
      '--------------------------------------------------------------------------------------------------------
      Dim wAuxI As String = C06Aux
      C06AuxE = C06Ide
      ' Only one zero is added, and only below two characters, so an Ide of 100 stays "100".
      If C06AuxE.Length < 2 Then C06AuxE = "0" & C06AuxE
      C06AuxE &= "-"

      ' The text is prefixed with seven zeros and then the last seven characters are kept; an Aux
      ' longer than seven digits skips this step and is kept whole.
      If wAuxI.Length < 7 Then
         wAuxI = "0000000" & wAuxI
         wAuxI = wAuxI.Substring(wAuxI.Length - 7, 7)
      End If
      C06AuxE &= wAuxI

   End Sub

End Class
