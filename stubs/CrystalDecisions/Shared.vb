' Stand-in for Crystal Reports' CrystalDecisions.Shared, which can't be had here: only the names src/ uses.

Namespace CrystalDecisions.Shared

    Public NotInheritable Class CachedReportConstants
        Private Sub New()
        End Sub

        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromMinutes(60)
    End Class

    ''' <summary>The request a cached report is asked for (no member is read by the program).</summary>
    Public Class RequestContext
    End Class

    ''' <summary>Only named by the ToolboxBitmap attribute of the Cached* report factories.</summary>
    Public Class ExportOptions
    End Class

End Namespace
