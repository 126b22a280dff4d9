''' <summary>
''' Strongly typed wrapper around the Crystal Reports layout embedded as
''' MenuClinic.Rp11EdoCtaFac.rpt. The overridden resource-name properties tell the base ReportClass
''' which embedded layout to load, and five read-only properties expose the report's sections by
''' position. CachedRp11EdoCtaFac constructs this class whenever the report cache asks it for a new
''' instance.
''' </summary>
Public Class Rp11EdoCtaFac
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Both name properties are fixed and ignore assignment, so the class always loads the same
    ''' embedded file.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "Rp11EdoCtaFac.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set
            'Do nothing
        End Set
    End Property

    ''' <summary>
    ''' This must equal the manifest resource name in the assembly, since a mismatch stops the
    ''' layout from loading.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "MenuClinic.Rp11EdoCtaFac.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

    ''' <summary>
    ''' The accessors are hidden from the designer and from its serialization, and Section1 to
    ''' Section5 map to indexes 0 to 4 in layout order with no group sections in between.
    ''' </summary>
    <System.ComponentModel.Browsable(false), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute _
     (System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <System.ComponentModel.Browsable(false), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute _
     (System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <System.ComponentModel.Browsable(false), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute _
     (System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <System.ComponentModel.Browsable(false), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute _
     (System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <System.ComponentModel.Browsable(false), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute _
     (System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 4 is the last section, and a layout with fewer than five sections makes these
            ' getters throw.
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
End Class
