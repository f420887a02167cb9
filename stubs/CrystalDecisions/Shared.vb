' Stand-in for Crystal Reports' shared types: only those the project names.
Option Strict On

Namespace Global.CrystalDecisions.Shared

    ''' <summary>A parameter field of a report: its name and the value last set, Nothing if none.</summary>
    Public Interface IParameterField
        ReadOnly Property Name() As String
        ReadOnly Property CurrentValue() As Object
    End Interface

    ''' <summary>Named only as the type of a ToolboxBitmap attribute.</summary>
    Public Class ExportOptions
    End Class

    ''' <summary>Parameter type of ICachedReport.GetCustomizedCacheKey.</summary>
    Public Class RequestContext
    End Class

End Namespace
