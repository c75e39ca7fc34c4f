' The constructor runs InitializeComponent, which creates the window's single picture box.
Public Class frmGift

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
