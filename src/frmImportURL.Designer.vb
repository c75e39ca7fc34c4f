<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImportURL
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器要求使用该过程。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.lstSites = New System.Windows.Forms.ListBox
        Me.txtFileName = New System.Windows.Forms.TextBox
        Me.cmdAdd = New System.Windows.Forms.Button
        Me.cmdDel = New System.Windows.Forms.Button
        Me.cmdEmpty = New System.Windows.Forms.Button
        Me.cmdLoad = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtURL = New System.Windows.Forms.TextBox
        Me.cmdBrowse = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.cmdCleanup = New System.Windows.Forms.Button
        Me.cmdRefresh = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.lstSites.Location = New System.Drawing.Point(12, 12)
        Me.lstSites.Name = "lstSites"
        Me.lstSites.Size = New System.Drawing.Size(460, 100)
        Me.txtFileName.Location = New System.Drawing.Point(12, 120)
        Me.txtFileName.Name = "txtFileName"
        Me.txtFileName.Size = New System.Drawing.Size(145, 23)
        Me.cmdAdd.Location = New System.Drawing.Point(167, 120)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(145, 23)
        Me.cmdAdd.Text = "添加"
        Me.cmdDel.Location = New System.Drawing.Point(322, 120)
        Me.cmdDel.Name = "cmdDel"
        Me.cmdDel.Size = New System.Drawing.Size(145, 23)
        Me.cmdDel.Text = "删除"
        Me.cmdEmpty.Location = New System.Drawing.Point(12, 148)
        Me.cmdEmpty.Name = "cmdEmpty"
        Me.cmdEmpty.Size = New System.Drawing.Size(145, 23)
        Me.cmdEmpty.Text = "清空"
        Me.cmdLoad.Location = New System.Drawing.Point(167, 148)
        Me.cmdLoad.Name = "cmdLoad"
        Me.cmdLoad.Size = New System.Drawing.Size(145, 23)
        Me.cmdLoad.Text = "载入"
        Me.Label1.Location = New System.Drawing.Point(322, 148)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(145, 23)
        Me.Label1.Text = "文件："
        Me.Label2.Location = New System.Drawing.Point(12, 176)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(145, 23)
        Me.Label2.Text = "网址："
        Me.txtURL.Location = New System.Drawing.Point(167, 176)
        Me.txtURL.Name = "txtURL"
        Me.txtURL.Size = New System.Drawing.Size(145, 23)
        Me.cmdBrowse.Location = New System.Drawing.Point(322, 176)
        Me.cmdBrowse.Name = "cmdBrowse"
        Me.cmdBrowse.Size = New System.Drawing.Size(145, 23)
        Me.cmdBrowse.Text = "浏览…"
        Me.cmdCleanup.Location = New System.Drawing.Point(12, 204)
        Me.cmdCleanup.Name = "cmdCleanup"
        Me.cmdCleanup.Size = New System.Drawing.Size(145, 23)
        Me.cmdCleanup.Text = "清理"
        Me.cmdRefresh.Location = New System.Drawing.Point(167, 204)
        Me.cmdRefresh.Name = "cmdRefresh"
        Me.cmdRefresh.Size = New System.Drawing.Size(145, 23)
        Me.cmdRefresh.Text = "刷新"
        '
        'frmImportURL
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(504, 232)
        Me.Controls.Add(Me.lstSites)
        Me.Controls.Add(Me.txtFileName)
        Me.Controls.Add(Me.cmdAdd)
        Me.Controls.Add(Me.cmdDel)
        Me.Controls.Add(Me.cmdEmpty)
        Me.Controls.Add(Me.cmdLoad)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtURL)
        Me.Controls.Add(Me.cmdBrowse)
        Me.Controls.Add(Me.cmdCleanup)
        Me.Controls.Add(Me.cmdRefresh)
        Me.Name = "frmImportURL"
        Me.Text = "导入网址"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lstSites As System.Windows.Forms.ListBox
    Friend WithEvents txtFileName As System.Windows.Forms.TextBox
    Friend WithEvents cmdAdd As System.Windows.Forms.Button
    Friend WithEvents cmdDel As System.Windows.Forms.Button
    Friend WithEvents cmdEmpty As System.Windows.Forms.Button
    Friend WithEvents cmdLoad As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtURL As System.Windows.Forms.TextBox
    Friend WithEvents cmdBrowse As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents cmdCleanup As System.Windows.Forms.Button
    Friend WithEvents cmdRefresh As System.Windows.Forms.Button
End Class
