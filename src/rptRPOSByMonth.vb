' Strongly typed view of a Crystal Reports layout with one group. ReportClass loads the layout
' from the embedded resource named by FullResourceName, and the hidden read-only properties return
' its seven sections and its single parameter field by position. Unlike the other report classes
' in this document, its first section is named ReportHeaderSection2, there is no Section1, and
' only one parameter field is exposed.
Imports System.ComponentModel

Public Class rptRPOSByMonth
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
    End Sub

    ''' <summary>
    ''' The getter always returns the fixed file name. The setter keeps no value, the same as the
    ''' NewGenerator and FullResourceName setters below.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "rptRPOSByMonth.rpt"
        End Get
        Set(value As String)
            '''''Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
            '''''Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Qualified embedded resource name that the base class uses to find the .rpt. Changing the
    ''' file name also requires changing this string and ResourceName.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "RestaurantPOS10.rptRPOSByMonth.rpt"
        End Get
        Set(value As String)
            '''''Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Index 0 is exposed as ReportHeaderSection2 rather than Section1. Code that expects Section1
    ''' on this class will not compile, so use this name for the first section.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>
    Public ReadOnly Property ReportHeaderSection2() As CrystalDecisions.CrystalReports.Engine.Section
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
    ''' The group header is at index 2 and the group footer is at index 4. As a result, Section3 is
    ''' 3, Section4 is 5 and Section5 is 6, and the names do not equal index plus one.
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
    ''' This report exposes a single parameter field, at index 0, named Parameter_p1. A value meant
    ''' for it goes to that first parameter slot.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>
    Public ReadOnly Property Parameter_p1() As CrystalDecisions.[Shared].IParameterField
        Get
            Return MyBase.DataDefinition.ParameterFields(0)
        End Get
    End Property

End Class
