' Closes the task-run window when the cancel button handler runs.
Public Class frmTaskRun
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
