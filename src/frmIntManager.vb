' Dialog form whose Cancel button closes it; SpiderLoader.Startup runs before first use.
Public Class frmIntManager

    Shared Sub New()
        SpiderLoader.Startup()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
