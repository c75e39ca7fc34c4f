' Declares the search window's run-state flags and the arrays for worker threads and their status
' pictures, and turns on the Start button when the form loads.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Imports System.Threading


Partial Public Class frmBasicSearch
    Inherits System.Windows.Forms.Form

    Private StopThisMan As Boolean ' We use this to indicate when we should stop running
    Private IsNotException As Boolean
    Private IsInited As Boolean
    Private IsSearching As Boolean
    Private HaveExpired As Boolean
    Private IsRegged As Boolean
    Private ExpiredDate As Integer
    Private RegDate As Date
    ''' <summary>
    ''' Declared with no size, so both arrays stay Nothing until something assigns them, and
    ''' indexing before then throws.
    ''' </summary>
    Private threads() As Thread ' Array for hold the thread
    Private ctrlStatus() As PictureBox ' Array for hold the thread status pictures

    Private Sub frmBasicSearch_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmdStart.Enabled = True
    End Sub

End Class
