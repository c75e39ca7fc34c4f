' This site-list import window has its list, text boxes and buttons declared in its designer
' partial.
Imports System.Data.OleDb


Public Class frmImportURL

End Class
