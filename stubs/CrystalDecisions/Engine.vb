' Stand-in for Crystal Reports' report engine (CrystalDecisions.CrystalReports.Engine), which no registry
' here serves: a report document is a Component, and a typed report reaches its sections and parameter
' fields by position. The .rpt layouts are Crystal's own binary format and are not read or made.

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits Component
    End Class

    Public Class ReportClass
        Inherits ReportDocument

        Private ReadOnly _reportDefinition As New ReportDefinition()
        Private ReadOnly _dataDefinition As New DataDefinition()

        Public Overridable Property ResourceName As String
        Public Overridable Property NewGenerator As Boolean
        Public Overridable Property FullResourceName As String

        Public ReadOnly Property ReportDefinition As ReportDefinition
            Get
                Return _reportDefinition
            End Get
        End Property

        Public ReadOnly Property DataDefinition As DataDefinition
            Get
                Return _dataDefinition
            End Get
        End Property
    End Class

    Public Class Section
    End Class

    ''' <summary>The report's sections, one for each position asked for (the same one each time).</summary>
    Public Class ReportDefinition
        Private ReadOnly _sections As New Dictionary(Of Integer, Section)

        Public ReadOnly Property Sections(ByVal index As Integer) As Section
            Get
                Dim item As Section = Nothing
                If Not _sections.TryGetValue(index, item) Then
                    item = New Section()
                    _sections.Add(index, item)
                End If
                Return item
            End Get
        End Property
    End Class

    ''' <summary>The report's parameter fields, one for each position asked for (the same one each time).</summary>
    Public Class DataDefinition
        Private ReadOnly _parameterFields As New Dictionary(Of Integer, [Shared].IParameterField)

        Public ReadOnly Property ParameterFields(ByVal index As Integer) As [Shared].IParameterField
            Get
                Dim item As [Shared].IParameterField = Nothing
                If Not _parameterFields.TryGetValue(index, item) Then
                    item = New ParameterField()
                    _parameterFields.Add(index, item)
                End If
                Return item
            End Get
        End Property
    End Class

    Friend Class ParameterField
        Implements [Shared].IParameterField
    End Class

End Namespace
