' Main MDI window class; InitializeComponent builds its menu bar and status strip.
Public Class frmMDIspider

End Class
