Imports CrystalDecisions.CrystalReports.Engine
'''<summary>
'''Reporte Ch1110BalanceComprobacionB
'''</summary>
Public Class Ch1110BalanceComprobacionB
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    ''' <summary>
    ''' Gives the name of the report resource to load; any value assigned is discarded, so the name
    ''' cannot be changed at run time.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "Ch1110BalanceComprobacionB.rpt"
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    ''' <summary>
    ''' Always reports True, and assignments are ignored.
    ''' </summary>
    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set
        End Set
    End Property

    ''' <summary>
    ''' The engine loads the embedded report from the assembly by this qualified name, so it must
    ''' match the .rpt resource name in the project.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "MenuCont.Ch1110BalanceComprobacionB.rpt"
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    ''' <summary>
    ''' Hidden from the designer and from serialization; it exists only as a typed shortcut into the
    ''' report definition.
    ''' </summary>
    <System.ComponentModel.Browsable(False),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section2() As Section
        Get
            ' Sections is zero-based, so index 1 is the report's second section.
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
End Class
