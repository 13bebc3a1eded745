Imports mivaDor

Public Class MivaDorButtonsTests

    <Fact>
    Public Sub ButtonShowsItsPicturesAndRaisesButtonClicked()
        Dim normal As New Bitmap(4, 4), over As New Bitmap(4, 4)
        Dim b As New albevanButton With {.picture = normal, .overPicture = over}
        Host(b)
        ' Assert.Same requires the very bitmap instances that were assigned to be shown, swapped
        ' on enter and restored on leave.
        Assert.Same(normal, b.picButton.Image)
        Raise(b.picButton, "OnMouseEnter", EventArgs.Empty)
        Assert.Same(over, b.picButton.Image)
        Raise(b.picButton, "OnMouseLeave", EventArgs.Empty)
        Assert.Same(normal, b.picButton.Image)
        ' controlMode starts True, so the later False proves that the handler really set it.
        Dim clicked As albevanButton = Nothing, controlMode = True
        AddHandler b.button_clicked, Sub(sender, isControlMode)
                                         clicked = sender
                                         controlMode = isControlMode
                                     End Sub
        Raise(b.picButton, "OnClick", EventArgs.Empty)
        Assert.Same(b, clicked)
        Assert.False(controlMode)
        b.FindForm().Close()
    End Sub

    <Fact>
    Public Sub AutoCloseCountsDownThenClosesTheFormWithItsResult()
        Dim target As New Form
        target.Show()
        ' A duration of 2 is expected to count down 2, 1, 0 before the target form closes with
        ' DialogResult Yes.
        Dim a As New albevanAutoClose With {.isActiveAutoCloseAgent = True, .duration = 2, .message = "Closing in",
            .labelForcolor = Color.Blue, .form_ToClose = target, .dialogResult = DialogResult.Yes}
        Dim host = Ui.Host(a)
        Assert.Equal("Closing in 2", a.lblTitle.Text)
        Assert.Equal(Color.Blue, a.lblTitle.ForeColor)
        Dim seen As New List(Of String)
        Dim sw = Stopwatch.StartNew()
        ' Pumps messages so the timer can tick, for at most 5 s, and records each distinct label
        ' text in the order it first appears.
        Do While Not target.IsDisposed AndAlso sw.ElapsedMilliseconds < 5000
            Application.DoEvents()
            If Not seen.Contains(a.lblTitle.Text) Then seen.Add(a.lblTitle.Text)
            Threading.Thread.Sleep(10)
        Loop
        Assert.True(target.IsDisposed)
        ' The lower bound of 1500 ms leaves slack below two full seconds of countdown. The upper
        ' bound matches the polling limit.
        Assert.InRange(sw.ElapsedMilliseconds, 1500, 5000)
        Assert.Equal(DialogResult.Yes, target.DialogResult)
        Assert.Equal({"Closing in 2", "Closing in 1", "Closing in 0"}, seen)
        ' The timer is expected to be stopped once the form is closed.
        Assert.False(a.TimerAutoClose.Enabled)
        host.Close()
    End Sub

    <Fact>
    Public Sub ProgressWaitPictureFillsTheControl()
        Dim p As New albevanProgressWait With {.Size = New Size(80, 60)}
        Host(p)
        ' The 500x400 host leaves room for the 80x60 size to hold, and PictureBox1 must match it.
        Assert.Equal(New Size(80, 60), p.PictureBox1.Size)
        p.FindForm().Close()
    End Sub
End Class
