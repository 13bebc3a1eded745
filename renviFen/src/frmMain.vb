' Declares a class holding a fixed name string, an integer idle field and a constant set to 5.
Imports System.Threading.Thread
Public Class frmMain
    Private Const mFILENAME As String = "DOWN SERVER"
    Private mUserIdle As Integer
    Private Const TIME_RAFRAICHSSEMENT = 5
End Class
