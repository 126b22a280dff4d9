' Keeps one running text log per C11Ide in the Clt11b table. Arma_y_Graba drives the flow: it
' reads the stored text through LeeReg, puts the new entry with an operator and date header on top
' of it, and then uses Existe to choose between GrabaReg and ModificarReg. The public str fields
' hold the state of the current statement, and each method overwrites them before it calls
' SaguComun.Conex. The table name is fixed once in the constructor and reused by every statement.
Imports System.Data.SqlClient

Public Class ClClt11b

	Public strTabla As String
	Public strCampos As String
	Public strValores As String
	Public strFiltro As String
	Public strOrden As String
	Public StrLibre As String

	Public Dt11b As DataTable = Nothing
	Public Existe As Boolean = False
	Public IOerror As Boolean = False
	Public HayError As Boolean = False
	Public TxtError As String = ""
	Public PrgTitulo As String = " ClClt11b - Documento de CxC "

	Public wFilt As String
	Public wr() As DataRow
	Public dr As DataRow


	Public wFehDes As String = ""
	Public wFehHas As String = ""
	Public CanGrabados As Integer = 0
	Public LeeSoloPendientes As Boolean = False
	Public SavC11Mov As Decimal = 0
	Public CanFa1 As Integer = 0

	Public C11Ide As Integer = 0
	Public C11Tex As String = ""

	Dim w11User As String = " "
	Dim w11FMod As String = " "
	Dim wLinea As String = "____________________________________________________________"

	Dim tClt11b As String = "Clt11b "

	Public Sub New()

		' When the engine code is 3, the table name gets the P01LConD prefix, and every later
		' statement uses this prefixed name.
		If SaguComun.Conex.parCualMotor = 3 Then
			tClt11b = SaguComun.SegSagu.Wp01a.P01LConD + "." + tClt11b
		End If

		strTabla = tClt11b
		strCampos = "*"
		strFiltro = ""
		strOrden = ""

	End Sub

	Public Sub LeeReg(pIde As Integer)
		Existe = False
		' tClt11b ends in a space, so this gives "Clt11b a ", which is the table with an alias.
		strTabla = tClt11b + "a "
		strCampos = "C11Ide, Rtrim(C11Tex) as C11Tex "
		strFiltro = "C11Ide = " & pIde
		C11Tex = ""   ' se ocupa para que no salga la info en pantalla con anterioridad
		Dt11b = SaguComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, "")
		' If no row matches, Existe stays False and C11Tex stays empty, so the new entry becomes
		' the whole text.
		If Dt11b.Rows.Count > 0 Then
			Existe = True
			CargarRegistro(Dt11b.Rows(0))
		End If
	End Sub

	Public Sub CargarRegistro(ByRef wr As DataRow)

		C11Ide = wr("C11Ide")
		C11Tex = wr("C11Tex")
	End Sub

	Public Sub Arma_y_Graba(pIde As Integer, pTex As String)

		' HayError starts True, so blank input returns with the error flag set. At the end it
		' takes the value of IOerror.
		HayError = True

		Dim wTex As String = pTex.Trim
		Dim wCab As String
		If wTex.Length < 1 Then
			Return
		End If

		C11Ide = pIde
		' LeeReg replaces C11Tex with the stored history, or with an empty string when the row is
		' new.
		LeeReg(C11Ide)   ' Me trae el texto original y la Ide

		PonAuditoria()
		wCab = "Operator: " + w11User.Trim + ",  Date: " + w11FMod

		' The newest entry goes on top. For example, "Paid" over a stored "Old" becomes "Paid  ",
		' then the header, then the underscore line, then "Old", with CRLF between each part.
		wTex = pTex.Trim + "  " + vbCrLf + wCab + vbCrLf + wLinea + vbCrLf +
			   C11Tex
		C11Tex = wTex
		If Not Existe Then
			GrabaReg()
		Else
			ModificarReg()
		End If
		HayError = IOerror

	End Sub

	Public Sub GrabaReg()

		HayError = True

		strTabla = tClt11b
		strCampos = "(C11Ide, c11tEX)"
		' Doubling single quotes keeps the text inside the SQL string literal.
		strValores = "(" & C11Ide & ", '" & Replace(C11Tex, "'", "''") & "')"

		IOerror = SaguComun.Conex.WritDatos(strTabla, strCampos, strValores)

	End Sub

	Public Sub ModificarReg()
		strTabla = tClt11b
		strValores = "C11Tex = '" & Replace(C11Tex, "'", "''") & "'"
		strFiltro = "C11Ide = " & C11Ide
		IOerror = False
		IOerror = SaguComun.Conex.UpdaDatos(strTabla, strValores, strFiltro)
	End Sub

	Public Sub EliminaReg(pIde As Integer)
		IOerror = False
		strTabla = tClt11b
		strFiltro = "C11Ide = " & pIde
		IOerror = SaguComun.Conex.DeltDatos(strTabla, strFiltro)
	End Sub

	Public Sub PonAuditoria()
		w11User = SaguComun.SegSagu.Wp03a.P03aNombre.Trim()
		' The operator name is capped at 20 characters.
		If w11User.Length > 20 Then
			w11User = w11User.Substring(0, 20)
		End If
		w11FMod = SaguComun.ClinDTMem.wg00.G00Hoy
	End Sub

End Class
