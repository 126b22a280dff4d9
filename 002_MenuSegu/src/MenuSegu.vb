Public Class MenuSegu
    Public StrSistema As String = "SEG" ''Cuando son 2 digitos, la el segundo debe ser una letra para que sea un mes
    Public StrVersion As String = "26.0506.p"
    Public StrVers1 As String = "AU"
    Public StrVers2 As String = "HU"
    Public StrExpira As String = "2026-07-21"  '- Maximo 3 meses (2024-02-09) usar yyyy-mm-dd
    ''Parametros Obligatorios Para SAGU
    Private PrgTitulo As String
    Private TxtError As String = ""
    Private HayError As Boolean
    ''Variables Usadas En El Proceso De Seguridad
    Private wPrueba As String = " "

    Private Sub MenuSegu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PrgTitulo = Me.Name + " - SEGURIDAD "
        ' Shown before the checks, so the form is on screen while Entrada_Comun runs and sits
        ' behind any error message.
        Me.Show()
        '-- Entrada Permite: Validar la (Seguridad), Obtener la Conexion a Mysql y Definir Arreglos
        Call Entrada_Comun()
        If HayError Then
            If TxtError.Length > 1 Then
                MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            Me.Close()
            Exit Sub
        End If
        '-- De No Haber Seguridad El Sistema se Cierra Antes De LLegar Aqui
        '-- Mostrar en el Form Propio
        If HayError = False Then
            Call MuestraParametros()
        End If
    End Sub
    Private Sub Entrada_Comun()
        ''-- Asigna Tiempos, Conex, Contadores, EmpresaGrp y Mask_Format
        SaguComun.SegSagu = New LanmedexSys(StrSistema, StrVersion, StrExpira, StrVers1, StrVers2, Me.Name)
        Call SaguComun.SegSagu.Entrada_Principal(SaguComun.Conex)
        If SaguComun.SegSagu.HayError = True Then
            HayError = True
            Exit Sub
        End If
    End Sub
    Private Sub MuestraParametros()
        With Me
            ' Appends to the designer title rather than replacing it.
            .Text += ",      Operador: " + SaguComun.SegSagu.Wp03a.P03aNombre + ", Nivel: " & SaguComun.SegSagu.Wp03a.P03aNIV

            .LblSistema.Text = "Sistema:" + SaguComun.Conex.parSistema + ", V:" + StrVersion + ", Expira:" + StrExpira + vbCrLf + "Servidor: (" + SaguComun.Conex.parCualMotor + ") " + SaguComun.Conex.parRutaMotor + ", BD: " + SaguComun.Conex.parBaseDatos

        End With
    End Sub

    '-- Botones de Consulta 01
    Private Sub Btn_Menu_Pa0101a_Click(sender As Object, e As EventArgs) Handles Btn_Menu_Pa0101a.Click
        ' The menu stays hidden until the screen's call returns, then reappears; every menu
        ' handler follows this pattern.
        Me.Visible = False
        Dim Sw As New Pa0101a
        Sw.SeguPa0101a()
        Me.Visible = True
    End Sub
    Private Sub Btn_Menu_Pa0106a_N_Click(sender As Object, e As EventArgs) Handles Btn_Menu_Pa0106a_N.Click
        Me.Visible = False
        Dim Sw As New Pa0106a
        Sw.SeguPa0106a_Normal(SaguComun.SegSagu)
        Me.Visible = True
    End Sub
    Private Sub Btn_Menu_Pa0106a_P_Click(sender As Object, e As EventArgs) Handles Btn_Menu_Pa0106a_P.Click
        Me.Visible = False
        Dim Sw As New Pa0106a
        ' Opens the same screen, with the same call, as the MODULOS entry.
        Sw.SeguPa0106a_Normal(SaguComun.SegSagu)
        Me.Visible = True
    End Sub
    '-- Botones de Consulta 03
    Private Sub Btn_Menu_Pa0301a_Click(sender As Object, e As EventArgs) Handles Btn_Menu_Pa0301a.Click
        Me.Visible = False
        Dim Sw As New Pa0301a
        Sw.SeguPa0301a()
        Me.Visible = True
    End Sub
    Private Sub Btn_Menu_Pa0306a_Click(sender As Object, e As EventArgs) Handles Btn_Menu_Pa0306a.Click
        Me.Visible = False
        Dim Sw As New Pa0306a
        Sw.SeguPa0306a(" ")
        Me.Visible = True
    End Sub
    '-- Botones de Consulta 04
    Private Sub Btn_Menu_Pa0406a_Click(sender As Object, e As EventArgs) Handles Btn_Menu_Pa0406a.Click
        Me.Visible = False
        Dim Sw As New Pa0406a
        Sw.SegPa0406a(SaguComun.SegSagu)
        Me.Visible = True
    End Sub
    Private Sub Btn_Menu_Q79706a_Click(sender As Object, e As EventArgs) Handles Btn_Menu_Q79706a.Click
        Me.Visible = False
        Dim Sq97 As New Qt9706a
        Sq97.SeguQt9706a(" ")
        Me.Visible = True
    End Sub

    '-- Boton de Salir y Cerrar
    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        ' Closing the form also raises MenuSegu_Closing, so Eliminar_Usuario runs twice on this
        ' path and must tolerate a repeated call.
        SaguComun.SegSagu.Eliminar_Usuario()
        Me.Close()
        Exit Sub
    End Sub
    ''' <summary>
    ''' Runs on every way the menu closes, including a failed start and the exit button, so the user
    ''' is logged out however the form ends.
    ''' </summary>
    Private Sub MenuSegu_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        SaguComun.SegSagu.Eliminar_Usuario()
    End Sub
End Class
