' Tracks whether the user has edited the crawl settings and lets Cancel close the dialog. A change
' to the level combo box, the page-limit text or the user file-type text sets one shared flag.
Public Class frmSearchPara

    ''' <summary>
    ''' Only ever set to True here. Each of the three change handlers below sets it, so it records
    ''' that at least one setting was edited.
    ''' </summary>
    Private ParaChanged As Boolean

    ''' <summary>
    ''' Closes the form without reading the input controls.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmbLevel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbLevel.SelectedIndexChanged
        ParaChanged = True
    End Sub

    Private Sub txtPageLimit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPageLimit.TextChanged
        ParaChanged = True
    End Sub

    Private Sub txtUserFileType_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUserFileType.TextChanged
        ParaChanged = True
    End Sub
End Class
