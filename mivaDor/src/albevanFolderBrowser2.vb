''' <summary>
''' A folder picker with a text box. A click on btnSelectFolder opens FolderBrowserDialog1 prompted
''' by folderDialogDescription, stores the path in selectedFolder and shows it in txtSelectedFolder.
''' It then raises onSelectionFolder or not_Accepted_Folder by the shared
''' albevanFolderBrowser.isAcceptedFolder rule. A cancelled dialog changes nothing, and the other
''' properties map straight onto the text box and the button.
''' </summary>
<System.ComponentModel.DefaultEvent("onSelectionFolder")> _
Public Class albevanFolderBrowser2
    ''' <summary>
    ''' Shared applies per class, so this list is separate from albevanFolderBrowser's list of the
    ''' same name.
    ''' </summary>
    Shared albevanFolderBrowser_IC_AllobjectList As New System.Collections.Generic.List(Of WeakReference) ' liste de type weakreference definie dans l'espace de nom systeme.collection.generic
    Const This_ClassName As String = "albevanFoderBrowser"
    Dim currentSelectedPath As String

    Public Event onSelectionFolder(ByVal sender As Object)
    Public Event not_Accepted_Folder(ByVal sender As Object)


    Property folderDialogDescription() As String

    ''' <summary>
    ''' This and albevan_TextForeColor both map to the text box colour, so setting either one
    ''' changes what both return.
    ''' </summary>
    Public Overloads Property ForeColor() As System.Drawing.Color

        Get
            Return Me.txtSelectedFolder.ForeColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            Me.txtSelectedFolder.ForeColor = value
        End Set
    End Property
    Property albevan_TextForeColor() As System.Drawing.Color
        Get
            Return Me.txtSelectedFolder.ForeColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            Me.txtSelectedFolder.ForeColor = value
        End Set
    End Property
    Property albevan_isShowNewButton As Boolean
        Get
            Return Me.btnSelectFolder.Visible
        End Get
        Set(value As Boolean)
            ' Hides or shows btnSelectFolder; while it is hidden, the dialog cannot be opened from
            ' this control.
            Me.btnSelectFolder.Visible = value
        End Set
    End Property
    Property isReadOnly() As Boolean
        Get
            Return Me.txtSelectedFolder.ReadOnly
        End Get
        Set(ByVal b As Boolean)
            ' Locks typing in txtSelectedFolder only; the button still sets the text through the
            ' dialog.
            Me.txtSelectedFolder.ReadOnly = b
        End Set
    End Property

    ''' <summary>
    ''' return the seleced folder path
    ''' </summary>
    ''' <returns>string</returns>
    Property selectedFolder() As String
        Get
            Return currentSelectedPath
        End Get
        Set(ByVal value As String)
            ' Stores the path only; txtSelectedFolder is not updated here but by the click
            ' handler.
            currentSelectedPath = value
        End Set
    End Property

    Property file_To_check_In_selected_Folder() As String

    Private Sub btnSelectFolder_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSelectFolder.Click
        Me.FolderBrowserDialog1.Description = Me.folderDialogDescription
        If Me.FolderBrowserDialog1.ShowDialog() <> DialogResult.OK Then Return
        Me.selectedFolder = Me.FolderBrowserDialog1.SelectedPath
        Me.txtSelectedFolder.Text = Me.selectedFolder
        If albevanFolderBrowser.isAcceptedFolder(Me.selectedFolder, Me.file_To_check_In_selected_Folder) Then
            RaiseEvent onSelectionFolder(Me)
        Else
            RaiseEvent not_Accepted_Folder(Me)
        End If
    End Sub

End Class
