' Loads rows of the Tdc75p table, keyed by system and transaction, each holding three groups of
' Cta, Sig, DoH and Txt columns, and exposes one row through the public Q75 fields. LeeReg reads
' by system (and, optionally, transaction), pads every account code in the result to 13
' characters, and loads the first row. Ubicar_Trn then looks up a transaction in that cached table
' without reading again, and loads everything first if nothing has been read.
Imports SaguComun

Public Class ClTdc75
    Public strTabla As String
    Public strCampos As String
    Public strValores As String = ""
    Public strFiltro As String = ""
    Public strOrden As String = ""

    Public Dt75 As DataTable
    Public dr As DataRow
    Public wr() As DataRow
    Public Existe As Boolean
    Public IOerror As Boolean
    Public HayError As Boolean
    Public TxtError As String = ""

    Private PrgTitulo As String = "ClTdc75: Generacion de Asientos Contables"

    'Campos de trabajo
    Private CompletarCeros As String = "0000000000000"
    Public Q75Sys As String = " "
    Public Q75Trn As Int32 = 0
    Public Q75Tip As String = CType(0, String)

    Public Q75Cta1 As String = " "
    Public Q75Sig1 As String = " "
    Public Q75DoH1 As String = " "
    Public Q75Txt1 As String = " "

    Public Q75Cta2 As String = " "
    Public Q75Sig2 As String = " "
    Public Q75DoH2 As String = " "
    Public Q75Txt2 As String = " "

    Public Q75Cta3 As String = " "
    Public Q75Sig3 As String = " "
    Public Q75DoH3 As String = " "
    Public Q75Txt3 As String = " "

    Private Tdc75p As String = "Tdc75p "
    Public Sub New()
        ' When Conex.parCualMotor is 3, the table name is qualified with SegSagu.Wp01a.P01LConD
        ' and a dot.
        If Conex.parCualMotor = 3 Then Tdc75p = SegSagu.Wp01a.P01LConD & "." & Tdc75p

        strTabla = ""
        strCampos = "*"

    End Sub
    Public Sub LeeReg()

        strTabla = Tdc75p
        strCampos = "*"
        Q75Sys = Q75Sys.Trim.ToUpper
        strFiltro = ""
        ' An empty system after trimming reads every row. The transaction filter applies only
        ' together with a system.
        If Q75Sys.Length > 0 Then
            strFiltro = "Q75Sys = '" & Replace(Q75Sys, "'", "''") & "' "
            If Q75Trn > 0 Then
                strFiltro += "and Q75Trn = " & Q75Trn
            End If
        End If
        strOrden = "Order by Q75Sys, Q75Trn"

        Existe = False
        Dt75 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt75.Rows.Count > 0 Then
            Existe = True
            ' Padding runs on all rows before the first one is loaded, so both the fields and any
            ' row Ubicar_Trn finds later carry padded accounts.
            Completar_Cuenta()
            Dim wr As DataRow = Dt75.Rows(0)
            CargarRegistro(wr)
        End If
    End Sub
    Public Sub CargarRegistro(ByRef wr As DataRow)
        Q75Sys = CType(wr("Q75Sys"), String)
        Q75Trn = CType(wr("Q75Trn"), Int32)
        Q75Tip = CType(wr("Q75Tip"), String)
        Q75Cta1 = CType(wr("Q75Cta1"), String)
        Q75Sig1 = CType(wr("Q75Sig1"), String)
        Q75DoH1 = CType(wr("Q75DoH1"), String)
        Q75Txt1 = CType(wr("Q75Txt1"), String)
        Q75Cta2 = CType(wr("Q75Cta2"), String)
        Q75Sig2 = CType(wr("Q75Sig2"), String)
        Q75DoH2 = CType(wr("Q75DoH2"), String)
        Q75Txt2 = CType(wr("Q75Txt2"), String)
        Q75Cta3 = CType(wr("Q75Cta3"), String)
        Q75Sig3 = CType(wr("Q75Sig3"), String)
        Q75DoH3 = CType(wr("Q75DoH3"), String)
        Q75Txt3 = CType(wr("Q75Txt3"), String)
    End Sub
    Private Sub Completar_Cuenta()
        For Each dr In Dt75.Rows
            Completar_Cuenta_Comun(dr("Q75Cta1"))
            Completar_Cuenta_Comun(dr("Q75Cta2"))
            Completar_Cuenta_Comun(dr("Q75Cta3"))
        Next
        Dt75.AcceptChanges()
    End Sub
    ''' <summary>
    ''' Passing dr("...") ByRef copies the padded text back into the column. The trimmed code is
    ''' followed by 13 zeros and cut to 13 characters, so "123" becomes "1230000000000", an empty
    ''' code becomes thirteen zeros, and a longer code keeps only its first 13 characters.
    ''' </summary>
    Private Sub Completar_Cuenta_Comun(ByRef pCta As String)
        If pCta.Length < 1 Then pCta = " "
        pCta = pCta.Trim() & CompletarCeros
        pCta = pCta.Substring(0, 13)
    End Sub
    Public Sub Ubicar_Trn(pTrn As Object)
        ' A load happens only when the table was never read, and then it reads every system.
        ' Otherwise the search covers whatever rows the last LeeReg kept, so a table read for one
        ' system finds only that system's transactions.
        If Dt75 Is Nothing Then
            Q75Sys = ""
            LeeReg()
        End If
        Existe = False
        TxtError = ""
        HayError = False
        strFiltro = "Q75Trn = " & pTrn
        ' The match is by transaction alone, so when several systems are loaded, the first row
        ' with that number in read order wins. strFiltro is overwritten here, but LeeReg rebuilds
        ' its own.
        wr = Dt75.Select(strFiltro)
        If wr.Count > 0 Then
            CargarRegistro(wr(0))
            Existe = True
        Else
            TxtError = "No existe el Parametro para la Trn.: " & pTrn.ToString
            HayError = True
        End If
    End Sub
End Class
