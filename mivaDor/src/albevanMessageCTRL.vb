Imports System.Runtime.CompilerServices
''' <summary>
''' This is a message panel with a picture, a text, a go-back link and a menu item that carries the
''' help link.
''' </summary>
Public Class albevanMessageCTRL


    ''' <summary>
    ''' NAME OF THE INSTANCE
    ''' </summary>
    Private Const NAME As String = "MSG CTRL"

    Public Event onGoBackLinkClicked()


    ''' <summary>
    ''' The help link is held only by AlbevanMenuItem1, and this control keeps no copy of its own.
    ''' </summary>
    Public Property helpLink() As String
        Get
            Return Me.AlbevanMenuItem1.albevan_Link
        End Get
        Set(ByVal value As String)
            Me.AlbevanMenuItem1.albevan_Link = value
        End Set
    End Property
    Public Property message() As String
        Get
            Return Me.lblMessage.Text
        End Get
        Set(ByVal value As String)
            Me.lblMessage.Text = value
        End Set
    End Property
    Public Property goBackLinkTitle() As String
        Get
            Return Me.lblGoBack.Text
        End Get
        Set(ByVal value As String)
            Me.lblGoBack.Text = value
        End Set
    End Property

    Private Sub lblGoBack_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lblGoBack.LinkClicked
        RaiseEvent onGoBackLinkClicked()
    End Sub

End Class
