' Recommended links dialog; Cancel closes it, after SpiderLoader.Startup ran once for the class.
Public Class frmRecommend

    Shared Sub New()
        SpiderLoader.Startup()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

End Class
