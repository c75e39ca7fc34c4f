' Closes the task-generation wizard when its Cancel button is clicked.
Public Class frmTaskGen


    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

End Class
