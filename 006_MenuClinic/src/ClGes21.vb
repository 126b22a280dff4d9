''' <summary>
''' Keeps one Ges21Mon row, an amount per company, code and ident, in step with its Ges22Mon detail
''' rows. LeeReg reads the row with the count and sum of its details through a left join, then loads
''' the fields through CargarRegistro. If the row has no details, LeeReg deletes it; if the stored
''' amount differs from the detail sum, it rewrites the amount through ModificarReg. The write,
''' update and delete methods share the public strTabla, strValores and strFiltro fields, so each
''' call builds on whatever the previous call left there.
''' </summary>
Public Class ClGes21
    ' **************************************************************
    ' Descripción: Funciones y Manejo de la Tabla Ges21
    '
    Public strTabla As String = ""
    Public strCampos As String = ""
    Public strValores As String = ""
    Public strFiltro As String = ""
    Public strLibre As String = ""
    Public strOrden As String = ""
    ''' <summary>
    ''' Holds the result of the last LeeReg query; only its first row is loaded into the fields.
    ''' </summary>
    Public Dt21 As DataTable = Nothing
    Public Dr() As DataRow
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""
    Dim PrgTitulo As String = "clGes21: Rate per Service"
    '
    Public G21Cia As Integer = 0
    Public G21Cod As Integer = 0
    Public G21Ide As Integer = 0
    Public G21Mon As Decimal = 0
    '
    Public G22Cantid As Integer = 0
    Public G22MonTot As Decimal = 0
    '
    Sub New()
        ' constructor
        G21Cia = LanmedexComun.ClinDTMem.wg01.G01CIA
    End Sub
    '
    Public Sub LeeReg(ByRef p21Ide As Integer,
                      ByRef p21Cod As Integer)
        ' Devolver un Registro por Cia
        '
        ' Contabilizar lineas
        strLibre = "Select a.*, G22Cantid, G22MonTot From Ges21Mon a " &
                        "Left Join (Select G22Cia, G22Cod, G22Ide, Count(*) as G22Cantid, Sum(G22Mon) as G22MonTot   
                               from Ges22Mon 
                               Group by G22Cia, G22Cod, G22Ide) as b " & "On G22Cia = G21Cia and G22Cod =  G21Cod and G22Ide = G21Ide " &
                        "Where G21Cia = " & G21Cia
        '
        If p21Cod > 0 Then
            ' A zero or negative code or ident adds no condition, so the query may match several
            ' rows and LeeReg then takes the first in key order.
            strLibre &= " and a.G21Cod = " & p21Cod
        End If
        '
        If p21Ide > 0 Then
            strLibre &= " and a.G21Ide = " & p21Ide
        End If
        '
        strLibre &= " Order by G21Cia, G21Cod, G21Ide "

        Dt21 = LanmedexComun.Conex.LeerLibre(strLibre)
        If Dt21.Rows.Count > 0 Then
            Dim wr As DataRow = Dt21.Rows(0)
            Existe = True
            CargarRegistro(wr)
            '
            If G22Cantid = 0 Then ' solamente se tiene que tener un detalle : si es 0
                strTabla = "Ges21Mon"
                strFiltro = "G21Cia = " & G21Cia & " And G21Cod = " & G21Cod & " And G21Ide = " & G21Ide & " "
                EliminarComun()
                Existe = False
            Else
                ' Detail sum 150 against stored 120 sets G21Mon to 150 and updates the row.
                If G21Mon <> G22MonTot Then
                    G21Mon = G22MonTot ' si hubiere variacion, actualizar
                    ModificarReg()
                End If

            End If

        Else
            ' When nothing is found, the fields are reset to the requested keys and a zero amount,
            ' ready for GrabaReg.
            Existe = False
            G21Cia = LanmedexComun.ClinDTMem.wg01.G01CIA ' default
            G21Cod = p21Cod
            G21Ide = p21Ide
            G21Mon = 0
        End If
    End Sub
    '
    Public Sub CargarRegistro(ByRef wr As DataRow)
        ' Carga las variables de Filtro
        G21Cia = wr("G21Cia")
        G21Cod = wr("G21Cod")
        G21Ide = wr("G21Ide")
        G21Mon = wr("G21Mon")
        '
        Try
            ' The left join gives DBNull when a row has no details, and a missing column also
            ' throws, so both cases fall back to zero.
            G22Cantid = wr("G22Cantid")
        Catch ex As Exception
            G22Cantid = 0
        End Try
        '
        Try
            G22MonTot = wr("G22MonTot")
        Catch ex As Exception
            G22MonTot = 0
        End Try

    End Sub
    '
    ' *** Metodos para Grabar Registros ***
    '
    Public Sub GrabaReg()
        ' Graba nuevo Registro, solo en Insercion de Nuevo Registro
        HayError = False
        ' A zero amount skips the insert entirely and leaves IOerror at its previous value.
        If G21Mon = 0 Then
            Exit Sub
        End If
        '
        If G21Cia = 0 Then
            G21Cia = LanmedexComun.ClinDTMem.wg01.G01CIA
        End If
        If HayError = False Then
            strTabla = "Ges21Mon"
            strCampos = "(G21Cia, G21Cod, G21Ide, G21Mon)"
            ' Values are joined with ";" so that decimal commas can become points first, e.g. "(1;
            ' 3; 7; 12,5)" becomes "(1, 3, 7, 12.5)".
            strValores = "(" & G21Cia & "; " & G21Cod & "; " & G21Ide & "; " & G21Mon & ")"
            strValores = Replace(strValores, ",", ".")
            strValores = Replace(strValores, ";", ",")
            '
            IOerror = LanmedexComun.Conex.WritDatos(strTabla, strCampos, strValores)
        End If
    End Sub
    '
    Public Sub ModificarReg()
        ' Actualiza un Registro existente
        strTabla = "Ges21Mon"
        strValores = "G21Mon = " & G21Mon
        strFiltro = "G21Cia = " & G21Cia & " And G21Cod = " & G21Cod & " And G21Ide = " & G21Ide & " "
        ModificarInterno()
    End Sub
    Public Sub ModificarInterno()
        ' Rutina Interna
        IOerror = False
        ' Callers must separate assignments with ";", because every comma here is taken as a
        ' decimal separator.
        strValores = Replace(strValores, ",", ".")
        strValores = Replace(strValores, ";", ",")
        IOerror = LanmedexComun.Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub
    '
    ' *** Metodos para Eliminar Registros ***
    '
    Public Sub EliminarReg21()
        ' Por ahora se eliminar segun los parametros indicados de Cia, Cod, Ide
        ' Si lo tiene cargado en el filtro, se ejecutara el filtro, si existe
        strTabla = "Ges21Mon"
        ' A filter under 6 characters counts as empty; a longer one left by an earlier call, such
        ' as LeeReg, is reused unchanged.
        If strFiltro.Length < 6 Then
            strFiltro = "G21Cia=" & G21Cia & " and G21Cod=" & G21Cod
            ' Without an ident, every ident under that company and code is deleted.
            If G21Ide > 0 Then
                strFiltro &= " and G21Ide = " & G21Ide
            End If
        End If
        EliminarComun()
    End Sub
    Public Sub EliminarComun()
        IOerror = False
        IOerror = LanmedexComun.Conex.DeltDatos(strTabla, strFiltro)
    End Sub
    '
End Class
