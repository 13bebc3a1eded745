Imports mivaDor

Public Class MivaDorHeaderTests

    ''' <summary>
    ''' ByRef gives the caller the hosting form. parentDialog is set after Host, once the header
    ''' already sits on that form.
    ''' </summary>
    Private Function HeaderOnForm(ByRef f As Form) As albevanHeader
        Dim h As New albevanHeader With {.Dock = DockStyle.Top}
        f = Host(h)
        h.parentDialog = f
        Return h
    End Function

    <Fact>
    Public Sub CloseLinkClosesTheDialogAndRaisesClosed()
        Dim f As Form = Nothing
        Dim h = HeaderOnForm(f)
        Dim closed = False
        AddHandler h.closed, Sub() closed = True
        ' A shown modeless form is disposed by Close, so IsDisposed shows that the link closed it.
        Click(h.lblClose1)
        Assert.True(closed)
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub MinimizeAndMaximizeLinksChangeTheWindowState()
        ' Not shown: without a window manager, Xvfb keeps no window state.
        Dim f As New Form
        ' The form is never shown and the header is never added to it; parentDialog alone links
        ' them.
        Dim h As New albevanHeader With {.parentDialog = f}
        Dim reduced = False
        AddHandler h.reduced, Sub() reduced = True
        ' lblMaximize2 toggles: the first click maximises and the second restores Normal.
        Click(h.lblMaximize2)
        Assert.Equal(FormWindowState.Maximized, f.WindowState)
        Click(h.lblMaximize2)
        Assert.Equal(FormWindowState.Normal, f.WindowState)
        Click(h.lblMinimize)
        Assert.True(reduced)
        Assert.Equal(FormWindowState.Minimized, f.WindowState)
    End Sub

    <Fact>
    Public Sub DraggingTheTitleMovesTheDialog()
        Dim f As Form = Nothing
        Dim h = HeaderOnForm(f)
        f.Location = New Point(100, 100)
        Application.DoEvents()
        Dim moved As Point
        AddHandler h.moveControl, Sub(sender, x, y) moved = New Point(CInt(x), CInt(y))
        ' Down at (10,5) and a move to (60,25) give an offset of (50,20), which takes the location
        ' from (100,100) to (150,120).
        Raise(h.lblTitle, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 5, 0))
        Raise(h.lblTitle, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 60, 25, 0))
        Assert.Equal(New Point(150, 120), f.Location)
        Assert.Equal(f.Location, moved)
        ' After mouse up, a move over the form itself must not drag it, so the location stays
        ' (150,120).
        Raise(h.lblTitle, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 60, 25, 0))
        Raise(f, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 90, 90, 0))
        Assert.Equal(New Point(150, 120), f.Location)
        f.Close()
    End Sub

    <Fact>
    Public Sub DialogPaintDrawsAFrameInTheHeaderColour()
        Dim f As Form = Nothing
        Dim h = HeaderOnForm(f)
        h.BackColor = Color.Red
        Dim bmp As New Bitmap(f.ClientSize.Width, f.ClientSize.Height)
        ' Paint is raised on the form, not on the header, into a bitmap the size of the client
        ' area.
        Raise(f, "OnPaint", New PaintEventArgs(Graphics.FromImage(bmp), f.ClientRectangle))
        ' (0,200) lies on the left edge and the last pixel on the bottom-right corner, so both
        ' must be in the header colour. (200,200) is inside and must not be.
        Assert.Equal(Color.Red.ToArgb(), bmp.GetPixel(0, 200).ToArgb())
        Assert.Equal(Color.Red.ToArgb(), bmp.GetPixel(bmp.Width - 1, bmp.Height - 1).ToArgb())
        Assert.NotEqual(Color.Red.ToArgb(), bmp.GetPixel(200, 200).ToArgb())
        f.Close()
    End Sub
End Class
