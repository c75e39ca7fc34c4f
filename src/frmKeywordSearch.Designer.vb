<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKeywordSearch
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
        Me.lstKeyword = New System.Windows.Forms.ListBox
        Me.txtKeywordInput = New System.Windows.Forms.TextBox
        Me.cmdAdd = New System.Windows.Forms.Button
        Me.cmdDel = New System.Windows.Forms.Button
        Me.cmdErase = New System.Windows.Forms.Button
        Me.cmdStart = New System.Windows.Forms.Button
        Me.chkKeyword = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        Me.lstKeyword.Location = New System.Drawing.Point(12, 12)
        Me.lstKeyword.Name = "lstKeyword"
        Me.lstKeyword.Size = New System.Drawing.Size(460, 100)
        Me.txtKeywordInput.Location = New System.Drawing.Point(12, 120)
        Me.txtKeywordInput.Name = "txtKeywordInput"
        Me.txtKeywordInput.Size = New System.Drawing.Size(145, 23)
        Me.cmdAdd.Location = New System.Drawing.Point(167, 120)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(145, 23)
        Me.cmdAdd.Text = "添加"
        Me.cmdDel.Location = New System.Drawing.Point(322, 120)
        Me.cmdDel.Name = "cmdDel"
        Me.cmdDel.Size = New System.Drawing.Size(145, 23)
        Me.cmdDel.Text = "删除"
        Me.cmdErase.Location = New System.Drawing.Point(12, 148)
        Me.cmdErase.Name = "cmdErase"
        Me.cmdErase.Size = New System.Drawing.Size(145, 23)
        Me.cmdErase.Text = "清除"
        Me.cmdStart.Location = New System.Drawing.Point(12, 176)
        Me.cmdStart.Name = "cmdStart"
        Me.cmdStart.Size = New System.Drawing.Size(75, 25)
        Me.cmdStart.Text = "开始"
        Me.chkKeyword.Location = New System.Drawing.Point(167, 148)
        Me.chkKeyword.Name = "chkKeyword"
        Me.chkKeyword.Size = New System.Drawing.Size(145, 23)
        Me.chkKeyword.Text = "关键词搜索"
        '
        'frmKeywordSearch
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(504, 211)
        Me.Controls.Add(Me.lstKeyword)
        Me.Controls.Add(Me.txtKeywordInput)
        Me.Controls.Add(Me.cmdAdd)
        Me.Controls.Add(Me.cmdDel)
        Me.Controls.Add(Me.cmdErase)
        Me.Controls.Add(Me.cmdStart)
        Me.Controls.Add(Me.chkKeyword)
        Me.Name = "frmKeywordSearch"
        Me.Text = "关键词搜索"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lstKeyword As System.Windows.Forms.ListBox
    Friend WithEvents txtKeywordInput As System.Windows.Forms.TextBox
    Friend WithEvents cmdAdd As System.Windows.Forms.Button
    Friend WithEvents cmdDel As System.Windows.Forms.Button
    Friend WithEvents cmdErase As System.Windows.Forms.Button
    Friend WithEvents cmdStart As System.Windows.Forms.Button
    Friend WithEvents chkKeyword As System.Windows.Forms.CheckBox
End Class
