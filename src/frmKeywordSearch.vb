' Dialog form whose shared constructor calls SpiderLoader.Startup once, before first use.
Public Class frmKeywordSearch

    Shared Sub New()
        SpiderLoader.Startup()
    End Sub

End Class
