' Reads, inserts, updates and deletes sub-line rows, each keyed by line number I12Lin and sub-line
' number I12Sub, through Conex. LeeReg fills DT12 and loads its first row into the public fields.
' Ubicar_EnDt then searches DT12 in memory, so LeeReg must run first. Writes build SQL fragments
' from the public fields and report the outcome in IOerror.
Imports SaguFact

Public Class clInv12

    Private strTabla As String
    Private strCampos As String
    Private strValores As String
    Private strFiltro As String
    Private strOrden As String

    Public DT12 As DataTable = Nothing
    Private wr() As DataRow = Nothing
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""

    Public PrgTitulo As String = " Cllnv12 - Sub-Lineas "

    Public I12Lin As Integer = 0
    Public I12Sub As Integer = 0
    Public I12Nam As String = " "

    Private tI11Lin As String = "Inv11Lin "
    Private tI12Sli As String = "Inv12Sli "
    Sub New()                                               ' Constructor de la clase
        ' Same table-name prefix rule as the line class, so both classes address the same tables.
        If Conex.parCualMotor = "3" Then
            tI11Lin = SegSagu.Wp01a.P01LInvD & "." & tI11Lin
            tI12Sli = SegSagu.Wp01a.P01LInvD & "." & tI12Sli
        End If
        strTabla = ""
        strCampos = ""
    End Sub

    Sub LeeReg()
        Existe = False
        strTabla = tI12Sli
        strCampos = "*"
        strFiltro = "I12Lin=" & I12Lin
        If I12Sub > 0 Then strFiltro &= " And I12Sub = " & I12Sub
        strOrden = "Order By I12Lin, I12Sub"
        DT12 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If DT12.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(DT12.Rows(0))
        End If
    End Sub
    Sub CargarRegistro(ByRef wr As DataRow)
        I12Lin = CInt(wr("I12Lin"))
        I12Sub = CInt(wr("I12Sub"))
        I12Nam = wr("I12Nam")
    End Sub
    Sub GrabaReg()
        strTabla = tI12Sli
        strCampos = "(I12Lin, I12Sub, I12Nam)"
        ' ';' separates fields until the Replace calls below. The quoted name is stored as
        ' typed.
        strValores = "(" & I12Lin & "; " & I12Sub & ";'" & Replace(I12Nam, "'", "''") & "')"
        strValores = Separadores(strValores)
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub

    Sub ModificaReg()
        strTabla = tI12Sli
        ' Both keys are in the filter, so only one sub-line is renamed.
        strFiltro = "I12Lin = " & I12Lin & " And I12Sub = " & I12Sub
        strValores = "I12Nam = '" & Replace(I12Nam, "'", "''") & "'"
        Modificar()
    End Sub
    Sub Modificar()
        IOerror = False
        strValores = Separadores(strValores)
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    Sub EliminaReg()
        IOerror = False
        strTabla = tI12Sli
        strFiltro = "I12Lin = " & I12Lin
        ' An I12Sub of 0 or less removes every sub-line of the line.
        If I12Sub > 0 Then strFiltro &= " And I12Sub = " & I12Sub
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub

    Sub Ubicar_EnDt(pSub As Integer)
        Existe = False
        strFiltro = "I12Sub = " & pSub
        wr = DT12.Select(strFiltro)
        If wr.Count < 1 Then Exit Sub
        Existe = True
        CargarRegistro(wr(0))
    End Sub
End Class
