' Keeps one price list from the table Inv51Lpr in public fields and moves it between those fields
' and the database through Conex. LeeReg loads every list of a company into Dt51 and copies the
' first row into the fields. Ubicar_En_Dt can then pick another list from that same table without
' going back to the database. GrabaReg and ModificaReg build their SQL text from the current
' fields, stamp I51Mod first, and report the outcome in IOerror. EliminaReg deletes by company and
' list number.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports SaguFact

Public Class ClInv51

    '---------------------------------------------------------------------
    '   Declaracion de variables de trabajo
    '---------------------------------------------------------------------
    Private strTabla As String
    Private strCampos As String
    Private strValores As String, strFiltro As String
    Private strOrden As String
    Private StrLibre As String

    Public Dt51 As DataTable = Nothing
    Public DtCB As DataTable = Nothing
    Private wr() As DataRow

    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""
    Public PrgTitulo As String = " ClInv51 - Listas de Precio "
    Public ACI51Nam As AutoCompleteStringCollection = Nothing

    Public I51Cia As Integer = 0
    Public I51Nro As Integer = 0
    Public I51Nam As String = ""
    Public I51Seq As Integer = 0
    Public I51Mod As String = " "
    Public I51TdM As Integer = 0
    Public I51USA As String = "S"
    Public TasaBCV As Decimal = 0

    ''' <summary>
    ''' Table name with a trailing space; New may prefix it with a schema, and each database method
    ''' resets strTabla from it.
    ''' </summary>
    Private tInv51a As String = "Inv51Lpr "

    Sub New()
        ' When parCualMotor is 3 the name becomes the trimmed P01LInvD value, a point, then
        ' Inv51Lpr.
        If parCualMotor = 3 Then tInv51a = SegSagu.wp01a.P01LInvD.Trim() + "." + tInv51a
        strTabla = tInv51a
        strCampos = "*"
    End Sub

    Sub LeeReg()
        Existe = False
        strTabla = tInv51a
        strCampos = "*"
        ' A zero company falls back to the session company, so the field keeps that value after
        ' the call.
        If I51Cia = 0 Then I51Cia = FacDTMem.ww01a.I01Cia
        ' Only the company is filtered, so Dt51 holds all of its lists and the fields receive the
        ' one with the lowest I51Nro.
        strFiltro = "I51Cia=" + I51Cia.ToString
        strOrden = "Order By I51Cia, I51Nro"

        Dt51 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt51.Rows.Count > 0 Then
            Existe = True ' Encontro el maestro
            Dim wr As DataRow
            wr = Dt51.Rows(0)
            CargarRegistro(wr)
        End If
    End Sub

    Sub CargarRegistro(ByRef wr As DataRow)
        I51Cia = wr("I51Cia")
        I51Nro = wr("I51Nro")
        I51Nam = wr("I51Nam").trim
        I51Seq = wr("I51Seq")
        I51Mod = wr("I51Mod")
        I51TdM = wr("I51TdM")
        I51USA = wr("I51USA")
    End Sub

    Sub GrabaReg()
        I51Mod = FacDTMem.ww00a.I00Hoy
        strTabla = tInv51a
        strCampos = "(I51Cia, I51Nro, I51Nam, I51Seq, I51Mod, I51TdM, I51USA) "
        ' Numbers and text are joined with "; " and single quotes inside text are doubled; the
        ' result goes through Separadores before the insert.
        strValores = "(" + I51Cia.ToString + "; " + I51Nro.ToString + "; '" + Replace(I51Nam, "'", "''") + "'; " + I51Seq.ToString + "; '" + I51Mod + "'; " + I51TdM.ToString + "; '" + Replace(I51USA, "'", "''") + "')"
        strValores = Separadores(strValores)
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub

    Sub ModificaReg()
        I51Mod = FacDTMem.ww00a.I00Hoy
        strTabla = tInv51a
        strFiltro = "I51Cia=" + I51Cia.ToString + " and I51Nro=" + I51Nro.ToString
        strValores = "I51Nam= '" + Replace(I51Nam, "'", "''") + "'; I51Seq = " + I51Seq.ToString + "; I51Mod = '" + I51Mod + "'; I51TdM = " + I51TdM.ToString +
                                        "; I51USA = '" + Replace(I51USA, "'", "''") + "' "
        ' Modificar relies on strTabla, strFiltro and strValores having been set just above.
        Modificar()
    End Sub

    Sub Modificar()
        IOerror = False
        strValores = Separadores(strValores)
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    Sub EliminaReg()
        IOerror = False
        strTabla = tInv51a
        strFiltro = "I51Cia=" + I51Cia.ToString + " and I51Nro=" + I51Nro.ToString
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub

    ''' <summary>
    ''' Searches only the in-memory Dt51, so LeeReg must already have filled it for company pCia. On
    ''' a match the fields are reloaded; otherwise they keep their old values and TxtError explains
    ''' which list was not found.
    ''' </summary>
    Sub Ubicar_En_Dt(pCia As Integer, pLpr As Integer)
        Existe = False
        TxtError = ""
        strFiltro = "I51Cia = " + pCia.ToString + " and I51Nro = " + pLpr.ToString
        wr = Dt51.Select(strFiltro)
        If wr.Count > 0 Then
            Existe = True
            CargarRegistro(wr(0))
        Else
            TxtError = "En la Compañia: " + pCia.ToString + ", No Existe la Lista Numero: " + pLpr.ToString
        End If
    End Sub
End Class
