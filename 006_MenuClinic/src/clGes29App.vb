' Holds one appointment-by-attendant record in public fields and moves it between the Ges29App
' table, the in-memory Dt29App table and rows taken from a ClGes19Att table. LeeReg builds a
' joined query from the key or the filter fields, fills Dt29App and loads its first row through
' CargarRegistro. BuscarEnDt and EliminarDelDt work on a DataTable rather than the database.
' Writes hand string-built table, column and value lists to Conex, and IOerror keeps the result of
' the last call. strTabla, strFiltro, strValores and strOrden are shared by every operation and
' are not cleared between them, so each call sees what the previous one left.
Imports HSUtil.ClAdoNet

Public Class ClGes29App

    Public strTabla As String = "", strCampos As String = "", strValores As String = ""
    Public strFiltro As String = "", strOrden As String = ""
    Public wG19Att As ClGes19Att = Nothing, wG19Upd As ClGes19Att = Nothing

    Public Dt29App As System.Data.DataTable = Nothing, Dr() As DataRow
    Public Existe As Boolean = False, IOerror As Boolean = False
    Public HayError As Boolean = False, TxtError As String = ""
    Public wFehDes As String = "", wFehHas As String = ""
    ''' <summary>
    ''' A payment code of 99 means no payment filter; any smaller value adds a G29PagoC condition in
    ''' LeeReg.
    ''' </summary>
    Public wCualPagoC As Integer = 99, wCualDpt As String = ""
    Private PrgTitulo As String = "clGes29: Appointmes by Attendant"

    '--> Campos de la Tabla Ges29App
    Public G29Ide, G29Cia, G29Att As Integer
    Public G29Date As String = ""
    Public G29Time1 As String = "00:00"
    Public G29Minu1, G29Minu2 As Integer
    Public G29Time2 As String = "00:00"
    Public G29Texto As String = " "
    Public G29Cus, G29PagoC As Integer
    Public G29User As String = " ", G29FMod As String = ""
    Public G11NamAtt As String = " ", G11NamCus As String = " "

    Public Sub New()
        G29Cia = ClinDTMem.wg01.G01CIA
        G29Date = ClinDTMem.wg00.G00Hoy
        G29FMod = ClinDTMem.wg00.G00Hoy

        strTabla = "" : strCampos = "" : strFiltro = "" : strOrden = ""
    End Sub

    Public Sub LeeReg()

        strTabla = "Ges29App a " &
                   "Left Join Ges11    d on d.G11Cod = a.G29Att " &
                   "Left Join Ges11    e on e.G11Cod = a.G29Cus " &
                   "Left Join Ges19App f on f.G19Ide = a.G29Ide "

        strCampos = " a.*, (Rtrim(d.G11Nam) + ' ' + Rtrim(d.G11Ape)) as G11NamAtt, (Rtrim(e.G11Nam) + ' ' + Rtrim(e.G11Ape)) as G11NamCus, " &
                    " (Rtrim(f.G19Tex0G)) as G19Tex0G "

        ' A filter of six characters or more is used as it stands; a shorter one is rebuilt. Each
        ' condition is added with a leading " and ", and the first five characters are removed at
        ' the end. For example, G29Cia = 3 and G29Att = 7 first give " and G29Cia = 3 and G29Att =
        ' 7", which becomes "G29Cia = 3 and G29Att = 7". If no condition applies, the filter stays
        ' empty.
        If strFiltro.Length < 6 Then
            strFiltro = ""
            If G29Ide > 0 Then
                strFiltro += "G29Ide = " & G29Ide
            Else
                If G29Cia > 0 Then strFiltro += " and G29Cia = " & G29Cia
                If G29Att > 0 Then strFiltro += " and G29Att = " & G29Att

                If wCualPagoC < 99 Then strFiltro += " and G29PagoC = " & wCualPagoC

                ' Dates shorter than 10 characters are ignored, and single quotes are doubled
                ' before the value goes into the SQL text.
                If wFehDes.Length >= 10 Then strFiltro += " and G29Date >= '" & Replace(wFehDes, "'", "''") & "'"
                If wFehHas.Length >= 10 Then strFiltro += " and G29Date <= '" & Replace(wFehHas, "'", "''") & "'"

                If strFiltro.Length > 5 Then strFiltro = strFiltro.Remove(0, 5)
            End If
        End If

        Existe = False
        ' The default order is used only when strOrden is empty. Because the field is never reset,
        ' a value set earlier carries over to later reads.
        If strOrden.Length < 1 Then strOrden = "Order by a.G29Cia, a.G29Att, a.G29Date "
        Dt29App = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        ' Only the first matching row is copied into the fields; every match stays in Dt29App.
        ' Existe tells whether any row matched.
        If Dt29App.Rows.Count > 0 Then
            Existe = True
            Dim wr As DataRow = Dt29App.Rows(0)
            CargarRegistro(wr)
        End If
    End Sub

    Public Sub CargarRegistro(ByRef wr As DataRow)
        G29Ide = wr.Item("G29Ide")
        G29Cia = wr.Item("G29Cia")
        G29Att = wr.Item("G29Att")
        G29Date = wr.Item("G29Date")
        G29Time1 = wr.Item("G29Time1")
        G29Minu1 = wr.Item("G29Minu1")
        G29Minu2 = wr.Item("G29Minu2")
        G29Time2 = wr.Item("G29Time2")
        G29Texto = wr.Item("G29Texto")
        G29Cus = wr.Item("G29Cus")
        G29PagoC = wr.Item("G29PagoC")
        G29User = wr.Item("G29User")
        G29FMod = wr.Item("G29FMod")

        ' The two name columns come from Left Joins and are null when no Ges11 row matches, so
        ' they are replaced by a space. The Catch also covers a row that lacks these columns.
        Try
            If IsDBNull(wr.Item("G11NamCus")) Then wr.Item("G11NamCus") = " "
            G11NamCus = wr.Item("G11NamCus")
        Catch
            G11NamCus = " "
        End Try
        Try
            If IsDBNull(wr.Item("G11NamAtt")) Then wr.Item("G11NamAtt") = " "
            G11NamAtt = wr.Item("G11NamAtt")
        Catch
            G11NamAtt = " "
        End Try
    End Sub

    Public Sub GrabaRegApp()
        HayError = False
        ' A company of zero falls back to the current company before the insert.
        If G29Cia = 0 Then G29Cia = ClinDTMem.wg01.G01CIA

        If Not HayError Then
            strTabla = "Ges29App"
            strCampos = "(G29Ide, G29Cia, G29Att, G29Date, G29Time1, G29Minu1, G29Minu2, G29Time2, G29Texto, G29Cus, G29PagoC, G29User, G29FMod)"
            ' Values are separated with semicolons, not commas, and each text value is quoted with
            ' its quotes doubled. The string then goes through Separadores before it is written.
            strValores = "(" & G29Ide & "; " & G29Cia & "; " & G29Att & "; '" & Replace(G29Date, "'", "''") & "'; '" & Replace(G29Time1, "'", "''") & "'; " & G29Minu1 & "; " & G29Minu2 & "; '" &
                               Replace(G29Time2, "'", "''") & "'; '" & Replace(G29Texto, "'", "''") & "'; " & G29Cus & "; " & G29PagoC & "; '" & Replace(G29User, "'", "''") & "'; '" & Replace(G29FMod, "'", "''") & "')"
            strValores = Separadores(strValores)

            IOerror = False
            ' ImportarData reads this flag to decide whether to mark the source row.
            IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
        End If
    End Sub

    Public Sub ModificarInterno()
        IOerror = False
        ' The order matters. Commas inside values become periods first, and only then do
        ' semicolons become the field separators. For example, "a = 1,5; b = 2" becomes "a = 1.5,
        ' b = 2".
        strValores = Replace(strValores, ",", ".")
        strValores = Replace(strValores, ";", ",")
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    Public Sub EliminarRegCus()
        strTabla = "Ges29App"
        ' The filter is always rebuilt from the id, so a filter left from an earlier read is not used.
        strFiltro = "G29Ide = " & G29Ide
        ' With an attendant set, only that id and attendant pair is deleted, not every row with
        ' the id.
        If G29Att > 0 Then strFiltro += " and G29Att = " & G29Att
        EliminarComun()
    End Sub

    Public Sub EliminarComun()
        ' A filter shorter than six characters skips the delete, so an empty filter never reaches
        ' DeltDatos. In that case IOerror keeps its earlier value.
        If strFiltro.Length >= 6 Then
            IOerror = False
            IOerror = Conex.DeltDatos(strTabla, strFiltro)
        End If
    End Sub

    ''' <summary>
    ''' Sets G19PagoC back to 0 on the Ges19Att rows for this id, which undoes the mark that
    ''' ImportarData sets.
    ''' </summary>
    Public Sub LiberarAtt()
        strTabla = "Ges19Att"
        strValores = "G19PagoC = 0"
        strFiltro = "G19Ide = " & G29Ide
        If G29Att > 0 Then strFiltro += " and G19Att = " & G29Att
        ModificarInterno()
    End Sub

    Public Sub AgregarAlDtApp()
        HayError = False

        ' NewRow needs Dt29App to exist and to include the joined name columns, as it does after
        ' LeeReg. AcceptChanges marks the added row as unchanged.
        Dim wr As DataRow = Dt29App.NewRow()
        wr.Item("G29Ide") = G29Ide
        wr.Item("G29Cia") = G29Cia
        wr.Item("G29Att") = G29Att
        wr.Item("G29Date") = G29Date
        wr.Item("G29Time1") = G29Time1
        wr.Item("G29Minu1") = G29Minu1
        wr.Item("G29Minu2") = G29Minu2
        wr.Item("G29Time2") = G29Time2

        wr.Item("G29Texto") = G29Texto
        wr.Item("G29Cus") = G29Cus
        wr.Item("G29PagoC") = G29PagoC
        wr.Item("G29User") = G29User
        wr.Item("G29FMod") = G29FMod

        wr.Item("G11NamAtt") = G11NamAtt
        wr.Item("G11NamCus") = G11NamCus

        Dt29App.Rows.Add(wr)
        Dt29App.AcceptChanges()

    End Sub

    Public Sub GrabarTodoElDt()
        HayError = False

        If Not (Dt29App Is Nothing) Then
            If Dt29App.Rows.Count > 0 Then
                For Each wr As Object In Me.Dt29App.Rows
                Next

            End If
        End If

    End Sub

    Public Sub EliminarDelDt(ByRef pDTable As DataTable)
        Existe = False
        If Not (pDTable Is Nothing) Then
            If pDTable.Rows.Count > 0 Then
                ' This overwrites strFiltro, and since the new filter is longer than five
                ' characters, a later LeeReg will reuse it instead of rebuilding its own.
                strFiltro = "G29Ide = " & G29Ide & " and G29Att = " & G29Att
                Dr = pDTable.Select(strFiltro)
                If Dr.Length > 0 Then
                    ' Only the first match is deleted, and AcceptChanges then removes it from the
                    ' table for good.
                    Dr(0).Delete()
                    Existe = True
                    pDTable.AcceptChanges()

                End If
            End If
        End If
    End Sub

    Public Sub BuscarEnDt()
        Existe = False
        If Not (Dt29App Is Nothing) Then
            If Dt29App.Rows.Count > 0 Then
                ' The id and attendant filter is left in strFiltro, just as in EliminarDelDt.
                strFiltro = "G29Ide = " & G29Ide & " and G29Att = " & G29Att
                Dr = Dt29App.Select(strFiltro)
                If Dr.Length > 0 Then
                    Existe = True
                    CargarRegistro(Dr(0))
                End If
            End If
        End If
    End Sub

    Public Sub ImportarData(ByRef pwG19Att As ClGes19Att)

        Dim TmpAppIde As Integer = 0, TmpAttCod As Integer = 0, TmpTipPC As Integer = 0
        wG19Att = pwG19Att
        wG19Upd = New ClGes19Att

        HayError = False
        If wG19Att.Dt19Att Is Nothing Then Return
        If wG19Att.Dt19Att.Rows.Count < 1 Then Return

        For Each wr As Object In wG19Att.Dt19Att.Rows

            TmpTipPC = wr("G19PagoC")
            ' A row with a nonzero G19PagoC has already been imported. It is skipped, and a
            ' message box is shown for each such row.
            If TmpTipPC <> 0 Then
                TxtError = "Error Decimal seleccion Decimal Data: " & vbCrLf &
                           "Unique ID: " & wr("G19Ide") & ", Attendant Code: " & wr("G19Att") & ", Pago: " & TmpTipPC
                MessageBox.Show(TxtError, "ClGes29App", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Continue For
            End If

            TmpTipPC = 1
            G29Ide = wr("G19Ide")
            G29Cia = wr("G19Cia")
            G29Att = wr("G19Att")
            G29Date = wr("G19Date")
            G29Time1 = wr("G19Tim1")
            ' Minu1 takes G19Min2 and Minu2 becomes G19Min3 minus G19Min2. For example, 30 and 75
            ' give 30 and 45.
            G29Minu1 = wr("G19Min2")
            G29Minu2 = wr("G19Min3")
            G29Minu2 -= G29Minu1
            G29Time2 = wr("G19Tim1E")
            G29Texto = " "
            G29Cus = wr("G19Cus")
            G29PagoC = TmpTipPC
            PonAuditoria()
            ' The row is compared only with the pair most recently written. That pair is stored
            ' only after a successful write, so a failed row does not block the next one.
            If TmpAppIde = G29Ide And TmpAttCod = G29Att Then Continue For

            GrabaRegApp()
            ' When the insert fails, the source row keeps a payment code of 0 and can be imported
            ' again later.
            If IOerror Then Continue For

            wG19Upd.G19Ide = G29Ide
            wG19Upd.G19Att = G29Att
            wG19Upd.G19PagoC = TmpTipPC
            wG19Upd.ModificarReg()

            TmpAppIde = G29Ide
            TmpAttCod = G29Att
        Next

    End Sub

    Public Sub PonAuditoria()
        G29User = SegSagu.Wp03a.P03aNombre.Trim()
        ' The user name is trimmed and cut to at most 20 characters, and the modification date is
        ' taken from G00Hoy.
        If G29User.Length > 20 Then G29User = G29User.Substring(0, 20)
        G29FMod = ClinDTMem.wg00.G00Hoy
    End Sub

End Class
