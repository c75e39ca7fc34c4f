' Filter dialog for stopwords, URLs and sites; Cancel closes it, and two handlers set blnChanged.
Public Class frmPageFilter
    ''' <summary>
    ''' Starts False, and the add and delete handlers set it True.
    ''' </summary>
    Dim blnChanged As Boolean

    Shared Sub New()
        SpiderLoader.Startup()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdDel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDel1.Click
        blnChanged = True
    End Sub

    Private Sub cmdAdd1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd1.Click
        blnChanged = True
    End Sub
End Class
