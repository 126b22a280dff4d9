Imports CrystalDecisions.CrystalReports.Engine
'''<summary>
'''Reporte Ch1309CorteCentroCos
'''</summary>
Public Class Ch1309CorteCentroCos
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    ''' <summary>
    ''' Gives the embedded report file name; any assigned value is ignored.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "Ch1309CorteCentroCos.rpt"
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    ''' <summary>
    ''' Fixed at True, and writes are dropped.
    ''' </summary>
    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set
        End Set
    End Property

    ''' <summary>
    ''' The report is loaded from the assembly under this qualified name, so it must match the
    ''' embedded resource.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "MenuCont.Ch1309CorteCentroCos.rpt"
        End Get
        Set(ByVal value As String)
        End Set
    End Property
End Class
