' Keeps program-wide settings in public module fields, such as the data path, licence and demo
' page limit, remote database details and window title, and declares user32 menu functions.
' Removing a system-menu item takes GetSystemMenu, GetMenuItemCount, DeleteMenu by position, then
' DrawMenuBar to repaint.
Option Explicit On

Imports System.Data.SqlClient
Imports System.Net.Mail
Imports Microsoft.Win32

Module modMain
    Public d_path As String
    Public Indexing, ExitApp As Boolean
    Public License As String
    Public Series_no As String
    Public Version As String
    Public Spider_Version As String
    Public Demo As Boolean
    Public MaxDemoPageCount As Integer
    Public ServerIP As String
    Public DataBaseName As String
    Public Passwd As String
    Public PassPort As String
    Public SiteID As String
    Public sConnString_remote As String
    Public conSysTitle As String
    Public d_Seed As String

    ''' <summary>
    ''' Makes DeleteMenu read nPosition as a zero-based index, not a command ID.
    ''' </summary>
    Public Const MF_BYPOSITION As Integer = &H400
    Public Const MF_REMOVE As Integer = &H1000

    Public Declare Function DeleteMenu Lib "user32" (ByVal hMenu As Integer, ByVal nPosition As Integer, ByVal wFlags As Integer) As Integer
    Public Declare Function GetMenuItemCount Lib "user32" (ByVal hMenu As Integer) As Integer
    Public Declare Function GetSystemMenu Lib "user32" (ByVal hwnd As Integer, ByVal bRevert As Integer) As Integer
    Public Declare Function DrawMenuBar Lib "user32" (ByVal hwnd As Integer) As Integer

End Module
