' Declares Win32 calls for font registration, window messaging and profile writes, and provides a
' wait that pauses without freezing the form.
Imports System.Drawing.Text
Imports System.Runtime.InteropServices

Public Class frmMain

    <DllImport("gdi32")> _
    Public Shared Function AddFontResource _
    (ByVal lpFileName As String) As Integer
    End Function

    <DllImport("user32.dll")> Public Shared Function SendMessage(ByVal hWnd As Integer, ByVal Msg As UInteger, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    End Function

    <DllImport("kernel32.dll", SetLastError:=True)> _
    Public Shared Function WriteProfileString(ByVal lpszSection As String, ByVal lpszKeyName As String, ByVal lpszString As String) As Integer
    End Function

    Private Const MIL_SET = "MNDLG"
    Private timerWaiting As Integer = 0
    ''' <summary>
    ''' Loops until interval milliseconds pass, pumping messages and showing progress as
    ''' elapsed/interval, e.g. 120/500; zero or negative intervals return at once.
    ''' </summary>
    Sub wait(ByVal interval As Integer)
        Dim sw As New Stopwatch
        sw.Start()
        Do While sw.ElapsedMilliseconds < interval
            Application.DoEvents()
            ' Yields briefly so the loop does not spin the processor between message pumps.
            Threading.Thread.Sleep(1)
            timerWaiting = sw.ElapsedMilliseconds
            lblWait.Text = timerWaiting & "/" & interval
        Loop
        sw.Stop()
    End Sub
End Class
