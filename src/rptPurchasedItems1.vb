' Typed wrapper over a Crystal Reports layout that has one grouping level: seven sections,
' including a group header and a group footer, plus two parameter fields. ReportClass loads the
' layout from the embedded resource named by FullResourceName, and each accessor returns a section
' or parameter by its fixed position. CachedrptPurchasedItems1 is the cache entry that constructs
' this class in CreateReport and assigns it its own Site.
Imports System.ComponentModel

Public Class rptPurchasedItems1
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Setters on this and the next two overrides drop the assigned value, so the three getters
    ''' always return the fixed strings and the True flag written here.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "rptPurchasedItems1.rpt"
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
    ''' Name of the embedded .rpt resource that the base class loads. It must stay in step with the
    ''' file's actual resource name.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "RestaurantPOS10.rptPurchasedItems1.rpt"
        End Get
        Set(value As String)
        End Set
    End Property

    ''' <summary>
    ''' Sections are read by position in ReportDefinition.Sections, so section names do not track
    ''' index plus one in this report. Section1 is 0, Section2 is 1, GroupHeaderSection1 is 2,
    ''' Section3 is 3, GroupFooterSection1 is 4, Section4 is 5 and Section5 is 6.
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

    ''' <summary>
    ''' The group header sits at index 2, between Section2 and the details-level Section3. Adding or
    ''' removing a group in the layout shifts every index after it.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>
    Public ReadOnly Property GroupHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return MyBase.ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return MyBase.ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>
    Public ReadOnly Property GroupFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return MyBase.ReportDefinition.Sections(4)
        End Get
    End Property

    ''' <summary>
    ''' Section4 is index 5, not 3, because the group header and group footer come before it in the
    ''' section list.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return MyBase.ReportDefinition.Sections(5)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return MyBase.ReportDefinition.Sections(6)
        End Get
    End Property

    ''' <summary>
    ''' Parameter_p2 is the first parameter field, at index 0, and Parameter_p1 is the second, at
    ''' index 1.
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
