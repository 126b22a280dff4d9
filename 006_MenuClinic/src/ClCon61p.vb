' Maintains Con61p rows, one per company and transaction code, each joined to Inv05t for the
' transaction name and sign. LeeReg reads either one transaction or the whole company into Dt, and
' DtCompleto records which of the two happened. BuscarEnDt uses that flag to look up transactions
' in memory, reloading the full company table only when needed. Inserts and updates build their
' values with semicolons and pass them through Separadores.
Imports System.Data.SqlClient

Public Class ClCon61p

	Public strTabla As String
	Public strCampos As String
	Public strFiltro As String = ""
	Public strOrden As String = ""
	Public strValores As String = ""

	Public Dt As DataTable = Nothing
	''' <summary>
	''' This is True only after LeeReg ran with C61Trn = 0, meaning Dt holds every transaction of
	''' the company.
	''' </summary>
	Private DtCompleto As Boolean = False
	Public dr As DataRow()
	Public Existe As Boolean = False
	Public IOerror As Boolean = False
	Public HayError As Boolean = False
	Public TxtError As String = ""
	Dim PrgTitulo As String = "ClCon61p: Asientos Automaticos "

	Public C61CIA As Integer = 0
	Public C61Trn As Integer = 0
	Public C61Tip As Integer = 0
	Public C61Mon As String = " "
	Public C61Tax As String = " "
	Public C61Net As String = " "

	Public I05Nom As String = " "
	Public I05Sig As String = " "

	Dim tCon61p As String = "Con61p "
	Dim tInv05t As String = "Inv05t "

	Public Sub New()
		C61CIA = SaguComun.ClinDTMem.wg01.G01CIA

	End Sub

	Public Sub LeeReg()
		strTabla = tCon61p + "a Left Join " + tInv05t + "b On I05Trn = C61Trn "
		strCampos = "a.*, Trim(I05Nom) as I05Nom, I05Sig "
		strFiltro = "C61Cia = " & C61CIA
		If C61Trn > 0 Then
			strFiltro &= " and C61Trn = " & C61Trn
		End If

		strOrden = "Order by C61Cia, C61Trn"
		' For example, a read with C61Trn=7 sets this to False, so the next BuscarEnDt reloads the
		' full table.
		DtCompleto = Not (C61Trn > 0)
		Dt = SaguComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
		If Dt.Rows.Count > 0 Then
			Existe = True
			CargarRegistro(Dt.Rows(0))
		End If
	End Sub
	Public Sub CargarRegistro(ByRef wr As DataRow)
		C61CIA = wr("C61CIA")
		C61Trn = wr("C61Trn")
		C61Tip = wr("C61Tip")
		C61Mon = wr("C61Mon")
		C61Tax = wr("C61Tax")
		C61Net = wr("C61Net")
		' When the Inv05t columns are missing, the name becomes blank and the sign defaults to
		' "+".
		Try
			I05Nom = wr("I05Nom")
			I05Sig = wr("I05Sig")
		Catch ex As Exception
			I05Nom = " "
			I05Sig = "+"
		End Try


	End Sub
	Public Sub GrabaReg()
		strTabla = "Con61p"
		strCampos = "(C61CIA, C61Trn, C61Tip, C61Mon, C61Tax, C61Net)"
		strValores = "(" & C61CIA & "; " & C61Trn & "; " & C61Tip & "; '" & Replace(C61Mon, "'", "''") & "'; '" & Replace(C61Tax, "'", "''") & "'; '" & Replace(C61Net, "'", "''") & "')"
		' Semicolons stand in for separators until commas outside quoted text are turned into
		' points, then become the SQL commas; quoted text is kept as typed.
		strValores = Separadores(strValores)
		IOerror = SaguComun.Conex.WritDatos(strTabla, strCampos, strValores)
	End Sub
	''' <summary>
	''' The key columns are set to the same values the filter matches, so this method cannot move a
	''' row to another key.
	''' </summary>
	Public Sub ModificarReg()
		strTabla = "Con61p"
		strValores = "C61CIA = " & C61CIA & "; C61Trn = " & C61Trn & "; C61Tip = " & C61Tip & "; C61Mon = '" & Replace(C61Mon, "'", "''") & "'; C61Tax = '" & Replace(C61Tax, "'", "''") & "'; C61Net = '" & Replace(C61Net, "'", "''") & "'"
		strFiltro = "C61Cia = " & C61CIA & " and C61Trn = " & C61Trn
		ModificarInterno()
	End Sub

	Public Sub ModificarInterno()
		IOerror = False
		' Callers that fill strValores directly must separate fields with semicolons, because
		' Separadores turns them into commas.
		strValores = Separadores(strValores)
		IOerror = SaguComun.Conex.UpdaDatos(strTabla, strValores, strFiltro)
	End Sub
	Public Sub EliminarReg()
		strTabla = "Con61p"
		strFiltro = "C61Cia = " & C61CIA & " and C61Trn = " & C61Trn
		IOerror = False
		IOerror = SaguComun.Conex.DeltDatos(strTabla, strFiltro)
	End Sub
	''' <summary>
	''' pTrn is not changed. For example, if Dt holds transactions 1 and 3, BuscarEnDt(3) loads row
	''' 3 without a database read, while BuscarEnDt(4) sets Existe False and C61Trn to 0.
	''' </summary>
	Public Sub BuscarEnDt(ByRef pTrn As Integer)
		If Dt Is Nothing OrElse Not DtCompleto Then
			' Clearing C61Trn makes LeeReg fetch the whole company. The first row it loads is then
			' replaced by the match found below.
			C61Trn = 0
			LeeReg()
		End If
		' When the company has no rows, the method returns without touching Existe or the fields.
		If Dt.Rows.Count < 1 Then
			Return
		End If
		' This overwrites strFiltro. ModificarReg and EliminarReg rebuild their own filter before
		' they use it.
		strFiltro = "C61CIA = " & C61CIA & " and C61Trn = " & pTrn
		dr = Dt.Select(strFiltro)
		If dr.Count > 0 Then
			Existe = True
			CargarRegistro(dr(0))
		Else
			Existe = False
			C61Trn = 0
		End If
	End Sub

End Class
