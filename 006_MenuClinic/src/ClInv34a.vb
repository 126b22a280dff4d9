' Reads, writes and deletes invoice detail lines of INV34m through Conex. The current line is held
' in the public I34 fields, and the lines that were read or added are kept in Dt34. LeeReg uses
' the caller's strFiltro or builds a filter from the keys, then loads the first row.
' AgregaRegistro appends a line to Dt34 in memory. GrabaFromDt inserts each row of Dt34 under the
' header in ww33 and adds its amounts into that header's totals. strFiltroAuto records the filter
' the class built itself, so LeeReg can tell it apart from one set by a caller.
Imports SaguComun

Public Class ClInv34a
    Public strTabla As String
    Public strCampos As String
    Public strValores As String
    Public strFiltro As String
    Public strOrden As String
    Private strFiltroAuto As String = ""    ' Filtro armado por la clase a partir de los campos clave

    ''' <summary>
    ''' Must hold a header whose ID and keys are set before GrabaFromDt runs, because that method
    ''' copies them into every line and adds to the header's totals.
    ''' </summary>
    Public ww33 As ClInv33a    ' M/M Cabecera

    Public Dt34 As DataTable
    Public Existe As Boolean
    Public IOerror As Boolean
    Public HayError As Boolean
    Public TxtError As String = ""

    Public PrgTitulo As String = " ClINV34 - Venta/Devolucion de Productos (Detalle)"

    Public I34IDE33 As Int32 = 0
    Public I34IDE34 As Int32 = 0
    Public I34Cia As Int32 = 0
    Public I34Clt As Int32 = 0
    Public I34Age As Int32 = 0
    Public I34Que As Int32 = 0
    Public I34Fac As Int32 = 0
    Public I34Ref As Int32 = 0
    Public I34Tip As Int32 = 0
    Public I34Prd As Int32 = 0
    Public I34Can As Decimal = 0
    Public I34Pvp As Decimal = 0
    Public I34Bru As Decimal = 0
    Public I34Dct As Decimal = 0
    Public I34Sub As Decimal = 0
    Public I34Tax As Decimal = 0
    Public I34Net As Decimal = 0
    Public I34DctP As Decimal = 0
    Public I34TaxP As Decimal = 0
    Public I34St1 As Int32 = 0
    Public I21Nam As String = ""

    Public Sub New()
        strTabla = "INV34m"
        strCampos = "*"
        strValores = ""
        strFiltro = ""
        strOrden = ""
    End Sub
    Public Sub LeeReg()
        Existe = False
        strTabla = "INV34m"
        strCampos = "*"

        ' A filter equal to the last one built here counts as stale and is rebuilt from the
        ' current keys; any other filter belongs to the caller and is used unchanged. For example,
        ' after a read with I34IDE33 = 7 builds "I34Ide33 = 7", setting I34IDE33 = 8 and reading
        ' again gives "I34Ide33 = 8". At first both filters are empty, so one is built.
        If strFiltro = strFiltroAuto Then strFiltro = ""
        If strFiltro.Length < 1 Then
            ' Key precedence is the header ID (narrowed by the line number if that is set), then
            ' the line number alone, then the company plus each non-zero key.
            If I34IDE33 > 0 Then
                strFiltro = "I34Ide33 = " & I34IDE33
                If I34IDE34 > 0 Then
                    strFiltro += " and I34Ide34 = " & I34IDE34
                End If
            Else
                If I34IDE34 > 0 Then
                    strFiltro = "I34Ide34 = " & I34IDE34
                Else
                    strFiltro = "I34Cia = " & I34Cia
                    If I34Clt > 0 Then
                        strFiltro += " and I34Clt = " & I34Clt
                    End If
                    If I34Age > 0 Then
                        strFiltro += " and I34Age = " & I34Age
                    End If
                    If I34Que > 0 Then
                        strFiltro += " and I34Que = " & I34Que
                    End If
                    If I34Fac > 0 Then
                        strFiltro += " and I34Fac = " & I34Fac
                    End If
                End If
            End If
            strFiltroAuto = strFiltro
        End If

        ' No order is requested, so the database decides which row arrives as Rows(0) and ends up
        ' in the fields.
        Dt34 = Conex.LeerDatos(strTabla, strCampos, strFiltro, "")
        If Dt34.Rows.Count > 0 Then
            Existe = True
            Dim wr As DataRow = Dt34.Rows(0)
            CargarRegistro(wr)
        End If
    End Sub
    ''' <summary>
    ''' I21Nam is not read here. The caller fills it, and only AgregaRegistro stores it.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        I34IDE33 = CType(wr("I34IDE33"), Int32)
        I34IDE34 = CType(wr("I34IDE34"), Int32)
        I34Cia = CType(wr("I34Cia"), Int32)
        I34Clt = CType(wr("I34Clt"), Int32)
        I34Age = CType(wr("I34Age"), Int32)
        I34Que = CType(wr("I34Que"), Int32)
        I34Fac = CType(wr("I34Fac"), Int32)
        I34Ref = CType(wr("I34Ref"), Int32)
        I34Tip = CType(wr("I34Tip"), Int32)
        I34Prd = CType(wr("I34Prd"), Int32)
        I34Can = CType(wr("I34Can"), Decimal)
        I34Pvp = CType(wr("I34Pvp"), Decimal)
        I34Bru = CType(wr("I34Bru"), Decimal)
        I34Dct = CType(wr("I34Dct"), Decimal)
        I34Sub = CType(wr("I34Sub"), Decimal)
        I34Tax = CType(wr("I34Tax"), Decimal)
        I34Net = CType(wr("I34Net"), Decimal)
        I34DctP = CType(wr("I34DctP"), Decimal)
        I34TaxP = CType(wr("I34TaxP"), Decimal)
        I34St1 = CType(wr("I34St1"), Int32)
    End Sub

    Public Sub GrabaReg()
        strTabla = "INV34m"
        strCampos = "(I34IDE33, I34IDE34, I34Cia, I34Clt, I34Age, I34Que, I34Fac, I34Ref, I34Tip, I34Prd," &
                     " I34Can, I34Pvp, I34Bru, I34Dct, I34Sub, I34Tax, I34Net, I34DctP," & " I34TaxP, I34St1)"
        ' Only numbers go in, separated by semicolons. The comma-to-point step below therefore
        ' changes only decimal commas from culture formatting, so "2,5" becomes "2.5", before the
        ' semicolons become the commas between values.
        strValores = "(" & I34IDE33 & "; " & I34IDE34 & "; " & I34Cia & "; " & I34Clt & "; " & I34Age & "; " &
                     I34Que & "; " & I34Fac & "; " & I34Ref & "; " & I34Tip & "; " & I34Prd & "; " &
                     I34Can & "; " & I34Pvp & "; " & I34Bru & "; " & I34Dct & "; " & I34Sub & "; " &
                     I34Tax & "; " & I34Net & "; " & I34DctP & "; " & I34TaxP & "; " & I34St1 & ")"
        strValores = Replace(strValores, ",", ".")
        strValores = Replace(strValores, ";", ",")
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub
    Public Sub GrabaFromDt()
        ' Before each insert, the row's own keys are replaced by the header's and its status is
        ' reset to 0. Rows are written whatever their RowState, including rows that came from
        ' LeeReg.
        For Each wr As DataRow In Dt34.Rows
            CargarRegistro(wr)
            I34IDE33 = ww33.I33IDE
            I34Cia = ww33.I33Cia
            I34Clt = ww33.I33Clt
            I34Age = ww33.I33Age
            I34Que = ww33.I33Que
            I34Fac = ww33.I33Fac
            I34St1 = 0
            GrabaReg()
            ' Only lines written without IOerror are counted, and the totals add to whatever ww33
            ' already holds. Starting from zero, a line with Bru 100, Dct -10 and Tax 9 leaves Bru
            ' 100, Dct -10, Sub 90, Tax 9 and Net 99. Only ww33's fields change; the header row is
            ' not written here.
            If Not (IOerror) Then
                ww33.I33Bru += I34Bru
                ww33.I33Dct += I34Dct
                ww33.I33Sub = ww33.I33Bru + ww33.I33Dct
                ww33.I33Tax += I34Tax
                ww33.I33Net = ww33.I33Sub + ww33.I33Tax
            End If
        Next   ' Detalle
    End Sub
    ''' <summary>
    ''' As MenuFact's clInv44.AgregaRegistro: a line added to Dt34 in memory only, numbered after the
    ''' lines it holds; GrabaFromDt writes it. Dt34 needs LeeReg's columns and the product's name.
    ''' </summary>
    Public Sub AgregaRegistro()
        ' For example, with three lines held, the new line is numbered 4.
        I34IDE34 = Dt34.Rows.Count + 1
        Dim wr As DataRow = Dt34.NewRow
        wr("I34IDE33") = I34IDE33 : wr("I34IDE34") = I34IDE34 : wr("I34Cia") = I34Cia : wr("I34Clt") = I34Clt
        wr("I34Age") = I34Age : wr("I34Que") = I34Que : wr("I34Fac") = I34Fac : wr("I34Ref") = I34Ref
        wr("I34Tip") = I34Tip : wr("I34Prd") = I34Prd : wr("I34Can") = I34Can : wr("I34Pvp") = I34Pvp
        wr("I34Bru") = I34Bru : wr("I34Dct") = I34Dct : wr("I34Sub") = I34Sub : wr("I34Tax") = I34Tax
        wr("I34Net") = I34Net : wr("I34DctP") = I34DctP : wr("I34TaxP") = I34TaxP : wr("I34St1") = I34St1
        wr("I21Nam") = I21Nam
        Dt34.Rows.Add(wr)
        Dt34.AcceptChanges()
    End Sub
    Public Sub Modificar()
        IOerror = False
        strTabla = "INV34m"

        ' The caller sets strValores and strFiltro, with assignments separated by semicolons.
        ' Every comma in strValores becomes a point, including commas inside text.
        strValores = Replace(strValores, ",", ".")
        strValores = Replace(strValores, ";", ",")
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    Public Sub EliminaReg()
        IOerror = False
        strTabla = "INV34m"

        ' Leaving I34IDE34 at zero deletes every line of the header. Storing this filter as
        ' strFiltroAuto makes the next LeeReg build its own filter instead of reusing this one.
        strFiltro = "I34IDE33 = " & I34IDE33
        If I34IDE34 > 0 Then
            strFiltro += " AND I34IDE34 = " & I34IDE34
        End If
        strFiltroAuto = strFiltro
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub

End Class
