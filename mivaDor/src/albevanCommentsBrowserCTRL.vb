''' <summary>
''' A control whose only state of its own is a url string, kept in p_url. Nothing in this class
''' loads it or reads it.
''' </summary>
Public Class albevanCommentsBrowserCTRL

#Region "Constantes"

    Private Const Me_NAME As String = "CMT CTRL"

#End Region

#Region "Global variables of the Class"

    Private p_url As String

#End Region

#Region "Controls properties"

    Public Property url() As String
        Get
            Return Me.p_url
        End Get
        Set(ByVal value As String)
            Me.p_url = value
        End Set
    End Property
#End Region


End Class
