' Stand-in for Crystal Reports' CrystalDecisions.Shared: only the types the program names.
' A plain stand-in: there is no request handling and no export.
Namespace CrystalDecisions.Shared

    ' The request a cached report is asked for (GetCustomizedCacheKey).
    Public Class RequestContext
    End Class

    ' Named by the generated Cached* report classes only for their toolbox bitmap.
    Public Class ExportOptions
    End Class

End Namespace
