' Shows, in a modal form, the fields of the one record that matches the code passed to PrgIn0105a.
' That record is looked up in a shared in-memory table, which is loaded on first use. If no record
' matches, the lookup's error text is shown and the form closes. DefInstance hands out a single
' form instance and builds a new one once the old one is disposed.
Option Explicit On
Imports LanmedexFact.clLanmedexFact
Imports LanmedexScomExp.clScom01
Friend Class IN0105a
    Inherits System.Windows.Forms.Form
    Private Shared m_vb6FormDefInstance As IN0105a
    Private Shared m_InitializingDefInstance As Boolean
    Public Shared Property DefInstance() As IN0105a
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New IN0105a()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As IN0105a)
            m_vb6FormDefInstance = Value
        End Set
    End Property


    Dim ww01a As clInv01 = Nothing

    Public Sub PrgIn0105a(ByVal CodCia As Integer)
        ' Load the shared table only when no earlier caller has loaded it.
        If LanmedexFact.FacDTMem.ww01a Is Nothing Then LanmedexFact.FacDTMem.CargarInv01()
        ww01a = LanmedexFact.FacDTMem.ww01a
        ' The code must be set before UbicarEnDt runs, and Existe is read only after that lookup.
        ww01a.I01Cia = CodCia
        ww01a.UbicarEnDt()
        If Not ww01a.Existe Then
            MsgBox(ww01a.TxtError)
            ' The form is closed here without ever being displayed.
            Me.Close()
        Else
            VincularTabla()
            ' ShowDialog blocks the caller until the form closes, for example through CmdSalir.
            Me.ShowDialog()
        End If
		
	End Sub

	Private Sub VincularTabla()
        txtI01CIA.Text = ww01a.I01Cia
        txtI01NOM.Text = ww01a.I01Nom
        TxtI01DI1.Text = ww01a.I01Di1
        TxtI01DI2.Text = ww01a.I01Di2
        TxtI01TLF.Text = ww01a.I01Tlf
        TxtI01RIF.Text = ww01a.I01Rif
        txtI01NIT.Text = ww01a.I01Nit
        TxtI01USO.Text = ww01a.I01Uso
        TxtI01PMM.Text = ww01a.I01Pmm
        TxtI01TIP.Text = ww01a.I01Tip
        TxtI01FinMes.Text = ww01a.I01Finmes
        TxtI01AAC.Text = ww01a.I01Aac
        TxtI01MMC.Text = ww01a.I01mmc
        TxtI01EX1.Text = ww01a.I01Ex1
        TxtI01EX2.Text = ww01a.I01Ex2
        TxtI01EX7.Text = ww01a.I01Ex7
        TxtI01EX9.Text = ww01a.I01Ex9
        TxtI01AGE.Text = ww01a.I01Age
        txtI01DIV.Text = ww01a.I01Div
    End Sub


    Private Sub CmdSalir_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdSalir.Click
        Me.Close()
    End Sub

End Class
