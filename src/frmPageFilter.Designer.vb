<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPageFilter
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'Windows 窗体设计器要求使用该过程。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cmdAdd1 = New System.Windows.Forms.Button
        Me.lstStopwords = New System.Windows.Forms.ListBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.chkStopwords = New System.Windows.Forms.CheckBox
        Me.txtStopwords = New System.Windows.Forms.TextBox
        Me.cmdDel1 = New System.Windows.Forms.Button
        Me.cmdAdd2 = New System.Windows.Forms.Button
        Me.chkURLFilter = New System.Windows.Forms.CheckBox
        Me.txtURLFilter = New System.Windows.Forms.TextBox
        Me.lstURLFilter = New System.Windows.Forms.ListBox
        Me.cmdDel2 = New System.Windows.Forms.Button
        Me.cmdDel3 = New System.Windows.Forms.Button
        Me.cmdAdd3 = New System.Windows.Forms.Button
        Me.txtStopSites = New System.Windows.Forms.TextBox
        Me.lstStopSites = New System.Windows.Forms.ListBox
        Me.cmdHelp = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.GroupBox1.Controls.Add(Me.cmdAdd1)
        Me.GroupBox1.Controls.Add(Me.lstStopwords)
        Me.GroupBox1.Controls.Add(Me.chkStopwords)
        Me.GroupBox1.Controls.Add(Me.txtStopwords)
        Me.GroupBox1.Controls.Add(Me.cmdDel1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(480, 190)
        Me.GroupBox1.Text = "停用词"
        Me.cmdAdd1.Location = New System.Drawing.Point(10, 22)
        Me.cmdAdd1.Name = "cmdAdd1"
        Me.cmdAdd1.Size = New System.Drawing.Size(145, 23)
        Me.cmdAdd1.Text = "添加"
        Me.lstStopwords.Location = New System.Drawing.Point(10, 50)
        Me.lstStopwords.Name = "lstStopwords"
        Me.lstStopwords.Size = New System.Drawing.Size(460, 100)
        Me.GroupBox2.Controls.Add(Me.cmdAdd2)
        Me.GroupBox2.Controls.Add(Me.chkURLFilter)
        Me.GroupBox2.Controls.Add(Me.txtURLFilter)
        Me.GroupBox2.Controls.Add(Me.lstURLFilter)
        Me.GroupBox2.Controls.Add(Me.cmdDel2)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 210)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(480, 190)
        Me.GroupBox2.Text = "网址过滤"
        Me.GroupBox3.Controls.Add(Me.cmdDel3)
        Me.GroupBox3.Controls.Add(Me.cmdAdd3)
        Me.GroupBox3.Controls.Add(Me.txtStopSites)
        Me.GroupBox3.Controls.Add(Me.lstStopSites)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 408)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(480, 162)
        Me.GroupBox3.Text = "禁止网站"
        Me.chkStopwords.Location = New System.Drawing.Point(10, 158)
        Me.chkStopwords.Name = "chkStopwords"
        Me.chkStopwords.Size = New System.Drawing.Size(145, 23)
        Me.chkStopwords.Text = "启用停用词"
        Me.txtStopwords.Location = New System.Drawing.Point(165, 158)
        Me.txtStopwords.Name = "txtStopwords"
        Me.txtStopwords.Size = New System.Drawing.Size(145, 23)
        Me.cmdDel1.Location = New System.Drawing.Point(320, 158)
        Me.cmdDel1.Name = "cmdDel1"
        Me.cmdDel1.Size = New System.Drawing.Size(145, 23)
        Me.cmdDel1.Text = "删除"
        Me.cmdAdd2.Location = New System.Drawing.Point(10, 22)
        Me.cmdAdd2.Name = "cmdAdd2"
        Me.cmdAdd2.Size = New System.Drawing.Size(145, 23)
        Me.cmdAdd2.Text = "添加"
        Me.chkURLFilter.Location = New System.Drawing.Point(165, 22)
        Me.chkURLFilter.Name = "chkURLFilter"
        Me.chkURLFilter.Size = New System.Drawing.Size(145, 23)
        Me.chkURLFilter.Text = "启用网址过滤"
        Me.txtURLFilter.Location = New System.Drawing.Point(320, 22)
        Me.txtURLFilter.Name = "txtURLFilter"
        Me.txtURLFilter.Size = New System.Drawing.Size(145, 23)
        Me.lstURLFilter.Location = New System.Drawing.Point(10, 50)
        Me.lstURLFilter.Name = "lstURLFilter"
        Me.lstURLFilter.Size = New System.Drawing.Size(460, 100)
        Me.cmdDel2.Location = New System.Drawing.Point(10, 158)
        Me.cmdDel2.Name = "cmdDel2"
        Me.cmdDel2.Size = New System.Drawing.Size(145, 23)
        Me.cmdDel2.Text = "删除"
        Me.cmdDel3.Location = New System.Drawing.Point(10, 22)
        Me.cmdDel3.Name = "cmdDel3"
        Me.cmdDel3.Size = New System.Drawing.Size(145, 23)
        Me.cmdDel3.Text = "删除"
        Me.cmdAdd3.Location = New System.Drawing.Point(165, 22)
        Me.cmdAdd3.Name = "cmdAdd3"
        Me.cmdAdd3.Size = New System.Drawing.Size(145, 23)
        Me.cmdAdd3.Text = "添加"
        Me.txtStopSites.Location = New System.Drawing.Point(320, 22)
        Me.txtStopSites.Name = "txtStopSites"
        Me.txtStopSites.Size = New System.Drawing.Size(145, 23)
        Me.lstStopSites.Location = New System.Drawing.Point(10, 50)
        Me.lstStopSites.Name = "lstStopSites"
        Me.lstStopSites.Size = New System.Drawing.Size(460, 100)
        Me.cmdHelp.Location = New System.Drawing.Point(12, 578)
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.Size = New System.Drawing.Size(75, 25)
        Me.cmdHelp.Text = "帮助"
        Me.cmdOK.Location = New System.Drawing.Point(97, 578)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 25)
        Me.cmdOK.Text = "确定"
        Me.cmdCancel.Location = New System.Drawing.Point(182, 578)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 25)
        Me.cmdCancel.Text = "取消"
        '
        'frmPageFilter
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(504, 613)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.cmdHelp)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdCancel)
        Me.Name = "frmPageFilter"
        Me.Text = "网页过滤规则配置"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdAdd1 As System.Windows.Forms.Button
    Friend WithEvents lstStopwords As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents chkStopwords As System.Windows.Forms.CheckBox
    Friend WithEvents txtStopwords As System.Windows.Forms.TextBox
    Friend WithEvents cmdDel1 As System.Windows.Forms.Button
    Friend WithEvents cmdAdd2 As System.Windows.Forms.Button
    Friend WithEvents chkURLFilter As System.Windows.Forms.CheckBox
    Friend WithEvents txtURLFilter As System.Windows.Forms.TextBox
    Friend WithEvents lstURLFilter As System.Windows.Forms.ListBox
    Friend WithEvents cmdDel2 As System.Windows.Forms.Button
    Friend WithEvents cmdDel3 As System.Windows.Forms.Button
    Friend WithEvents cmdAdd3 As System.Windows.Forms.Button
    Friend WithEvents txtStopSites As System.Windows.Forms.TextBox
    Friend WithEvents lstStopSites As System.Windows.Forms.ListBox
    Friend WithEvents cmdHelp As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
End Class
