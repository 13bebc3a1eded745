''' <summary>
''' Holds the state of an FTP upload as a designer component. Its events report progress,
''' cancellation and the final result. Public fields and properties expose the target server, the
''' credentials, the file list and the status controls to update. Busy state and idle time are
''' derived rather than stored: isBusy mirrors the public isUploading field, and inactivityDelay
''' measures from m_lastSendTime.
''' </summary>
<System.ComponentModel.DefaultEvent("onTransferCancelled")> _
Public Class albevanFTPUploader
    Inherits System.ComponentModel.Component

    ''' <summary>
    ''' Entries are WeakReference, so being listed does not keep an uploader instance from being
    ''' garbage collected. The list is Shared, so there is one list for all instances.
    ''' </summary>
    Shared albevanFTPUploader_IC_AllobjectList As New System.Collections.Generic.List(Of WeakReference) ' liste de type weakreference definie dans l'espace de nom systeme.collection.generic

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to WebClient1's events with Handles clauses, and those
    ''' handlers follow whatever WebClient is assigned to the field.
    ''' </summary>
    Friend WithEvents WebClient1 As System.Net.WebClient

    Const This_ClassName As String = "FTP UPL CTRL"
    Public Event onTransferFinish(ByVal uploadSuccess As Boolean, ByVal ErrorDescription As String)
    Public Event onTransferCancelled()
    Public Event onProcessing(ByVal currentfile As String)
    Dim m_isAborttransfer As Boolean
    Public isUploadSuccess As Boolean
    Dim ErrorDescription As String
    Dim currentFile As String
    Dim currentFileName As String

    Dim m_fileIndex As Integer
    Dim m_filesList As New System.Collections.Generic.List(Of String)
    Dim m_currentFileStatus As String

    Dim m_currentstatusLabel As System.Windows.Forms.Label
    Dim m_ProgressBar As System.Windows.Forms.ProgressBar
    Public isUploading As Boolean
    Public isTransferCancelled As Boolean
    Dim m_lastSendTime As Date
    Dim m_WantUploadNotStartedThreadToBeAbort As Boolean
    Dim m_isBusy As Boolean
    Dim m_Label_status2 As System.Windows.Forms.Label


#Region "PROPERTIES GET AND SET HANDLING"
    Public Property statusDetails As System.Windows.Forms.Label


    Public ReadOnly Property isBusy As Boolean
        Get
            Return isUploading
        End Get
    End Property

    Public Property isAbortTransfer As Boolean
    ''' <summary>
    ''' Gives the whole seconds since lastSendTime: the Double from TotalSeconds is rounded into
    ''' Long, so 90.6 seconds reads as 91. While m_lastSendTime still holds the default Date, the
    ''' count runs from year 1.
    ''' </summary>
    Public ReadOnly Property inactivityDelay As Long
        Get
            Return (DateTime.Now - Me.lastSendTime).TotalSeconds
        End Get
    End Property

    Public ReadOnly Property lastSendTime As Date
        Get
            Return m_lastSendTime
        End Get

    End Property

    Public Property currentStatus As String
    Public Property progressBar As System.Windows.Forms.ProgressBar
    Public Property Label_status2 As System.Windows.Forms.Label
    ''' <summary>
    ''' This auto-property starts with its own new list, separate from the m_filesList field.
    ''' </summary>
    Public Property filesList As New System.Collections.Generic.List(Of String)
    Public Property FTP As String

    Public Property userName As String
    Public Property password As String

    Public Property Port As String
#End Region

End Class
