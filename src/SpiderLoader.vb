' Start-up hook that the shared constructors of the dialog forms call before their first use. The
' program has nothing to prepare there, so it returns at once.
Friend Module SpiderLoader
    Public Sub Startup()
    End Sub
End Module
