' Declares a private record of two strings, SiteTile and SiteURL, for the statistics dialog, and
' closes the dialog on Cancel.
Public Class frmSiteStat

    Private Structure NewItem
        Dim SiteTile As String
        Dim SiteURL As String
    End Structure
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
