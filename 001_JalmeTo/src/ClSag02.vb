''' <summary>
''' Keeps one table of library rows (S2Libr, S2Syst, S2Text), keyed by S2Libr, in step with the
''' public fields of the same names. Lee_Sag02 loads every row into Dts2 and copies the first row
''' into the fields. Ubicar_En_Dt then looks up a row in that cached table, not in the database.
''' GrabaReg, Modificar_Reg and EliminaReg build SQL fragments from the fields and pass them to
''' Lanmedex_SQL.Conex, which reports failure through IOerror. The caller sets the fields first, and
''' the private str* fields are shared scratch between those calls.
''' </summary>
Public Class ClSag02

    Private strTabla As String
    Private strCampos As String
    Private strValores As String
    Private strFiltro As String
    Private strOrden As String
    Private StrLibre As String = ""

    Public Dts2 As DataTable = Nothing
    Public wr() As DataRow
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""
    Private PrgTitulo As String = "clSag02: Librerias "

    Public S2Libr As String = " "
    Public S2Syst As String = " "
    Public S2Text As String = " "

    ''' <summary>
    ''' The trailing space in each name is needed because Lee_Sag02 concatenates the name straight
    ''' before "Order by".
    ''' </summary>
    Private tSag02 As String = "Sag02 "
    Private tSag03 As String = "Sag03 "
    Private tSag04 As String = "Sag04 "

    Public Sub New()
        ' With engine 3, each name gets the trimmed parUtil and a dot in front, so parUtil "LIB"
        ' turns "Sag02 " into "LIB.Sag02 ".
        If Lanmedex_SQL.Conex.parCualMotor = 3 Then
            tSag02 = Lanmedex_SQL.Conex.parUtil.Trim + "." + tSag02
            tSag03 = Lanmedex_SQL.Conex.parUtil.Trim + "." + tSag03
            tSag04 = Lanmedex_SQL.Conex.parUtil.Trim + "." + tSag04
        End If
    End Sub

    Public Sub Lee_Sag02()
        StrLibre = "Select Trim(S2Libr) as S2Libr, Trim(S2Syst) as S2Syst, Trim(S2Text) as S2Text" & _
            " From " & tSag02 & "Order by S2Syst, S2Libr "
        Dts2 = Lanmedex_SQL.Conex.LeerLibre(StrLibre)
        ' Existe is only ever set to True here, so an empty read leaves a previous True in place.
        If Dts2.Rows.Count > 0 Then
            Existe = True
            Cargar_Registro(Dts2.Rows(0))
        End If
    End Sub

    ''' <summary>
    ''' The parameter wr hides the public wr array inside this method.
    ''' </summary>
    Public Sub Cargar_Registro(ByRef wr As DataRow)
        S2Libr = wr!S2Libr
        S2Syst = wr!S2Syst
        S2Text = wr!S2Text
    End Sub

    Public Sub GrabaReg()
        strTabla = tSag02
        strCampos = "(S2Libr, S2Syst,  S2Text)"
        ' Values are joined with ";" and then, outside quoted text, turned into ",", so a ";"
        ' typed in a value is kept as typed.
        strValores = "('" & Comillas(S2Libr) & "'; '" & Comillas(S2Syst) & "'; '" & Comillas(S2Text) & "')"
        strValores = HsUtil.LanmedexConex.Separadores(strValores)
        IOerror = Lanmedex_SQL.Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub

    ''' <summary>
    ''' The update is keyed on S2Libr, so this method cannot change S2Libr itself.
    ''' </summary>
    Public Sub Modificar_Reg()
        strTabla = tSag02
        strValores = "S2Syst = '" & Comillas(S2Syst) & "';" & _
                     " S2Text = '" & Comillas(S2Text) & "' "
        strFiltro = "S2Libr = '" & Comillas(S2Libr) & "'"

        Modificar()
    End Sub

    ''' <summary>
    ''' Modificar sends whatever strTabla, strValores and strFiltro currently hold, so they must be
    ''' set first, as Modificar_Reg does.
    ''' </summary>
    Public Sub Modificar()
        IOerror = False
        strValores = HsUtil.LanmedexConex.Separadores(strValores)
        IOerror = Lanmedex_SQL.Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    Public Sub EliminaReg()
        IOerror = False
        strTabla = tSag02
        strFiltro = "S2Libr = '" & Comillas(S2Libr) & "'"
        IOerror = Lanmedex_SQL.Conex.DeltDatos(strTabla, strFiltro)
    End Sub

    Public Sub Ubicar_En_Dt(ByVal pLib As String)
        ' The table is read only once. Rows later added or deleted through this object are not
        ' seen here until Dts2 is set back to Nothing.
        If Dts2 Is Nothing Then : Lee_Sag02() : End If
        Existe = False : TxtError = "No Existe la Libreria Solicitada"
        ' strCampos is reused as scratch for the search key. For example, " abc " becomes "ABC".
        strCampos = pLib.Trim.ToUpper
        strFiltro = "S2Libr = '" & Comillas(strCampos) & "'"

        ' The public wr array keeps every matching row, and the first one is loaded into the
        ' fields.
        wr = Dts2.Select(strFiltro)
        If wr.Count > 0 Then
            Existe = True : TxtError = ""
            Cargar_Registro(wr(0))
        End If
    End Sub

    ' Duplica las comillas simples de un valor de texto
    Private Function Comillas(ByVal pTxt As String) As String
        Return Replace(pTxt, "'", "''")
    End Function

End Class
