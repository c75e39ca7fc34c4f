<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTaskGen
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    'Windows 窗体设计器要求使用该过程。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.cmdPrev = New System.Windows.Forms.Button
        Me.cmdNext = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.lblNote1 = New System.Windows.Forms.Label
        Me.lblNote3 = New System.Windows.Forms.Label
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtIP2 = New System.Windows.Forms.TextBox
        Me.txtIP1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtWebAddress = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.chkListSearch = New System.Windows.Forms.CheckBox
        Me.chkInSite = New System.Windows.Forms.CheckBox
        Me.chkInt = New System.Windows.Forms.CheckBox
        Me.chkIPControl = New System.Windows.Forms.CheckBox
        Me.chkWebPhoto = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmdBrowse2 = New System.Windows.Forms.Button
        Me.txtURLFile = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmdBrowse1 = New System.Windows.Forms.Button
        Me.txtIntFile = New System.Windows.Forms.TextBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.chkKeyWordSearch = New System.Windows.Forms.CheckBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmdBrowse3 = New System.Windows.Forms.Button
        Me.txtKeywordFile = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        Me.GroupBox1.Controls.Add(Me.lblNote1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtIP2)
        Me.GroupBox1.Controls.Add(Me.txtIP1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtWebAddress)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 120)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(480, 110)
        Me.GroupBox1.Text = "第一步：搜索范围"
        Me.GroupBox2.Controls.Add(Me.chkListSearch)
        Me.GroupBox2.Controls.Add(Me.chkInSite)
        Me.GroupBox2.Controls.Add(Me.chkInt)
        Me.GroupBox2.Controls.Add(Me.chkIPControl)
        Me.GroupBox2.Controls.Add(Me.chkWebPhoto)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 238)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(480, 82)
        Me.GroupBox2.Text = "第二步：搜索选项"
        Me.GroupBox3.Controls.Add(Me.lblNote3)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.cmdBrowse2)
        Me.GroupBox3.Controls.Add(Me.txtURLFile)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.cmdBrowse1)
        Me.GroupBox3.Controls.Add(Me.txtIntFile)
        Me.GroupBox3.Controls.Add(Me.chkKeyWordSearch)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.cmdBrowse3)
        Me.GroupBox3.Controls.Add(Me.txtKeywordFile)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 328)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(480, 138)
        Me.GroupBox3.Text = "第三步：任务文件"
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(460, 100)
        Me.cmdPrev.Location = New System.Drawing.Point(12, 474)
        Me.cmdPrev.Name = "cmdPrev"
        Me.cmdPrev.Size = New System.Drawing.Size(75, 25)
        Me.cmdPrev.Text = "上一步"
        Me.cmdNext.Location = New System.Drawing.Point(97, 474)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(75, 25)
        Me.cmdNext.Text = "下一步"
        Me.cmdCancel.Location = New System.Drawing.Point(182, 474)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 25)
        Me.cmdCancel.Text = "取消"
        Me.lblNote1.Location = New System.Drawing.Point(10, 22)
        Me.lblNote1.Name = "lblNote1"
        Me.lblNote1.Size = New System.Drawing.Size(145, 23)
        Me.lblNote3.Location = New System.Drawing.Point(10, 22)
        Me.lblNote3.Name = "lblNote3"
        Me.lblNote3.Size = New System.Drawing.Size(145, 23)
        Me.Label3.Location = New System.Drawing.Point(165, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(145, 23)
        Me.Label3.Text = "结束 IP："
        Me.txtIP2.Location = New System.Drawing.Point(320, 22)
        Me.txtIP2.Name = "txtIP2"
        Me.txtIP2.Size = New System.Drawing.Size(145, 23)
        Me.txtIP1.Location = New System.Drawing.Point(10, 50)
        Me.txtIP1.Name = "txtIP1"
        Me.txtIP1.Size = New System.Drawing.Size(145, 23)
        Me.Label2.Location = New System.Drawing.Point(165, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(145, 23)
        Me.Label2.Text = "起始 IP："
        Me.txtWebAddress.Location = New System.Drawing.Point(320, 50)
        Me.txtWebAddress.Name = "txtWebAddress"
        Me.txtWebAddress.Size = New System.Drawing.Size(145, 23)
        Me.Label1.Location = New System.Drawing.Point(10, 78)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(145, 23)
        Me.Label1.Text = "网址："
        Me.chkListSearch.Location = New System.Drawing.Point(10, 22)
        Me.chkListSearch.Name = "chkListSearch"
        Me.chkListSearch.Size = New System.Drawing.Size(145, 23)
        Me.chkListSearch.Text = "列表搜索"
        Me.chkInSite.Location = New System.Drawing.Point(165, 22)
        Me.chkInSite.Name = "chkInSite"
        Me.chkInSite.Size = New System.Drawing.Size(145, 23)
        Me.chkInSite.Text = "站内搜索"
        Me.chkInt.Location = New System.Drawing.Point(320, 22)
        Me.chkInt.Name = "chkInt"
        Me.chkInt.Size = New System.Drawing.Size(145, 23)
        Me.chkInt.Text = "集成搜索"
        Me.chkIPControl.Location = New System.Drawing.Point(10, 50)
        Me.chkIPControl.Name = "chkIPControl"
        Me.chkIPControl.Size = New System.Drawing.Size(145, 23)
        Me.chkIPControl.Text = "IP 范围控制"
        Me.chkWebPhoto.Location = New System.Drawing.Point(165, 50)
        Me.chkWebPhoto.Name = "chkWebPhoto"
        Me.chkWebPhoto.Size = New System.Drawing.Size(145, 23)
        Me.chkWebPhoto.Text = "网页快照"
        Me.Label5.Location = New System.Drawing.Point(165, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(145, 23)
        Me.Label5.Text = "网址文件："
        Me.cmdBrowse2.Location = New System.Drawing.Point(320, 22)
        Me.cmdBrowse2.Name = "cmdBrowse2"
        Me.cmdBrowse2.Size = New System.Drawing.Size(145, 23)
        Me.cmdBrowse2.Text = "浏览…"
        Me.txtURLFile.Location = New System.Drawing.Point(10, 50)
        Me.txtURLFile.Name = "txtURLFile"
        Me.txtURLFile.Size = New System.Drawing.Size(145, 23)
        Me.Label4.Location = New System.Drawing.Point(165, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(145, 23)
        Me.Label4.Text = "集成文件："
        Me.cmdBrowse1.Location = New System.Drawing.Point(320, 50)
        Me.cmdBrowse1.Name = "cmdBrowse1"
        Me.cmdBrowse1.Size = New System.Drawing.Size(145, 23)
        Me.cmdBrowse1.Text = "浏览…"
        Me.txtIntFile.Location = New System.Drawing.Point(10, 78)
        Me.txtIntFile.Name = "txtIntFile"
        Me.txtIntFile.Size = New System.Drawing.Size(145, 23)
        Me.chkKeyWordSearch.Location = New System.Drawing.Point(165, 78)
        Me.chkKeyWordSearch.Name = "chkKeyWordSearch"
        Me.chkKeyWordSearch.Size = New System.Drawing.Size(145, 23)
        Me.chkKeyWordSearch.Text = "关键词搜索"
        Me.Label6.Location = New System.Drawing.Point(320, 78)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(145, 23)
        Me.Label6.Text = "关键词文件："
        Me.cmdBrowse3.Location = New System.Drawing.Point(10, 106)
        Me.cmdBrowse3.Name = "cmdBrowse3"
        Me.cmdBrowse3.Size = New System.Drawing.Size(145, 23)
        Me.cmdBrowse3.Text = "浏览…"
        Me.txtKeywordFile.Location = New System.Drawing.Point(165, 106)
        Me.txtKeywordFile.Name = "txtKeywordFile"
        Me.txtKeywordFile.Size = New System.Drawing.Size(145, 23)
        '
        'frmTaskGen
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(504, 509)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.cmdPrev)
        Me.Controls.Add(Me.cmdNext)
        Me.Controls.Add(Me.cmdCancel)
        Me.Name = "frmTaskGen"
        Me.Text = "自动任务产生"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents cmdPrev As System.Windows.Forms.Button
    Friend WithEvents cmdNext As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents lblNote1 As System.Windows.Forms.Label
    Friend WithEvents lblNote3 As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtIP2 As System.Windows.Forms.TextBox
    Friend WithEvents txtIP1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtWebAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkListSearch As System.Windows.Forms.CheckBox
    Friend WithEvents chkInSite As System.Windows.Forms.CheckBox
    Friend WithEvents chkInt As System.Windows.Forms.CheckBox
    Friend WithEvents chkIPControl As System.Windows.Forms.CheckBox
    Friend WithEvents chkWebPhoto As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmdBrowse2 As System.Windows.Forms.Button
    Friend WithEvents txtURLFile As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmdBrowse1 As System.Windows.Forms.Button
    Friend WithEvents txtIntFile As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents chkKeyWordSearch As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmdBrowse3 As System.Windows.Forms.Button
    Friend WithEvents txtKeywordFile As System.Windows.Forms.TextBox
End Class
