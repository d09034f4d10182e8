' Stand-in for the Crystal Reports runtime (CrystalDecisions.Shared): only the members that this
' program calls, doing the plain work that it needs.
Namespace CrystalDecisions.Shared

    Public Interface IParameterField
        ReadOnly Property Name() As String
    End Interface

    ''' <summary>The one export format of the stand-in: plain text.</summary>
    Public Enum ExportFormatType
        Text
    End Enum

    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class

End Namespace
