' Copies suggested purchase rows from a DataTable the caller supplies into the ORC22 table, then
' adjusts the matching ORC21 row. ComprarProducto stores the company and type and calls
' LeeTabla21, which loads each row into the shared O22 fields and calls Graba22 only when the
' suggested quantity is positive. Graba22 builds the column and value lists for Conex.WritDatos,
' and only on success does it call Update21. All steps share the class-level O22 fields and Str
' strings, so each row must be fully loaded before Graba22 runs. A failed insert shows a message
' box, and the loop goes on with the next row.
Imports SaguFact

Public Class clOrc22
    Dim PrgTitulo As String = " clOrc22 - Coloca Orden de Compra Sugerida "
    Dim DtIc21 As DataTable
    Dim TxtError As String
    Dim AreaRetorno As String
    '
    ' Variables del Registro
    '
    Dim O22Cia As Int32 ' Codigo de la Compania
    Dim O22Tip As Int32 ' Codigo del Tipo del Producto
    Dim O22Cod As Int32 ' Codigo del Producto
    Dim O22Prv As Int32 ' Codigo del Proveedor
    Dim O22FCal As String ' Fecha del Calculo
    Dim O22Fab As String ' Identificaion de la Fabricacion
    Dim O22Lin As Int32 ' Codigo de la Linea del Producto
    Dim O22Sub As Int32 ' Codigo del Subproducto Proveedor
    Dim O22Orden As String ' Ordenamiento de los Articulos
    Dim O22CanMin As Int32 ' Cantidad Sugerida Minima
    Dim O22CanMax As Int32 ' Cantidad Sugerida Maxima
    Dim O22CanSug As Int32 ' Cantidad Sugerida
    Dim O22PrvPed As Int32 = 0 ' Proveedor para el Pedido
    Dim O22CanPed As Int32 ' Cantidad a Pedir
    Dim O22CosB As Decimal ' Costo Bruto de Compra
    Dim O22CosBt As Decimal ' Costo Bruto Total de la compra
    Dim O22CosD As Decimal ' Costo Dolar de la Compra
    Dim O22CosDt As Decimal ' Costo Dolar Total de la Compra
    Dim O22User As String ' usuario
    Dim O22Mod As String ' origen  (proceso que lo actualiza)

    Dim StrTabla, StrCampos, StrFiltro, StrValores As String
    Dim HayError As Boolean

    Dim tI10Tip As String = "Inv10Tip "
    Dim tI11Lin As String = "Inv11Lin "
    Dim tI12Sli As String = "Inv12Sli "
    Dim tORC21 As String = "ORC21 "
    Dim tORC22 As String = "ORC22 "

    ''' <summary>
    ''' When parCualMotor is 3, every table name gets the P01LInvD value and a dot in front of it.
    ''' The trailing space kept in each name separates it from whatever text follows in the built
    ''' SQL.
    ''' </summary>
    Public Sub New()
        If Conex.parCualMotor = 3 Then
            tORC21 = SegSagu.Wp01a.P01LInvD + "." + tORC21
            tORC22 = SegSagu.Wp01a.P01LInvD + "." + tORC22
            tI10Tip = SegSagu.Wp01a.P01LInvD + "." + tI10Tip
            tI11Lin = SegSagu.Wp01a.P01LInvD + "." + tI11Lin
            tI12Sli = SegSagu.Wp01a.P01LInvD + "." + tI12Sli
        End If
        StrTabla = ""
        StrFiltro = ""
    End Sub


    ''' <summary>
    ''' pCia and pTip are converted to Int32 on assignment, so they must hold numeric text.
    ''' </summary>
    Public Sub ComprarProducto(ByVal pCia As String, ByVal pTip As String, ByVal pData As DataTable)
        O22Cia = pCia
        O22Tip = pTip
        DtIc21 = pData
        LeeTabla21()
    End Sub


    Private Sub LeeTabla21()
        For Each wr In DtIc21.Rows
            O22Cod = wr("O21Cod")
            O22Prv = wr("O21Prv")
            O22FCal = wr("O21FCal")
            O22Fab = wr("O21Fab")
            O22Lin = wr("O21Lin")
            O22Sub = wr("O21Sub")
            O22Orden = wr("O21Orden")
            O22CanMin = wr("O21CanMin")
            O22CanMax = wr("O21CanMax")
            O22CanSug = wr("O21CanSug")
            ' Each row starts with no ordering provider, and the quantity to order equals the
            ' suggested quantity.
            O22PrvPed = 0
            O22CanPed = O22CanSug
            O22CosB = wr("O21CosB")
            ' Totals are quantity times unit cost; for example, CanSug 5 and CosB 12.50 give CosBt
            ' 62.50.
            O22CosBt = O22CanPed * O22CosB
            O22CosD = wr("O21CosD")
            O22CosDt = O22CanPed * O22CosD
            O22User = SegSagu.Wp03a.P03aNIV
            O22Mod = wr("O21FCal")

            ' Rows with a zero or negative suggestion are neither written to ORC22 nor updated in
            ' ORC21.
            If O22CanSug > 0 Then ' Solo Graba si la Cantidad es Positiva
                Graba22()
            End If
        Next
    End Sub
    Private Sub Graba22()
        StrTabla = tORC22
        StrCampos = "(O22CIA, O22TIP, O22COD, O22PRV, "
        StrCampos += "O22FCAL, O22FAB, O22Lin, O22Sub, O22Orden, "
        StrCampos += "O22CanMin, O22CanMax, O22CanSug, "
        StrCampos += "O22PrvPed, O22CanPed, "
        StrCampos += "O22CosB, O22CosBt, O22CosD, O22CosDt, "
        StrCampos += "O22User, O22Mod)"
        StrValores = "(" & O22Cia & ", " & O22Tip & ", " & O22Cod & ", " & O22Prv & ", "
        ' Single quotes are doubled so text stays inside its SQL literal; for example, A'B becomes
        ' 'A''B'.
        StrValores += "'" & Replace(O22FCal, "'", "''") & "', '" & Replace(O22Fab, "'", "''") & "', " & O22Lin & ", " & O22Sub & ", '" & Replace(O22Orden, "'", "''") & "', "
        StrValores += O22CanMin & ", " & O22CanMax & ", " & O22CanSug & ", "
        StrValores += O22PrvPed & ", " & O22CanPed & ", "
        ' Invariant culture forces a dot as the decimal separator, so 62.5 never appears as 62,5,
        ' which would split into an extra value in the comma-separated list.
        StrValores += O22CosB.ToString(Globalization.CultureInfo.InvariantCulture) & ", " & O22CosBt.ToString(Globalization.CultureInfo.InvariantCulture) & ", " & O22CosD.ToString(Globalization.CultureInfo.InvariantCulture) & ", " & O22CosDt.ToString(Globalization.CultureInfo.InvariantCulture) & ", "
        StrValores += "'" & Replace(O22User, "'", "''") & "', '" & Replace(O22Mod, "'", "''") & "')"
        ' A True result from WritDatos is treated as a failed insert.
        HayError = Conex.WritDatos(StrTabla, StrCampos, StrValores)
        If HayError Then
            TxtError = "No se pudo Incorporar el Registro:"
            TxtError += " Tip:" & O22Tip.ToString
            TxtError += " Cod:" & O22Cod.ToString
            TxtError += " Prv:" & O22Prv.ToString
            TxtError += " Fab:" & O22Fab
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            ' ORC21 is changed only after the ORC22 row is written, so a failed insert leaves
            ' ORC21 as it was.
            Update21()
        End If
    End Sub
    Private Sub Update21()
        StrTabla = tORC21
        StrFiltro = "O21CIA = " & O22Cia
        StrFiltro += " and O21TIP = " & O22Tip
        StrFiltro += " and O21Cod = " & O22Cod
        StrFiltro += " and O21Prv = " & O22Prv
        ' The suggestion moves into both stock figures; for example, O21ExiSug 10 plus CanSug 5
        ' gives 15. O21CanSug is then set to 0, so a later read of this row fails the positive
        ' check.
        StrCampos = "O21ExiSug = (O21ExiSug + " & O22CanSug & ")"
        StrCampos += ", O21ExiVir = (O21ExiVir + " & O22CanSug & ")"
        StrCampos += ", O21CanSug = 0"
        HayError = Conex.UpdaDatos(StrTabla, StrCampos, StrFiltro)
    End Sub

End Class
