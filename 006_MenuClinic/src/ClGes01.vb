''' <summary>
''' Holds one company record of table Ges01Cia, keyed by G01CIA, in public fields, together with the
''' DataTable Dt that LeeReg fills. LeeReg loads either every company or a single one. CambioDeCia
''' and UbicarCia then look numbers up in Dt in memory without a new query, so Dt must already
''' contain the companies being searched. GrabaReg, ModificarReg and EliminarReg write the fields
''' back through SaguComun.Conex.
''' </summary>
Public Class ClGes01
    Public strTabla, strCampos As String
    Public strValores As String = ""
    Public strFiltro As String = ""
    Public strOrden As String = ""
    Public Dt As DataTable = Nothing
    Public wr() As DataRow
    Public Existe, IOerror, HayError As Boolean
    Public TxtError As String = ""
    Dim PrgTitulo As String = "ClGes01: Registro de control de procesos por Cia."
    Public G01CIA As Integer
    Public G01NAM As String
    Public G01FinMes, G01Rif, G01Tip As String

    Public Sub New()
        G01CIA = 0
        G01NAM = " "
        G01FinMes = " "
        G01Rif = " "
        G01Tip = " "
        strTabla = "Ges01Cia"
        strCampos = "*"
    End Sub

    Public Sub LeeReg()
        strTabla = "Ges01Cia"
        strCampos = "*"
        ' When G01CIA is 0, every company is read in number order and the first is loaded into the
        ' fields; any other value reads only that company.
        If G01CIA = 0 Then
            strFiltro = ""
        Else
            strFiltro = "G01Cia = " & G01CIA
        End If
        strOrden = "Order by G01Cia"
        Dt = SaguComun.Conex.LeerDatos(strTabla, strCampos,
                                strFiltro, strOrden)

        Existe = False
        ' With no rows the fields keep their previous values, and only Existe tells the caller.
        If Dt.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt.Rows(0))
        End If
    End Sub

    Public Sub CargarRegistro(ByRef wr As DataRow)
        G01CIA = wr("G01CIA")
        G01NAM = wr("G01NAM")
        G01FinMes = wr("G01FinMes")
        G01Rif = wr("G01Rif")
        G01Tip = wr("G01Tip")
    End Sub

    Public Sub GrabaReg()
        strTabla = "Ges01Cia"
        strCampos = "(G01CIA, G01NAM, G01FinMes, G01Rif, G01Tip)"
        strValores = "('" & G01CIA _
                     & "'; '" & Replace(G01NAM, "'", "''") _
                     & "'; '" & Replace(G01FinMes, "'", "''") _
                     & "'; '" & Replace(G01Rif, "'", "''") _
                     & "'; '" & Replace(G01Tip, "'", "''") _
                     & "')"
        ' A comma in the name, month-end or Rif text is stored as typed.
        strValores = Separadores(strValores)
        IOerror = SaguComun.Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub

    Public Sub ModificarReg()
        strTabla = "Ges01Cia"
        ' The key is written with the same value the filter below selects on, so this update never
        ' moves a record to another number.
        strValores = "G01CIA= " & G01CIA _
                     & "; G01NAM= '" & Replace(G01NAM, "'", "''") _
                     & "'; G01FinMes= '" & Replace(G01FinMes, "'", "''") _
                     & "'; G01Rif= '" & Replace(G01Rif, "'", "''") _
                     & "'; G01Tip= '" & Replace(G01Tip, "'", "''") _
                     & "'"
        strFiltro = "G01Cia = " & G01CIA
        ModificarInterno()
    End Sub

    Public Sub ModificarInterno()
        IOerror = False
        strValores = Separadores(strValores)
        IOerror = SaguComun.Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    Public Sub EliminarReg()
        strTabla = "Ges01Cia"
        strFiltro = "G01Cia = " & G01CIA
        IOerror = False
        IOerror = SaguComun.Conex.DeltDatos(strTabla, strFiltro)
    End Sub

    ''' <summary>
    ''' Validates a typed company number and, when it lies between 1 and 99 and is present in Dt,
    ''' loads that company into the fields. Dt must already be filled, since this method does not
    ''' call LeeReg. Blank or non-numeric input resets pCiaNro to "0". Zero or a number above 99
    ''' only sets the message, and G01CIA already holds the typed value; for example, "150" leaves
    ''' G01CIA = 150.
    ''' </summary>
    Public Function CambioDeCia(ByRef pCiaNro As Object) As String
        'Verifica que el valor de la cia exista
        Dim strCia As String = pCiaNro
        TxtError = ""
        If strCia.Length < 1 Then
            TxtError = "You Must place the Business Number"
            pCiaNro = "0"
        Else
            ' HayError briefly holds the IsNumeric result; it is set again from TxtError at the
            ' end.
            HayError = IsNumeric(strCia)
            If Not HayError Then
                TxtError = "The Business Number MUST be Numeric"
                pCiaNro = "0"
            Else
                G01CIA = CInt(strCia)
                If G01CIA = 0 Then
                    TxtError = "The Business Number CAN'T be ZERO"
                Else
                    If G01CIA > 99 Then
                        TxtError = "The Business Number CAN'T be greather than 99"
                    Else
                        strFiltro = "G01CIA = " & G01CIA
                        Dt.Select(strFiltro)
                        wr = Dt.Select(strFiltro)
                        If wr.Count > 0 Then
                            CargarRegistro(wr(0))
                        Else
                            TxtError = "The Corp. name does Not Exist. Use Double Click"
                        End If
                    End If
                End If
            End If
        End If
        If TxtError.Length > 0 Then
            HayError = True
        Else
            HayError = False
        End If
        Return (TxtError)
    End Function

    ''' <summary>
    ''' Returns the trimmed name of company pCiaNro through pCiaNam, reading every company on first
    ''' use. That first read sets G01CIA to 0 and then loads the first company into the fields.
    ''' HayError is set only on failure and is not cleared on success.
    ''' </summary>
    Public Function UbicarCia(ByRef pCiaNro As Object,
                             ByRef pCiaNam As Object) As String
        Dim iCia As Integer = CInt(pCiaNro)
        pCiaNam = ""
        TxtError = ""
        If Dt Is Nothing Then
            G01CIA = 0
            LeeReg()
        End If
        Dim wFiltro As String = "G01CIA = " & iCia
        Dt.Select(wFiltro)
        wr = Dt.Select(wFiltro)
        If wr.Count > 0 Then
            pCiaNam = wr(0).Item("G01NAM")
            pCiaNam = pCiaNam.trim()
        Else
            TxtError = "The Business name does Not Exist. Use Double Click"
            HayError = True
        End If

        Return (TxtError)
    End Function


End Class
