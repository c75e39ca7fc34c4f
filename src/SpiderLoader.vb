' Start-up hook that the shared constructors of the dialog forms call before their first use. The
' program has nothing to prepare there, so the first call only records that start-up has run and
' later calls return at once.
Friend Module SpiderLoader
    Private Started As Boolean

    Public Sub Startup()
        If Started Then Return
        Started = True
    End Sub
End Module
