''' <summary>
''' Starts each program under mono, and it passes only if the program is still running after four
''' seconds. It also checks that the initializer's wait label shows the elapsed and the requested
''' milliseconds.
''' </summary>
Public Class ProgramsTests

    <Theory>
    <InlineData("renviFen.exe")>
    <InlineData("albevanInitializer.exe")>
    <InlineData("albevanSenderServ.exe")>
    Public Sub ProgramStartsAndKeepsRunning(ByVal exe As String)
        Dim path = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, exe)
        Using p = Process.Start(New ProcessStartInfo("mono", """" & path & """") With {.UseShellExecute = False})
            Dim exited = p.WaitForExit(4000)
            ' A process still running at the timeout is killed, so none is left over.
            If Not exited Then p.Kill()
            Assert.False(exited, exe & " ended at once")
        End Using
    End Sub

    <Fact>
    Public Sub InitializerWaitShowsTheElapsedMilliseconds()
        Dim f As New albevanInitializer.frmMain
        f.wait(200)
        ' The label reads elapsed/requested, for example 203/200.
        Dim parts = f.lblWait.Text.Split("/"c)
        Assert.Equal("200", parts(1))
        Assert.InRange(CInt(parts(0)), 200, 5000)
    End Sub
End Class
