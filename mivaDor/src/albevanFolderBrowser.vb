''' <summary>
''' Lets the user pick a folder and checks it against an optional required file. The button_clicked
''' event of btnSelectFolder opens FolderBrowserDialog1 with Description as its prompt, stores the
''' result in selectedFolder and shows it in TextBackup. It then raises selectionTerminated or
''' not_Accepted_Folder. isAcceptedFolder is Friend and Shared, and albevanFileBrowser and
''' albevanFolderBrowser2 call it too, so changing it changes all three.
''' </summary>
Public Class albevanFolderBrowser
#Region "DECLARATION"
    Private Shared albevanFolderBrowser_IC_AllobjectList As New System.Collections.Generic.List(Of WeakReference) ' liste de type weakreference definie dans l'espace de nom systeme.collection.generic
    Const This_ClassName As String = "AlbevanFolderBrowser"
    Dim currentSelectedPath As String
    Dim m_isRightToLeft As Boolean
#End Region

#Region "CUSTOM EVENTS"
    Public Event selectionTerminated(ByVal sender As Object)
    Public Event not_Accepted_Folder(ByVal sender As Object)
#End Region

#Region "PROPERTIES GET AND SET HANDLING"
    ''' <summary>
    ''' return the seleced folder path
    ''' </summary>
    ''' <returns>string</returns>
    Property selectedFolder() As String
        Get
            Return currentSelectedPath
        End Get
        Set(ByVal value As String)
            currentSelectedPath = value
        End Set
    End Property

    Property isRightToLeft() As Boolean
        Get
            Return m_isRightToLeft
        End Get
        Set(ByVal value As Boolean)
            m_isRightToLeft = value
        End Set
    End Property

    Property file_To_check_In_selected_Folder As String


    Property isTextBackupTextReadOnly As Boolean

    Property FileName As String

    Property Description As String

    ''' <summary>
    ''' Shadows the control's BorderStyle and maps it onto panelMain's border.
    ''' </summary>
    Public Overloads Property BorderStyle As BorderStyle
        Set(value As BorderStyle)
            Me.panelMain.BorderStyle = value
        End Set
        Get
            Return Me.panelMain.BorderStyle
        End Get
    End Property
#End Region

#Region "Handlers"

    ''' <summary>
    ''' The rule the browsers share: a folder is accepted unless fileToCheck names a file it does not hold.
    ''' </summary>
    Friend Shared Function isAcceptedFolder(ByVal folder As String, ByVal fileToCheck As String) As Boolean
        ' A Nothing or empty fileToCheck is accepted without touching the disk. Otherwise, folder
        ' C:\data with fileToCheck config.ini tests C:\data\config.ini. A rooted fileToCheck makes
        ' Path.Combine ignore folder.
        Return String.IsNullOrEmpty(fileToCheck) OrElse IO.File.Exists(IO.Path.Combine(folder, fileToCheck))
    End Function

    Private Sub btnSelectFolder_button_clicked(ByVal currentClass As albevanButton, ByVal isControlMode As Boolean) Handles btnSelectFolder.button_clicked
        Me.FolderBrowserDialog1.Description = Me.Description
        ' Cancelling leaves selectedFolder and TextBackup as they were and raises no event.
        If Me.FolderBrowserDialog1.ShowDialog() <> DialogResult.OK Then Return
        Me.selectedFolder = Me.FolderBrowserDialog1.SelectedPath
        Me.TextBackup.Text = Me.selectedFolder
        If isAcceptedFolder(Me.selectedFolder, Me.file_To_check_In_selected_Folder) Then
            RaiseEvent selectionTerminated(Me)
        Else
            RaiseEvent not_Accepted_Folder(Me)
        End If
    End Sub

#End Region

End Class
