<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPageDel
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
        Me.chkDelAll = New System.Windows.Forms.CheckBox
        Me.lstShowURL = New System.Windows.Forms.ListBox
        Me.cmdHelp = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdDel = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cmdQuery = New System.Windows.Forms.Button
        Me.txtURL = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtNote = New System.Windows.Forms.TextBox
        Me.cmdBrowse = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.GroupBox1.Controls.Add(Me.chkDelAll)
        Me.GroupBox1.Controls.Add(Me.lstShowURL)
        Me.GroupBox1.Controls.Add(Me.cmdDel)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(480, 190)
        Me.GroupBox1.Text = "网页列表"
        Me.chkDelAll.Location = New System.Drawing.Point(10, 22)
        Me.chkDelAll.Name = "chkDelAll"
        Me.chkDelAll.Size = New System.Drawing.Size(145, 23)
        Me.chkDelAll.Text = "删除全部"
        Me.lstShowURL.Location = New System.Drawing.Point(10, 50)
        Me.lstShowURL.Name = "lstShowURL"
        Me.lstShowURL.Size = New System.Drawing.Size(460, 100)
        Me.cmdHelp.Location = New System.Drawing.Point(12, 300)
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.Size = New System.Drawing.Size(75, 25)
        Me.cmdHelp.Text = "帮助"
        Me.cmdCancel.Location = New System.Drawing.Point(97, 300)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 25)
        Me.cmdCancel.Text = "取消"
        Me.cmdDel.Location = New System.Drawing.Point(10, 158)
        Me.cmdDel.Name = "cmdDel"
        Me.cmdDel.Size = New System.Drawing.Size(145, 23)
        Me.cmdDel.Text = "删除"
        Me.GroupBox2.Controls.Add(Me.cmdQuery)
        Me.GroupBox2.Controls.Add(Me.txtURL)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.txtNote)
        Me.GroupBox2.Controls.Add(Me.cmdBrowse)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 210)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(480, 82)
        Me.GroupBox2.Text = "查询"
        Me.cmdQuery.Location = New System.Drawing.Point(10, 22)
        Me.cmdQuery.Name = "cmdQuery"
        Me.cmdQuery.Size = New System.Drawing.Size(145, 23)
        Me.cmdQuery.Text = "查询"
        Me.txtURL.Location = New System.Drawing.Point(165, 22)
        Me.txtURL.Name = "txtURL"
        Me.txtURL.Size = New System.Drawing.Size(145, 23)
        Me.Label1.Location = New System.Drawing.Point(320, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(145, 23)
        Me.Label1.Text = "网址："
        Me.txtNote.Location = New System.Drawing.Point(10, 50)
        Me.txtNote.Name = "txtNote"
        Me.txtNote.Size = New System.Drawing.Size(145, 23)
        Me.cmdBrowse.Location = New System.Drawing.Point(165, 50)
        Me.cmdBrowse.Name = "cmdBrowse"
        Me.cmdBrowse.Size = New System.Drawing.Size(145, 23)
        Me.cmdBrowse.Text = "浏览…"
        '
        'frmPageDel
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(504, 335)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdHelp)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "frmPageDel"
        Me.Text = "删除页面及相关网站"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkDelAll As System.Windows.Forms.CheckBox
    Friend WithEvents lstShowURL As System.Windows.Forms.ListBox
    Friend WithEvents cmdHelp As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdDel As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdQuery As System.Windows.Forms.Button
    Friend WithEvents txtURL As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtNote As System.Windows.Forms.TextBox
    Friend WithEvents cmdBrowse As System.Windows.Forms.Button
End Class
