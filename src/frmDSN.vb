' Clicking Cancel closes this server-settings window without reading its text boxes.
Public Class frmDSN

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Close()
    End Sub
End Class
