' Keeps the client-type table in memory and maps one row to the public fields C10Tip and C10Nam.
' LeeReg_Tip loads every row into DT10, ordered by code. Ubicar_En_Dt and Cargar_ComboB read only
' that cached table, so LeeReg_Tip has to run first. Inserts, updates and deletes build SQL
' fragments in the private str fields, hand them to Conex and keep its result in IOerror.
Imports SaguFact

Public Class ClClt10t

#Region "Clase de Tipos de Productos (CLT10) "

    ''' <summary>
    ''' Fragments of the statement being built; each access routine sets the ones it needs just
    ''' before calling Conex.
    ''' </summary>
    Private strTabla As String
    Private strCampos As String
    Private strValores As String
    Private strFiltro As String
    Private strOrden As String

    Public DT10 As DataTable = Nothing
    Public Existe As Boolean = False '                          << Reg Existe >>
    Public IOerror As Boolean = False
    Public HayError As Boolean = False '                       Error en lectura/escritura
    Public TxtError As String = "" '                           Msg Error en Proceso
    Private PrgTitulo As String = " ClClt10 - Tipos de Clientes  "
    Private dr As DataRow '                                    Reg Temporal

    '                                 ***Campos de la Tabla***
    Public C10Tip As Integer = 0
    Public C10Nam As String = " "

    '                                   **Nombre de Tablas
    Private tClt10t As String = "ClT10T "

    '                               **Inicia el Objeto
    Public Sub New()
        ' Under engine 3 the name is qualified with the trimmed P01LInvD value and a dot in front
        ' of ClT10T.
        If Conex.parCualMotor = 3 Then
            tClt10t = SegSagu.Wp01a.P01LInvD.Trim & "." & tClt10t
        End If
        strTabla = tClt10t
        strCampos = "*"
    End Sub

    '                   :::::Rutinas de Acceso a Datos:::::
    Public Sub LeeReg_Tip()
        Existe = False
        strTabla = tClt10t
        strCampos = "*"
        strFiltro = ""
        strOrden = "Order By C10Tip"

        DT10 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        ' On an empty table Existe stays False and C10Tip and C10Nam keep whatever values they had
        ' before.
        If DT10.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(DT10.Rows(0))
        End If

    End Sub

    Public Sub CargarRegistro(ByRef wr As DataRow)

        C10Tip = wr("C10Tip")
        C10Nam = wr("C10Nam")

    End Sub

    Public Sub GrabaReg()
        strTabla = tClt10t
        strCampos = "(C10Tip, C10Nam)"
        strValores = "(" & C10Tip & "; '" & SqlTxt(C10Nam) & "') "

        ' Values are joined with ";" so that commas can be turned into periods first. Quoted text
        ' (C10Nam) is kept as typed.
        strValores = Separadores(strValores)
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)

    End Sub

    Public Sub ModificaReg()
        strTabla = tClt10t
        strFiltro = "C10Tip=" & C10Tip
        strValores = "C10Nam= '" & SqlTxt(C10Nam) & "'"
        ' ModificaReg only prepares the table, the key filter and the new name; Modificar runs the
        ' update with them, so it must come after these assignments.
        Modificar()

    End Sub

    Public Sub Modificar()
        IOerror = False
        strValores = Separadores(strValores)
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)

    End Sub

    Public Sub EliminaReg()
        IOerror = False
        strTabla = tClt10t
        ' Deletes by type code alone, using the current C10Tip.
        strFiltro = "C10tip=" & C10Tip
        IOerror = Conex.DeltDatos(strTabla, strFiltro)

    End Sub

    Public Sub Ubicar_En_Dt(ByVal pTip As Integer)
        Existe = False
        TxtError = "(clClt10) No Existe Tipo de Producto: " & pTip.ToString

        strFiltro = "C10Tip = " & pTip
        ' Searches the cached DT10 and not the database, so LeeReg_Tip must have filled it; DT10
        ' starts as Nothing.
        Dim dr As DataRow() = DT10.Select(strFiltro)

        If dr.Count > 0 Then
            Existe = True
            TxtError = ""
            CargarRegistro(dr(0))
        Else
            C10Tip = pTip
            C10Nam = " "
        End If

    End Sub

    Public Sub Cargar_ComboB(ByRef pCBO As ComboBox)
        Dim ln As String
        ln = "00-Todos"
        pCBO.Items.Add(ln)
        ' The loop variable here is the class field dr.
        For Each dr In DT10.Rows
            ln = dr("C10Tip")
            If ln.Length < 2 Then ln = "0" & ln
            ln = ln & "-" & dr("C10Nam").Trim
            pCBO.Items.Add(ln)
        Next
    End Sub

    '                   **Duplica apostrofes en textos para SQL
    Private Function SqlTxt(ByVal pTxt As String) As String
        ' Doubles each apostrophe so the text can sit inside single quotes, e.g. O'Neil becomes
        ' O''Neil.
        Return Replace(pTxt, "'", "''")
    End Function

#End Region

End Class
