''' <summary>
''' Lets the user pick a file and then judges the folder that holds it. A click on btnSelectFolder
''' opens an OpenFileDialog filtered by titleFilter and formatList, stores the chosen path in
''' selectedFile and shows it in TxtBackup. It then applies albevanFolderBrowser.isAcceptedFolder to
''' the file's folder and raises selectionTerminated or not_Accepted_Folder. Cancelling the dialog
''' raises neither event.
''' </summary>
<System.ComponentModel.DefaultEvent("selectionTerminated")> _
Public Class albevanFileBrowser
#Region "properties AND declarations"
    Private Shared albevanFileBrowser_IC_AllobjectList As New System.Collections.Generic.List(Of WeakReference)
    Private Const This_ClassName As String = "AlbevanFolderBrowser"
    Private m_titleFilter As String  'eg txt
    Private m_formatList() As String  'eg : {"TXT", "DOC"}
    Private m_file_To_check_In_selected_Folder As String
    Private m_currentValue As String

#End Region


#Region "CUSTOM EVENTS  albevanFolderBrowser->albevanTextBox"


    Public Event selectionTerminated(ByVal sender As Object)

    Public Event not_Accepted_Folder(ByVal sender As Object)

#End Region


#Region "inherited properties"

    ''' <summary>
    ''' Shadows the control's RightToLeft and reads and writes only btnSelectFolder's setting.
    ''' </summary>
    Public Overloads Property RightToLeft As RightToLeft
        Get
            Return btnSelectFolder.RightToLeft
        End Get
        Set(value As RightToLeft)
            Me.btnSelectFolder.RightToLeft = value
        End Set
    End Property
#End Region

#Region "EXPOSED PROPERTIES"
    ''' <summary>
    ''' Represents the extension file we are looking up.
    ''' </summary>
    Property titleFilter As String
        Set(value As String)
            m_titleFilter = value
        End Set
        Get
            Return m_titleFilter
        End Get
    End Property

    Property formatList() As String()
        Get
            Return m_formatList
        End Get
        Set(ByVal value() As String)
            m_formatList = value
        End Set
    End Property
    Property file_To_check_In_selected_Folder As String
        Get
            Return m_file_To_check_In_selected_Folder
        End Get
        Set(value As String)
            m_file_To_check_In_selected_Folder = value
        End Set
    End Property


    Property isTxtBackupTextReadOnly As Boolean

    Property selectedFile As String

    Property Description As String


    Public Overloads Property BorderStyle As BorderStyle
        Set(value As BorderStyle)
            MyBase.BorderStyle = value
        End Set
        Get
            Return MyBase.BorderStyle
        End Get
    End Property
#End Region
  
#Region "Handlers"

    ''' <summary>
    ''' Opens the files of formatList, e.g. "Text|*.TXT;*.DOC", and checks the chosen file's folder.
    ''' </summary>
    Private Sub btnSelectFolder_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSelectFolder.Click
        Using dlg As New OpenFileDialog
            ' With titleFilter "Data" and formatList {"CSV"}, this yields "Data|*.CSV", and an
            ' empty array gives "Data|*.". formatList must be set before the click, because
            ' String.Join throws ArgumentNullException on a Nothing array.
            dlg.Filter = Me.titleFilter & "|*." & String.Join(";*.", Me.formatList)
            If dlg.ShowDialog() <> DialogResult.OK Then Return
            Me.selectedFile = dlg.FileName
        End Using
        ' Runs after End Using, so the dialog is already disposed when the events fire;
        ' selectedFile keeps the path copied from it.
        Me.TxtBackup.Text = Me.selectedFile
        ' GetDirectoryName strips the file name, so C:\data\a.txt gives C:\data and
        ' file_To_check_In_selected_Folder is looked for beside the chosen file.
        If albevanFolderBrowser.isAcceptedFolder(IO.Path.GetDirectoryName(Me.selectedFile), Me.file_To_check_In_selected_Folder) Then
            RaiseEvent selectionTerminated(Me)
        Else
            RaiseEvent not_Accepted_Folder(Me)
        End If
    End Sub

#End Region

End Class
