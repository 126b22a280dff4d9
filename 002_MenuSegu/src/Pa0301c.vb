Imports HsUtil
Imports SaguComun
Public Class Pa0301c
    Private w02a As clPar02a              '  Claes Preguntas de Seguridad

    Private w03a  As clPar03a             '  Clase Usuarios Aplic
    Private w03b  As clPar03b             '  Clase Respuestas Usuarios

    Private TxtError As String                   '  Mensaje de Error
    Private PrgTitulo As String
    Private HayError As Boolean             '  Marca Que Hay Error
    Private AreaRetorno As String
    Private MatrizV() As String
    Private wValores As String
    Private w03bNro As Integer
    Private w03bResp As String

    Private strTabla As String   ' clases base de datos
    Private strCampos As String  ' clases base de datos
    Private strFiltro As String  ' clase base de datos
    Private strOrden As String   ' clase base de datos
    Private strValores As String ' clase base de datos

    Public Sub SeguPa0301c(ByRef pw03a As clPar03a, ByRef pw03b As clPar03b)
        w03a = pw03a
        w03b = pw03b

        PrgTitulo = Me.Name & " - Usuarios. Preguntas"
        Text = Name & ",  Operador: " & SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SegSagu.Wp03a.P03aNIV.ToString

        TxtASys.Text = w03a.P03aSYS
        TxtAUser.Text = "(" & w03a.P03aUser.Trim & ") " & w03a.P03aNombre
        ' Grid and text boxes are filled before ShowDialog, which blocks until the dialog closes.
        ArmaDT()
        ShowDialog()
    End Sub

    Private Sub ArmaDT()
        ' Lee las preguntas que hay en el sistema / usuario
        w02a = New clPar02a
        w02a.P02aSYS = w03a.P03aSYS
        w02a.P03User = w03a.P03aUser.Trim
        w02a.LeeReg02y03()

        DGPar03b.AutoGenerateColumns = False
        DGPar03b.DataSource = w02a.Dt02a
    End Sub

    Private Sub GrabaPar03b1()
        ' Aqui Esta Recorriendo el DataGridView w02a.DT02a
        Dim wx02a As Object

        Cursor = Cursors.WaitCursor
        ' Runs once, before the loop, with w03bNro still holding the number from any earlier pass
        ' (0 on the first).
        EliminaReg()
        For Each wx02a In w02a.Dt02a.Rows

            w03bNro = wx02a("P02aNro")
            wValores = wx02a("P02aVal")
            w03bResp = wx02a("P03bRespNew")
            ValidaResp()
            GrabaPar03b2()

        Next
        Cursor = Cursors.Default
    End Sub

    Private Sub GrabaPar03b2()
        ' P03bNRO and P03bRESP are overwritten on each call, so one w03b object saves every row in
        ' turn.
        w03b.P03bNRO = w03bNro
        w03b.P03bRESP = w03bResp
        w03b.GrabaReg()
    End Sub

    Private Sub MetePregCero()
        ' On Salir, answers are written only when Dt03b has no rows, so a user with no stored
        ' answers still gets the first allowed value for every question.
        If w03b.Dt03b.Rows.Count <= 0 Then
            GrabaPar03b1()
        End If
    End Sub


    Private Sub EliminaReg()
        ' Eliminar el reg del usuario en el Archivo de Preguntas de Seguridad
        w03b.P03bNRO = w03bNro
        w03b.EliminaReg()
    End Sub

    Private Sub ValidaResp()
        ' Validar que la Respuesta Corresponda a Algun Requisito de Valores para la Preg de Seguridad
        Dim Wx1 As String = ""

        ' Items are not trimmed and the match is exact against the uppercased answer. With "S,N",
        ' " n " becomes "N" and is kept, "X" becomes "S", and an empty answer becomes "S".
        MatrizV = Split(wValores, ",")
        w03bResp = w03bResp.Trim.ToUpper

        If w03bResp = "" Then
            '  Cuando No Hay respuesta lo dejo Poner el Primer Valor Valido
            w03bResp = MatrizV(0)
            Exit Sub
        End If

        For Num As Integer = 0 To MatrizV.Length - 1
            If w03bResp = MatrizV(Num) Then
                Wx1 = w03bResp
                Exit For
            End If
        Next Num
        '  Si el Valor suministrado por el usuario no esta en la lista pongo el primero
        If Wx1 = "" Then w03bResp = MatrizV(0)
    End Sub

    Private Sub BtnModificar_Click(sender As Object, e As EventArgs) Handles BtnModificar.Click
        GrabaPar03b1()

        TxtError = "Registro de Preguntas de seguridad MODIFICADOS "
        MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Close()
    End Sub


    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        MetePregCero()
        Close()
    End Sub

End Class
