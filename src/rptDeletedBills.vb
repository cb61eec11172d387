' Wraps a compiled Crystal Reports layout as a typed class. The base ReportClass loads the layout
' from the embedded resource named by FullResourceName, and the read-only accessors reach its
' sections and parameter fields by fixed position, so callers need no lookups by string.
' CachedrptDeletedBills builds instances of this class for the report cache and copies its own
' Site onto each one before returning it.
Imports System.ComponentModel

Public Class rptDeletedBills
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
    End Sub

    ''' <summary>
    ''' The setter of this property and of the next two ignores the assigned value, so each getter
    ''' always returns the constant written here.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "rptDeletedBills.rpt"
        End Get
        Set(value As String)
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Namespace-qualified name of the embedded .rpt resource. It has to match the name the build
    ''' gives the .rpt file, or the base class has no layout to load.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "RestaurantPOS10.rptDeletedBills.rpt"
        End Get
        Set(value As String)
        End Set
    End Property

    ''' <summary>
    ''' Sections(0) through Sections(4) are read by position, so this class expects the layout to
    ''' hold at least five sections in this order. Reordering sections in the designer changes which
    ''' section each accessor returns.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return MyBase.ReportDefinition.Sections(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return MyBase.ReportDefinition.Sections(1)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return MyBase.ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return MyBase.ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return MyBase.ReportDefinition.Sections(4)
        End Get
    End Property

    ''' <summary>
    ''' Parameter_p2 reads index 0 and Parameter_p1 reads index 1. The mapping follows the order of
    ''' the parameter fields inside the report, not the digit in the name.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>
    Public ReadOnly Property Parameter_p2() As CrystalDecisions.[Shared].IParameterField
        Get
            Return MyBase.DataDefinition.ParameterFields(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>
    Public ReadOnly Property Parameter_p1() As CrystalDecisions.[Shared].IParameterField
        Get
            Return MyBase.DataDefinition.ParameterFields(1)
        End Get
    End Property

End Class
