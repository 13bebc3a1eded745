' Keeps two images, picture and overPicture, in private fields. Setting either one only stores the
' reference given, Nothing included; nothing in these accessors draws the image or hands it to a
' control.
Imports System.Runtime.CompilerServices
Imports Ressources.albevanResource
Public Class albevanPicture


    ''' <summary>
    ''' NAME OF THE INSTANCE
    ''' </summary>
    Private Const NAME As String = "albevanPicture"

    Private pic_ As Image

    Private overPic_ As Image

    Public Property picture() As Image
        Get
            Return Me.pic_
        End Get
        Set(ByVal value As Image)
            Me.pic_ = value


        End Set
    End Property
    Public Property overPicture() As Image
        Get
            Return Me.overPic_
        End Get
        Set(ByVal value As Image)
            Me.overPic_ = value
        End Set
    End Property

End Class
