' Page deletion dialog; Cancel closes the form once SpiderLoader.Startup has run.
Public Class frmPageDel

    Shared Sub New()
        SpiderLoader.Startup()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

End Class
