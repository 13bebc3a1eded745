' Shows a note in lblInfo with an optional line and picture; every property here passes straight
' through to lblInfo, lblLine or picInformation, so the control keeps no copy of these values.
Imports System.Runtime.CompilerServices
Imports System.Drawing
Public Class albevanNoteLabel


    ''' <summary>
    ''' NAME OF THE INSTANCE
    ''' </summary>
    Private Const NAME As String = "LABEL NOTE"

    ''' <summary>
    ''' Codes 0 and 1 tell an informational note apart from an error note.
    ''' </summary>
    Public Enum MESSAGE_TYPE
        INFO_MESSAGE = 0
        ERROR_MESSAGE = 1
    End Enum


    ''' <summary>
    ''' Font reads and writes lblInfo's font, not the control's own.
    ''' </summary>
    Public Overloads Property Font() As Font
        Get
            Return Me.lblInfo.Font
        End Get
        Set(ByVal value As Font)
            Me.lblInfo.Font = value
        End Set
    End Property

    Public Property isShowLine() As Boolean
        Get
            Return Me.lblLine.Visible
        End Get
        Set(ByVal value As Boolean)
            Me.lblLine.Visible = value
        End Set
    End Property

    Public Property text() As String
        Get
            Return Me.lblInfo.Text
        End Get
        Set(ByVal value As String)
            Me.lblInfo.Text = value
        End Set
    End Property

    Public Property isShowPicture() As Boolean
        Get
            Return Me.picInformation.Visible
        End Get
        Set(ByVal value As Boolean)
            Me.picInformation.Visible = value
        End Set
    End Property

End Class
