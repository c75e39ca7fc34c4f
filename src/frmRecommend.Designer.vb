<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRecommend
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
        Me.lstURL = New System.Windows.Forms.ListBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lstOK = New System.Windows.Forms.ListBox
        Me.cmdBrowse = New System.Windows.Forms.Button
        Me.cmdErase = New System.Windows.Forms.Button
        Me.cmdHelp = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdAdd = New System.Windows.Forms.Button
        Me.cmdRemove = New System.Windows.Forms.Button
        Me.cmdDel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.GroupBox1.Controls.Add(Me.lstURL)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(480, 134)
        Me.GroupBox1.Text = "待审网页"
        Me.lstURL.Location = New System.Drawing.Point(10, 22)
        Me.lstURL.Name = "lstURL"
        Me.lstURL.Size = New System.Drawing.Size(460, 100)
        Me.GroupBox2.Controls.Add(Me.lstOK)
        Me.GroupBox2.Controls.Add(Me.cmdBrowse)
        Me.GroupBox2.Controls.Add(Me.cmdErase)
        Me.GroupBox2.Controls.Add(Me.cmdAdd)
        Me.GroupBox2.Controls.Add(Me.cmdRemove)
        Me.GroupBox2.Controls.Add(Me.cmdDel)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 154)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(480, 190)
        Me.GroupBox2.Text = "推荐网页"
        Me.lstOK.Location = New System.Drawing.Point(10, 22)
        Me.lstOK.Name = "lstOK"
        Me.lstOK.Size = New System.Drawing.Size(460, 100)
        Me.cmdBrowse.Location = New System.Drawing.Point(10, 130)
        Me.cmdBrowse.Name = "cmdBrowse"
        Me.cmdBrowse.Size = New System.Drawing.Size(145, 23)
        Me.cmdBrowse.Text = "浏览…"
        Me.cmdErase.Location = New System.Drawing.Point(165, 130)
        Me.cmdErase.Name = "cmdErase"
        Me.cmdErase.Size = New System.Drawing.Size(145, 23)
        Me.cmdErase.Text = "清除"
        Me.cmdHelp.Location = New System.Drawing.Point(12, 352)
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.Size = New System.Drawing.Size(75, 25)
        Me.cmdHelp.Text = "帮助"
        Me.cmdSave.Location = New System.Drawing.Point(97, 352)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(75, 25)
        Me.cmdSave.Text = "保存"
        Me.cmdCancel.Location = New System.Drawing.Point(182, 352)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 25)
        Me.cmdCancel.Text = "取消"
        Me.cmdAdd.Location = New System.Drawing.Point(320, 130)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(145, 23)
        Me.cmdAdd.Text = "添加"
        Me.cmdRemove.Location = New System.Drawing.Point(10, 158)
        Me.cmdRemove.Name = "cmdRemove"
        Me.cmdRemove.Size = New System.Drawing.Size(145, 23)
        Me.cmdRemove.Text = "移除"
        Me.cmdDel.Location = New System.Drawing.Point(165, 158)
        Me.cmdDel.Name = "cmdDel"
        Me.cmdDel.Size = New System.Drawing.Size(145, 23)
        Me.cmdDel.Text = "删除"
        '
        'frmRecommend
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(504, 387)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.cmdHelp)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdCancel)
        Me.Name = "frmRecommend"
        Me.Text = "推荐网页管理"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lstURL As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lstOK As System.Windows.Forms.ListBox
    Friend WithEvents cmdBrowse As System.Windows.Forms.Button
    Friend WithEvents cmdErase As System.Windows.Forms.Button
    Friend WithEvents cmdHelp As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdAdd As System.Windows.Forms.Button
    Friend WithEvents cmdRemove As System.Windows.Forms.Button
    Friend WithEvents cmdDel As System.Windows.Forms.Button
End Class
