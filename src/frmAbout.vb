' Drives the About dialog: cmdOK closes it, and because cmdOK is also the form's CancelButton,
' pressing Escape closes it the same way.
Public Class frmAbout
    Dim str_build As String
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Process.Start passes the address to the shell, which opens it with the system's default
    ''' handler.
    ''' </summary>
    Private Sub lblDescription_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDescription.Click
        Process.Start("http://www.softhouse.example")
    End Sub

    Private Sub lblSpiderVersion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSpiderVersion.Click
        Process.Start("http://www.softhouse.example")
    End Sub

End Class
