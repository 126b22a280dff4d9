' Manages the INV04D counter row for a company and agency, which holds four counters: I04Doc,
' I04Rlf, I04Rli and I04Rlc. LeeReg, GrabaReg, ModificaReg and EliminaReg read, insert, overwrite
' and delete the whole row from the public fields. Nuevo_Numero_Aut issues the next value of one
' counter. It reads the current value with LeerAut and bumps it with ModificarAut under a filter
' that requires the value to be unchanged, and it repeats until Conex.CantRegAct shows the update
' matched.
Imports System.Data.OleDb
Imports SaguFact

Public Class clInv04d
    Dim strTabla As String
    Dim strCampos As String
    Dim strValores As String
    Dim strFiltro As String
    Dim strOrden As String

    Public Dt04d As DataTable = Nothing
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""
    Public PrgTitulo As String = " ClInv04d - Numerador de Doc. y Rel."

    Public I04Cia As Integer = 0
    Public I04Age As Integer = 0
    Public I04Doc As Integer = 0
    Public I04Rlf As Integer = 0
    Public I04Rli As Integer = 0
    Public I04Rlc As Integer = 0

    Public w04QuePide As Integer = 0
    Public w04QueCampo As String = ""
    Public w04NewNro As Integer = 0
    ''' <summary>
    ''' If Conex.parCualMotor is 3, the constructor qualifies this name with SegSagu.Wp01a.P01LInvD
    ''' followed by a dot.
    ''' </summary>
    Dim tInv04d As String = "INV04D "

    Public Sub New()
        If Conex.parCualMotor = 3 Then
            tInv04d = SegSagu.Wp01a.P01LInvD + "." + tInv04d
        End If
        strTabla = ""
        strCampos = ""
        strFiltro = ""

    End Sub

    ''' <summary>
    ''' With I04Age above zero the filter targets one row. With I04Age = 0 it targets every agency
    ''' of the company, and only the first in company and agency order is loaded.
    ''' </summary>
    Sub LeeReg()
        Existe = False
        strTabla = tInv04d
        strCampos = "*"
        strFiltro = "I04CIA=" + I04Cia.ToString
        If I04Age > 0 Then
            strFiltro = strFiltro + " and I04AGE=" + I04Age.ToString
        End If
        strOrden = "Order By I04Cia, I04Age"
        Dt04d = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt04d.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt04d.Rows(0))
        End If

    End Sub

    Sub CargarRegistro(ByRef wr As DataRow)
        I04Cia = CInt(wr("I04Cia"))
        I04Age = CInt(wr("I04Age"))
        I04Doc = CInt(wr("I04Doc"))
        I04Rlf = CInt(wr("I04Rlf"))
        I04Rli = CInt(wr("I04Rli"))
        I04Rlc = CInt(wr("I04Rlc"))
    End Sub

    Sub GrabaReg()
        strTabla = tInv04d
        strCampos = "(I04Cia, I04Age, I04Doc, I04Rlf, I04Rli, I04Rlc) "
        ' All six public fields are written as they stand, so I04Cia and I04Age must already
        ' identify the row.
        strValores = "(" + I04Cia.ToString + ", " + I04Age.ToString + ", " + I04Doc.ToString + ", " +
            I04Rlf.ToString + ", " + I04Rli.ToString + ", " + I04Rlc.ToString + ") "
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub

    Sub ModificaReg()
        strTabla = tInv04d
        strFiltro = "I04CIA=" + I04Cia.ToString + " and I04AGE=" + I04Age.ToString
        strValores = "I04Doc = " + I04Doc.ToString + ", I04Rlf = " + I04Rlf.ToString +
                    ", I04Rli = " + I04Rli.ToString + ", I04Rlc = " + I04Rlc.ToString
        Modificar()
    End Sub

    ''' <summary>
    ''' Relies on strTabla, strValores and strFiltro having been set by the caller, as ModificaReg
    ''' and ModificarAut do.
    ''' </summary>
    Sub Modificar()
        IOerror = False
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    Sub EliminaReg()
        IOerror = False
        strTabla = tInv04d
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
            TxtError = "ClINV04D: Cia. Errada"
            Exit Sub
        End If

        If pAge < 1 Then
            HayError = True
            TxtError = "ClINV04D: Age. Errada"
            Exit Sub
        End If

        ' pQue chooses the counter: 1 is I04Doc, 2 is I04Rlf, 3 is I04Rli and 4 is I04Rlc. Any
        ' other value returns with HayError set and pNro at 0.
        Select Case w04QuePide
            Case 1
                w04QueCampo = "I04Doc"

            Case 2
                w04QueCampo = "I04Rlf"
            Case 3
                w04QueCampo = "I04Rli"
            Case 4
                w04QueCampo = "I04Rlc"
            Case Else
                HayError = True
                TxtError = "Debe Colocar Valor Valido en 'QuePide'"
                Exit Sub
        End Select

        Do
            HayError = False
            LeerAut()
            If HayError Then Exit Sub

            ModificarAut()
            If IOerror Then
                HayError = True
                TxtError = "ClINV04D: Error al actualizar numerador"
                Exit Sub
            End If
            ' A positive count means the guarded increment hit the row, so the number returned is
            ' the value read plus one. For example, I04RLI read as 7 becomes 8, and pNro is 8. A
            ' zero count repeats the read.
            If Conex.CantRegAct > 0 Then
                w04NewNro = w04NewNro + 1
                pNro = w04NewNro
                Exit Sub
            End If
        Loop

    End Sub
    Public Sub LeerAut()
        w04QueCampo = w04QueCampo.Trim.ToUpper
        strTabla = tInv04d
        strCampos = w04QueCampo
        strFiltro = "I04CIA=" + I04Cia.ToString + " and I04AGE=" + I04Age.ToString
        Dt04d = Conex.LeerDatos(strTabla, strCampos, strFiltro, "")

        ' Without a row, one is inserted with all four counters at 0 and w04NewNro starts at 0, so
        ' the following increment yields 1.
        If Dt04d.Rows.Count < 1 Then
            I04Doc = 0
            I04Rlf = 0
            I04Rli = 0
            I04Rlc = 0

            GrabaReg()
            If IOerror Then
                HayError = True
                TxtError = "ClINV04D: Error al crear numerador"
            End If
            w04NewNro = 0
        Else
            w04NewNro = CInt(Dt04d.Rows(0)(w04QueCampo))
        End If
    End Sub

    Private Sub ModificarAut()
        strTabla = tInv04d
        strValores = w04QueCampo & " = (" & w04QueCampo & " + 1)"
        ' Requiring the column to still equal w04NewNro keeps two callers from getting the same
        ' number. The second caller's update matches nothing, and that caller reads again.
        strFiltro = "I04CIA=" + I04Cia.ToString + " and I04AGE=" + I04Age.ToString + " AND " + w04QueCampo + " = " + w04NewNro.ToString
        Modificar()
    End Sub

End Class
