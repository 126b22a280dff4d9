' Issues invoice numbers from the INV04F counter row of a company and agency, using one of two
' counters, I04Fv1 or I04Fv2. Unlike its sibling classes, LeerAut here loads the whole row into
' the public fields. Nuevo_Numero_Aut then takes the chosen counter from those fields. The loop
' tries a guarded increment, rereads, and tries again until Conex.CantRegAct reports a matched
' update.
Imports System.Data.OleDb
Imports SaguFact

Public Class clInv04f
    Dim strTabla As String
    Dim strCampos As String
    Dim strValores As String
    Dim strFiltro As String
    Dim strOrden As String

    Public Dt04f As DataTable = Nothing
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""
    Public PrgTitulo As String = " ClInv04f - Numerador de Facturas"

    Public I04Cia As Integer = 0
    Public I04Age As Integer = 0
    Public I04Fv1 As Integer = 0
    Public I04Fv2 As Integer = 0

    Public w04QuePide As Integer = 0
    Public w04QueCampo As String = ""
    Public w04NewNro As Integer = 0
    ''' <summary>
    ''' When Conex.parCualMotor is 3, the constructor prefixes this name with SegSagu.Wp01a.P01LInvD
    ''' and a dot.
    ''' </summary>
    Dim tInv04f As String = "INV04F "

    Public Sub New()
        If Conex.parCualMotor = 3 Then
            tInv04f = SegSagu.Wp01a.P01LInvD + "." + tInv04f
        End If

        strTabla = ""
        strCampos = ""
        strFiltro = ""
    End Sub

    ''' <summary>
    ''' I04Age of 0 widens the filter to all agencies of the company, and the first row in agency
    ''' order fills the fields.
    ''' </summary>
    Sub LeeReg()
        Existe = False
        strTabla = tInv04f
        strCampos = "*"
        strFiltro = "I04CIA=" + I04Cia.ToString
        If I04Age > 0 Then
            strFiltro = strFiltro + " and I04AGE=" + I04Age.ToString
        End If
        strOrden = "Order By I04Cia, I04Age"
        Dt04f = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt04f.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt04f.Rows(0))
        End If

    End Sub

    Sub CargarRegistro(ByRef wr As DataRow)
        I04Cia = CInt(wr("I04Cia"))
        I04Age = CInt(wr("I04Age"))
        I04Fv1 = CInt(wr("I04Fv1"))
        I04Fv2 = CInt(wr("I04Fv2"))
    End Sub

    Sub GrabaReg()
        strTabla = tInv04f
        strCampos = "(I04Cia, I04Age, I04Fv1, I04Fv2) "
        strValores = "(" + I04Cia.ToString + ", " + I04Age.ToString + ", " + I04Fv1.ToString + ", " + I04Fv2.ToString + ") "
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub

    Sub ModificaReg()
        strTabla = tInv04f
        strFiltro = "I04CIA=" + I04Cia.ToString + " and I04AGE=" + I04Age.ToString
        strValores = "I04Fv1 = " + I04Fv1.ToString + ", I04Fv2 = " + I04Fv2.ToString
        Modificar()
    End Sub

    Sub Modificar()
        IOerror = False
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    Sub EliminaReg()
        IOerror = False
        strTabla = tInv04f
        strFiltro = "I04CIA=" + I04Cia.ToString + " and I04AGE=" + I04Age.ToString
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub

    Public Sub Nuevo_Numero_Aut(ByVal pCia As Int32, ByVal pAge As Int32, ByVal pQue As Integer, ByRef pNro As Int32)
        HayError = False
        I04Cia = pCia
        I04Age = pAge
        w04QuePide = pQue
        pNro = 0
        w04QueCampo = ""

        If pCia < 1 Then
            HayError = True
            TxtError = "ClInv04f: Cia. Errada"
            Exit Sub
        End If

        If pAge < 1 Then
            HayError = True
            TxtError = "ClInv04f: Age. Errada"
            Exit Sub
        End If
        Select Case w04QuePide
            Case 1
                w04QueCampo = "I04Fv1"

            Case 2
                w04QueCampo = "I04Fv2"
            Case Else
                HayError = True
                TxtError = "Debe Colocar Valor Valido en 'QuePide'"
                Exit Sub
        End Select

        LeerAut()
        If HayError Then
            TxtError = "ClInv04f: Error al Ubicar Contador de Facturas"
            Exit Sub
        End If

        ' The comparison is case-sensitive. It works because LeerAut in this class leaves
        ' w04QueCampo exactly as the Select set it. Uppercasing it there would make both
        ' comparisons pick I04Fv2.
        If w04QueCampo = "I04Fv1" Then           '-- Se asegura de Cual de los 2 Contadores Usar
            w04NewNro = I04Fv1
        Else
            w04NewNro = I04Fv2
        End If

        ' The count is set to 0 before the loop so the loop runs at least once, whatever an
        ' earlier call left in it.
        Conex.CantRegAct = 0
        Do While Conex.CantRegAct = 0
            ModificarAut()
            ' The count is tested before IOerror. Suppose I04Fv2 was read as 120 and the update
            ' matched: pNro becomes 121. If another caller had already moved it to 121, nothing
            ' matched, the row is reloaded, and the next try uses 121.
            If Conex.CantRegAct > 0 Then
                w04NewNro = w04NewNro + 1
                pNro = w04NewNro
                Exit Sub
            End If
            If IOerror Then
                HayError = True
                TxtError = "ClInv04f: Error al Actualizar Contador de Facturas"
                Exit Sub
            End If
            ' Rereading refreshes both counters through CargarRegistro, so the next guarded update
            ' compares against the current value.
            LeerAut()
            If w04QueCampo = "I04Fv1" Then
                w04NewNro = I04Fv1
            Else
                w04NewNro = I04Fv2
            End If
        Loop

    End Sub
    Public Sub LeerAut()
        strTabla = tInv04f
        strCampos = "*"
        strFiltro = "I04CIA=" + I04Cia.ToString + " and I04AGE=" + I04Age.ToString
        Dt04f = Conex.LeerDatos(strTabla, strCampos, strFiltro, "")

        ' A missing row is inserted with both counters at 0. The insert outcome is kept only in
        ' IOerror, and the counter chosen afterwards is 0, so the first invoice number is 1.
        If Dt04f.Rows.Count < 1 Then
            I04Fv1 = 0
            I04Fv2 = 0
            GrabaReg()
        Else
            CargarRegistro(Dt04f.Rows(0))
        End If
    End Sub

    Private Sub ModificarAut()
        strTabla = tInv04f
        strValores = w04QueCampo & " = (" & w04QueCampo & "+1)"
        ' The filter ties the increment to the value last read, so it changes the row only if no
        ' one else changed the counter in the meantime.
        strFiltro = "I04CIA=" + I04Cia.ToString + " and I04AGE=" + I04Age.ToString + " AND " + w04QueCampo + " = " + w04NewNro.ToString
        Modificar()
    End Sub

End Class
