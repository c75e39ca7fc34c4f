' The constructor runs InitializeComponent, which creates the window's three text boxes and two
' buttons.
Public Class frmCheckURL

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
