' Hands out sequential numbers from the INV04I row of a company and agency, using counter I04Fi1
' or I04Fi2, and also reads, inserts, overwrites and deletes that row from the public fields.
' Nuevo_Numero_Aut validates its inputs and maps pQue to a column. It then loops: LeerAut gets the
' current value or creates a zero row, and ModificarAut increments the column only where it still
' equals that value. A matched update ends the loop with the new number. A miss triggers another
' read.
Imports System.Data.OleDb
Imports SaguFact

Public Class clInv04i
    Dim strTabla As String
    Dim strCampos As String
    Dim strValores As String
    Dim strFiltro As String
    Dim strOrden As String

    Public Dt04i As DataTable = Nothing
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""
    Public PrgTitulo As String = " Clnv04i - Numerador de Facturas"

    Public I04Cia As Integer = 0
    Public I04Age As Integer = 0
    Public I04Fi1 As Integer = 0
    Public I04Fi2 As Integer = 0

    Public w04QuePide As Integer = 0
    Public w04QueCampo As String = ""
    Public w04NewNro As Integer = 0
    ''' <summary>
    ''' When Conex.parCualMotor is 3, the constructor qualifies this name with
    ''' SegSagu.Wp01a.P01LInvD and a dot.
    ''' </summary>
    Dim tInv04i As String = "INV04I "

    Public Sub New()
        If Conex.parCualMotor = 3 Then
            tInv04i = SegSagu.Wp01a.P01LInvD + "." + tInv04i
        End If

        strTabla = ""
        strCampos = ""
        strFiltro = ""
    End Sub

    ''' <summary>
    ''' The agency joins the filter only when I04Age is positive. Otherwise every agency of the
    ''' company is read and the first one fills the fields.
    ''' </summary>
    Sub LeeReg()
        Existe = False
        strTabla = tInv04i
        strCampos = "*"
        strFiltro = "I04CIA=" + I04Cia.ToString
        If I04Age > 0 Then
            strFiltro = strFiltro + " and I04AGE=" + I04Age.ToString
        End If
        strOrden = "Order By I04Cia, I04Age"
        Dt04i = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt04i.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt04i.Rows(0))
        End If

    End Sub

    Sub CargarRegistro(ByRef wr As DataRow)
        I04Cia = CInt(wr("I04Cia"))
        I04Age = CInt(wr("I04Age"))
        I04Fi1 = CInt(wr("I04Fi1"))
        I04Fi2 = CInt(wr("I04Fi2"))
    End Sub

    Sub GrabaReg()
        strTabla = tInv04i
        strCampos = "(I04Cia, I04Age, I04Fi1, I04Fi2) "
        strValores = "(" + I04Cia.ToString + ", " + I04Age.ToString + ", " + I04Fi1.ToString + ", " + I04Fi2.ToString + ") "
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub

    Sub ModificaReg()
        strTabla = tInv04i
        strFiltro = "I04CIA=" + I04Cia.ToString + " and I04AGE=" + I04Age.ToString
        strValores = "I04Fi1 = " + I04Fi1.ToString + ", I04Fi2 = " + I04Fi2.ToString
        Modificar()
    End Sub

    ''' <summary>
    ''' Whatever str* values the caller prepared are sent as they are, so strTabla, strValores and
    ''' strFiltro must be set first.
    ''' </summary>
    Sub Modificar()
        IOerror = False
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    Sub EliminaReg()
        IOerror = False
        strTabla = tInv04i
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
            TxtError = "ClINV04I: Cia. Errada"
            Exit Sub
        End If

        If pAge < 1 Then
            HayError = True
            TxtError = "ClINV04I: Age. Errada"
            Exit Sub
        End If

        Select Case w04QuePide
            Case 1
                w04QueCampo = "I04Fi1"

            Case 2
                w04QueCampo = "I04Fi2"

            Case Else
                HayError = True
                TxtError = "Debe Colocar Valor Valido en 'QuePide'"
                Exit Sub
        End Select

        ' Every pass starts with HayError cleared. An error from the read or the update ends the
        ' call with pNro still 0.
        Do
            HayError = False
            LeerAut()
            If HayError Then Exit Sub

            ModificarAut()
            If IOerror Then
                HayError = True
                TxtError = "ClINV04I: Error al actualizar numerador"
                Exit Sub
            End If
            ' A matched update means the stored counter is now the read value plus one. For
            ' example, I04FI1 read as 9 is stored as 10, and 10 is returned in pNro.
            If Conex.CantRegAct > 0 Then
                w04NewNro = w04NewNro + 1
                pNro = w04NewNro
                Exit Sub
            End If
        Loop

    End Sub
    Public Sub LeerAut()
        ' The column name is uppercased to I04FI1 or I04FI2 before use, and ModificarAut builds
        ' its SQL from that form.
        w04QueCampo = w04QueCampo.Trim.ToUpper
        strTabla = tInv04i
        strCampos = w04QueCampo
        strFiltro = "I04CIA=" + I04Cia.ToString + " and I04AGE=" + I04Age.ToString
        Dt04i = Conex.LeerDatos(strTabla, strCampos, strFiltro, "")

        ' No row yet: a new one is written with both counters at 0, and w04NewNro is 0, so the
        ' first number handed out is 1.
        If Dt04i.Rows.Count < 1 Then
            I04Fi1 = 0
            I04Fi2 = 0
            GrabaReg()
            If IOerror Then
                HayError = True
                TxtError = "ClINV04I: Error al crear numerador"
            End If
            w04NewNro = 0
        Else
            w04NewNro = CInt(Dt04i.Rows(0)(w04QueCampo))
        End If
    End Sub

    Private Sub ModificarAut()
        strTabla = tInv04i
        strValores = w04QueCampo & " = (" & w04QueCampo & " + 1)"
        ' Filtering on the value read lets the increment succeed only while the counter is
        ' unchanged since LeerAut.
        strFiltro = "I04CIA=" + I04Cia.ToString + " and I04AGE=" + I04Age.ToString + " AND " + w04QueCampo + " = " + w04NewNro.ToString
        Modificar()
    End Sub

End Class
