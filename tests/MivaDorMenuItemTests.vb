Imports mivaDor

Public Class MivaDorMenuItemTests

    <Fact>
    Public Sub ClickingTheLinkRaisesOnMenuClicked()
        Dim m As New albevanMenuItem With {.albevan_MenuText = "Open"}
        Dim clicked = False
        AddHandler m.onMenuClicked, Sub() clicked = True
        Click(m.lblLinkMenu)
        Assert.True(clicked)
        ' Turning on access-right checking must leave albevan_IsAutoAddBasicURL False.
        m.albevan_IsActiveAutoCheckingAccessRight = True
        Assert.False(m.albevan_IsAutoAddBasicURL)
        m.albevan_LinkMenuForeColor = Color.Green
        Assert.Equal(Color.Green, m.albevan_LinkMenuForeColor)
    End Sub

    <Fact>
    Public Sub PictureIsGreyedOnlyWhileTheItemIsDisabled()
        Dim red As New Bitmap(8, 8)
        Using g = Graphics.FromImage(red)
            g.Clear(Color.Red)
        End Using
        ' Normal size mode draws the 8x8 image at the top left, so pixel (2,2) of the 32x32 paint
        ' falls on it.
        Dim m As New albevanMenuItem With {.albevan_ShownPicture = red, .pictureSizeMode = PictureBoxSizeMode.Normal}
        ' Each call paints picShownPicture afresh into a new bitmap and samples a single pixel.
        Dim paintAt = Function() As Color
                          Dim bmp As New Bitmap(32, 32)
                          Raise(m.picShownPicture, "OnPaint", New PaintEventArgs(Graphics.FromImage(bmp), New Rectangle(0, 0, 32, 32)))
                          Return bmp.GetPixel(2, 2)
                      End Function
        Assert.Equal(Color.Red.ToArgb(), paintAt().ToArgb())
        m.Enabled = False
        Dim grey = paintAt()
        ' Equal R, G and B means grey, and the colour goes into the failure message.
        Assert.True(grey.R = grey.G AndAlso grey.G = grey.B, grey.ToString())
    End Sub
End Class
