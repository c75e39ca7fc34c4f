<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSiteStat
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
        Me.lsvShowResult = New System.Windows.Forms.ListView
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtTotalSites = New System.Windows.Forms.TextBox
        Me.txtTotalPages = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.lblNote = New System.Windows.Forms.Label
        Me.SuspendLayout()
        Me.lsvShowResult.Location = New System.Drawing.Point(12, 12)
        Me.lsvShowResult.Name = "lsvShowResult"
        Me.lsvShowResult.Size = New System.Drawing.Size(460, 100)
        Me.Label1.Location = New System.Drawing.Point(12, 120)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(145, 23)
        Me.Label1.Text = "网站总数："
        Me.txtTotalSites.Location = New System.Drawing.Point(167, 120)
        Me.txtTotalSites.Name = "txtTotalSites"
        Me.txtTotalSites.Size = New System.Drawing.Size(145, 23)
        Me.txtTotalPages.Location = New System.Drawing.Point(322, 120)
        Me.txtTotalPages.Name = "txtTotalPages"
        Me.txtTotalPages.Size = New System.Drawing.Size(145, 23)
        Me.Label2.Location = New System.Drawing.Point(12, 148)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(145, 23)
        Me.Label2.Text = "网页总数："
        Me.GroupBox1.Controls.Add(Me.lblNote)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 176)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(480, 54)
        Me.GroupBox1.Text = "说明"
        Me.cmdOK.Location = New System.Drawing.Point(12, 238)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 25)
        Me.cmdOK.Text = "确定"
        Me.cmdCancel.Location = New System.Drawing.Point(97, 238)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 25)
        Me.cmdCancel.Text = "取消"
        Me.lblNote.Location = New System.Drawing.Point(10, 22)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(145, 23)
        '
        'frmSiteStat
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(504, 273)
        Me.Controls.Add(Me.lsvShowResult)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtTotalSites)
        Me.Controls.Add(Me.txtTotalPages)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdCancel)
        Me.Name = "frmSiteStat"
        Me.Text = "网站统计信息"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lsvShowResult As System.Windows.Forms.ListView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtTotalSites As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalPages As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents lblNote As System.Windows.Forms.Label
End Class
