' Keeps one counter row per company and agency in table INV04C and hands out the next number from
' either of its two counters, I04Fc1 or I04Fc2. Nuevo_Numero_Aut checks its inputs, picks the
' column, then repeats LeerAut and ModificarAut. LeerAut reads the current value and creates an
' all-zero row if none exists. ModificarAut adds one only where the column still holds that value,
' so a row changed in between sends the loop back to read again. Each method fills the shared str*
' fields just before passing them to Conex.
Imports System.Data.OleDb
Imports SaguFact

Public Class clInv04c
    Dim strTabla As String
    Dim strCampos As String
    Dim strValores As String
    Dim strFiltro As String
    Dim strOrden As String

    Public Dt04c As DataTable = Nothing
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""
    Public PrgTitulo As String = " ClInv04c - Numerador de CxC"

    Public I04Cia As Integer = 0
    Public I04Age As Integer = 0
    Public I04Fc1 As Integer = 0
    Public I04Fc2 As Integer = 0

    Public w04QuePide As Integer = 0
    Public w04QueCampo As String = ""
    Public w04NewNro As Integer = 0
    ''' <summary>
    ''' When Conex.parCualMotor is 3, the constructor puts SegSagu.Wp01a.P01LInvD and a dot in front
    ''' of this name, and every query uses the result.
    ''' </summary>
    Dim tInv04c As String = "INV04C "


    Public Sub New()
        If Conex.parCualMotor = 3 Then
            tInv04c = SegSagu.Wp01a.P01LInvD + "." + tInv04c
        End If

        strTabla = ""
        strCampos = ""
        strFiltro = ""

    End Sub

    ''' <summary>
    ''' The agency is added to the filter only when I04Age is above zero. With I04Age = 0 it reads
    ''' every agency of the company and loads the lowest-agency row. With no rows, the public fields
    ''' keep their old values.
    ''' </summary>
    Sub LeeReg()
        Existe = False
        strTabla = tInv04c
        strCampos = "*"
        strFiltro = "I04CIA=" + I04Cia.ToString
        If I04Age > 0 Then
            strFiltro = strFiltro + " and I04AGE=" + I04Age.ToString
        End If
        strOrden = "Order By I04Cia, I04Age"
        Dt04c = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt04c.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt04c.Rows(0))
        End If
    End Sub

    Sub CargarRegistro(ByRef wr As DataRow)
        I04Cia = CInt(wr("I04Cia"))
        I04Age = CInt(wr("I04Age"))
        I04Fc1 = CInt(wr("I04Fc1"))
        I04Fc2 = CInt(wr("I04Fc2"))
    End Sub

    Sub GrabaReg()
        strTabla = tInv04c
        strCampos = "(I04Cia, I04Age, I04Fc1, I04Fc2) "
        strValores = "(" + I04Cia.ToString + ", " + I04Age.ToString + ", " + I04Fc1.ToString + ", " + I04Fc2.ToString + ") "
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub

    Sub ModificaReg()
        strTabla = tInv04c
        strFiltro = "I04CIA=" + I04Cia.ToString + " and I04AGE=" + I04Age.ToString
        strValores = "I04Fc1 = " + I04Fc1.ToString + ", I04Fc2 = " + I04Fc2.ToString
        Modificar()
    End Sub

    ''' <summary>
    ''' Updates with whatever strTabla, strValores and strFiltro the caller left, so all three must
    ''' be set first.
    ''' </summary>
    Sub Modificar()
        IOerror = False
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    Sub EliminaReg()
        IOerror = False
        strTabla = tInv04c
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
            TxtError = "ClINV04C: Cia. Errada"
            Exit Sub
        End If

        If pAge < 1 Then
            HayError = True
            TxtError = "ClINV04C: Age. Errada"
            Exit Sub
        End If

        Select Case w04QuePide
            Case 1
                w04QueCampo = "I04Fc1"
            Case 2
                w04QueCampo = "I04Fc2"
            Case Else
                HayError = True
                TxtError = "Debe Colocar Valor Valido en 'QuePide'"
                Exit Sub
        End Select

        ' HayError is cleared on each pass, so the loop ends only on a read error, an update
        ' error, or a matched update.
        Do
            HayError = False
            LeerAut()
            If HayError Then Exit Sub

            ModificarAut()
            If IOerror Then
                HayError = True
                TxtError = "ClINV04C: Error al actualizar numerador"
                Exit Sub
            End If
            ' A zero Conex.CantRegAct means the guarded filter found no row, and the loop reads
            ' again. Otherwise the result is the value read plus one: read 41, I04FC1 becomes 42,
            ' and pNro is 42.
            If Conex.CantRegAct > 0 Then
                w04NewNro = w04NewNro + 1
                pNro = w04NewNro
                Exit Sub
            End If
        Loop

    End Sub
    Public Sub LeerAut()
        w04QueCampo = w04QueCampo.Trim.ToUpper
        strTabla = tInv04c
        strCampos = w04QueCampo
        strFiltro = "I04CIA=" + I04Cia.ToString + " and I04AGE=" + I04Age.ToString
        Dt04c = Conex.LeerDatos(strTabla, strCampos, strFiltro, "")

        ' A missing row is inserted with both counters at 0, so the first number issued for a new
        ' company and agency is 1.
        If Dt04c.Rows.Count < 1 Then
            I04Fc1 = 0
            I04Fc2 = 0
            GrabaReg()
            If IOerror Then
                HayError = True
                TxtError = "ClINV04C: Error al crear numerador"
            End If
            w04NewNro = 0
        Else
            w04NewNro = CInt(Dt04c.Rows(0)(w04QueCampo))
        End If
    End Sub

    Private Sub ModificarAut()
        strTabla = tInv04c
        strValores = w04QueCampo & " = (" & w04QueCampo & " + 1)"
        ' The filter matches the value LeerAut just read, so the increment applies only if nothing
        ' changed the counter since then.
        strFiltro = "I04CIA=" + I04Cia.ToString + " and I04AGE=" + I04Age.ToString + " AND " + w04QueCampo + " = " + w04NewNro.ToString
        Modificar()
    End Sub

End Class
