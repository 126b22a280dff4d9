' Reads, writes and deletes one invoice header row of INV33h through the shared Conex helper,
' keeping that row's columns in the public I33 fields. LeeReg selects by ID or by key fields and
' loads the first match through CargarRegistro. GrabaReg fills in a missing company and unique ID,
' then inserts the fields as one row. EliminaReg removes the header's detail lines through
' ClInv34a before it removes the header. The private str fields keep the last table, filter and
' values, and Modificar reuses them as they stand.
Imports SaguComun

Public Class ClInv33a
    Private strTabla As String
    Private strCampos As String
    Private strValores As String
    Private strFiltro As String
    Private strOrden As String

    Private ww34 As ClInv34a ' M/T Detalle 

    Public Dt33h As DataTable
    Public Existe As Boolean
    Public IOerror As Boolean
    Public HayError As Boolean
    Public TxtError As String = ""

    'Context
    Private wg00 As ClGes00

    Private PrgTitulo As String = "ClInv33 - Venta/Devolucion de Productos "

    Public I33IDE As Int32
    Public I33Cia As Int32 = 0
    Public I33Clt As Int32 = 0
    Public I33Age As Int32 = 0
    Public I33Que As Int32 = 0
    Public I33Fac As Int32 = 0

    ''' <summary>
    ''' These defaults take the value of ClinDTMem.wg00.G00Hoy when the instance is created, so a
    ''' new header carries it unless it is set.
    ''' </summary>
    Public I33Feh As String = ClinDTMem.wg00.G00Hoy
    Public I33Vcm As String = ClinDTMem.wg00.G00Hoy
    Public I33Trn As Int32 = 0
    Public I33Ref As Int32 = 0
    Public I33Ven As Int32 = 0

    Public I33Bru As Decimal = 0
    Public I33Dct As Decimal = 0
    Public I33Sub As Decimal = 0
    Public I33Tax As Decimal = 0
    Public I33Net As Decimal = 0
    Public I33St1 As Int32 = 0

    Public I33User As String = " "
    Public I33FMod As String = " "

    Public G11NamApe As String
    Public I05Nom As String
    Public Sub New()
        strTabla = "INV33h"
        strCampos = "*"
        strValores = ""
        strFiltro = ""
        strOrden = ""
    End Sub
    Public Sub LeeReg()
        Existe = False
        strTabla = "INV33h"
        strCampos = "*"

        ' The filter is always built here from the key fields, so one left by an earlier call or by
        ' EliminaReg on this instance is not used. A non-zero ID wins over every other key; key
        ' fields at zero are left out, so only I33Cia set matches all invoices of that company.
        If I33IDE > 0 Then
            strFiltro = "I33Ide = " & I33IDE
        Else
            strFiltro = "I33Cia = " & I33Cia
            If I33Clt > 0 Then
                strFiltro += " and I33Clt = " & I33Clt
            End If
            If I33Age > 0 Then
                strFiltro += " and I33Age = " & I33Age
            End If
            If I33Que > 0 Then
                strFiltro += " and I33Que = " & I33Que
            End If
            If I33Fac > 0 Then
                strFiltro += " and I33Fac = " & I33Fac
            End If
        End If

        ' strOrden is private and only set here, so after the first call every read uses this key
        ' order, and Rows(0) is the lowest matching key.
        If strOrden.Length < 1 Then
            strOrden = "Order by I33Cia, I33Clt, I33Age, I33Que, I33Fac"
        End If

        Dt33h = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        ' When nothing matches, Existe stays False and all the fields keep the values they had.
        If Dt33h.Rows.Count > 0 Then
            Existe = True
            Dim wr As DataRow = Dt33h.Rows(0)
            CargarRegistro(wr)
        End If
    End Sub
    ''' <summary>
    ''' Overwrites every stored column field from the row, but leaves G11NamApe and I05Nom
    ''' untouched. A DBNull column makes CType throw InvalidCastException.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        I33IDE = CType(wr("I33Ide"), Int32)
        I33Cia = CType(wr("I33Cia"), Int32)
        I33Clt = CType(wr("I33Clt"), Int32)
        I33Age = CType(wr("I33Age"), Int32)
        I33Que = CType(wr("I33Que"), Int32)
        I33Fac = CType(wr("I33Fac"), Int32)
        I33Feh = CType(wr("I33Feh"), String)
        I33Vcm = CType(wr("I33Vcm"), String)
        I33Trn = CType(wr("I33Trn"), Int32)
        I33Ref = CType(wr("I33Ref"), Int32)
        I33Ven = CType(wr("I33Ven"), Int32)
        I33Bru = CType(wr("I33Bru"), Decimal)
        I33Dct = CType(wr("I33Dct"), Decimal)
        I33Sub = CType(wr("I33Sub"), Decimal)
        I33Tax = CType(wr("I33Tax"), Decimal)
        I33Net = CType(wr("I33Net"), Decimal)
        I33St1 = CType(wr("I33St1"), Int32)
        I33User = CType(wr("I33User"), String)
        I33FMod = CType(wr("I33FMod"), String)
    End Sub
    Public Sub GrabaReg()
        HayError = False
        ' A zero company falls back to the context company in ClinDTMem.wg01.
        If I33Cia = 0 Then
            I33Cia = ClinDTMem.wg01.G01CIA
        End If
        ' A zero ID marks a new header. DameNroFac sets HayError when it can't supply an ID, and
        ' that skips the insert below.
        If I33IDE = 0 Then
            DameNroFac()
        End If

        If Not (HayError) Then
            strTabla = "INV33h"
            strCampos = "(I33Ide, I33CIA, I33Clt, I33Age, I33Que, I33Fac, I33Feh, I33Vcm, I33Trn, I33Ref, I33Ven, I33Bru, I33Dct, I33Sub," &
                         " I33Tax, I33Net, I33St1, I33User, I33FMod)"

            ' Values are separated by semicolons rather than commas, and single quotes in text are
            ' doubled. The whole string then passes through Separadores before WritDatos.
            strValores = "(" & I33IDE & "; " & I33Cia & "; " & I33Clt & "; " & I33Age & "; " & I33Que & "; " &
                         I33Fac & "; '" & Replace(I33Feh, "'", "''") & "'; '" & Replace(I33Vcm, "'", "''") & "'; " & I33Trn & "; " & I33Ref & "; " & I33Ven & "; " & I33Bru & "; " &
                         I33Dct & "; " & I33Sub & "; " & I33Tax & "; " & I33Net & "; " & I33St1 & "; '" & Replace(I33User, "'", "''") & "'; '" & Replace(I33FMod, "'", "''") & "')"

            strValores = Separadores(strValores)
            IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
        End If
    End Sub
    Public Sub Modificar()
        IOerror = False

        ' Commas must become points before semicolons become commas, because number text follows
        ' the current culture. For example, "(1; 12,5)" becomes "(1; 12.5)" and then "(1, 12.5)".
        ' In the other order, the separators would turn into points.
        strValores = Replace(strValores, ",", ".")
        strValores = Replace(strValores, ";", ",")
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub
    Public Sub EliminaReg()
        ' The detail lines are deleted first, by header ID with I34IDE34 left at zero, so every
        ' line of the header goes. The header itself is deleted only when that step reports no
        ' IOerror.
        ww34 = New ClInv34a
        ww34.I34IDE33 = I33IDE
        ww34.EliminaReg()

        If Not (ww34.IOerror) Then
            IOerror = False
            strTabla = "INV33h"
            ' This overwrites strFiltro; a later LeeReg builds its own.
            strFiltro = "I33Ide = " & I33IDE
            IOerror = Conex.DeltDatos(strTabla, strFiltro)
        End If
    End Sub
    Private Sub DameNroFac()
        wg00 = New ClGes00
        ' The ID comes back in I33IDE. If it is still zero afterwards, the header is flagged and
        ' not written.
        wg00.DameNroFac(I33IDE)
        If I33IDE = 0 Then
            TxtError = "Can't Asignate Unique ID"
            HayError = True
        End If
    End Sub
End Class
