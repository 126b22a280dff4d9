' Reads and writes Clt12a rows, each tied to a Clt11a header through C12Id11. Reads join Clt11a
' for the header fields, Ges11 for the client name and Inv05t for transaction names. LeeReg and
' EliminaReg build their filter from whichever key fields are set, and CargarRegistro copies the
' first returned row into the public fields, using defaults for joined columns that are missing.
' GrabaReg gets an id when needed and inserts through Separadores. Lee_Para_Asientos_Contables
' finds rows that have no voucher yet, and Coloca_Comprobante_En_Clt12a then stamps them from
' Con17Det. ResumenDeCobranza totals amounts by transaction.
Imports System.Data.SqlClient

Public Class ClClt12a

	Public strTabla As String
	Public strCampos As String
	Public strValores As String
	Public strFiltro As String
	Public strOrden As String

	Public Dt12a As DataTable = Nothing
	Public dr As DataRow
	Public Existe As Boolean = False
	Public IOerror As Boolean = False
	Public HayError As Boolean = False
	Public TxtError As String = ""
	Public PrgTitulo As String = " ClClt12 - Documento de CxC "

	Public wFehDes As String = ""
	Public wFehHas As String = ""

	Public C12Ide As Integer = 0
	Public C12Id11 As Integer = 0
	Public C12Cia As Integer = 0
	Public C12Clt As Integer = 0
	Public C12Age As Integer = 0
	Public C12Trn As Integer = 0
	Public C12Doc As Integer = 0
	''' <summary>
	''' The date defaults to G00Hoy at the moment the object is constructed.
	''' </summary>
	Public C12Feh As String = SaguComun.ClinDTMem.wg00.G00Hoy
	Public C12Mon As Decimal = 0
	Public C12Cpb As Integer = 0
	Public C12User As String = " "
	Public C12FMod As String = " "

	'AGREGADO EN FORMA MOMENTANEA DESDE Clt11a PARA PODER GENERAR EL LIBRO AUXILIAR DE INGRESOS
	Public C11Fac As Integer = 0
	Public C11Feh As String = " "

	Public G11NamClt As String = " "

	Public I05Nom As String = " "
	Public I05Abr As String = " "
	Public I05Que As Integer = 0

	Dim tClt11a As String = "Clt11a "
	Dim tClt12a As String = "Clt12a "
	Dim tInv05t As String = "Inv05t "
	Dim tGes11c As String = "Ges11 "
	Dim tCon17d As String = "Con17Det "

	Public Sub New()
		C12Cia = SaguComun.ClinDTMem.wg01.G01CIA
		strTabla = "Clt12a"
		strCampos = "*"
	End Sub

	Public Sub LeeReg()
		Existe = False
		strTabla = tClt12a + "a Left Join " + tClt11a + "c on c.C11Ide = a.C12Id11 Left Join " + tGes11c + "g on g.G11Cod = a.C12Clt Left Join " + tInv05t + "t on t.I05Trn = a.C12Trn "
		strCampos = "a.*, c.C11Fac, C11Feh, (RTrim(t.I05Nom)) as I05Nom, (RTrim(t.I05Abr)) as I05Abr, I05Que, (Rtrim(g.G11Nam) + ' ' + Rtrim(g.G11Ape)) as G11NamClt "
		' Filter precedence is C12Ide first, then C12Id11, then the company plus each optional
		' field above zero. For example, with C12Cia=1, C12Clt=5 and nothing else set, the filter
		' is "C12CIA=1 and C12Clt = 5".
		If C12Ide > 0 Then
			strFiltro = "C12Ide = " & C12Ide
		Else
			If C12Id11 > 0 Then
				strFiltro = "C12Id11 = " & C12Id11
			Else
				strFiltro = "C12CIA=" & C12Cia
				If C11Fac > 0 Then
					strFiltro &= " and C11Fac = " & C11Fac
				End If
				If C12Age > 0 Then
					strFiltro &= " and C12AGE = " & C12Age
				End If
				If C12Clt > 0 Then
					strFiltro &= " and C12Clt = " & C12Clt
				End If
				If C12Trn > 0 Then
					strFiltro &= " and C12Trn = " & C12Trn
				End If
				' The date bounds are compared as strings and include both ends.
				If wFehDes.Length > 0 Then
					strFiltro &= " and C12Feh >= '" & Replace(wFehDes, "'", "''") & "'"
				End If
				If wFehHas.Length > 0 Then
					strFiltro &= " and C12Feh <= '" & Replace(wFehHas, "'", "''") & "'"
				End If
			End If
		End If
		' CargarRegistro loads the first row in this order.
		strOrden = "Order by C12Cia, C12Age, C12Clt, C12Id11, C12Trn"
		Dt12a = SaguComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
		If Dt12a.Rows.Count > 0 Then
			Existe = True
			CargarRegistro(Dt12a.Rows(0))
		End If
	End Sub

	''' <summary>
	''' Reads rows dated up to pFeh whose C12Cpb is still 0. No fields are loaded; the caller walks
	''' Dt12a. Ges11 is not joined here.
	''' </summary>
	Public Sub Lee_Para_Asientos_Contables(ByRef pCia As Integer, ByRef pFeh As String)
		Existe = False
		strTabla = tClt12a + "a Left Join " + tClt11a + "c on c.C11Ide = a.C12Id11 Left Join " + tInv05t + "t on t.I05Trn = a.C12Trn "
		strCampos = "a.* , c.C11Fac, C11Feh, (RTrim(t.I05Nom)) as I05Nom, (RTrim(t.I05Abr)) as I05Abr, I05Que "
		strFiltro = "a.C12CIA = " & pCia & " And a.C12Feh <= '" & Replace(pFeh, "'", "''") & "' and a.C12Cpb = 0 "
		strOrden = "Order by a.C12Cia, a.C12Trn, a.C12Feh, a.C12Ide"
		Dt12a = SaguComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
		If Dt12a.Rows.Count > 0 Then
			Existe = True
		End If
	End Sub

	''' <summary>
	''' wFehDes and wFehHas must be set, because both are used whatever their value. Rows with
	''' I05Que 11–19 are summed into C12Money and rows with I05Que 20 or more into C12Adjust, with
	''' the sign flipped. For example, C12Mon values of -50 and -30 give 80. Rows below 11 are left
	''' out.
	''' </summary>
	Public Sub ResumenDeCobranza(ByRef pClt As Integer)
		C12Cia = SaguComun.ClinDTMem.wg01.G01CIA
		Existe = False
		strFiltro = "C12Cia = " & C12Cia & " And C12Feh >= '" & Replace(wFehDes, "'", "''") & "' and C12Feh <= '" & Replace(wFehHas, "'", "''") & "'"
		If pClt > 0 Then
			strFiltro = strFiltro & " and C12Clt = " & pClt
		End If
		Dim q As String = "Select C12Cia, C12Trn, RTrim(I05Nom) As I05Nom, RTrim(I05Abr) As I05Abr, I05Que, Sum(C12Mon * -1) As C12Money, 0.0 As C12Adjust From " + tClt12a + "a Left Join " + tInv05t + "b on b.I05Trn = a.C12Trn where " + strFiltro + " and I05Que >= 11 and I05Que <= 19 Group by  C12Cia, C12Trn, I05Nom, I05Abr, I05Que Union Select C12Cia, C12Trn, RTrim(I05Nom) As I05Nom, RTrim(I05Abr) As I05Abr, I05Que, 0.0 As C12Money, Sum(C12Mon * -1) As C12Adjust From " + tClt12a + "a Left Join " + tInv05t + "b on b.I05Trn = a.C12Trn where " + strFiltro + " and I05Que >= 20 Group by  C12Cia, C12Trn, I05Nom, I05Abr, I05Que Order by C12Trn"
		Dt12a = SaguComun.Conex.LeerLibre(q)
	End Sub

	Public Sub CargarRegistro(ByRef wr As DataRow)

		C12Ide = wr("C12Ide")
		C12Id11 = wr("C12Id11")
		C12Cia = wr("C12CIA")
		C12Clt = wr("C12Clt")
		C12Age = wr("C12AGE")
		C12Trn = wr("C12TRN")
		C12Doc = wr("C12Doc")
		C12Feh = wr("C12Feh")
		C12Mon = wr("C12Mon")
		C12Cpb = wr("C12Cpb")
		C12User = wr("C12User")
		C12FMod = wr("C12FMod")

		' The Clt11a columns exist only in joined reads. When they are missing, C11Fac becomes 0
		' and C11Feh falls back to C12Feh.
		Try
			C11Fac = wr("C11Fac")     ' DATOS DE CABECERA
			C11Feh = wr("C11Feh")

		Catch ex As Exception
			C11Fac = 0     ' DATOS DE CABECERA
			C11Feh = C12Feh

		End Try

		' Only LeeReg selects G11NamClt, so rows read by Lee_Para_Asientos_Contables take the
		' blank default.
		Try
			G11NamClt = wr("G11NamClt")
		Catch ex As Exception
			G11NamClt = " "

		End Try



		Try
			I05Nom = wr("I05Nom")
			I05Abr = wr("I05Abr")
			I05Que = wr("I05Que")
		Catch ex As Exception
			I05Nom = " "
			I05Abr = " "
			I05Que = 0
		End Try

	End Sub

	Public Sub GrabaReg()

		' HayError stays True unless both C12Ide and C12Id11 end up non-zero.
		HayError = True
		PonAuditoria()
		If C12Ide = 0 Then
			' DameNroPag is asked for a new id. If C12Ide is still 0 after the call, nothing is
			' written.
			SaguComun.ClinDTMem.wg00.DameNroPag(C12Ide)
		End If
		If C12Ide = 0 Then
			Return
		End If
		If C12Id11 = 0 Then
			Return
		End If

		HayError = False

		strTabla = tClt12a
		strCampos = "(C12Ide, C12Id11, C12CIA, C12CLT, C12AGE, C12TRN, C12Doc, C12Feh, C12Mon, C12Cpb, C12User, C12FMod)"
		' Semicolons separate the values because concatenating C12Mon uses the current culture,
		' where 12.5 may come out as "12,5".
		strValores = "(" & C12Ide & "; " & C12Id11 & "; " & C12Cia & "; " & C12Clt & "; " & C12Age & "; " & C12Trn & "; " & C12Doc & "; '" & Replace(C12Feh, "'", "''") & "'; " & C12Mon & "; " & C12Cpb & "; '" & Replace(C12User, "'", "''") & "'; '" & Replace(C12FMod, "'", "''") & "')"
		strValores = Separadores(strValores)

		IOerror = SaguComun.Conex.WritDatos(strTabla, strCampos, strValores)

	End Sub

	Public Sub ModificarInterno()
		IOerror = False
		' The order of the two replacements matters: commas become points before semicolons become
		' commas, otherwise the separators would end up as points. The replacement is skipped when
		' strValores has at most one character, which Coloca_Comprobante_En_Clt12a relies on.
		If strValores.Length > 1 Then
			strValores = Replace(strValores, ",", ".")
			strValores = Replace(strValores, ";", ",")
		End If
		IOerror = SaguComun.Conex.UpdaDatos(strTabla, strValores, strFiltro)
	End Sub
	Public Sub Coloca_Comprobante_En_Clt12a(pFecha As String)
		' The whole UPDATE…FROM statement goes in strTabla, with an empty value list and filter.
		' C12Cpb takes C17IdeCpb where C17Ref, the company and the date all match, only for rows
		' still at 0 and dated up to pFecha.
		strTabla = "Update a Set C12Cpb = C17IdeCpb From " + tCon17d + "b Inner join " + tClt12a + "a on a.C12Ide = C17Ref and a.C12Cia = C17Cia and a.C12Feh = C17Feh Where a.C12Cpb = 0 and C12Feh <= '" + Replace(pFecha, "'", "''") + "' "
		strValores = ""
		strFiltro = ""
		ModificarInterno()
	End Sub

	''' <summary>
	''' The filter precedence is the same as in LeeReg, without C11Fac or dates. With C12Ide,
	''' C12Id11, C12Age, C12Clt and C12Trn all 0, the filter is the company alone.
	''' </summary>
	Public Sub EliminaReg()
		IOerror = False
		strTabla = tClt12a
		If C12Ide > 0 Then
			strFiltro = "C12Ide = " & C12Ide
		Else
			If C12Id11 > 0 Then
				strFiltro = "C12Id11 = " & C12Id11
			Else
				strFiltro = "C12CIA=" & C12Cia
				If C12Age > 0 Then
					strFiltro &= " and C12AGE=" & C12Age
				End If
				If C12Clt > 0 Then
					strFiltro &= " and C12Clt=" & C12Clt
				End If
				If C12Trn > 0 Then
					strFiltro &= " and C12Trn=" & C12Trn
				End If
			End If
		End If
		IOerror = SaguComun.Conex.DeltDatos(strTabla, strFiltro)
	End Sub

	Public Sub ActualizarClt11a_NOSEUSA()
		strCampos = "Update " + tClt11a +
					"set C11mov = C12Cobrado, C11Upag = C12Feh From   Clt11a Left join Clt12a on C12Ide11 = C11Ide Where "
	End Sub


	Public Sub PonAuditoria()
		C12User = SaguComun.SegSagu.Wp03a.P03aNombre.Trim()
		' The user name is capped at 20 characters.
		If C12User.Length > 20 Then
			C12User = C12User.Substring(0, 20)
		End If
		C12FMod = SaguComun.ClinDTMem.wg00.G00Hoy
	End Sub

End Class
