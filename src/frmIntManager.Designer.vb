<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIntManager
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
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdRestore = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lstURL = New System.Windows.Forms.ListBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.txtNote = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        Me.cmdSave.Location = New System.Drawing.Point(12, 182)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(75, 25)
        Me.cmdSave.Text = "保存"
        Me.cmdRestore.Location = New System.Drawing.Point(97, 182)
        Me.cmdRestore.Name = "cmdRestore"
        Me.cmdRestore.Size = New System.Drawing.Size(75, 25)
        Me.cmdRestore.Text = "恢复"
        Me.cmdCancel.Location = New System.Drawing.Point(182, 182)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 25)
        Me.cmdCancel.Text = "取消"
        Me.GroupBox1.Controls.Add(Me.lstURL)
        Me.GroupBox1.Controls.Add(Me.txtNote)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(480, 162)
        Me.GroupBox1.Text = "网址列表"
        Me.lstURL.Location = New System.Drawing.Point(10, 22)
        Me.lstURL.Name = "lstURL"
        Me.lstURL.Size = New System.Drawing.Size(460, 100)
        Me.txtNote.Location = New System.Drawing.Point(10, 130)
        Me.txtNote.Name = "txtNote"
        Me.txtNote.Size = New System.Drawing.Size(145, 23)
        '
        'frmIntManager
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(504, 217)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdRestore)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frmIntManager"
        Me.Text = "集成搜索"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdRestore As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lstURL As System.Windows.Forms.ListBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents txtNote As System.Windows.Forms.TextBox
End Class
