''' <summary>
''' Resumen de Cobranza. The layout is loaded from the embedded resource named in FullResourceName.
''' </summary>
Public Class Cc1208ra
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "Cc1208ra.rpt"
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

    Public Overrides Property FullResourceName() As String
        Get
            Return "MenuClinic.Cc1208ra.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

    <System.ComponentModel.Browsable(false), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute _
     (System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Page header: holds the text objects TxCia and TxPeriodo.
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
End Class
