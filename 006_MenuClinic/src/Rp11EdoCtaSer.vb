''' <summary>
''' Strongly typed wrapper around the Crystal Reports layout embedded as
''' MenuClinic.Rp11EdoCtaSer.rpt. Fixed resource-name overrides let the base ReportClass locate and
''' load that layout, and five read-only properties return its sections by position.
''' CachedRp11EdoCtaSer creates instances of this class for the report cache.
''' </summary>
Public Class Rp11EdoCtaSer
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Fixed names with ignored setters keep the class tied to one embedded file, so renaming that
    ''' file means editing this and FullResourceName.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "Rp11EdoCtaSer.rpt"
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
    ''' The namespace-qualified name has to match the resource compiled into the assembly, or the
    ''' report cannot find its layout.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "MenuClinic.Rp11EdoCtaSer.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

    ''' <summary>
    ''' These accessors do not appear in the property grid or in generated designer code, and names
    ''' 1 to 5 correspond to indexes 0 to 4, with no group sections in between.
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
            ' This is the fifth and final section exposed here, and a layout with fewer sections
            ' makes these getters throw.
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
End Class
