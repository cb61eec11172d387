' Stand-in for Crystal Reports' shared types (CrystalDecisions.Shared), which no registry here serves:
' only the types that the report classes and their cache wrappers name.
Namespace CrystalDecisions.[Shared]

    Public Interface IParameterField
    End Interface

    ''' <summary>Named by the wrappers' ToolboxBitmap attribute; the stand-in carries no report.bmp.</summary>
    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class

End Namespace
