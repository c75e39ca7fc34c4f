' Main MDI window class; InitializeComponent builds its menu bar and status strip, and each menu
' command below opens its window: the search window as an MDI child, the others as dialogs.
Public Class frmMDIspider

    Private Sub mnuSystemDSN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSystemDSN.Click
        ' Each dialog is opened through the form's Visual Basic default instance, and ShowDialog
        ' with Me as owner blocks this handler and input to this window until the dialog closes.
        frmDSN.ShowDialog(Me)
    End Sub

    Private Sub mnuSystemFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSystemFilter.Click
        frmPageFilter.ShowDialog(Me)
    End Sub

    Private Sub mnuSystemSearchPara_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSystemSearchPara.Click
        frmSearchPara.ShowDialog(Me)
    End Sub

    Private Sub mnuSystemLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSystemLog.Click
        frmShowSearchLog.ShowDialog(Me)
    End Sub

    Private Sub mnuSystemExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSystemExit.Click
        ' Closing the MDI parent also closes any open child windows, such as the search window.
        Me.Close()
    End Sub

    Private Sub mnuSearchBasic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSearchBasic.Click
        ' Setting MdiParent to this window places the search form inside its client area, and Show
        ' returns at once, so the search window stays open while other menus are used.
        frmBasicSearch.MdiParent = Me
        frmBasicSearch.Show()
    End Sub

    Private Sub mnuTaskGen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTaskGen.Click
        ' This follows the same modal pattern, so task generation and task running cannot be open
        ' at the same time.
        frmTaskGen.ShowDialog(Me)
    End Sub

    Private Sub mnuTaskRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTaskRun.Click
        frmTaskRun.ShowDialog(Me)
    End Sub

    Private Sub mnuSearchInt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSearchInt.Click
        frmIntManager.ShowDialog(Me)
    End Sub

    Private Sub mnuRecommend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRecommend.Click
        frmRecommend.ShowDialog(Me)
    End Sub

    Private Sub mnuSitePageDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSitePageDel.Click
        frmPageDel.ShowDialog(Me)
    End Sub

    Private Sub mnuSiteStat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSiteStat.Click
        frmSiteStat.ShowDialog(Me)
    End Sub

    Private Sub mnuHelpVisit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpVisit.Click
        ' Passing a web address instead of a program path relies on the shell to open it in the
        ' associated browser.
        Process.Start("http://www.softhouse.example")
    End Sub

    Private Sub mnuHelpUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpUpdate.Click
        frmLiveUpdate.ShowDialog(Me)
    End Sub

    Private Sub mnuHelpAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpAbout.Click
        frmAbout.ShowDialog(Me)
    End Sub
End Class
