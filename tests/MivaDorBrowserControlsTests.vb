Imports mivaDor

Public Class MivaDorBrowserControlsTests

    <Fact>
    Public Sub AdsAndEditorOpenOnAFormAndHandOnWhatRunsHere()
        Dim ads As New albevanAdsCTRL With {.Dock = DockStyle.Left}
        Dim editor As New albevanEditorCTRL With {.Dock = DockStyle.Fill}
        Dim f = Host(ads)
        f.Controls.Add(editor)
        Application.DoEvents()
        ' isShowCommandPanel is expected to hide the editor's ToolStrip1 and then show it again.
        editor.isShowCommandPanel = False
        Assert.False(editor.ToolStrip1.Visible)
        editor.isShowCommandPanel = True
        Assert.True(editor.ToolStrip1.Visible)
        Dim url As Uri = Nothing
        AddHandler ads.DocumentCompleted, Sub(sender, e) url = e.Url
        Dim page As New Uri("http://localhost/ad.html")
        ' Calling the browser's protected OnDocumentCompleted loads no page. The check is that ads
        ' passes the same Url on through its own DocumentCompleted.
        Raise(ads.WebBrowser1, "OnDocumentCompleted", New WebBrowserDocumentCompletedEventArgs(page))
        Assert.Equal(page, url)
        f.Close()
    End Sub
End Class
