Imports System.IO
Imports mivaDor

Public Class MivaDorPhotoSelectorTests

    ''' <summary>
    ''' Writes a blank PNG of the given size to a unique temp path.
    ''' </summary>
    Private Function PngFile(ByVal width As Integer, ByVal height As Integer) As String
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".png")
        Using bmp As New Bitmap(width, height)
            bmp.Save(path, Imaging.ImageFormat.Png)
        End Using
        Return path
    End Function

    <Fact>
    Public Sub ImageLocationSizesTheControlToTheImageAndShowsIt()
        Dim p As New albevan_PhotoSelectorCTRL With {.defaultWidth = 202}
        p.ImageLocation = PngFile(400, 200)
        ' Picture area 200 wide keeps 2:1, so 100 high, plus the command panel and the margin.
        Assert.Equal(202, p.Width)
        ' The height adds the command panel and the same 2-pixel margin that separates the width
        ' of 202 from the picture's 200.
        Assert.Equal(100 + p.panelCommandPanel.Height + 2, p.Height)
        ' The shown image is a resized copy, not the 400x200 original.
        Assert.Equal(New Size(200, 100), p.picSelectedImage.Image.Size)
        Assert.Same(p.selectedImage, p.picSelectedImage.Image)
    End Sub

    <Fact>
    Public Sub SelectLinkPicksAPhotoWhoseDataIsTheFileAndRemoveClearsIt()
        Dim p As New albevan_PhotoSelectorCTRL
        Host(p)
        Dim path = PngFile(30, 20)
        ' Set before the click, so its timer answers the modal open dialog.
        AnswerNextDialog("Open", path)
        Click(p.lblSelectPhoto)
        Assert.Equal(path, p.ImageLocation)
        ' imageData must decode back to the 30x20 picture that was chosen.
        Using img = Image.FromStream(New MemoryStream(p.imageData))
            Assert.Equal(New Size(30, 20), img.Size)
        End Using
        ' Remove must clear the path, the image, the shown picture and the bytes together.
        Click(p.lblRemovePicture)
        Assert.Null(p.ImageLocation)
        Assert.Null(p.selectedImage)
        Assert.Null(p.picSelectedImage.Image)
        Assert.Null(p.imageData)
        p.FindForm().Close()
    End Sub
End Class
