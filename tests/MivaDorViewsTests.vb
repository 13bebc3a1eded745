Imports mivaDor

Public Class MivaDorViewsTests

    <Fact>
    Public Sub LabelRaisesDataLinkOnlyWhenItIsALinkAndDoubleClickFromTitleAndData()
        Dim l As New albevanLabel With {.albevan_titleText = "Name", .albevan_dataText = "Ada"}
        Host(l)
        Dim links = 0, doubles = 0
        AddHandler l.onDataLink_Clicked, Sub(sender) links += 1
        AddHandler l.double_Click, Sub(sender) doubles += 1
        ' Before albevan_IsLink is set, a link click on the data raises nothing, because the
        ' label's handler checks that flag.
        Click(l.lblTextData)
        Assert.Equal(0, links)
        l.albevan_IsLink = True
        Click(l.lblTextData)
        Assert.Equal(1, links)
        ' A double-click on the title and one on the data each raise double_Click once, two in
        ' all.
        Raise(l.lblTitle, "OnDoubleClick", EventArgs.Empty)
        Raise(l.lblTextData, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal(2, doubles)
        l.FindForm().Close()
    End Sub

    <Fact>
    Public Sub LabelLinkRaisesLinkClickedFromTitleAndDescription()
        Dim l As New albevanLabelLink With {.linkTitle = "Help", .linkDescription = "Read the guide"}
        Dim seen As New List(Of String)
        AddHandler l.linkClicked, Sub(sender, description, text) seen.Add(description & "|" & text)
        ' Clicking the title link and clicking the description link must each raise linkClicked
        ' with the description first and the title second.
        Click(l.lblLinkText)
        Click(l.lblLinkDescription)
        Assert.Equal({"Read the guide|Help", "Read the guide|Help"}, seen)
    End Sub

    <Fact>
    Public Sub MessageGoBackLinkRaisesItsEvent()
        Dim m As New albevanMessageCTRL With {.message = "Saved", .goBackLinkTitle = "Back", .helpLink = "help.html"}
        Dim back = False
        AddHandler m.onGoBackLinkClicked, Sub() back = True
        Click(m.lblGoBack)
        Assert.True(back)
        ' helpLink is expected to reach the embedded menu item's albevan_Link.
        Assert.Equal("help.html", m.AlbevanMenuItem1.albevan_Link)
    End Sub

    <Fact>
    Public Sub NoteAndMidleValueShowWhatTheirPropertiesSet()
        ' isShowLine False is expected to hide only the line, while the information picture stays
        ' visible.
        Dim n As New albevanNoteLabel With {.text = "Note", .isShowLine = False}
        Dim m As New albevanMidleValueCTRL With {.isBetweenValue = False}
        Host(n).Controls.Add(m)
        Assert.Equal("Note", n.lblInfo.Text)
        Assert.False(n.lblLine.Visible)
        Assert.True(n.picInformation.Visible)
        ' Or joins the three, so any one of them left visible fails the assertion. And later
        ' requires all three to be shown.
        Assert.False(m.cmdComparator.Visible Or m.lblAnd.Visible Or m.txtMaxValue.Visible)
        m.isBetweenValue = True
        Assert.True(m.cmdComparator.Visible And m.lblAnd.Visible And m.txtMaxValue.Visible)
        n.FindForm().Close()
    End Sub

    <Fact>
    Public Sub ObjectPropertiesShowsAnImageFileAndRaisesTitleClicked()
        Dim o As New albevanObjectProperties With {.title = "Photo", .pictureWidth = 40}
        ' pictureWidth is expected to set picShown's width directly.
        Assert.Equal(40, o.picShown.Width)
        Dim clicked = False
        AddHandler o.onTitleClicked, Sub() clicked = True
        Click(o.lblTitle)
        Assert.True(clicked)
        ' A folder path is not an image file and is expected to leave image as Nothing.
        o.imageFilePath = IO.Path.GetTempPath()
        Assert.Null(o.image)
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".png")
        Using bmp As New Bitmap(12, 7)
            bmp.Save(path, Imaging.ImageFormat.Png)
        End Using
        ' A real 12x7 PNG then loads, and the path reads back exactly as it was given.
        o.imageFilePath = path
        Assert.Equal(path, o.imageFilePath)
        Assert.Equal(New Size(12, 7), o.image.Size)
    End Sub

    <Fact>
    Public Sub ContainerLaysTheViewsOutInItsFlowPanel()
        Dim c As New albevanObjectViewContainers With {.title = "Items", .isFlowLayoutMode = True}
        Assert.True(c.isFlowLayoutMode)
        Host(c)
        ' A VB Collection is 1-based, so views(1) is the first view, and it must sit inside
        ' FlowLayoutPanel1.
        Dim views As New Collection From {New albevanObjectProperties, New albevanObjectProperties}
        c.objectViewcollection = views
        Assert.Equal(2, c.count)
        Assert.Same(c.FlowLayoutPanel1, views(1).Parent)
        Assert.Equal("Items", c.lblTitle.Text)
        c.FindForm().Close()
    End Sub

    <Fact>
    Public Sub TemplateDialogTakesTheMainDialogsTitleAndIcon()
        ' The test expects isMainDialog to make this template the source of the shared iTitle and
        ' iIcon.
        Dim main As New albevanTemplate With {.Text = "Main", .isMainDialog = True}
        Dim other As New albevanTemplate With {.Text = "Other", .isUseSharedStyle_OfMainDialog = True}
        Dim plain As New albevanTemplate With {.Text = "Plain"}
        Assert.True(main.isMainDialog)
        ' main is shown before other, so the shared title and icon are already set when other
        ' takes them.
        main.Show()
        other.Show()
        plain.Show()
        ' Setting other to use the shared style must not make it a main dialog.
        Assert.False(other.isMainDialog)
        Assert.Equal("Main", albevanTemplate.iTitle)
        Assert.Same(main.Icon, albevanTemplate.iIcon)
        Assert.Equal("Main", other.Text)
        Assert.Same(main.Icon, other.Icon)
        ' plain uses no shared style and keeps its own title.
        Assert.Equal("Plain", plain.Text)
        main.Close()
        other.Close()
        plain.Close()
    End Sub
End Class
