''' <summary>
''' Adds, modifies or deletes one entry in a three-level tree of therapy document titles and texts,
''' held in a ClGes18Th1 object passed in by the caller. Each public entry point sets which buttons
''' show and stores the object, then RutinaComun saves its three keys and opens the form modally.
''' MostrarDatos fills each level down to the first zero key and unlocks only that deepest level for
''' editing. Saving validates first, then calls Modificar or GrabaReg depending on the object's
''' Existe flag.
''' </summary>
Public Class Ge1801a

    Private wG18h1 As ClGes18Th1 = Nothing
    Dim Dr As DataRow = Nothing
    Dim PrgTitulo As String = "Therapies Documents "
    Dim TxtError As String
    Dim HayError As Boolean

    Dim SiExiste As Boolean = True
    Dim SePermite As Boolean = True

    Dim QueItem As Integer = 0
    Dim QueInd As Integer
    Dim wDato As String = ""
    ''' <summary>
    ''' Keys copied when the form opens; MostrarDatos writes them back into the object level by
    ''' level before each lookup.
    ''' </summary>
    Dim SavCt1 As Integer = 0, SavCt2 As Integer = 0, SavCt3 As Integer = 0

    Public Sub CliGe1801_Add(ByRef pG18h As ClGes18Th1)
        BtnEliminar.Visible = False
        LblAsociados11.Visible = False
        SiExiste = False
        wG18h1 = pG18h      'Pasa el obj
        RutinaComun()
    End Sub

    Public Sub CliGe1801_Del(ByRef pG18h As ClGes18Th1)
        BtnEliminar.Visible = True
        LblAsociados11.Visible = True
        BtnAddMod.Visible = False
        SiExiste = True
        wG18h1 = pG18h      'PAsa el obj
        LblMsg.Text = "Press the DELETE BUTTON to confirm please "
        RutinaComun()
    End Sub

    Public Sub CliGe1801_Mod(ByRef pG18h As ClGes18Th1)
        BtnEliminar.Visible = False
        LblAsociados11.Visible = False
        SiExiste = True
        wG18h1 = pG18h      'PAsa el obj
        RutinaComun()
    End Sub

    Private Sub RutinaComun()
        ' Appends to the current caption, so each call adds another operator suffix.
        Text = Text + " Operador: " + SaguComun.SegSagu.Wp03a.P03aNombre.Trim() + ", Nivel: " + CStr(SaguComun.SegSagu.Wp03a.P03aNIV)
        SavCt1 = wG18h1.G181Ct1 : SavCt2 = wG18h1.G181Ct2 : SavCt3 = wG18h1.G182Ct3
        MostrarDatos()      'Muestra los Datos en sus respectivos lugares
        ' ShowDialog blocks, so the public entry points return only after the form is closed.
        Me.ShowDialog()
    End Sub

    Private Sub MostrarDatos()
        wG18h1.G181Ct1 = SavCt1 : LblG181Ct1.Text = CStr(wG18h1.G181Ct1)
        ' Trailing zero keys make Ubicar_EnDt locate the level-1 row, whose text is then read from
        ' G181Tex.
        wG18h1.Ubicar_EnDt(SavCt1, 0, 0) : TxtG181Tex1.Text = wG18h1.G181Tex

        ' Example: keys (5,0,0) show only title 1 and make it editable; (5,2,0) show both titles
        ' with title 2 editable; (5,2,7) show all three with the document text editable and
        ' focused.
        If SavCt2 = 0 Then
            TxtG181Tex1.ReadOnly = False : TxtG181Tex1.TabIndex = 0 : Exit Sub
        End If
        wG18h1.G181Ct2 = SavCt2 : LblG181Ct2.Text = CStr(wG18h1.G181Ct2)
        wG18h1.Ubicar_EnDt(SavCt1, SavCt2, 0) : TxtG181Tex2.Text = wG18h1.G181Tex

        If SavCt3 = 0 Then
            TxtG181Tex2.ReadOnly = False : TxtG181Tex2.TabIndex = 0 : Exit Sub
        End If
        wG18h1.G182Ct3 = SavCt3 : LblG182Ct3.Text = CStr(wG18h1.G182Ct3)
        wG18h1.Ubicar_EnDt(SavCt1, SavCt2, SavCt3) : TxtG182Tex3.Text = wG18h1.G182Tex
        TxtG182Tex3.ReadOnly = False : TxtG182Tex3.TabIndex = 0 : TxtG182Tex3.Focus()
    End Sub

    Private Sub ValidaTodo()
        HayError = False       'No hay error hasta el prmero encontrado
        If Not HayError Then Validar_Nom()
        MostrarError()
    End Sub

    Private Sub MostrarError()
        LblMsg.Text = TxtError          'Mensaje esta Arriva
        ' The error is cleared once shown; the background turns maroon only when there is a
        ' message and HayError is set.
        LblMsg.BackColor = LblTit.BackColor : TxtError = ""          'blanquea el error
        If LblMsg.Text.Length > 0 And HayError Then LblMsg.BackColor = Color.Maroon     'Error en Rojo
    End Sub

    Private Sub Validar_Nom()
        ' Chooses the text box by the same zero-key rule as MostrarDatos; title 1 is uppercased,
        ' while title 2 is also stored in G181Tex but only trimmed.
        If wG18h1.G181Ct2 = 0 Then
            wG18h1.G181Tex = TxtG181Tex1.Text.Trim().ToUpper()      'Graba en Wk Class
            If wG18h1.G181Tex.Length < 1 Then TxtError = "Must Write Title 1" : HayError = True : TxtG181Tex1.Focus() : Exit Sub
        Else
            If wG18h1.G182Ct3 = 0 Then
                wG18h1.G181Tex = TxtG181Tex2.Text.Trim()      'Graba en Wk Class
                If wG18h1.G181Tex.Length < 1 Then TxtError = "Must Write Title 2" : HayError = True : TxtG181Tex2.Focus() : Exit Sub
            Else
                wG18h1.G182Tex = TxtG182Tex3.Text.Trim()     'Graba en Wk Class
                If wG18h1.G182Tex.Length < 1 Then TxtError = "Must Write Some Text in Document" : HayError = True : TxtG182Tex3.Focus() : Exit Sub
            End If
        End If
    End Sub

    Private Sub BtnValidar_Click(sender As Object, e As EventArgs) Handles BtnValidar.Click
        ValidaTodo()
    End Sub

    Private Sub BtnAddMod_Click(sender As Object, e As EventArgs) Handles BtnAddMod.Click
        ValidaTodo()
        ' On failure the form stays open, showing the message.
        If HayError Then Exit Sub Else Cursor = Cursors.WaitCursor
        If wG18h1.Existe Then
            wG18h1.Modificar()
        Else
            wG18h1.GrabaReg()
        End If
        Cursor = Cursors.Default
        Me.Close()
    End Sub

    Private Sub BtnEliminar_Click(sender As Object, e As EventArgs) Handles BtnEliminar.Click
        HayError = False
        ' Only title entries (third key zero) are checked; any associated records hide the delete
        ' button and block deletion.
        If wG18h1.G182Ct3 = 0 Then
            wG18h1.ContarGes18Hi3()
            If wG18h1.H18CanReg > 0 Then
                BtnEliminar.Visible = False
                TxtError = "La Cuenta esta siendo USADA y tiene Registros Asociados  " + vbCrLf +
                        "No se debe eliminar estos registros"
                HayError = True
                MostrarError()
                Exit Sub
            End If
        End If
        ' Document entries are deleted without the associated-records check.
        wG18h1.EliminaReg()
        Me.Close()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()

    End Sub
End Class
