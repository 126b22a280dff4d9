Imports MenuFact.SaguFact
''' <summary>
''' List of machines or products, keyed by I08TDM and I08MAQ.
''' </summary>
Public Class clInv08

    Private strTabla As String
    Private strCampos As String
    Private strValores As String
    Private strFiltro As String
    Private strOrden As String

    Public Dt08 As DataTable = Nothing

    Public Existe As [Boolean] = False
    Public IOerror As [Boolean] = False
    Public HayError As [Boolean] = False
    Public TxtError As String = ""

    Public PrgTitulo As String = " ClInv08 - Lista de Maquinas o productos "
    ' Tipo de Meterial
    Public I08TDM As Integer = 0
    ' Maquinaria 
    Public I08MAQ As Integer = 0
    '3 - Nombre del Material
    Public I08NAM As String = ""
    ' Tipo de Material
    Public I08TIP As Integer = 0
    '4 - Codigo del Item
    Public I08COD As Integer = 0

    Public tInv08m As String = "INV08MAQ "

    ''' ---------------------------------------------------------------------------
    ''' <sumary>
    ''' Permit crear todas la rutinas necesarias para accesar la Tabla
    ''' </sumary>
    '''
    Public Sub New()

        If Conex.parCualMotor = 3 Then
            tInv08m = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv08m
        End If
        strTabla = tInv08m
        strCampos = "*"
    End Sub

    ''' ---------------------------------------------------------------------------
    ''' <sumary>
    ''' lee todos los registros que cumplan con la condicion en el filtro
    ''' </sumary>
    '''
    Public Sub LeeReg()
        Existe = False
        strTabla = tInv08m

        'la condicion general
        strCampos = "*"
        strFiltro = "I08TDM=" & I08TDM
        ' I08MAQ 0 reads every machine of the type. Only the first row of Dt08 is loaded into the
        ' fields.
        If I08MAQ > 0 Then
            strFiltro &= " and I08Maq=" & I08MAQ
        End If
        strOrden = "Order By I08TDM, I08Maq"
        Dt08 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt08.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt08.Rows(0))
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
        I08TDM = wr.Item("I08Tdm")
        I08MAQ = wr.Item("I08Maq")
        I08NAM = wr.Item("I08Nam")
        I08TIP = wr.Item("I08Tip")
        I08COD = wr.Item("I08Cod")
    End Sub

    ''' ---------------------------------------------------------------------------
    ''' <sumary>
    ''' Inserta Registro a la Tabla
    ''' </sumary>
    '''
    Public Sub GrabaReg()
        strTabla = tInv08m
        strCampos = "(I08Tdm, I08Maq, I08Nam, I08Tip, I08Cod) "
        ' Fields are separated by ";" here. The Replace steps below turn commas into periods and
        ' then ";" into ",", outside quoted text, so I08NAM is stored as typed.
        strValores = "(" & I08TDM & "; " & I08MAQ & "; '" & Replace(I08NAM, "'", "''") & "'; " & I08TIP & "; " & I08COD & ")"
        strValores = Separadores(strValores)
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)

    End Sub

    ''' ---------------------------------------------------------------------------
    ''' <sumary>
    ''' Modifica un registro
    ''' </sumary>
    '''
    Public Sub ModificaReg()

        strTabla = tInv08m
        strFiltro = "I08TDM=" & I08TDM & " and I08MAQ=" & I08MAQ
        ' Assignments are separated by ";" because Modificar turns each comma outside quoted text into a period and
        ' only then makes ";" the real separator.
        strValores = "I08Nam= '" & Replace(I08NAM, "'", "''") & "'; I08Tip = " & I08TIP & "; I08Cod = " & I08COD
        Modificar()

    End Sub

    ''' ---------------------------------------------------------------------------
    ''' <sumary>
    ''' Modifica un registro de la tabla
    ''' </sumary>
    '''
    Public Sub Modificar()
        ' Uses strTabla, strFiltro and strValores exactly as last set, so it must run after
        ' ModificaReg has filled all three.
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
        strTabla = tInv08m
        ' Same key as ModificaReg: type plus machine.
        strFiltro = "I08TDM=" & I08TDM & " and I08MAQ=" & I08MAQ
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub

End Class
