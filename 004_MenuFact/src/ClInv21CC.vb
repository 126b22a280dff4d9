' Reads, inserts, updates and deletes rows of table Inv21CCP through Conex, using the public I21
' fields as a single record buffer. Callers set the key fields first. LeeReg, Modificar and
' EliminaReg all filter by company and type, then by code and provider when I21Cod is above zero,
' otherwise by I21Fab. LeeReg copies the first matching row into the fields and sets Existe, while
' GrabaReg and ModificarReg turn the fields back into SQL text. The str fields are shared scratch
' state that each method overwrites, and IOerror keeps the return value of the last write call.
Imports System.Data
Imports System.Data.DataSet
Imports LanmedexFact

Public Class ClInv21CC
    Public strTabla, strCampos, strValores, strFiltro, strOrden As String
    Public Dt21 As DataTable = Nothing
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""

    Public PrgTitulo As String = " ClInv21C - Codigo de Fabrica "
#Region " Campos de la Tabla - Propiedades"

    Public I21Cia As Int32 = 0
    Public I21Tip As Int32 = 0
    Public I21Cod As Int32 = 0
    Public I21Prv As Int32 = 0
    Public I21Fab As String = " "

    ''' <summary>
    ''' The date and time fields, including the Int32 ones, start from FacDTMem.ww00a.I00Hoy when
    ''' the object is created.
    ''' </summary>
    Public I21Feh As String = FacDTMem.ww00a.I00Hoy
    Public I21Hor As String = FacDTMem.ww00a.I00Hoy
    Public I21Cos As Decimal = 0
    Public I21Cus As Decimal = 0
    Public I21Cpa As Int32 = FacDTMem.ww00a.I00Hoy
    Public I21Pvp As Decimal = 0
    Public I21Pvpd As Decimal = 0
    Public I21Pvd As Int32 = FacDTMem.ww00a.I00Hoy
    Public I21Cop As Decimal = 0
    Public I21Copd As Decimal = 0
    Public I21Copf As Int32 = FacDTMem.ww00a.I00Hoy


#End Region

    Public Sub New()
        strTabla = "Inv21CCP" : strCampos = "*"
    End Sub

#Region " Inv21 Consultar Registro "
    Public Sub LeeReg()
        Existe = False
        strTabla = "Inv21CCP" : strCampos = "*"
        strFiltro = "I21CIA=" & I21Cia & " AND I21TIP=" & I21Tip
        ' A code above zero selects by code and provider, and zero or less falls back to the
        ' factory text. Example: I21Cia=1, I21Tip=2, I21Cod=0, I21Fab="O'X" gives I21CIA=1 AND
        ' I21TIP=2 AND I21Fab='O''X'.
        If I21Cod > 0 Then
            strFiltro &= " AND I21COD=" & I21Cod & " AND I21PRV=" & I21Prv
        Else
            strFiltro &= " AND I21Fab='" & Replace(I21Fab, "'", "''") & "'"
        End If
        ' Only the first row is loaded, so among several matches the one with the lowest I21Fab,
        ' then I21Sor, wins. Dt21 still holds every match.
        strOrden = "Order by I21Fab, I21Sor"
        Dt21 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        ' With no match, Existe stays False and the fields keep the values the caller set.
        If Dt21.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt21.Rows(0))
        End If
    End Sub

    ''' <summary>
    ''' Each column is converted implicitly to its field's type, so a DBNull value raises an
    ''' exception rather than loading a default.
    ''' </summary>
    Sub CargarRegistro(ByRef wr As DataRow)

        I21Cia = wr("I21Cia")
        I21Tip = wr("I21Tip")
        I21Cod = wr("I21Cod")
        I21Prv = wr("I21Prv")
        I21Fab = wr("I21Fab")

        I21Feh = wr("I21Feh")
        I21Hor = wr("I21Hor")
        I21Cos = wr("I21Cos")
        I21Cus = wr("I21Cus")
        I21Cpa = wr("I21Cpa")
        I21Pvp = wr("I21Pvp")
        I21Pvpd = wr("I21Pvpd")
        I21Pvd = wr("I21Pvd")
        I21Cop = wr("I21Cop")
        I21Copd = wr("I21Copd")
        I21Copf = wr("I21Copf")

    End Sub


#End Region

#Region " Inv21 Grabar Registro "
    Public Sub GrabaReg()

        strTabla = "Inv21CCP"
        strCampos = "(I21CIA, I21Tip, I21Cod, I21Prv, I21Fab, I21Feh, I21Hor, " &
                        "I21Cos, I21Cus, I21Cpa, I21Pvp, I21Pvpd, I21Pvd, I21Cop, I21Copd, I21Copf)"

        ' Values follow the column order of strCampos. Text fields have single quotes doubled so
        ' they stay inside their quotes.
        strValores = "(" & I21Cia & "; " & I21Tip & "; " & I21Cod & "; " & I21Prv &
            "; '" & Replace(I21Fab, "'", "''") & "'; '" & Replace(I21Feh, "'", "''") & "'; '" & Replace(I21Hor, "'", "''") & "'; " & I21Cos & "; " &
            I21Cus & "; " & I21Cpa & "; " & I21Pvp & "; " & I21Pvpd & "; '" & I21Pvd & "'; " &
            I21Cop & "; " & I21Copd & "; '" & I21Copf & "')"

        ' Outside quoted text, commas from locale-formatted decimals become dots (12,5 -> 12.5)
        ' and the ";" separators become commas; quoted text is kept as written.
        strValores = Separadores(strValores)
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)

    End Sub
#End Region

#Region " Inv21 Modificar Registro "
    Public Sub ModificarReg()

        ' Assignments are separated by ";" for Separadores to turn into commas. The
        ' InvariantCulture values already use a dot as decimal mark.
        strValores = "I21CIA = '" & I21Cia & "'; I21TIP = '" & I21Tip & "'; I21COD = " & I21Cod & "; " &
            "I21PRV = '" & I21Prv & "'; " & "I21FAB = '" & Replace(I21Fab, "'", "''") & "'; I21FEH = '" & Replace(I21Feh, "'", "''") & "'; " & "I21HOR = '" & Replace(I21Hor, "'", "''") & "'; " & "I21COS = " & I21Cos & "; " &
            "I21CUS = '" & I21Cus.ToString(System.Globalization.CultureInfo.InvariantCulture) & "'; " & "I21CPA = " & I21Cpa & "; " & "I21PVP = " & I21Pvp & "; " &
            "I21PVPD = '" & I21Pvpd.ToString(System.Globalization.CultureInfo.InvariantCulture) & "'; " & "I21PVD = " & I21Pvd & "; " & "I21COP = " & I21Cop & "; " &
            "I21COPD = '" & I21Copd.ToString(System.Globalization.CultureInfo.InvariantCulture) & "'; " & "I21COPF = " & I21Copf

        Modificar()
    End Sub

    ''' <summary>
    ''' Expects strValores to already hold a SET list. Calling it directly reuses whatever an
    ''' earlier method left there.
    ''' </summary>
    Public Sub Modificar()
        strTabla = "Inv21CCP"
        strFiltro = "I21CIA=" & I21Cia & " AND I21TIP=" & I21Tip
        If I21Cod > 0 Then
            strFiltro &= " AND I21COD=" & I21Cod & " AND I21PRV=" & I21Prv
        Else
            strFiltro &= " AND I21Fab='" & Replace(I21Fab, "'", "''") & "'"
        End If
        strValores = Separadores(strValores)
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub


#End Region

#Region " Inv21 Eliminar Registro "
    Public Sub EliminaReg()
        ' Cleared first so IOerror reflects only this delete.
        IOerror = False
        strTabla = "Inv21CCP"
        strFiltro = "I21CIA=" & I21Cia & " AND I21TIP=" & I21Tip
        If I21Cod > 0 Then
            strFiltro &= " AND I21COD=" & I21Cod & " AND I21PRV=" & I21Prv
        Else
            strFiltro &= " AND I21Fab='" & Replace(I21Fab, "'", "''") & "'"
        End If
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub

#End Region


End Class
