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
