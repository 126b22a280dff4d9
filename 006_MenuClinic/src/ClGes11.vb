' Reads, searches, inserts, updates and deletes customers, each made of a Ges10 header row and a
' Ges11 name row, with optional queue descriptions, addresses, phones and mails joined in. Callers
' set the public filter fields (codes, queue, situation, name parts, phone parts), then call a
' reader such as LeeReg, LeeXnombre, Lee_Clientes or ArmaAttColor. After the read, Existe tells
' whether anything was found, Dt11 holds the rows, and the G10/G11 fields hold the first row. The
' query text is kept in the shared strTabla, strCampos, strFiltro and strOrden, which each builder
' fills and later builders may keep, so what one call leaves behind changes the next one. Writes
' stamp the user and date through PonAuditoria and then call ClinDTMem.CargarGes11Clientes.
Imports CrystalDecisions.CrystalReports.Engine
Imports LanmedexComun

Public Class ClGes11

    ''' <summary>
    ''' These helper objects are only created in EliminarReg, where they remove the header, address,
    ''' phone and mail rows of one customer.
    ''' </summary>
    Dim wg10 As ClGes10 = Nothing                                              ' Encabezado del Cliente
    Dim wg12 As ClGes12 = Nothing                                              ' Direccion del Cliente
    Dim wg13 As ClGes13 = Nothing                                              ' Telefono(s) del Cliente
    Dim wg14 As ClGes14 = Nothing                                              ' Correo(s) del Cliente

    ''' <summary>
    ''' Every builder overwrites these strings, but ArmaComun only builds a filter when strFiltro is
    ''' empty and only sets an order when strOrden is empty. A filter or order left over from an
    ''' earlier call is therefore reused, so clear them before switching to another kind of read.
    ''' </summary>
    Public strTabla As String                                                  ' Tablas para la lectura de datos
    Public strCampos As String                                                 '    Campos para la lectura de datos
    Public strValores As String                                                '      Valores para escritura de datos
    Public strFiltro As String                                                 '   Condicion "Where XXX = nnn and YYY = ZZZ ..."
    Public strOrden As String                                                  '  Orden de los datos. Se pueden agregar columnas adicionales
    ''' <summary>
    ''' Holds the complete SQL text that Lee_Clientes and Ver_Relaciones_Leer build and send through
    ''' Conex.LeerLibre.
    ''' </summary>
    Public strLibre As String = ""
    ''' <summary>
    ''' Arma_Campos refills these column lists on every Lee_Clientes call, so values set by a caller
    ''' are replaced.
    ''' </summary>
    Public strG10 As String = ""                                               ' Especificacion Formatos de Ges10
    Public strG11 As String = ""                                               ' Especificacion Formatos de Ges11
    Public strG12 As String = ""                                               ' Especificacion Formatos de Ges12
    Public strG13 As String = ""                                               ' Especificacion Formatos de Ges13
    Public strG14 As String = ""                                               ' Especificacion Formatos de Ges14

    Public wDtNam_xx As DataTable = Nothing                                    ' Tabla con las llaves para AutoCompleteStringCollection

    ''' <summary>
    ''' Every reader replaces Dt11. BuscarEnDt_Color, BuscarEnDt_Codigo and CrearDataView then
    ''' search it in memory without going back to the database. Dv11 receives copied rows, so edits
    ''' made to Dv11 do not reach Dt11.
    ''' </summary>
    Public Dt11 As DataTable = Nothing                                         ' Tabla Maestra de Clientes
    Public Dv11 As DataTable = Nothing                                         ' Copia filtrada de Dt11
    ''' <summary>
    ''' Each read or search sets Existe to False first and sets it to True only when at least one
    ''' row came back. HayError is set only by GrabaReg when it gets a code below 1, and nothing
    ''' here sets it back to False.
    ''' </summary>
    Public Existe As Boolean = False                                           ' Conclusion de Buscar
    Public IOerror As Boolean = False                                          ' Resultado de la escritura de datos
    Public HayError As Boolean = False                                         ' Se encontro un error grave en la clase
    ''' <summary>
    ''' The Add flags decide which tables Lee_Clientes joins and which columns it selects. When an
    ''' All flag is False, the join keeps only the address marked 'H' or the phone or mail marked
    ''' 'A'. When it is True, a customer appears once per matching detail row, so Dt11 can hold
    ''' several rows for the same code.
    ''' </summary>
    Public Add_G11 As Boolean = True                                           ' Agrega informacion de Nombres
    Public Add_G12 As Boolean = True                                           ' Agrega informacion de Direcciones
    Public Add_G13 As Boolean = True                                           ' Agrega informacion de Telefonos
    Public Add_G14 As Boolean = True                                           ' Agrega informacion de Correos
    Public All_G12 As Boolean = False                                          '  -- False, devuelve la direccion house,  True -- Todas las direcciones
    Public All_G13 As Boolean = False                                          ' -- False, devuelve telefono personal, True -- Todos los telefonos
    Public All_G14 As Boolean = False                                          ' -- False, devuelve correo Personal,   True -- Todos los correos
    Public TxtError As String = ""                                             '  Texto de Mensajes a relacionados con errores

    ''' <summary>
    ''' wDr1 is the loop row in ArmaAttColor. wDr2 receives the DataTable.Select results in
    ''' BuscarEnDt_Color, BuscarEnDt_Codigo and CrearDataView.
    ''' </summary>
    Dim wDr1 As DataRow                                                        ' Registro para busqueda en el DataTable
    Dim wDr2() As DataRow                                                      ' Registros para busqueda en el DataTable

    Dim PrgTitulo As String = "clGes11: Customers "                            '     Identificación en los listados e informaciones

    ''' <summary>
    ''' These fields mirror the last row loaded by CargarRegistro. G10Cod, G10Cia, G10Que and G10Sit
    ''' are also the filter inputs of ArmaComun, so loading a row changes what the next ArmaComun
    ''' call filters on.
    ''' </summary>
    Public G10Cia As Integer = 0                                               '            Ges10 -- Compañia
    Public G10Cod As Integer = 0                                               '             Codigo del registro
    Public G10Que As Integer = 0                                               '               Queue hacia donde va
    Public G10Sit As String = "A"                                              '                   Situacion del registro
    Public G10Color As String = " "                                            '                    Color de la Situacion
    Public G10Dpt As String = " "                                              '                      Departamento del Usuario
    Public G10User As String = " "                                             '                   Usuario
    Public G10FMod As String = ""                                              '                    Fecha de modificación

    ''' <summary>
    ''' CargarRegistro fills these fields, and GrabaReg and ModificarReg write them back. G11Nac and
    ''' G11FMod are strings and are sent as quoted text.
    ''' </summary>
    Public G11Cod As Integer = 0                                               '             Ges11 -- Codigo del cliente
    Public G11Tip As Integer = 0                                               '            Tipo de Nombre
    Public G11Ape As String = " "                                              '                  Apellido(s)
    Public G11Nam As String = " "                                              '                   Nombre(s)
    Public G11Nac As String = ""                                               '                     Nacimiento
    Public G11SSN As String = " "                                              '                      Social
    Public G11Sex As String = "M"                                              '                       Sexo
    Public G11Edc As String = "S"                                              '                      Estado Civil
    Public G11BusNam As String = " "                                           '                    Nombre del Negocio
    Public G11Gru As String = " "                                              '                     Grupo
    Public G11User As String = " "                                             '                    Usuario
    Public G11FMod As String = ""                                              '                     Fecha de modificación
    Public G03qNam As String = " "                                             '             Ges03Que - Descripcion de la Queue
    Public G11ColNam As String = " "                                           '          Codigo + Nombre del cliente para Coloreo
    Public G11NamApe As String = " "                                           '          NamApe completo

    ''' <summary>
    ''' These are the inputs of Arma_Filtro and Arma_Orden, and Prepara_Lectura resets them. A
    ''' wCltQue of 81 adds no queue condition; Arma_Filtro_Que explains the other values.
    ''' </summary>
    Public wCltQue As Integer = 81                                             '       Default de Clientes Activos
    Public wCltSit As String = "A"                                             '       Situación como Default
    Public wCltNr1 As Integer = 0                                              '       Numero del Cliente1
    Public wCltNr2 As Integer = 0                                              '       Numero del Cliente2
    Public wCltNam As String = ""                                              '       Nombre del Cliente
    Public wCltApe As String = ""                                              '       Apellido del Cliente
    Public wCltAre As String = ""                                              '       Area de la Ciudad
    Public wCltTel As String = ""                                              '       Numero telefónico

    ''' <summary>
    ''' ArmaComun uses this range only when G10Que is 0 and G10Cod is 0. ArmaAttColor sets the range
    ''' to 4 and 6 and leaves it set, together with G10Sit = "A", so a later ArmaComun on the same
    ''' object inherits those values.
    ''' </summary>
    Public G10QueDesde As Integer = 0                                          ' Rango de Queue Desde
    Public G10QueHasta As Integer = 0                                          '    Hasta -- para el Attendance

    ''' <summary>
    ''' Each name ends in a space so it can be placed directly before the next SQL word. Arma_Tablas
    ''' trims the Ges12 to Ges14 names because it adds its own space before "On". Ver_Relaciones
    ''' uses the Clt and Ges19 names as the table after FROM.
    ''' </summary>
    Dim tClt11a As String = "Clt11a "                                          'Clientes Especificos Primarios
    Dim tClt12a As String = "Clt12a "                                          '                    Direccion del cliente
    Dim tGes03q As String = "Ges03Que "                                        '    Queue Description
    Dim tGes10a As String = "Ges10 "                                           'Encabezado del cliente
    Dim tGes11a As String = "Ges11 "                                           '                    Nombres del cliente
    Dim tGes12a As String = "Ges12 "                                           '                    Direcciones del cliente
    Dim tGes13a As String = "Ges13 "                                           '                    Telefonos del cliente
    Dim tGes14a As String = "Ges14 "                                           '                    Correos del cliente
    Dim tGes19a As String = "Ges19App "                                        '                    Appointment
    Dim tGes19c As String = "Ges19Cus "                                        '                    Appointment
    Dim tGes19t As String = "Ges19Att "                                        '                    Appointment

    ''' <summary>
    ''' Clearing the four strings here means the first ArmaComun call builds its own filter and its
    ''' own default order.
    ''' </summary>
    Public Sub New()
        strTabla = ""
        strCampos = ""
        strFiltro = ""
        strOrden = ""
    End Sub

    ''' <summary>
    ''' Reads one customer by code. If only G11Cod is set, it is copied into G10Cod, so G10Cod 0 and
    ''' G11Cod 57 give the filter "G10Cod = 57". This only happens when strFiltro is empty on entry;
    ''' otherwise the old filter is used as it is.
    ''' </summary>
    Public Sub LeeReg()
        G10Cia = ClinDTMem.wg01.G01CIA
        If G10Cod = 0 And G11Cod > 0 Then G10Cod = G11Cod
        ArmaComun()
        LeeComun()
    End Sub

    ''' <summary>
    ''' Searches by name and surname prefix, both in upper case. When both are blank, no query runs:
    ''' Dt11 stays Nothing and Existe stays False, so callers must check Existe before touching
    ''' Dt11.
    ''' </summary>
    Public Sub LeeXnombre()

        G11Nam = G11Nam.Trim.ToUpper()
        G11Ape = G11Ape.Trim.ToUpper()
        Dt11 = Nothing
        Existe = False
        If G11Nam.Length() > 0 Or G11Ape.Length > 0 Then
            strFiltro = ""
            ' Example: name "ANA" and an empty surname give " and G11Nam Like 'ANA%'", and
            ' removing the first 5 characters drops the leading " and ". Because strFiltro and
            ' strOrden are now non-empty, ArmaComun keeps them, so no company, queue or situation
            ' condition is added.
            If G11Nam.Length > 0 Then strFiltro += " and G11Nam Like '" & SqlTexto(G11Nam) & "%'"
            If G11Ape.Length > 0 Then strFiltro += " and G11Ape Like '" & SqlTexto(G11Ape) & "%'"
            If strFiltro.Length > 5 Then strFiltro = strFiltro.Remove(0, 5)
            strOrden = "Order By G11Nam, G11Ape"
            G10Cia = ClinDTMem.wg01.G01CIA
            ArmaComun()
            Existe = False
            Dt11 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
            ' Only the first row, in name and surname order, is loaded into the fields. The other
            ' matches stay in Dt11.
            If Dt11.Rows.Count > 0 Then
                Existe = True
                If Dt11.Rows.Count > 0 Then
                    Dim wDr As DataRow = Dt11.Rows(0)
                    CargarRegistro(wDr)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads every Ges11 row (the filter is empty) into the caller's table and builds autocomplete
    ''' entries of the form "NAME, SURNAME, CODE". For example, ANA, RUIZ and 12 give "ANA, RUIZ,
    ''' 12". Both arguments are ByRef and are replaced. The shared query strings keep this table,
    ''' order and empty filter afterwards.
    ''' </summary>
    Public Sub CreaNamApe(ByRef pwdt As DataTable, ByRef pwList As AutoCompleteStringCollection)
        strTabla = "Ges11"
        strCampos = "G11Cod, RTrim(G11Nam) as G11Nam, RTrim(G11Ape) as G11Ape, (RTrim(G11Nam) + ' ' + RTrim(G11Ape)) as G11NamApe"
        strFiltro = ""
        strOrden = "Order by G11Nam, G11Ape, G11Cod"
        pwdt = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        pwList = New AutoCompleteStringCollection
        For Each wDr As DataRow In pwdt.Rows
            pwList.Add(wDr.Item("G11Nam") & ", " & wDr.Item("G11Ape") & ", " & wDr.Item("G11Cod"))
        Next

    End Sub

    ''' <summary>
    ''' Builds the usual filter and then limits it to queues below 9. For example, G10Cod 57 gives
    ''' "G10Cod = 57 and G10Que &lt; 9". Ordering by code and then queue puts the lowest queue of
    ''' the first code first. CargarResto then copies that row's code, queue and queue name again
    ''' after CargarRegistro has loaded it.
    ''' </summary>
    Public Sub LeeMaster()
        G10Cia = ClinDTMem.wg01.G01CIA
        ArmaComun()
        strFiltro += " and G10Que < 9"
        strOrden = "Order By G11Cod, G10Que"
        LeeComun()
        If Dt11.Rows.Count() > 0 Then
            Dim wDr As DataRow = Dt11.Rows(0)
            CargarResto(wDr)
        End If
    End Sub

    ''' <summary>
    ''' Same as LeeMaster but without the queue limit, so any queue of the code can come first.
    ''' </summary>
    Public Sub LeeTeam()
        G10Cia = ClinDTMem.wg01.G01CIA
        ArmaComun()
        strOrden = "Order By G11Cod, G10Que"
        LeeComun()


        If Dt11.Rows.Count() > 0 Then
            Dim wDr As DataRow = Dt11.Rows(0)
            CargarResto(wDr)
        End If
    End Sub

    ''' <summary>
    ''' Joins the header to its queue description and its name row. The left joins keep a header
    ''' even when it has no name row, and CargarRegistro fills defaults in that case. When a code is
    ''' given it is the only condition. Otherwise company, queue (or queue range) and situation are
    ''' added as they are set.
    ''' </summary>
    Sub ArmaComun()
        strTabla = "Ges10    a Left Join Ges03Que b on b.G03qQue = a.G10Que " &
                         "Left Join Ges11    c on c.G11COD = a.G10COD "
        strCampos = "a.*, Trim(G03qNam) as G03qNam, c.*, (Trim(c.G11Nam) + ' ' + Trim(c.G11Ape)) as G11NamApe "
        If strFiltro = "" Then
            If G10Cod > 0 Then                                                        '<<<< El filtro se arma normalmente
                strFiltro = "G10Cod = " & G10Cod
            Else
                ' Example: Cia 1, Que 0, range 4 to 6 and Sit "A" give " and G10Cia = 1 and G10Que
                ' >= 4 and G10Que <= 6 and G10Sit = 'A'" before the cut below.
                If G10Cia > 0 Then strFiltro += " and G10Cia = " & G10Cia
                If G10Que > 0 Then
                    strFiltro += " and G10Que = " & G10Que                                    ' <<<< Solo se especifico una Queue
                Else
                    If G10QueDesde > 0 Then strFiltro += " and G10Que >= " & G10QueDesde      ' Especificaron Queue Desde
                    If G10QueHasta > 0 Then strFiltro += " and G10Que <= " & G10QueHasta      '     ... y hasta
                End If
                G10Sit = G10Sit.Trim()
                If G10Sit.Length > 0 Then strFiltro += " and G10Sit = '" & SqlTexto(G10Sit) & "'"
                ' Only 4 characters are removed here, so the filter keeps one leading space, for
                ' example " G10Cia = 1 and ...", which SQL ignores.
                If strFiltro.Length > 4 Then strFiltro = strFiltro.Remove(0, 4)
            End If
        End If
        ' The default order applies only when the caller left strOrden empty.
        If strOrden = "" Then strOrden = "Order By G11Nam, G11Ape "
    End Sub

    ''' <summary>
    ''' Reads the active customers of the current company in queues 4 to 6. It fills G11ColNam in
    ''' each row with a short label used for coloring. The placeholder column ' ' as G11ColNam gives
    ''' the returned table a column to write into. This call also leaves G10Cia, G10Sit and the
    ''' queue range set on the object.
    ''' </summary>
    Sub ArmaAttColor()
        Dim wLen As Integer = 12
        G10Cia = ClinDTMem.wg01.G01CIA
        G10Sit = "A"
        G10QueDesde = 4
        G10QueHasta = 6
        strTabla = "Ges10 a Left Join Ges11 b on b.G11COD = a.G10COD "

        strCampos = "G10Cod, G10Que, G10Sit, G10Color, G10Dpt, Trim(G11Nam) as G11Nam, Trim(G11Ape) as G11Ape, " &
                    "(Trim(G11Nam) + ' ' + Trim(G11Ape)) as G11NamApe, ' ' as G11ColNam"
        strFiltro = "G10Cia = " & G10Cia
        strFiltro += " and G10Que >= " & G10QueDesde
        strFiltro += " and G10Que <= " & G10QueHasta
        strFiltro += " and G10Sit = '" & G10Sit & "'"

        strOrden = "Order By G10Cod "

        ' The label is the code padded to at least three digits, then "-" and the name, cut to
        ' wLen characters.
        Dim wNam As String
        Existe = False
        Dt11 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt11.Rows.Count > 0 Then
            Existe = True
            For Each wDr1 In Dt11.Rows
                ' Example: code 7 gives "0007", and removing the first character leaves "007".
                ' Code 1234 gives "0001234", which is cut to its last three digits, "234".
                wNam = "000" & wDr1.Item("G10Cod")
                wNam = wNam.Remove(0, wNam.Length - 3)
                wNam = wNam & "-" & wDr1.Item("G11Nam")
                ' Example: "007-ALEXANDRINA" is 15 characters and becomes "007-ALEXANDR".
                If wNam.Length > wLen Then wNam = wNam.Substring(0, wLen)
                wDr1.Item("G11ColNam") = wNam
            Next
            ' AcceptChanges marks the label edits as unchanged, so the table does not report them
            ' as pending changes.
            Dt11.AcceptChanges()
        End If

    End Sub

    ''' <summary>
    ''' Resets the inputs of Lee_Clientes to a plain read: all four detail tables, only the main
    ''' address, phone and mail, no queue condition (81), and situation "A". Clearing strOrden lets
    ''' Arma_Orden build the order. strFiltro is not cleared here because Arma_Filtro overwrites it
    ''' anyway.
    ''' </summary>
    Public Sub Prepara_Lectura()
        Add_G11 = True
        Add_G12 = True
        Add_G13 = True
        Add_G14 = True
        All_G12 = False
        All_G13 = False
        All_G14 = False

        wCltQue = 81
        wCltSit = "A"
        wCltNr1 = 0
        wCltNr2 = 0
        wCltNam = ""
        wCltApe = ""

        wCltAre = ""
        wCltTel = ""
        strOrden = ""
    End Sub

    ''' <summary>
    ''' Arma_Filtro must run before Arma_Tablas because a phone search sets All_G13 to True, and
    ''' that switches the phone join to include all phones. The first row goes through
    ''' CargarRegistro, which reads the G10, G11 and G03qNam columns, so the selected columns must
    ''' include them.
    ''' </summary>
    Public Sub Lee_Clientes()
        '=======================================
        Arma_Campos()
        Arma_Filtro()
        Arma_Tablas()
        Arma_Orden()
        ' strOrden begins with a space, which is why it is appended directly after the filter.
        strLibre = "Select " & strCampos & " From " & strTabla
        If strFiltro.Length > 0 Then strLibre += " Where " & strFiltro
        strLibre += strOrden
        Existe = False
        Dt11 = Conex.LeerLibre(strLibre)
        If Dt11.Rows.Count > 0 Then
            Existe = True
            Dim wDr As DataRow = Dt11.Rows(0)
            CargarRegistro(wDr)
        End If
    End Sub

    ''' <summary>
    ''' The G10 columns are always selected, and each other block is added under the same Add flag
    ''' that Arma_Tablas uses for its join, so every selected column has a joined table. G03qNam
    ''' comes from the queue join, which Arma_Tablas always adds.
    ''' </summary>
    Private Sub Arma_Campos()
        Arma_Campos_10()
        Arma_Campos_11()
        Arma_Campos_12()
        Arma_Campos_13()
        Arma_Campos_14()
        strCampos = strG10
        If Add_G11 Then strCampos += ", " & strG11
        If Add_G12 Then strCampos += ", " & strG12
        If Add_G13 Then strCampos += ", " & strG13
        If Add_G14 Then strCampos += ", " & strG14
    End Sub

    Private Sub Arma_Campos_10()
        strG10 = "G10Cia, G10Cod, G10Que, G10Sit, Rtrim(G10Color) as G10Color, Rtrim(G10Dpt) as G10Dpt, 
                  Rtrim(G10User) as G10User, G10FMod, Rtrim(G03qNam) as G03qNam"
    End Sub

    ''' <summary>
    ''' G11NamApe is computed in SQL as the right-trimmed name, a space and the surname.
    ''' </summary>
    Private Sub Arma_Campos_11()
        strG11 = "G11Cod, G11Tip, 
                  Rtrim(G11NAM) As G11Nam, Rtrim(G11APE) As G11Ape,  
                  (Rtrim(G11Nam) + ' ' + Rtrim(G11Ape)) as G11NamApe, 
                  G11Nac, G11SSN, G11Sex, G11EdC, Rtrim(G11BusNam) As G11BusNam, G11Gru, 
                  Rtrim(G11User) as G11User, G11FMod"
    End Sub

    Private Sub Arma_Campos_12()
        strG12 = "G12Cod, G12Que, Rtrim(G12Dir) as G12Dir, Rtrim(G12Apt) as G12Apt, Rtrim(G12Ciu) as G12Ciu,
                  G12Edo, G12Zip, Rtrim(G12Pais) as G12Pais, 
                  Rtrim(G12User) as G12User, G12FMod"
    End Sub

    ''' <summary>
    ''' G13Phone joins the trimmed area and number with a dash; for example, area "12" and number
    ''' "3456" give "12-3456".
    ''' </summary>
    Private Sub Arma_Campos_13()
        strG13 = "G13Cod, G13Que, Rtrim(G13Coun) as G13Coun, 
                  Rtrim(G13Area) as G13Area, Rtrim(G13Numb) as G13Numb, G13Extc, 
                  Rtrim(G13User) as G13User, G13FMod, Trim(G13Area) + '-' +  Trim(G13Numb) as G13Phone"
    End Sub

    ''' <summary>
    ''' The user column comes back under the alias G143User, so code reading mail rows must use that
    ''' name. G14MailDoma joins the trimmed mail and domain with nothing between them.
    ''' </summary>
    Private Sub Arma_Campos_14()
        strG14 = "G14Cod, G14Que, Rtrim(G14Mail) as G14Mail, Rtrim(G14Doma) as G14Doma, 
                  Rtrim(G14User) as G143User, G14FMod, Trim(G14Mail) + Trim(G14Doma) as G14MailDoma"
    End Sub

    ''' <summary>
    ''' Always starts with the current company. Customer numbers take precedence: when either is
    ''' set, situation, name and phone are ignored. For example, Nr1 10 with Nr2 0 gives "G10Cod =
    ''' 10", and Nr1 10 with Nr2 20 gives the range 10 to 20.
    ''' </summary>
    Private Sub Arma_Filtro()
        strFiltro = "G10Cia = " & ClinDTMem.wg01.G01CIA

        Arma_Filtro_Que()                                            ' Agrega si hay Rango de Queues (Clientes Activos)

        If wCltNr1 > 0 Or wCltNr2 > 0 Then
            If wCltNr2 = 0 Then
                strFiltro += " and G10Cod = " & wCltNr1
            Else
                strFiltro += " and G10Cod >= " & wCltNr1 & " and G10Cod <= " & wCltNr2
            End If
        Else
            wCltSit = wCltSit.Trim().ToUpper
            ' The situation condition is added only for a single character, so an empty wCltSit
            ' reads every situation.
            If wCltSit.Length = 1 Then strFiltro += " and G10Sit = '" & SqlTexto(wCltSit) & "'"

            ' Name conditions are prefix matches in upper case, and they are only added when the
            ' Ges11 join is present.
            If Add_G11 Then
                wCltNam = wCltNam.Trim().ToUpper
                If wCltNam.Length > 0 Then strFiltro += " and G11NAM Like '" & SqlTexto(wCltNam) & "%'"
                wCltApe = wCltApe.Trim().ToUpper
                If wCltApe.Length > 0 Then strFiltro += " and G11APE Like '" & SqlTexto(wCltApe) & "%'"
            End If

            If Add_G13 Then
                wCltAre = wCltAre.Trim()
                wCltTel = wCltTel.Trim()
                ' Phone parts match anywhere in the column ("%x%"). Setting All_G13 makes the join
                ' cover every phone of the customer, not only the one marked 'A', so any of its
                ' numbers can match.
                If wCltAre.Length > 0 Or wCltTel.Length > 0 Then
                    All_G13 = True
                    If wCltAre.Length > 0 Then strFiltro += " and G13Area Like '%" & SqlTexto(wCltAre) & "%'"
                    If wCltTel.Length > 0 Then strFiltro += " and G13Numb Like '%" & SqlTexto(wCltTel) & "%'"
                Else

                End If
            Else

            End If
        End If
    End Sub

    ''' <summary>
    ''' 81 adds nothing, 82 keeps queues up to 2 or from 21 on, and 83 keeps queues 3 to 6. Any
    ''' other value is taken as one exact queue; for example, 5 gives " and G10Que = 5". The
    ''' parentheses keep the OR inside the chain of ANDs.
    ''' </summary>
    Private Sub Arma_Filtro_Que()
        If wCltQue = 81 Then Exit Sub
        If wCltQue = 82 Then
            strFiltro += " and (G10Que <= 2 or G10Que >= 21) "
        Else
            If wCltQue = 83 Then
                strFiltro += " and (G10Que >= 3 and G10Que <= 6) "
            Else
                strFiltro += " and G10Que = " & wCltQue
            End If
        End If
    End Sub

    ''' <summary>
    ''' Every join is a left join, so a customer without a name, address, phone or mail row still
    ''' comes back, with nulls in those columns. The 'H' and 'A' conditions are placed in the ON
    ''' clause rather than the filter, so a missing main address or phone does not drop the
    ''' customer.
    ''' </summary>
    Private Sub Arma_Tablas()
        strTabla = tGes10a                                                                      ' Siempre vendran los datos de G10
        strTabla += "Left Join " & tGes03q & "On G03qQue = G10Que "
        If Add_G11 Then strTabla += "Left Join " & tGes11a & "On G11Cod = G10Cod "              ' Verificacion de Nombre
        If Add_G12 Then                                                                         ' direccion
            If All_G12 Then
                strTabla += "Left Join " & tGes12a.Trim & " On G12Cod = G10Cod "
            Else
                strTabla += "Left Join " & tGes12a.Trim & " On G12Cod = G10Cod " &
                                                " and G12Que = 'H'"
            End If
        End If
        If Add_G13 Then                                                                         ' telefonos
            If All_G13 Then
                strTabla += "Left Join " & tGes13a.Trim & " On G13Cod = G10Cod "
            Else
                strTabla += "Left Join " & tGes13a.Trim & " On G13Cod = G10Cod" &
                                                " and G13Que = 'A'"
            End If
        End If
        If Add_G14 Then                                                                         ' Correos
            If All_G14 Then
                strTabla += "Left Join " & tGes14a.Trim & " On G14Cod = G10Cod "
            Else
                strTabla += "Left Join " & tGes14a.Trim & " On G14Cod = G10Cod" &
                                                " and G14Que = 'A'"
            End If
        End If
    End Sub

    ''' <summary>
    ''' An order longer than 9 characters that the caller already set is kept. The empty value left
    ''' by Prepara_Lectura is rebuilt.
    ''' </summary>
    Private Sub Arma_Orden()
        If strOrden.Length > 9 Then Exit Sub
        ' Example: no customer number and surname "RUIZ" give " Order by G10Cia, G11Ape, G11Nam".
        ' A customer number orders by code instead.
        strOrden = " Order by G10Cia"
        If wCltNr1 > 0 Then
            strOrden += ", G10Cod"
        Else
            If wCltApe.Length > 0 Then
                strOrden += ", G11Ape, G11Nam"
            Else
                strOrden += ", G11Nam, G11Ape"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs the query already held in the shared strings, so a builder such as ArmaComun must run
    ''' first. Only the first row is loaded into the fields.
    ''' </summary>
    Public Sub LeeComun()
        Existe = False
        Dt11 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt11.Rows.Count > 0 Then
            Existe = True
            Dim wDr As DataRow = Dt11.Rows(0)
            CargarRegistro(wDr)
        End If
    End Sub

    ''' <summary>
    ''' The G10 columns are assigned without a null check, so they must be present and not null.
    ''' When the left join found no name row, default values are written into the row itself, with
    ''' today's date as birth date, so the row in Dt11 also shows them. This leaves the row marked
    ''' as modified.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        G10Cia = wr.Item("G10Cia")
        G10Cod = wr.Item("G10Cod")
        G10Que = wr.Item("G10Que")
        G10Sit = wr.Item("G10Sit")
        G10Color = wr.Item("G10Color")
        G10Dpt = wr.Item("G10Dpt")
        G10User = wr.Item("G10User")
        G10FMod = wr.Item("G10FMod")
        If IsDBNull(wr.Item("G11Cod")) Then
            wr.Item("G11Cod") = wr.Item("G10Cod")
            wr.Item("G11Tip") = 0
            wr.Item("G11Ape") = " "
            wr.Item("G11Nam") = " "
            wr.Item("G11Nac") = ClinDTMem.wg00.G00Hoy
            wr.Item("G11SSN") = " "
            wr.Item("G11Sex") = "M"
            wr.Item("G11Edc") = " "
            wr.Item("G11BusNam") = " "
            wr.Item("G11Gru") = " "
            wr.Item("G11User") = wr.Item("G10User")
            wr.Item("G11FMod") = wr.Item("G10FMod")
        End If
        G11Cod = wr.Item("G11Cod")
        G11Tip = wr.Item("G11Tip")
        G11Ape = wr.Item("G11Ape")
        G11Nam = wr.Item("G11Nam")
        G11Nac = wr.Item("G11Nac")
        G11SSN = wr.Item("G11SSN")
        G11Sex = wr.Item("G11Sex")
        G11Edc = wr.Item("G11Edc")
        G11BusNam = wr.Item("G11BusNam")
        G11Gru = wr.Item("G11Gru")
        G11User = wr.Item("G11User")
        G11FMod = wr.Item("G11FMod")
        ' A header whose queue has no description gets a single space, so the string field never
        ' holds DBNull.
        If IsDBNull(wr.Item("G03qNam")) Then wr.Item("G03qNam") = " "
        G03qNam = wr.Item("G03qNam")
    End Sub

    ''' <summary>
    ''' Copies only the code, queue and queue name. LeeMaster and LeeTeam call it after
    ''' CargarRegistro has already loaded the full row.
    ''' </summary>
    Public Sub CargarResto(ByRef wr As DataRow)
        G10Cod = wr.Item("G10COD")
        G10Que = wr.Item("G10Que")
        G03qNam = wr.Item("G03qNam")
    End Sub

    ''' <summary>
    ''' Reads the columns that ArmaAttColor selects, including the computed G11ColNam, so use it on
    ''' rows from that read.
    ''' </summary>
    Public Sub CargarRegistroColor(ByRef wr As DataRow)
        G10Cod = wr.Item("G10Cod")
        G10Que = wr.Item("G10Que")
        G10Sit = wr.Item("G10Sit")
        G10Color = wr.Item("G10Color")
        G10Dpt = wr.Item("G10Dpt")
        G11Nam = wr.Item("G11Nam")
        G11Ape = wr.Item("G11Ape")
        G11NamApe = wr.Item("G11NamApe")
        G11ColNam = wr.Item("G11ColNam")
    End Sub

    ''' <summary>
    ''' Looks up a code in the rows already in Dt11. G10Cod is reset to 0, so a miss leaves 0 in it
    ''' and False in Existe. For example, wCod 7 uses the expression "G10Cod = 7", and only the
    ''' first match is loaded. strFiltro is left holding that expression, and the next ArmaComun
    ''' keeps it as its SQL filter.
    ''' </summary>
    Public Sub BuscarEnDt_Color(ByVal wCod As Integer)
        Existe = False
        G10Cod = 0
        If Dt11 Is Nothing Then Exit Sub
        If Dt11.Rows.Count < 1 Then Exit Sub
        strFiltro = "G10Cod = " & wCod
        wDr2 = Dt11.Select(strFiltro)
        If wDr2.Length > 0 Then
            Existe = True
            CargarRegistroColor(wDr2(0))
        End If
    End Sub

    ''' <summary>
    ''' Same lookup, but it loads the row through CargarRegistro. Dt11 must therefore come from a
    ''' read that selected the G10, G11 and G03qNam columns.
    ''' </summary>
    Public Sub BuscarEnDt_Codigo(ByVal wCod As Integer)
        Existe = False
        G10Cod = 0
        If Dt11 Is Nothing Then Exit Sub
        If Dt11.Rows.Count < 1 Then Exit Sub
        strFiltro = "G10Cod = " & wCod
        wDr2 = Dt11.Select(strFiltro)
        If wDr2.Length > 0 Then
            Existe = True
            CargarRegistro(wDr2(0))
        End If
    End Sub

    ''' <summary>
    ''' Inserts the name row for an existing header code. A code below 1 sets HayError and writes
    ''' nothing. Numbers are placed without quotes, and text goes through SqlTexto so an apostrophe
    ''' stays inside its literal.
    ''' </summary>
    Public Sub GrabaReg(ByRef pG10Cod As Integer)
        If pG10Cod < 1 Then
            HayError = True
        Else
            G11Cod = pG10Cod

            PonAuditoria()
            strTabla = "Ges11"
            strCampos = "(G11Cod, G11Tip, G11APE, G11NAM, G11NAC, G11SSN, G11SEX, G11EDC, G11BusNam, G11Gru, G11USER, G11FMod)"
            strValores = "(" & G11Cod & "; " & G11Tip & "; '" & SqlTexto(G11Ape) & "'; '" & SqlTexto(G11Nam) & "'; '" & SqlTexto(G11Nac) & "'; '" &
                                SqlTexto(G11SSN) & "'; '" & SqlTexto(G11Sex) & "'; '" & SqlTexto(G11Edc) & "'; '" & SqlTexto(G11BusNam) & "'; '" &
                                SqlTexto(G11Gru) & "'; '" & SqlTexto(G11User) & "'; '" & SqlTexto(G11FMod) & "')"
            ' Values are joined with ";"; outside quoted text, commas become periods and the ";"
            ' become commas, so "SMITH, JR" is stored as typed, and so is a ";" typed in a text
            ' value.
            strValores = Separadores(strValores)
            ' IOerror keeps whatever WritDatos returns. The master table is then reloaded whatever
            ' that result is.
            IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
            ClinDTMem.CargarGes11Clientes()                               ' Actualiza el DataTable Maestro
        End If
    End Sub

    ''' <summary>
    ''' Updates the name row of G11Cod with the current field values after stamping the user and
    ''' date. Here G11Tip is sent inside quotes, while GrabaReg sends it as a bare number.
    ''' </summary>
    Public Sub ModificarReg()
        PonAuditoria()
        strTabla = "Ges11"
        strValores = "G11Tip = '" & G11Tip & "'; G11Ape = '" & SqlTexto(G11Ape) & "'; G11Nam = '" & SqlTexto(G11Nam) &
                         "'; G11Nac = '" & SqlTexto(G11Nac) & "'; G11SSN = '" & SqlTexto(G11SSN) & "'; G11Sex = '" & SqlTexto(G11Sex) &
                         "'; G11Edc = '" & SqlTexto(G11Edc) & "'; G11BusNam = '" & SqlTexto(G11BusNam) & "'; G11Gru = '" & SqlTexto(G11Gru) &
                         "'; G11USER = '" & SqlTexto(G11User) & "'; G11FMod = '" & SqlTexto(G11FMod) & "'"
        strFiltro = "G11COD=" & G11Cod

        ModificarInterno()
        ClinDTMem.CargarGes11Clientes()                               ' Actualiza el DataTable Maestro
    End Sub

    ''' <summary>
    ''' Uses the strTabla, strValores and strFiltro that the caller has just set. IOerror is cleared
    ''' first and then holds the result of UpdaDatos.
    ''' </summary>
    Sub ModificarInterno()
        IOerror = False
        ' Same separator swap as GrabaReg: outside quoted text, commas become periods and ";"
        ' become the commas between assignments.
        strValores = Separadores(strValores)
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    ''' <summary>
    ''' Removes the customer in this order: header, addresses, phones and mails, each through its
    ''' own class, and then the Ges11 name row. Everything is keyed on G11Cod, so that field must
    ''' hold the customer before the call. Ver_Relaciones can be used first to see whether other
    ''' tables still point to this customer.
    ''' </summary>
    Public Sub EliminarReg()

        wg10 = New ClGes10
        wg10.G10Cia = 0
        wg10.G10Cod = G11Cod
        wg10.EliminarReg()

        wg12 = New ClGes12
        wg12.G12Cod = G11Cod
        wg12.EliminarReg()

        wg13 = New ClGes13
        wg13.G13Cod = G11Cod
        wg13.EliminarReg()

        wg14 = New ClGes14
        wg14.G14Cod = G11Cod
        wg14.EliminarReg()

        strTabla = "Ges11"
        strFiltro = "G11COD=" & G11Cod

        IOerror = False
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
        ClinDTMem.CargarGes11Clientes()                               ' Actualiza el DataTable Maestro
    End Sub

    ''' <summary>
    ''' Checks the tables that refer to a customer one at a time and stops at the first one with a
    ''' non-zero count. That count is returned, so 0 means no reference was found in any of the
    ''' five.
    ''' </summary>
    Public Function Ver_Relaciones() As Integer
        Dim wRet As Integer = 0
        If wRet = 0 Then wRet = Ver_Relaciones_Leer(tClt11a, "C11Cus", G11Cod)
        If wRet = 0 Then wRet = Ver_Relaciones_Leer(tClt11a, "C11Clt", G11Cod)
        If wRet = 0 Then wRet = Ver_Relaciones_Leer(tClt12a, "C12Clt", G11Cod)
        If wRet = 0 Then wRet = Ver_Relaciones_Leer(tGes19t, "G19Att", G11Cod)
        If wRet = 0 Then wRet = Ver_Relaciones_Leer(tGes19c, "G19Cus", G11Cod)
        Return wRet
    End Function

    ''' <summary>
    ''' Example: Clt11a, C11Cus and 57 give "Select Count(*) as CanReg from Clt11a  Where C11Cus =
    ''' 57". The double space comes from the table name's trailing space. An empty result returns 0.
    ''' </summary>
    Public Function Ver_Relaciones_Leer(ByRef wTabla As String,
                                               ByRef wDato As String,
                                               ByRef wCust As Integer) As Integer
        Dim wRet As Integer = 0
        Dim Dt As DataTable
        strLibre = "Select Count(*) as CanReg from " & wTabla & " Where " & wDato & " = " & wCust
        Dt = Conex.LeerLibre(strLibre)
        If Dt.Rows.Count > 0 Then wRet = Dt.Rows(0).Item(0)
        Return wRet
    End Function

    ''' <summary>
    ''' Filters the rows already in Dt11 into Dv11, so Dt11 must have been read first, and pNam and
    ''' pApe must not be Nothing. A code takes precedence over a name, and a name over a surname.
    ''' The code condition is "&gt;=", so it returns that code and every higher one. strOrden is
    ''' replaced with a bare column name used as the Select sort.
    ''' </summary>
    Public Sub CrearDataView(ByVal pCod As Integer, ByVal pNam As String, ByVal pApe As String)
        '-------------------------------------------------------------------------------------------

        If pNam.Length > 0 Then pNam = pNam.Trim
        If pApe.Length > 0 Then pApe = pApe.Trim

        Dim wCriterio As String = ""
        If pCod > 0 Then
            wCriterio = "G11Cod >= " & pCod
            strOrden = "G11COD"
        Else
            If pNam.Length > 0 Then
                wCriterio = "G11Nam Like '" & SqlTexto(pNam) & "%'"
                strOrden = "G11Nam"
            Else
                If pApe.Length > 0 Then
                    wCriterio = "G11Ape Like '" & SqlTexto(pApe) & "%'"
                    strOrden = "G11Ape"
                End If
            End If
        End If
        ' With no criterion, Dv11 is a full copy. With no match, Dv11 is an empty clone that keeps
        ' the columns, so a grid bound to it still shows its headers.
        If wCriterio.Length < 1 Then
            Dv11 = Dt11.Copy()
        Else
            wDr2 = Dt11.Select(wCriterio, strOrden)
            If wDr2.Count > 0 Then
                Dv11 = wDr2.CopyToDataTable()
            Else
                Dv11 = Dt11.Clone
            End If
        End If

    End Sub

    ''' <summary>
    ''' Sets the audit fields from the signed-in user's name, trimmed and cut to 20 characters, and
    ''' today's date. For example, a 25-character name keeps its first 20 characters.
    ''' </summary>
    Public Sub PonAuditoria()
        G11User = SegLanmedex.Wp03a.P03aNombre.Trim
        If G11User.Length > 20 Then G11User = G11User.Substring(0, 20)
        G11FMod = ClinDTMem.wg00.G00Hoy
    End Sub

    ''' <summary>
    ''' Doubles each single quote so the text stays inside one SQL string literal; for example,
    ''' O'NEIL becomes O''NEIL. Nothing becomes an empty string.
    ''' </summary>
    Private Function SqlTexto(ByVal pTexto As String) As String
        If pTexto Is Nothing Then Return ""
        Return pTexto.Replace("'", "''")
    End Function
End Class
