Imports MenuFact.SaguFact
''' <summary>
''' Reference table of physical storage locations. A record is keyed by company, agency and location
''' code, and the name is its only non-key field.
''' </summary>
Public Class clInv07

    Public strTabla As String
    Public strCampos As String
    Public strValores As String
    Public strFiltro As String
    Public strOrden As String

    Public Dt As DataTable = Nothing
    Public Existe As [Boolean] = False
    Public IOerror As [Boolean] = False
    Public HayError As [Boolean] = False
    Public TxtError As String = ""

    Public PrgTitulo As String = " ClInv07 - Ubicacion Fisica de los Materiales "
    '1 - Codigo de la Compañia
    Public I07Cia As Integer = FacDTMem.ww01a.I01Cia
    '2 - Codigo de la Agencia
    Public I07Age As Integer = FacDTMem.ww02a.I02Age
    Public I07Ubi As String = " "
    Public I07Nam As String = " "

    Public tInv07u As String = "Inv07Ubi "

    ''' ---------------------------------------------------------------------------
    ''' <sumary>
    ''' Permit crear todas la rutinas necesarias para accesar la Tabla
    ''' </sumary>
    '''
    Public Sub New()

        ' With engine 3 the table name is prefixed with the trimmed P01LInvD and a period. The
        ' trailing space of the name is kept in both forms.
        If Conex.parCualMotor = 3 Then
            tInv07u = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv07u
        End If
        strTabla = tInv07u
        strCampos = "*"
    End Sub

    ''' ---------------------------------------------------------------------------
    ''' <sumary>
    ''' lee todos los registros que cumplan con la condicion en el filtro
    ''' </sumary>
    '''
    Public Sub LeeReg()
        Existe = False
        strTabla = tInv07u

        'la condicion general


        strCampos = "*"
        strFiltro = "I07CIA=" & I07Cia
        ' Agency 0 or less reads every agency of the company. Dt keeps all matching rows, but only
        ' the first one is loaded into the fields.
        If I07Age > 0 Then
            strFiltro &= " and I07AGE=" & I07Age
        End If
        strOrden = "Order By I07Cia, I07Age, I07UBI"
        Dt = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt.Rows(0))
        End If
    End Sub

    ''' ---------------------------------------------------------------------------
    ''' <sumary>
    ''' con las columnas de la tabla pasadas en el datarow llena las variables
    ''' </sumary>
    ''' <param name="wr"></param>
    '''
    Sub CargarRegistro(ByRef wr As DataRow)
        ' A DBNull in any column makes the conversion throw.
        I07Cia = wr.Item("I07Cia")
        I07Age = wr.Item("I07Age")
        I07Ubi = wr.Item("I07Ubi")
        I07Nam = wr.Item("I07Nam")
    End Sub

    ''' ---------------------------------------------------------------------------
    ''' <sumary>
    ''' Inserta Registro a la Tabla
    ''' </sumary>
    '''
    Public Sub GrabaReg()
        strTabla = tInv07u
        strCampos = "(I07Cia, I07Age, I07Ubi, I07Nam)"
        strValores = "(" & I07Cia & "; " & I07Age & "; '" & Replace(I07Ubi, "'", "''") & "'; '" & Replace(I07Nam, "'", "''") & "')"
        ' Values are joined with ";" so that every comma outside quotes can first become a period, and only then
        ' does ";" become the real separator. Swapping the two Replace calls would turn the
        ' separators into periods. A name typed as "A;B,C" is stored as typed.
        strValores = Separadores(strValores)
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)

    End Sub

    ''' ---------------------------------------------------------------------------
    ''' <sumary>
    ''' Modifica un registro
    ''' </sumary>
    '''
    Public Sub ModificaReg()

        strTabla = tInv07u
        ' The key is company, agency and location, so only the name can be changed.
        strFiltro = "I07CIA=" & I07Cia & " and I07AGE=" & I07Age & " and I07UBI='" & Replace(I07Ubi, "'", "''") & "'"
        strValores = "I07Nam= '" & Replace(I07Nam, "'", "''") & "'"
        IOerror = False
        strValores = Separadores(strValores)
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)

    End Sub

    ''' ---------------------------------------------------------------------------
    ''' <sumary>
    ''' elimina 
    ''' </sumary>
    '''
    Sub EliminaReg()
        IOerror = False
        strTabla = tInv07u
        strFiltro = "I07CIA=" & I07Cia & " and I07AGE=" & I07Age & " and I07UBI='" & Replace(I07Ubi, "'", "''") & "'"
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub

End Class
