' Update dialog: Cancel closes it, and Download opens the package address in the browser.
Public Class frmLiveUpdate

    Shared Sub New()
        SpiderLoader.Startup()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Process.Start passes the address to the shell's default handler.
    ''' </summary>
    Private Sub cmdDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDownload.Click
        Process.Start("http://www.miraro.example/spider/dbse.rar")
    End Sub

End Class
