' Maintains the product register Inv20p for the current company, with Dt as an in-memory copy of
' its rows. DtCompleto records whether Dt holds the whole company list. UbicarPrd reloads Dt when
' it does not, and LeeReg and GrabaReg clear the flag, so a later UbicarPrd sees newly saved
' products.
Imports MenuClinic.LanmedexComun
Public Class ClInv20p
    Public strTabla As String, strCampos As String, strValores As String = "", strFiltro As String = "", strOrden As String = ""
    Public Dt As DataTable = Nothing : Public wr() As DataRow
    Public Existe As Boolean = False, IOerror As Boolean = False
    Public HayError As Boolean = False, TxtError As String = ""
    '---
    Dim PrgTitulo As String = "ClInv20: Registro de Productos"
    Dim DtCompleto As Boolean = False
    ''' <summary>
    ''' I20Cia starts as the current company when the object is created.
    ''' </summary>
    Public I20Prd As Integer = 0, I20Cia As Integer = ClinDTMem.wg01.G01CIA, I20Nam As String = "", I20Cla As String = "S", I20PvP As Decimal = 0D
    '-----------------------------------------------------------
    Sub New()
        strTabla = "Inv20p" : strCampos = "*"
    End Sub
    Sub LeeReg()
        Existe = False : DtCompleto = False
        strTabla = "Inv20p"
        strCampos = "*"
        strFiltro = ""
        ' Each condition is added with a leading " and ", then the first four characters are
        ' removed. Example: I20Prd 15 and I20Cia 1 give " I20Prd = 15 and I20Cia = 1". With both
        ' at 0, the filter stays empty and every product is read.
        If I20Prd > 0 Then strFiltro = " and I20Prd = " & I20Prd
        If I20Cia > 0 Then strFiltro &= " and I20Cia = " & I20Cia
        If (strFiltro.Length > 4) Then strFiltro = strFiltro.Remove(0, 4)
        strOrden = "Order by I20Prd"
        Dt = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If (Dt.Rows.Count > 0) Then Existe = True : CargarRegistro(Dt.Rows(0))
    End Sub
    Sub CargarRegistro(ByRef wr As DataRow)
        I20Prd = wr("I20Prd")
        I20Cia = wr("I20Cia")
        I20Nam = wr("I20Nam")
        I20Cla = wr("I20Cla")
        I20PvP = wr("I20PvP")
    End Sub
    Sub GrabaReg()
        ' A code of 0 marks a new product, so DameNroProducto is asked for a number before the
        ' insert.
        If I20Prd = 0 Then ClinDTMem.wg00.DameNroProducto(I20Prd)
        strTabla = "Inv20p"
        strCampos = "(I20Prd, I20Cia, I20Nam, I20Cla, I20PvP)"
        strValores = "(" & I20Prd & "; " & I20Cia & "; " &
                      "'" & SqlTexto(I20Nam) & "'; '" & SqlTexto(I20Cla) & "'; " & I20PvP & ")"
        ' I20PvP is turned into text with the current culture, so 12,50 under a comma-decimal
        ' setting becomes 12.50 before ";" turns into the column separator. Commas inside
        ' I20Nam are kept as typed.
        strValores = Separadores(strValores)
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
        DtCompleto = False
    End Sub
    Sub ModificarReg()
        strTabla = "Inv20p"
        strValores = "I20Cia= " & I20Cia & "; " &
                     "I20Nam='" & SqlTexto(I20Nam) & "'; " &
                     "I20Cla='" & SqlTexto(I20Cla) & "'; " &
                     "I20PvP= " & I20PvP
        strFiltro = "I20Prd = " & I20Prd
        ModificarInterno()
    End Sub
    ''' <summary>
    ''' Callers must separate assignments with ";"; this swap turns every ";" outside quoted
    ''' text into a comma.
    ''' </summary>
    Sub ModificarInterno()
        IOerror = False
        strValores = Separadores(strValores)
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub
    Sub EliminarReg()    ' Anula el codigo
        strTabla = "Inv20p"
        strFiltro = "I20Prd = " & I20Prd
        IOerror = False
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub
    ''' <summary>
    ''' Clearing I20Prd and setting the company makes LeeReg load every product of the company.
    ''' DtCompleto is set after LeeReg because LeeReg clears it. On a miss, Existe is False, I20Prd
    ''' keeps wPrd, and the other fields keep their earlier values.
    ''' </summary>
    Sub UbicarPrd(ByRef wPrd As Integer)
        If Dt Is Nothing OrElse Not DtCompleto Then
            I20Cia = ClinDTMem.wg01.G01CIA : I20Prd = 0
            LeeReg() : DtCompleto = True
        End If
        I20Prd = wPrd
        strFiltro = "I20Prd = " & I20Prd
        wr = Dt.Select(strFiltro)
        If wr.Count > 0 Then Existe = True : CargarRegistro(wr(0)) : Exit Sub
        Existe = False
    End Sub
    Private Shared Function SqlTexto(ByVal p As String) As String
        If p Is Nothing Then Return p
        Return p.Replace("'", "''")
    End Function
End Class
