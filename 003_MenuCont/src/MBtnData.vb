''' <summary>
''' Modal menu window whose title shows the signed-in user's name and level, and which launches two
''' security programs, one of them only for level 1 or lower. ContBtnData sets the title and saves
''' the current company before ShowDialog blocks.
''' </summary>
Public Class MBtnData

    Private DT As DataTable
    Private Fila As DataRow
    Private StrTabla As String
    Private StrCampos As String
    Private StrFiltro As String
    Private StrOrden As String
    Private StrValores As String
    Private Sistema As String = "CONT"
    Private Programa As String = "MBtnData"
    Private PrgTitulo As String = Programa & " - Menu Data "
    Private TxtError As String
    Private HayError As Boolean
    Private AreaRetorno As String
    Private MatrizRetorno() As String
    ''' <summary>
    ''' Company number and name read from shared memory when the menu opens; they stay "0" and empty
    ''' until then.
    ''' </summary>
    Private SavCiaNro As String = "0"
    Private SavCiaNam As String = ""

    Public Function ContBtnData() As String

        'Apertura del Formulario de Proceso
        Me.Text = Me.Text & " " & SaguComun.SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SaguComun.SegSagu.Wp03a.P03aNIV
        SavCiaNro = SaguComun.ConDTMem.wCon01c.C01Cia
        SavCiaNam = SaguComun.ConDTMem.wCon01c.C01Nom.Trim
        ' ShowDialog blocks until the window closes, so "Ok" comes back only then, whichever items
        ' were used.
        ShowDialog()

        Return "Ok"

    End Function

    Private Sub Llamada()
        Me.Visible = False
    End Sub

    Private Sub Regreso()
        Me.Visible = True
    End Sub

    Private Sub BtnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalir.Click

        Me.Close()

    End Sub

    Private Sub MenuAud_Pa0406a_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuAud_Pa0406a.Click
        Dim L_C_Pa0406a As New MenuSegu.Pa0406a
        L_C_Pa0406a.SegPa0406a(Nothing)
    End Sub

    Private Sub MenuAud_Pa0101a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuAud_Pa0101a.Click
        ' For example, level 2 exits silently, while level 1 or 0 opens the program.
        If SaguComun.SegSagu.Wp03a.P03aNIV > 1 Then
            Exit Sub
        Else
            Dim L_P_Pa0101a As New MenuSegu.Pa0101a
            L_P_Pa0101a.SeguPa0101a()
        End If

    End Sub


End Class
