' Clicks the main window's menu commands as a user would and closes each dialog they open with its
' own Cancel (or OK) button.
Public Class MenuTests
    ''' <summary>Clicks the menu item; once the modal dialog is idle, records it and clicks its close button.</summary>
    Private Function OpenAndClose(ByVal item As ToolStripMenuItem, ByVal closeButton As String) As Form
        ' The lambda captures seen, and the handler acts only while it is Nothing, so each call
        ' clicks a close button once.
        Dim seen As Form = Nothing
        Dim closer As EventHandler = Sub(s, e)
                                         ' The last open form is taken as the dialog. The Modal
                                         ' check skips the main window, which is open but not
                                         ' modal.
                                         Dim f As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                                         If seen Is Nothing AndAlso f IsNot Nothing AndAlso f.Modal Then
                                             seen = f
                                             CType(f.Controls.Find(closeButton, True)(0), Button).PerformClick()
                                         End If
                                     End Sub
        ' ShowDialog runs its own message loop, which raises Idle while PerformClick below is
        ' still blocked. This lets the handler close the dialog.
        AddHandler Application.Idle, closer
        item.PerformClick()
        ' Removing the handler stops it from clicking dialogs opened by later calls.
        RemoveHandler Application.Idle, closer
        ' If no modal dialog appeared, seen stays Nothing and this line throws.
        Assert.False(seen.Visible)
        Return seen
    End Function

    <Fact>
    Public Sub MenuCommandsOpenTheirWindowsAndCancelClosesThem()
        Dim main As frmMDIspider = My.Forms.frmMDIspider
        main.Show()
        Dim dialogs As New Dictionary(Of ToolStripMenuItem, Type) From {
            {main.mnuSystemDSN, GetType(frmDSN)}, {main.mnuSystemFilter, GetType(frmPageFilter)},
            {main.mnuSystemSearchPara, GetType(frmSearchPara)}, {main.mnuSystemLog, GetType(frmShowSearchLog)},
            {main.mnuTaskGen, GetType(frmTaskGen)}, {main.mnuTaskRun, GetType(frmTaskRun)},
            {main.mnuSearchInt, GetType(frmIntManager)}, {main.mnuRecommend, GetType(frmRecommend)},
            {main.mnuSitePageDel, GetType(frmPageDel)}, {main.mnuSiteStat, GetType(frmSiteStat)},
            {main.mnuHelpUpdate, GetType(frmLiveUpdate)}}
        For Each pair In dialogs
            ' IsType requires the exact mapped type, not a subclass.
            Assert.IsType(pair.Value, OpenAndClose(pair.Key, "cmdCancel"))
        Next
        Assert.IsType(Of frmAbout)(OpenAndClose(main.mnuHelpAbout, "cmdOK"))

        main.mnuSearchBasic.PerformClick()
        ' Single throws unless exactly one MDI child is open, so Basic Search must open as a child
        ' window and not as a dialog.
        Assert.IsType(Of frmBasicSearch)(main.MdiChildren.Single())
        main.mnuSystemExit.PerformClick()
        Assert.False(main.Visible)
    End Sub

    <Fact>
    Public Sub WebAddressesReachTheBrowser()
        ' GetTempFileName creates an empty file, so ReadAllLines below works even before any line
        ' is written.
        Dim log As String = IO.Path.GetTempFileName()
        Environment.SetEnvironmentVariable("SPIDER_BROWSER_LOG", log)
        Dim main As frmMDIspider = My.Forms.frmMDIspider
        main.Show()
        main.mnuHelpVisit.PerformClick()
        Dim update As New frmLiveUpdate()
        update.Show()
        update.cmdDownload.PerformClick()
        ' The label's Click event is raised through the protected OnClick method, called by
        ' reflection because it cannot be reached from outside the control.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(New frmAbout().lblDescription, {EventArgs.Empty})
        Dim opened As String() = {}
        ' Polls up to 50 times at 100 ms, about five seconds, because the lines may be written
        ' after the clicks return. Whatever was last read is then compared.
        For i As Integer = 1 To 50
            opened = IO.File.ReadAllLines(log)
            If opened.Length = 3 Then Exit For
            Threading.Thread.Sleep(100)
        Next
        ' Sorting makes the comparison independent of the order in which the three addresses are
        ' written.
        Array.Sort(opened)
        Assert.Equal(New String() {"http://www.miraro.example/spider/dbse.rar", "http://www.softhouse.example", "http://www.softhouse.example"}, opened)
        update.Close()
        main.Close()
    End Sub
End Class
