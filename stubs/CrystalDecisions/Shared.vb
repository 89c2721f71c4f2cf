' Stand-in for Crystal Reports: the CrystalDecisions.Shared types the program names. They carry
' no members of their own; the program only uses them as types (attributes, parameters).
Namespace [Shared]

    ''' <summary>A parameter field of a report (see ParameterFieldDefinition).</summary>
    Public Interface IParameterField
    End Interface

    ''' <summary>Named only by the ToolboxBitmap attribute of the report classes.</summary>
    Public Class ExportOptions
    End Class

    ''' <summary>Passed to ICachedReport.GetCustomizedCacheKey.</summary>
    Public Class RequestContext
    End Class

    ''' <summary>Formats ReportDocument.ExportToDisk can write.</summary>
    Public Enum ExportFormatType
        PortableDocFormat
    End Enum

End Namespace
