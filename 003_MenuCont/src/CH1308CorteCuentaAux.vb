Imports CrystalDecisions.CrystalReports.Engine
'''<summary>
'''Reporte CH1308CorteCuentaAux
'''</summary>
Public Class CH1308CorteCuentaAux
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    ''' <summary>
    ''' Short name of the embedded .rpt file. Assigned values are ignored because the setter is
    ''' empty.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "CH1308CorteCuentaAux.rpt"
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set
        End Set
    End Property

    ''' <summary>
    ''' Full resource name, prefixed with the MenuCont namespace. It must match the name under which
    ''' the .rpt is embedded.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "MenuCont.CH1308CorteCuentaAux.rpt"
        End Get
        Set(ByVal value As String)
        End Set
    End Property
End Class
