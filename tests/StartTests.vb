' Starts the program's main window as My.Application does and checks its menus and status bar.
Public Class StartTests
    <Fact>
    Public Sub MainWindowShowsMenusAndStatusBar()
        Dim main As frmMDIspider = My.Forms.frmMDIspider
        main.Show()
        Assert.True(main.IsMdiContainer)
        Assert.Equal(New String() {"系统(&S)", "搜索(&Q)", "管理(&M)", "帮助(&H)"}, main.SpiderMainMenu.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Text).ToArray())
        Assert.Equal("数据库：Access   ", main.StatusBarDatabase.Text)
        main.Close()
    End Sub
End Class
