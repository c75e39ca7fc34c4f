' Closes the search log dialog when its Cancel button is clicked.
Public Class frmShowSearchLog

    Private CurrSel As String

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
