' Stand-in for Crystal Reports' shared types (namespace CrystalDecisions.Shared) that the
' program's files name.
Namespace CrystalDecisions.Shared

    ''' <summary>Paper sizes; the program casts the printer driver's own paper number to it.</summary>
    Public Enum PaperSize
        DefaultPaperSize = 0
    End Enum

    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class

End Namespace
