' A read-only client inquiry form. FactCC0105b is the entry point: it prefixes the table names
' when the engine is MS-SQL, loads the client record by code, fills the header labels and three
' grids, and then shows itself modally. The labels and grids are filled only when the client
' exists. If it does not, the dialog still opens with its design-time contents. The query routines
' share the strTabla, strCampos, strFiltro and strOrden fields, so each routine sets all four
' before it calls Conex.LeerDatos.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports SaguFact

Public Class CC0105b
    Dim WW01 As clClt01 = Nothing ' Maestro de Clientes.
    Dim PrgTitulo As String = Me.Name & " - Consulta de Clientes "
    '
    Dim DtClt02 As DataTable 'DataGridView luego de Leer datos de la tabla
    Dim DtClt04 As DataTable 'DataGridView luego de Leer datos de la tabla
    Dim DtClt05 As DataTable 'DataGridView luego de Leer datos de la tabla


    Dim Dtw As DataTable 'DataGridView luego de Leer datos de la tabla
    Dim IN49 As Boolean ' Indicador de Incorporacion.
    Dim strTabla, strCampos, strFiltro, strOrden, strValores As String
    Dim TxtError As String 'Mensaje de Error cuando aplique
    Dim HayError As Boolean
    Dim U53Nam, U54Nam, E09Nam As String 'nombres de paises,estados y municipios
    ''' <summary>
    ''' Each table name ends in a space so that text can be joined straight after it, as the "Left
    ''' Join " clause in UbicaClt05 is.
    ''' </summary>
    Dim tClt02a As String = "CLT02 " '--- tabla procesos CLT02
    Dim tClt04a As String = "CLT04 " '--- tabla procesos CLT04
    Dim tClt05a As String = "CLT05 " '--- tabla procesos CLT05
    Dim tVen04a As String = "Ven04 " '--- tabla procesos Ven04>Zonas de Venta
    Dim tNu53Ed As String = "Nu53Edo " '--- tabla procesos Nu53Edo
    Dim tNu54Po As String = "Nu54Pob " '--- tabla procesos Nu54Pob


    Public Function FactCC0105b(ByVal CodClt As Int32) As String
        Me.Text = Me.Name & ",  Operador: " & SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SegSagu.Wp03a.P03aNIV
        '---Maneja tablas internas
        If Conex.parCualMotor = 3 Then 'Cuando es MS-SQL
            ' The client tables are qualified with the P01LInvD name, and the state and town
            ' tables with parUtil. Other engines keep the bare names.
            tClt02a = SegSagu.Wp01a.P01LInvD.Trim & "." & tClt02a
            tClt04a = SegSagu.Wp01a.P01LInvD.Trim & "." & tClt04a
            tClt05a = SegSagu.Wp01a.P01LInvD.Trim & "." & tClt05a
            tVen04a = SegSagu.Wp01a.P01LInvD.Trim & "." & tVen04a

            tNu53Ed = Conex.parUtil.Trim & "." & tNu53Ed
            tNu54Po = Conex.parUtil.Trim & "." & tNu54Po
        End If
        WW01 = New clClt01
        WW01.C01Cod = CodClt
        UbicaCliente()
        ' ShowDialog blocks until CmdSalir or the window closes it. "OK" is returned whether or
        ' not the client was found.
        Me.ShowDialog()
        Return "OK"
    End Function

    Private Sub UbicaCliente()

        WW01.LeeReg()
        ' The header labels are filled first, then the three grids. Each grid query depends on
        ' WW01.C01Cod.
        If WW01.Existe Then
            VincularTabla()
            UbicaClt02()
            UbicaClt04()
            UbicaClt05()
        End If

    End Sub

    Private Sub UbicaClt02()
        '--- Lectura a la tabla de accionistas
        strTabla = tClt02a
        strCampos = "C02Nam, C02Cd1, C02Cd2, C02Sts"
        ' CodClt is an Int32, so the filter is built without quotes. For example, client 1520
        ' gives "C02COD=1520".
        strFiltro = "C02COD=" & WW01.C01Cod
        strOrden = "Order by C02Nam"
        DtClt02 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        DGClt02.DataSource = DtClt02
    End Sub

    Private Sub UbicaClt04()
        '--- Lectura a la tabla de compañias asociadas
        strTabla = tClt04a
        strCampos = "C04Cia, C04Age, C04Pers, C04Ldc, C04Fel, C04Lpr, C04Sit, C04Apr, C04Cnd, C04Tip, C04Zcb"
        strFiltro = "C04COD=" & WW01.C01Cod
        strOrden = "Order by C04Cia"
        DtClt04 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        DGClt04.DataSource = DtClt04
    End Sub

    Private Sub UbicaClt05()
        '--- Lectura a la tabla de zonas de venta
        strTabla = tClt05a & "Left Join " & tVen04a & " On V04Cia=C05Cia and V04Zon=C05Zvt "
        strCampos = "C05Cia, C05Tip, C05Zvt, Trim(V04Nam) as V04Nam "
        strFiltro = "C05COD=" & WW01.C01Cod
        strOrden = "Order by C05Cia, C05Tip"
        DtClt05 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        DGClt05.DataSource = DtClt05
        '
    End Sub

    Private Sub VincularTabla()
        '---Muestra Datos de clt01
        LblC01Cod.Text = CStr(WW01.C01Cod) & " - " & WW01.C01NamL.Trim
        ' The += appends to the text already in the label, so the label's caption stays in front
        ' of the value.
        LblC01Dcm.Text += WW01.C01Dcm.Trim
        ' A Cct of 0, or one equal to the client's own code, clears the label. For example, with
        ' Cod 1520, a Cct of 1520 shows nothing, while a Cct of 800 shows "800, Cantidad de
        ' Dependientes:" followed by C01Cck.
        If WW01.C01Cct = 0 Or WW01.C01Cct = WW01.C01Cod Then
            LblC01CCt.Text = ""
        Else
            LblC01CCt.Text += WW01.C01Cct.ToString & ", Cantidad de Dependientes: " & WW01.C01Cck.ToString
        End If
        LblDireccion.Text = WW01.C01Di1.Trim & " " & WW01.C01Di2.Trim
        LblEdoPob.Text = WW01.U54Nam.Trim & ", " & WW01.U53Nam.Trim
        LblEdoPob.Text += ", Zona Postal: " & WW01.C01Zop.Trim
        LblTelf1.Text += WW01.C01Tlf.Trim
        If WW01.C01Tlf2.Trim <> "" Then
            LblTelf1.Text += " / " & WW01.C01Tlf2.Trim
        End If
        If WW01.C01Fax.Trim <> "" Then
            LblTelf1.Text += ",  Fax: " & WW01.C01Fax.Trim
        End If
        '
        LblC01Mail.Text += WW01.C01Mail.Trim 'eMail
        '
        LblIde.Text += WW01.C01Rif
        ' The trimmed NIT is written back to the record, and the suffix is added only when the NIT
        ' is not blank.
        WW01.C01Nit = WW01.C01Nit.Trim
        If WW01.C01Nit <> "" Then
            LblIde.Text += ",  NIT: " & WW01.C01Nit
        End If
        LblC01Tde.Visible = False
        '
        Try
            ' CDate throws if the stored value cannot be parsed, and the Catch then shows the raw
            ' value instead. The month abbreviation follows the current culture.
            Dim FehInc As DateTime = CDate(WW01.C01FInc)
            LblFehInc.Text += FehInc.ToString("dd-MMM-yyyy")
        Catch ex As Exception
            LblFehInc.Text += WW01.C01FInc
        End Try
        '
        Select Case WW01.C01Sit 'A: Activo, I:Inactivo.
            ' Code "A" hides the label. Every other code puts its own text in the label, and
            ' unknown codes are shown inside the "Valor Errado" message.
            Case "A" : LblC01Sit.Visible = False
            Case "R" : LblC01Sit.Text = " RETIRADO "
            Case "I" : LblC01Sit.Text = " En Investigacion "
            Case Else : LblC01Sit.Text = " Valor Errado (" & WW01.C01Sit & ") "
        End Select
        '
        Select Case WW01.C01Tdc 'N:Normal, E:Especial, G:Gobierno.
            ' A single space hides the status label. Codes other than N, E and G are shown
            ' followed by ": N/A".
            Case " " : LblStatus.Visible = False
            Case "N" : LblStatus.Text += "N: Contribuyente NORMAL"
            Case "E" : LblStatus.Text += "E: Contribuyente ESPECIAL"
            Case "G" : LblStatus.Text += "G: GOBIERNO"
            Case Else : LblStatus.Text += WW01.C01Tdc & ": N/A"
        End Select
        '
        Try
            ' The same parse-or-fallback pattern as the date above is used here, with the user
            ' name placed in front of the date.
            Dim UltMod As DateTime = CDate(WW01.C01FehM)
            LblUltMod.Text += WW01.C01User.Trim & ", el: " & UltMod.ToString("dd-MMM-yyyy")
        Catch ex As Exception
            LblUltMod.Text += WW01.C01User.Trim & ", el: " & WW01.C01FehM
        End Try
        '
    End Sub

    Private Sub BuscarZonas()

    End Sub

    Private Sub BuscarTexto()

    End Sub

    ''' <summary>
    ''' Closing the form ends the ShowDialog call in FactCC0105b.
    ''' </summary>
    Private Sub CmdSalir_Click(sender As Object, e As EventArgs) Handles CmdSalir.Click
        Me.Close()
    End Sub
End Class
