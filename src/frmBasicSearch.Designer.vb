<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBasicSearch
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtWebAddress = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdStop = New System.Windows.Forms.Button
        Me.cmdStart = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtIP2 = New System.Windows.Forms.TextBox
        Me.txtIP1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.chkWebPhoto = New System.Windows.Forms.CheckBox
        Me.chkInSite = New System.Windows.Forms.CheckBox
        Me.chkInt = New System.Windows.Forms.CheckBox
        Me.chkIPControl = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.picStatus06 = New System.Windows.Forms.PictureBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.picStatus05 = New System.Windows.Forms.PictureBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.picStatus04 = New System.Windows.Forms.PictureBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.picStatus03 = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.picStatus02 = New System.Windows.Forms.PictureBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.picStatus10 = New System.Windows.Forms.PictureBox
        Me.picStatus09 = New System.Windows.Forms.PictureBox
        Me.picStatus08 = New System.Windows.Forms.PictureBox
        Me.picStatus07 = New System.Windows.Forms.PictureBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.lblSavedPage = New System.Windows.Forms.Label
        Me.lblTotalPage = New System.Windows.Forms.Label
        Me.picStatus01 = New System.Windows.Forms.PictureBox
        Me.chkListSearch = New System.Windows.Forms.CheckBox
        Me.tmrThreadManager = New System.Windows.Forms.Timer(Me.components)
        Me.tmrRun = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        Me.GroupBox1.Controls.Add(Me.txtWebAddress)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtIP2)
        Me.GroupBox1.Controls.Add(Me.txtIP1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(480, 82)
        Me.GroupBox1.Text = "搜索范围"
        Me.txtWebAddress.Location = New System.Drawing.Point(10, 22)
        Me.txtWebAddress.Name = "txtWebAddress"
        Me.txtWebAddress.Size = New System.Drawing.Size(145, 23)
        Me.Label1.Location = New System.Drawing.Point(165, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(145, 23)
        Me.Label1.Text = "网址："
        Me.cmdStop.Location = New System.Drawing.Point(12, 540)
        Me.cmdStop.Name = "cmdStop"
        Me.cmdStop.Size = New System.Drawing.Size(75, 25)
        Me.cmdStop.Text = "停止"
        Me.cmdStart.Location = New System.Drawing.Point(97, 540)
        Me.cmdStart.Name = "cmdStart"
        Me.cmdStart.Size = New System.Drawing.Size(75, 25)
        Me.cmdStart.Text = "开始"
        Me.Label3.Location = New System.Drawing.Point(320, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(145, 23)
        Me.Label3.Text = "结束 IP："
        Me.txtIP2.Location = New System.Drawing.Point(10, 50)
        Me.txtIP2.Name = "txtIP2"
        Me.txtIP2.Size = New System.Drawing.Size(145, 23)
        Me.txtIP1.Location = New System.Drawing.Point(165, 50)
        Me.txtIP1.Name = "txtIP1"
        Me.txtIP1.Size = New System.Drawing.Size(145, 23)
        Me.Label2.Location = New System.Drawing.Point(320, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(145, 23)
        Me.Label2.Text = "起始 IP："
        Me.GroupBox2.Controls.Add(Me.chkWebPhoto)
        Me.GroupBox2.Controls.Add(Me.chkInSite)
        Me.GroupBox2.Controls.Add(Me.chkInt)
        Me.GroupBox2.Controls.Add(Me.chkIPControl)
        Me.GroupBox2.Controls.Add(Me.chkListSearch)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 102)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(480, 82)
        Me.GroupBox2.Text = "搜索选项"
        Me.chkWebPhoto.Location = New System.Drawing.Point(10, 22)
        Me.chkWebPhoto.Name = "chkWebPhoto"
        Me.chkWebPhoto.Size = New System.Drawing.Size(145, 23)
        Me.chkWebPhoto.Text = "网页快照"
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
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.picStatus06)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.picStatus05)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.picStatus04)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.picStatus03)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.picStatus02)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.picStatus10)
        Me.GroupBox3.Controls.Add(Me.picStatus09)
        Me.GroupBox3.Controls.Add(Me.picStatus08)
        Me.GroupBox3.Controls.Add(Me.picStatus07)
        Me.GroupBox3.Controls.Add(Me.picStatus01)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 192)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(480, 250)
        Me.GroupBox3.Text = "线程状态"
        Me.Label4.Location = New System.Drawing.Point(10, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(145, 23)
        Me.Label4.Text = "线程 1"
        Me.Label14.Location = New System.Drawing.Point(165, 22)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(145, 23)
        Me.Label14.Text = "空闲"
        Me.Label13.Location = New System.Drawing.Point(320, 22)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(145, 23)
        Me.Label13.Text = "线程 10"
        Me.Label12.Location = New System.Drawing.Point(10, 50)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(145, 23)
        Me.Label12.Text = "线程 9"
        Me.Label11.Location = New System.Drawing.Point(165, 50)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(145, 23)
        Me.Label11.Text = "线程 8"
        Me.Label10.Location = New System.Drawing.Point(320, 50)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(145, 23)
        Me.Label10.Text = "线程 7"
        Me.Label9.Location = New System.Drawing.Point(10, 78)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(145, 23)
        Me.Label9.Text = "线程 6"
        Me.picStatus06.Location = New System.Drawing.Point(165, 78)
        Me.picStatus06.Name = "picStatus06"
        Me.picStatus06.Size = New System.Drawing.Size(145, 23)
        Me.Label8.Location = New System.Drawing.Point(320, 78)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(145, 23)
        Me.Label8.Text = "线程 5"
        Me.picStatus05.Location = New System.Drawing.Point(10, 106)
        Me.picStatus05.Name = "picStatus05"
        Me.picStatus05.Size = New System.Drawing.Size(145, 23)
        Me.Label7.Location = New System.Drawing.Point(165, 106)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(145, 23)
        Me.Label7.Text = "线程 4"
        Me.picStatus04.Location = New System.Drawing.Point(320, 106)
        Me.picStatus04.Name = "picStatus04"
        Me.picStatus04.Size = New System.Drawing.Size(145, 23)
        Me.Label6.Location = New System.Drawing.Point(10, 134)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(145, 23)
        Me.Label6.Text = "线程 3"
        Me.picStatus03.Location = New System.Drawing.Point(165, 134)
        Me.picStatus03.Name = "picStatus03"
        Me.picStatus03.Size = New System.Drawing.Size(145, 23)
        Me.Label5.Location = New System.Drawing.Point(320, 134)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(145, 23)
        Me.Label5.Text = "线程 2"
        Me.picStatus02.Location = New System.Drawing.Point(10, 162)
        Me.picStatus02.Name = "picStatus02"
        Me.picStatus02.Size = New System.Drawing.Size(145, 23)
        Me.Label15.Location = New System.Drawing.Point(165, 162)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(145, 23)
        Me.Label15.Text = "运行"
        Me.picStatus10.Location = New System.Drawing.Point(320, 162)
        Me.picStatus10.Name = "picStatus10"
        Me.picStatus10.Size = New System.Drawing.Size(145, 23)
        Me.picStatus09.Location = New System.Drawing.Point(10, 190)
        Me.picStatus09.Name = "picStatus09"
        Me.picStatus09.Size = New System.Drawing.Size(145, 23)
        Me.picStatus08.Location = New System.Drawing.Point(165, 190)
        Me.picStatus08.Name = "picStatus08"
        Me.picStatus08.Size = New System.Drawing.Size(145, 23)
        Me.picStatus07.Location = New System.Drawing.Point(320, 190)
        Me.picStatus07.Name = "picStatus07"
        Me.picStatus07.Size = New System.Drawing.Size(145, 23)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.lblSavedPage)
        Me.GroupBox4.Controls.Add(Me.lblTotalPage)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 450)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(480, 82)
        Me.GroupBox4.Text = "搜索统计"
        Me.Label17.Location = New System.Drawing.Point(10, 22)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(145, 23)
        Me.Label17.Text = "已保存："
        Me.Label16.Location = New System.Drawing.Point(165, 22)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(145, 23)
        Me.Label16.Text = "总页数："
        Me.lblSavedPage.Location = New System.Drawing.Point(320, 22)
        Me.lblSavedPage.Name = "lblSavedPage"
        Me.lblSavedPage.Size = New System.Drawing.Size(145, 23)
        Me.lblTotalPage.Location = New System.Drawing.Point(10, 50)
        Me.lblTotalPage.Name = "lblTotalPage"
        Me.lblTotalPage.Size = New System.Drawing.Size(145, 23)
        Me.picStatus01.Location = New System.Drawing.Point(10, 218)
        Me.picStatus01.Name = "picStatus01"
        Me.picStatus01.Size = New System.Drawing.Size(145, 23)
        Me.chkListSearch.Location = New System.Drawing.Point(165, 50)
        Me.chkListSearch.Name = "chkListSearch"
        Me.chkListSearch.Size = New System.Drawing.Size(145, 23)
        Me.chkListSearch.Text = "列表搜索"
        '
        'frmBasicSearch
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(504, 575)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdStop)
        Me.Controls.Add(Me.cmdStart)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Name = "frmBasicSearch"
        Me.Text = "基本搜索"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtWebAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdStop As System.Windows.Forms.Button
    Friend WithEvents cmdStart As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtIP2 As System.Windows.Forms.TextBox
    Friend WithEvents txtIP1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents chkWebPhoto As System.Windows.Forms.CheckBox
    Friend WithEvents chkInSite As System.Windows.Forms.CheckBox
    Friend WithEvents chkInt As System.Windows.Forms.CheckBox
    Friend WithEvents chkIPControl As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents picStatus06 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents picStatus05 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents picStatus04 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents picStatus03 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents picStatus02 As System.Windows.Forms.PictureBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents picStatus10 As System.Windows.Forms.PictureBox
    Friend WithEvents picStatus09 As System.Windows.Forms.PictureBox
    Friend WithEvents picStatus08 As System.Windows.Forms.PictureBox
    Friend WithEvents picStatus07 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lblSavedPage As System.Windows.Forms.Label
    Friend WithEvents lblTotalPage As System.Windows.Forms.Label
    Friend WithEvents picStatus01 As System.Windows.Forms.PictureBox
    Friend WithEvents chkListSearch As System.Windows.Forms.CheckBox
    Friend WithEvents tmrThreadManager As System.Windows.Forms.Timer
    Friend WithEvents tmrRun As System.Windows.Forms.Timer
End Class
