' Shows every company with the user's assignment for the user's system, and lets the operator open
' a company's setup from a grid button. PrgPa0506a must run first: it stores the user, builds the
' two table names that Mostrar_Cias_Validas reads, fills the grid and shows the form modally. A
' grid button click passes the row's company to Modificar_Fac, which opens Pa0501f and then
' reloads the grid.
Imports System.Windows.Forms
Imports LanmedexComun

Public Class Pa0506a
    Dim Dt05 As DataTable = Nothing
    Dim wP03a As clPar03a = Nothing
    Dim wP05f As clPar05Fac = Nothing
    Dim EsModificar As Boolean = False
    Dim StrLibre As String
    Dim SavCia As Integer
    Dim SavNom As String
    Dim tCon01c As String = "Con01Cia "
    Dim tPar05x As String = "Par05"

    Public Sub PrgPa0506a(ByRef pP03 As clPar03a)

        Me.Text = Me.Name + ",  Operador:" + SegLanmedex.Wp03a.P03aNombre + ", Nivel:" & SegLanmedex.Wp03a.P03aNIV

        wP03a = pP03

        LblTit.Text = "Compañias Asignadas al Usuario: " + wP03a.P03aNombre.Trim + " En el Sistema: " + wP03a.P03aSYS

        ' The system code is appended with a trailing space, so system "AB" gives "Par05AB ",
        ' ready to be followed by the alias.
        tPar05x = tPar05x.Trim + wP03a.P03aSYS.Trim + " "
        ' With engine 3, both table names get a database prefix taken from Wp01a.
        If Conex.parCualMotor = 3 Then
            tCon01c = SegLanmedex.Wp01a.P01LConD.Trim + "." + tCon01c
            tPar05x = SegLanmedex.Wp01a.P01LUtiD.Trim + "." + tPar05x
        End If

        Mostrar_Cias_Validas()

        ShowDialog()

    End Sub

    Private Sub Mostrar_Cias_Validas()

        ' The left join keeps every company; unassigned ones get null P05 columns. Single quotes
        ' in the values are doubled.
        StrLibre = "Select C01Cia, Trim(C01Nom) as C01Nom, P05Sys, P05Usr, P05Cia" +
        " From " + tCon01c + "a Left Join " + tPar05x + "b On P05Sys= '" + Replace(wP03a.P03aSYS, "'", "''") + "' And P05Usr= '" + Replace(wP03a.P03aUser, "'", "''") + "' And P05Cia=C01Cia" +
        " Order by C01Cia"
        Dt05 = Conex.LeerLibre(StrLibre)
        DGCon01.AutoGenerateColumns = False
        DGCon01.DataSource = Dt05

    End Sub

    Private Sub Modificar_Fac(pCia As Integer, pNom As String)
        Me.LblInfo.Text = ""

        ' A fresh record replaces the user's previous one on each click, and LeeReg loads it
        ' before Pa0501f receives the user.
        wP03a.Wp05f = New clPar05Fac
        wP03a.Wp05f.P05Sys = wP03a.P03aSYS
        wP03a.Wp05f.P05Usr = wP03a.P03aUser
        wP03a.Wp05f.P05Cia = pCia
        wP03a.Wp05f.C01Nom = pNom.Trim

        wP03a.Wp05f.LeeReg()

        Dim ObjParFac As New Pa0501f
        ObjParFac.SeguSysFac(wP03a)
        ' The grid is reloaded after the editor closes, so changed assignments show.
        Mostrar_Cias_Validas()

    End Sub
    Private Sub DgCon01_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGCon01.CellClick

        If Me.DGCon01.RowCount > 0 Then
            Dim columnIndex As Integer = e.ColumnIndex
            ' This skips the first column and the header row (index -1).
            If columnIndex > 0 AndAlso e.RowIndex >= 0 Then
                'Boton de Sel.
                If DGCon01.Columns(columnIndex).Name.Trim.ToUpper = "BTNSEL" Then
                    SavCia = DGCon01.CurrentRow.Cells("C01Cia").Value
                    SavNom = DGCon01.CurrentRow.Cells("C01Nom").Value
                    Modificar_Fac(SavCia, SavNom)
                Else
                    ' SOLO HAY UN BOTON, NO VALIDAREMOS OTRAS COLUMNAS. SALGO.
                End If
            Else
                ' No Aplica
            End If
        Else
            ' NO HAY DATOS EN EL GRID.
        End If
        Return

    End Sub

    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

End Class
