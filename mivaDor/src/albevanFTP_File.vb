''' <summary>
''' A serializable record of one FTP directory entry (rights, kind, size, creation time, owner,
''' group and paths) plus server and password fields, created empty and filled through its public
''' fields.
''' </summary>
<Serializable()> _
Public Class albevanFTP_File
    Const This_ClassName As String = "FTP CLS"

    Public Enum TYPE_FILE_CONSTANT
        FOLDER = 1
        FILE = 2
    End Enum

    Public rights As String
    Public typeFile As TYPE_FILE_CONSTANT
    Public size As Double
    Public createdOn As DateTime
    Public fileName As String
    Public userName As String
    Public group As String
    Public filePath As String
    Public Job_FilePath As String
    Public ftp As String
    Public password As String

    Public Sub New()

    End Sub
End Class
