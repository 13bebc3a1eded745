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

        End Get
        Set(ByVal value As Boolean)

        End Set
    End Property

    Public Property isMainDialog() As Boolean
        Get
            ' This reports whether the form is visible at the moment.
            Return Me.Visible
        End Get
        Set(ByVal value As Boolean)

        End Set
    End Property

End Class
