<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLiveUpdate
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.lblSpiderNew = New System.Windows.Forms.Label
        Me.lblServerNew = New System.Windows.Forms.Label
        Me.lblSpiderVersion = New System.Windows.Forms.Label
        Me.lblServerVersion = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblDBSCCNew = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.cmdHelp = New System.Windows.Forms.Button
        Me.cmdDownload = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.lblSpiderNew)
        Me.GroupBox1.Controls.Add(Me.lblServerNew)
        Me.GroupBox1.Controls.Add(Me.lblSpiderVersion)
        Me.GroupBox1.Controls.Add(Me.lblServerVersion)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.lblDBSCCNew)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(480, 138)
        Me.GroupBox1.Text = "版本信息"
        Me.Label1.Location = New System.Drawing.Point(10, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(145, 23)
        Me.Label1.Text = "当前版本："
        Me.Label2.Location = New System.Drawing.Point(165, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(145, 23)
        Me.Label2.Text = "最新版本："
        Me.Label4.Location = New System.Drawing.Point(320, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(145, 23)
        Me.Label4.Text = "最新服务器："
        Me.Label3.Location = New System.Drawing.Point(10, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(145, 23)
        Me.Label3.Text = "服务器版本："
        Me.cmdOK.Location = New System.Drawing.Point(12, 158)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 25)
        Me.cmdOK.Text = "确定"
        Me.cmdCancel.Location = New System.Drawing.Point(97, 158)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 25)
        Me.cmdCancel.Text = "取消"
        Me.lblSpiderNew.Location = New System.Drawing.Point(165, 50)
        Me.lblSpiderNew.Name = "lblSpiderNew"
        Me.lblSpiderNew.Size = New System.Drawing.Size(145, 23)
        Me.lblServerNew.Location = New System.Drawing.Point(320, 50)
        Me.lblServerNew.Name = "lblServerNew"
        Me.lblServerNew.Size = New System.Drawing.Size(145, 23)
        Me.lblSpiderVersion.Location = New System.Drawing.Point(10, 78)
        Me.lblSpiderVersion.Name = "lblSpiderVersion"
        Me.lblSpiderVersion.Size = New System.Drawing.Size(145, 23)
        Me.lblServerVersion.Location = New System.Drawing.Point(165, 78)
        Me.lblServerVersion.Name = "lblServerVersion"
        Me.lblServerVersion.Size = New System.Drawing.Size(145, 23)
        Me.Label6.Location = New System.Drawing.Point(320, 78)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(145, 23)
        Me.Label6.Text = "数据库："
        Me.lblDBSCCNew.Location = New System.Drawing.Point(10, 106)
        Me.lblDBSCCNew.Name = "lblDBSCCNew"
        Me.lblDBSCCNew.Size = New System.Drawing.Size(145, 23)
        Me.Label7.Location = New System.Drawing.Point(165, 106)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(145, 23)
        Me.Label7.Text = "说明："
        Me.cmdHelp.Location = New System.Drawing.Point(182, 158)
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.Size = New System.Drawing.Size(75, 25)
        Me.cmdHelp.Text = "帮助"
        Me.cmdDownload.Location = New System.Drawing.Point(267, 158)
        Me.cmdDownload.Name = "cmdDownload"
        Me.cmdDownload.Size = New System.Drawing.Size(75, 25)
        Me.cmdDownload.Text = "下载"
        '
        'frmLiveUpdate
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(504, 193)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdHelp)
        Me.Controls.Add(Me.cmdDownload)
        Me.Name = "frmLiveUpdate"
        Me.Text = "更新"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents lblSpiderNew As System.Windows.Forms.Label
    Friend WithEvents lblServerNew As System.Windows.Forms.Label
    Friend WithEvents lblSpiderVersion As System.Windows.Forms.Label
    Friend WithEvents lblServerVersion As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblDBSCCNew As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmdHelp As System.Windows.Forms.Button
    Friend WithEvents cmdDownload As System.Windows.Forms.Button
End Class
