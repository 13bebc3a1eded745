Imports mivaDor

Public Class MivaDorBrowsersTests

    ''' <summary>
    ''' Picks folder in albevanFolderBrowser2's dialog and returns the event it raised.
    ''' </summary>
    Private Function PickWithBrowser2(ByVal folder As String, ByVal fileToCheck As String, Optional ByVal button As String = "OK") As String
        ' The test expects file_To_check_In_selected_Folder to name a file that must exist in the
        ' picked folder. Nothing means no check, as the first case below shows.
        Dim b As New albevanFolderBrowser2 With {.file_To_check_In_selected_Folder = fileToCheck, .folderDialogDescription = "Backup folder"}
        Host(b)
        ' raised keeps the last event seen. It stays "none" when the dialog is cancelled.
        Dim raised = "none"
        AddHandler b.onSelectionFolder, Sub(sender) raised = "onSelectionFolder"
        AddHandler b.not_Accepted_Folder, Sub(sender) raised = "not_Accepted_Folder"
        ' With SelectedPath preset, pressing the dialog's button accepts this folder without any
        ' browsing.
        b.FolderBrowserDialog1.SelectedPath = folder
        ' Must come before PerformClick: the modal dialog blocks that call, and only this timer,
        ' ticking inside the dialog's message loop, presses its button.
        AnswerNextDialog(button)
        b.btnSelectFolder.PerformClick()
        ' The selection is checked only when an event fired. After Cancel it is left unasserted.
        If raised <> "none" Then
            Assert.Equal(folder, b.selectedFolder)
            Assert.Equal(folder, b.txtSelectedFolder.Text)
            Assert.Equal("Backup folder", b.FolderBrowserDialog1.Description)
        End If
        b.FindForm().Close()
        Return raised
    End Function

    <Fact>
    Public Sub FolderCheckAcceptsAFolderUnlessTheFileToCheckIsMissing()
        ' The folder holds only db.ini, so the check for other.ini must refuse it.
        Dim folder = TempFolderWith("db.ini")
        Assert.Equal("onSelectionFolder", PickWithBrowser2(folder, Nothing))
        Assert.Equal("onSelectionFolder", PickWithBrowser2(folder, "db.ini"))
        Assert.Equal("not_Accepted_Folder", PickWithBrowser2(folder, "other.ini"))
    End Sub

    <Fact>
    Public Sub CancelRaisesNothing()
        Assert.Equal("none", PickWithBrowser2(TempFolderWith(), Nothing, "Cancel"))
    End Sub

    <Fact>
    Public Sub FolderBrowserButtonPicksAFolder()
        Dim folder = TempFolderWith("db.ini")
        Dim b As New albevanFolderBrowser With {.file_To_check_In_selected_Folder = "db.ini", .Description = "Pick"}
        Host(b)
        Dim done = False
        AddHandler b.selectionTerminated, Sub(sender) done = True
        b.FolderBrowserDialog1.SelectedPath = folder
        AnswerNextDialog("OK")
        ' The click is raised on picButton inside btnSelectFolder rather than through
        ' PerformClick.
        Raise(b.btnSelectFolder.picButton, "OnClick", EventArgs.Empty)
        Assert.True(done)
        Assert.Equal(folder, b.selectedFolder)
        Assert.Equal(folder, b.TextBackup.Text)
        b.FindForm().Close()
    End Sub

    <Fact>
    Public Sub FileBrowserChecksTheChosenFilesFolder()
        Dim folder = TempFolderWith("notes.txt")
        ' The file check applies to the folder of the chosen file, not to the file itself.
        Dim b As New albevanFileBrowser With {.titleFilter = "Text", .formatList = {"txt", "doc"}, .file_To_check_In_selected_Folder = "db.ini"}
        Host(b)
        Dim raised = "none"
        AddHandler b.selectionTerminated, Sub(sender) raised = "selectionTerminated"
        AddHandler b.not_Accepted_Folder, Sub(sender) raised = "not_Accepted_Folder"
        Dim file = IO.Path.Combine(folder, "notes.txt")
        ' Types the full path in the open dialog's file name box and presses Open.
        AnswerNextDialog("Open", file)
        b.btnSelectFolder.PerformClick()
        ' notes.txt exists but its folder lacks db.ini, so the folder is refused. selectedFile and
        ' TxtBackup still hold the chosen path.
        Assert.Equal("not_Accepted_Folder", raised)
        Assert.Equal(file, b.selectedFile)
        Assert.Equal(file, b.TxtBackup.Text)
        b.FindForm().Close()
    End Sub
End Class
