<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMDIspider
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    'Windows 窗体设计器要求使用该过程。
    'FOR WINDOWS FORM Designer, DO NOT MODIFY IT USE
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMDIspider))
        Me.SpiderMainMenu = New System.Windows.Forms.MenuStrip
        Me.mnuSystem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSystemDSN = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSearch = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSite = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSystemFilter = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSystemSearchPara = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuSystemLog = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuSystemExit = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSearchBasic = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuSearchTask = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTaskGen = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTaskRun = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRecommend = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSitePageDel = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSiteStat = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelpContent = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelpVisit = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelpAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator
        Me.MainStatusStrip = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.StatusBarDatabase = New System.Windows.Forms.ToolStripStatusLabel
        Me.StatusBarNote = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.StatusBarServer = New System.Windows.Forms.ToolStripStatusLabel
        Me.mnuHelpUpdate = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSearchInt = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator
        Me.SpiderMainMenu.SuspendLayout()
        Me.MainStatusStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'SpiderMainMenu
        '
        Me.SpiderMainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSystem, Me.mnuSearch, Me.mnuSite, Me.mnuHelp})
        Me.SpiderMainMenu.Location = New System.Drawing.Point(0, 0)
        Me.SpiderMainMenu.Name = "SpiderMainMenu"
        Me.SpiderMainMenu.Size = New System.Drawing.Size(693, 25)
        Me.SpiderMainMenu.TabIndex = 15
        Me.SpiderMainMenu.Text = "SpiderMainMenu"
        '
        'mnuSystem
        '
        Me.mnuSystem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSystemDSN, Me.mnuSystemFilter, Me.mnuSystemSearchPara, Me.ToolStripMenuItem1, Me.mnuSystemLog, Me.ToolStripMenuItem2, Me.mnuSystemExit})
        Me.mnuSystem.Name = "mnuSystem"
        Me.mnuSystem.Size = New System.Drawing.Size(59, 21)
        Me.mnuSystem.Text = "系统(&S)"
        '
        'mnuSystemDSN
        '
        Me.mnuSystemDSN.Name = "mnuSystemDSN"
        Me.mnuSystemDSN.Size = New System.Drawing.Size(422, 22)
        Me.mnuSystemDSN.Text = "数据库连接配置(&D)… "
        '
        'mnuSearch
        '
        Me.mnuSearch.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSearchBasic, Me.ToolStripMenuItem3, Me.mnuSearchTask, Me.mnuSearchInt, Me.ToolStripMenuItem4})
        Me.mnuSearch.Name = "mnuSearch"
        Me.mnuSearch.Size = New System.Drawing.Size(60, 21)
        Me.mnuSearch.Text = "搜索(&Q)"
        '
        'mnuSite
        '
        Me.mnuSite.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuRecommend, Me.mnuSitePageDel, Me.mnuSiteStat})
        Me.mnuSite.Name = "mnuSite"
        Me.mnuSite.Size = New System.Drawing.Size(62, 21)
        Me.mnuSite.Text = "管理(&M)"
        '
        'mnuSystemFilter
        '
        Me.mnuSystemFilter.Name = "mnuSystemFilter"
        Me.mnuSystemFilter.Size = New System.Drawing.Size(422, 22)
        Me.mnuSystemFilter.Text = "网页过滤规则配置(&O)…"
        '
        'mnuSystemSearchPara
        '
        Me.mnuSystemSearchPara.Name = "mnuSystemSearchPara"
        Me.mnuSystemSearchPara.Size = New System.Drawing.Size(422, 22)
        Me.mnuSystemSearchPara.Text = "搜索引擎配置(&A)…"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(419, 6)
        '
        'mnuSystemLog
        '
        Me.mnuSystemLog.Name = "mnuSystemLog"
        Me.mnuSystemLog.Size = New System.Drawing.Size(422, 22)
        Me.mnuSystemLog.Text = "日志查看(&J)…"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(419, 6)
        '
        'mnuSystemExit
        '
        Me.mnuSystemExit.Name = "mnuSystemExit"
        Me.mnuSystemExit.Size = New System.Drawing.Size(422, 22)
        Me.mnuSystemExit.Text = "退出(&E)…"
        '
        'mnuSearchBasic
        '
        Me.mnuSearchBasic.Name = "mnuSearchBasic"
        Me.mnuSearchBasic.Size = New System.Drawing.Size(126, 22)
        Me.mnuSearchBasic.Text = "基本搜索(&S)"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(123, 6)
        '
        'mnuSearchTask
        '
        Me.mnuSearchTask.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTaskGen, Me.mnuTaskRun})
        Me.mnuSearchTask.Name = "mnuSearchTask"
        Me.mnuSearchTask.Size = New System.Drawing.Size(126, 22)
        Me.mnuSearchTask.Text = "任务搜索(&T)"
        '
        'mnuTaskGen
        '
        Me.mnuTaskGen.Name = "mnuTaskGen"
        Me.mnuTaskGen.Size = New System.Drawing.Size(171, 22)
        Me.mnuTaskGen.Text = "自动任务产生(&A)"
        '
        'mnuTaskRun
        '
        Me.mnuTaskRun.Name = "mnuTaskRun"
        Me.mnuTaskRun.Size = New System.Drawing.Size(171, 22)
        Me.mnuTaskRun.Text = "任务执行(&R)"
        '
        'mnuRecommend
        '
        Me.mnuRecommend.Name = "mnuRecommend"
        Me.mnuRecommend.Size = New System.Drawing.Size(241, 22)
        Me.mnuRecommend.Text = "推荐网页管理(&S)…"
        '
        'mnuSitePageDel
        '
        Me.mnuSitePageDel.Name = "mnuSitePageDel"
        Me.mnuSitePageDel.Size = New System.Drawing.Size(241, 22)
        Me.mnuSitePageDel.Text = "删除页面及相关网站(&D)…"
        '
        'mnuSiteStat
        '
        Me.mnuSiteStat.Name = "mnuSiteStat"
        Me.mnuSiteStat.Size = New System.Drawing.Size(241, 22)
        Me.mnuSiteStat.Text = "网站统计信息(&I)…"
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHelpContent, Me.mnuHelpVisit, Me.mnuHelpUpdate, Me.mnuHelpAbout})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(59, 21)
        Me.mnuHelp.Text = "帮助(&H)"
        '
        'mnuHelpContent
        '
        Me.mnuHelpContent.Name = "mnuHelpContent"
        Me.mnuHelpContent.Size = New System.Drawing.Size(148, 22)
        Me.mnuHelpContent.Text = "帮助内容(&H)"
        '
        'mnuHelpVisit
        '
        Me.mnuHelpVisit.Name = "mnuHelpVisit"
        Me.mnuHelpVisit.Size = New System.Drawing.Size(148, 22)
        Me.mnuHelpVisit.Text = "官方网站(&V)…"
        '
        'mnuHelpAbout
        '
        Me.mnuHelpAbout.Name = "mnuHelpAbout"
        Me.mnuHelpAbout.Size = New System.Drawing.Size(148, 22)
        Me.mnuHelpAbout.Text = "关于本软件(&A)"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(357, 6)
        '
        'MainStatusStrip
        '
        Me.MainStatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.StatusBarDatabase, Me.StatusBarNote, Me.ToolStripStatusLabel3, Me.StatusBarServer})
        Me.MainStatusStrip.Location = New System.Drawing.Point(0, 275)
        Me.MainStatusStrip.Name = "MainStatusStrip"
        Me.MainStatusStrip.Size = New System.Drawing.Size(693, 22)
        Me.MainStatusStrip.TabIndex = 16
        Me.MainStatusStrip.Text = "MainStatusStrip"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(56, 17)
        Me.ToolStripStatusLabel1.Text = "状态栏："
        '
        'StatusBarDatabase
        '
        Me.StatusBarDatabase.AutoToolTip = True
        Me.StatusBarDatabase.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.StatusBarDatabase.Name = "StatusBarDatabase"
        Me.StatusBarDatabase.Size = New System.Drawing.Size(220, 17)
        Me.StatusBarDatabase.Spring = True
        Me.StatusBarDatabase.Text = "数据库：Access   "
        Me.StatusBarDatabase.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatusBarNote
        '
        Me.StatusBarNote.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.StatusBarNote.Name = "StatusBarNote"
        Me.StatusBarNote.Size = New System.Drawing.Size(8, 17)
        Me.StatusBarNote.Text = " "
        Me.StatusBarNote.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(8, 17)
        Me.ToolStripStatusLabel3.Text = " "
        Me.ToolStripStatusLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatusBarServer
        '
        Me.StatusBarServer.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.StatusBarServer.Name = "StatusBarServer"
        Me.StatusBarServer.Size = New System.Drawing.Size(8, 17)
        Me.StatusBarServer.Text = " "
        Me.StatusBarServer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mnuHelpUpdate
        '
        Me.mnuHelpUpdate.Name = "mnuHelpUpdate"
        Me.mnuHelpUpdate.Size = New System.Drawing.Size(148, 22)
        Me.mnuHelpUpdate.Text = "更新(&U)…"
        '
        'mnuSearchInt
        '
        Me.mnuSearchInt.Name = "mnuSearchInt"
        Me.mnuSearchInt.Size = New System.Drawing.Size(126, 22)
        Me.mnuSearchInt.Text = "集成搜索(&Z)"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(123, 6)
        '
        'frmMDIspider
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(693, 297)
        Me.Controls.Add(Me.MainStatusStrip)
        Me.Controls.Add(Me.SpiderMainMenu)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.SpiderMainMenu
        Me.Name = "frmMDIspider"
        Me.Text = "发现搜索-聚焦索引引擎"
        Me.SpiderMainMenu.ResumeLayout(False)
        Me.SpiderMainMenu.PerformLayout()
        Me.MainStatusStrip.ResumeLayout(False)
        Me.MainStatusStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SpiderMainMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuSystem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSystemDSN As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSite As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSystemFilter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSystemSearchPara As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuSystemLog As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuSystemExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearchBasic As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuSearchTask As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTaskGen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTaskRun As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRecommend As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSitePageDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSiteStat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelpContent As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelpVisit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelpAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MainStatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusBarDatabase As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusBarNote As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusBarServer As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents mnuHelpUpdate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearchInt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator

End Class
