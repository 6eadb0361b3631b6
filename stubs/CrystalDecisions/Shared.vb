' Stand-in for the report engine's shared types, which can't be had here: the report classes only name them.
Namespace CrystalDecisions.[Shared]

    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class
End Namespace
