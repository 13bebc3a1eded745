Imports System.Runtime.CompilerServices
Public Class albevanTemplate

    ''' <summary>
    ''' NAME OF THE INSTANCE
    ''' </summary>
    Private Const NAME As String = "TPMLDLG"

    ''' <summary>
    ''' IS MAIN DIALOG?
    ''' </summary>
    Private isMainDilog As Boolean

    Private isUseSharedStyleOfMainDialog As Boolean

    ''' <summary>
    ''' These are Shared, so there is one title and one icon for all template dialogs in the
    ''' process.
    ''' </summary>
    Public Shared iTitle As String

    Public Shared iIcon As Icon


    Public Property isUseSharedStyle_OfMainDialog() As Boolean
        Get
            Return Me.isUseSharedStyleOfMainDialog
        End Get
        Set(ByVal value As Boolean)
            Me.isUseSharedStyleOfMainDialog = value
        End Set
    End Property

    Public Property isMainDialog() As Boolean
        Get
            Return Me.isMainDilog
        End Get
        Set(ByVal value As Boolean)
            Me.isMainDilog = value
        End Set
    End Property

    ''' <summary>
    ''' A main dialog shares its title and icon; a dialog using the shared style takes them.
    ''' </summary>
    Private Sub albevanTemplate_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        If Me.isMainDilog Then
            iTitle = Me.Text
            iIcon = Me.Icon
        End If
        If Me.isUseSharedStyleOfMainDialog Then
            Me.Text = iTitle
            Me.Icon = iIcon
        End If
    End Sub

End Class
