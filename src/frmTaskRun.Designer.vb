<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTaskRun
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cmdRunTimer = New System.Windows.Forms.Button
        Me.cmdRunNow = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmdBrowseTask = New System.Windows.Forms.Button
        Me.txtTaskList = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblNote = New System.Windows.Forms.Label
        Me.lblTime = New System.Windows.Forms.Label
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.tmrTask = New System.Windows.Forms.Timer(Me.components)
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.chkTimer = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.cmdBrowseTask)
        Me.GroupBox1.Controls.Add(Me.txtTaskList)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.lblNote)
        Me.GroupBox1.Controls.Add(Me.lblTime)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox1.Controls.Add(Me.chkTimer)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(480, 110)
        Me.GroupBox1.Text = "任务"
        Me.cmdRunTimer.Location = New System.Drawing.Point(12, 130)
        Me.cmdRunTimer.Name = "cmdRunTimer"
        Me.cmdRunTimer.Size = New System.Drawing.Size(75, 25)
        Me.cmdRunTimer.Text = "定时执行"
        Me.cmdRunNow.Location = New System.Drawing.Point(97, 130)
        Me.cmdRunNow.Name = "cmdRunNow"
        Me.cmdRunNow.Size = New System.Drawing.Size(75, 25)
        Me.cmdRunNow.Text = "立即执行"
        Me.cmdCancel.Location = New System.Drawing.Point(182, 130)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 25)
        Me.cmdCancel.Text = "取消"
        Me.Label2.Location = New System.Drawing.Point(10, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(145, 23)
        Me.Label2.Text = "执行时间："
        Me.cmdBrowseTask.Location = New System.Drawing.Point(165, 22)
        Me.cmdBrowseTask.Name = "cmdBrowseTask"
        Me.cmdBrowseTask.Size = New System.Drawing.Size(145, 23)
        Me.cmdBrowseTask.Text = "浏览…"
        Me.txtTaskList.Location = New System.Drawing.Point(320, 22)
        Me.txtTaskList.Name = "txtTaskList"
        Me.txtTaskList.Size = New System.Drawing.Size(145, 23)
        Me.Label1.Location = New System.Drawing.Point(10, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(145, 23)
        Me.Label1.Text = "任务列表："
        Me.lblNote.Location = New System.Drawing.Point(165, 50)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(145, 23)
        Me.lblTime.Location = New System.Drawing.Point(320, 50)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(145, 23)
        Me.DateTimePicker1.Location = New System.Drawing.Point(10, 78)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(145, 23)
        Me.DateTimePicker2.Location = New System.Drawing.Point(165, 78)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(145, 23)
        Me.chkTimer.Location = New System.Drawing.Point(320, 78)
        Me.chkTimer.Name = "chkTimer"
        Me.chkTimer.Size = New System.Drawing.Size(145, 23)
        Me.chkTimer.Text = "定时执行"
        '
        'frmTaskRun
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(504, 165)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdRunTimer)
        Me.Controls.Add(Me.cmdRunNow)
        Me.Controls.Add(Me.cmdCancel)
        Me.Name = "frmTaskRun"
        Me.Text = "任务执行"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdRunTimer As System.Windows.Forms.Button
    Friend WithEvents cmdRunNow As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdBrowseTask As System.Windows.Forms.Button
    Friend WithEvents txtTaskList As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblNote As System.Windows.Forms.Label
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents tmrTask As System.Windows.Forms.Timer
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents chkTimer As System.Windows.Forms.CheckBox
End Class
