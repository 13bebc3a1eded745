' Shows an object's title, message and picture, and raises onTitleClicked when the title link is
' clicked. Most properties pass straight through to lblTitle, lblMessage and picShown.
' imageFilePath keeps the path it is given and, outside HTML mode, loads an existing file into
' picShown. document gives private access to the WebBrowser's current page.
Imports System.ComponentModel
Imports System.Runtime.CompilerServices
Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms.Form
''' <summary>
''' DefaultEvent makes onTitleClicked the event the designer wires up when the control is
''' double-clicked.
''' </summary>
<DefaultEvent("onTitleClicked")> _
Public Class albevanObjectProperties


    ''' <summary>
    ''' NAME OF THE INSTANCE
    ''' </summary>
    Private Const NAME As String = "albevanObjectView"

    Public Event onTitleClicked()

    Private title_ As String

    Private message_ As String

    Private isShowImage_ As Boolean

    ''' <summary>
    ''' Holds the last path given to imageFilePath, even one that was never loaded.
    ''' </summary>
    Private imageFullPath_ As String


    Public Property pictureWidth() As Integer
        Get
            Return Me.picShown.Width
        End Get
        Set(ByVal value As Integer)
            Me.picShown.Width = value
        End Set
    End Property

    ''' <summary>
    ''' The WebBrowser returns Nothing here while no page is loaded.
    ''' </summary>
    Private ReadOnly Property document() As HtmlDocument
        Get
            Return WebBrowser.Document
        End Get
    End Property

    ''' <summary>
    ''' False by default; when True, imageFilePath stores paths without loading them.
    ''' </summary>
    Public Property isHtmlMode() As Boolean

    Public Property idTag() As String

    Public Property isCreateFileForTag() As Boolean


    Public Property titleBackColor() As Color
        Get
            Return Me.lblTitle.BackColor
        End Get
        Set(ByVal value As Color)
            Me.lblTitle.BackColor = value
        End Set
    End Property

    Public Property titleForeColor() As Color
        Get
            Return Me.lblTitle.ForeColor
        End Get
        Set(ByVal value As Color)
            Me.lblTitle.ForeColor = value
        End Set
    End Property
    ''' <summary>
    ''' IS SHOW THE PICTURE?
    ''' </summary>
    Public Property isShowPicture() As Boolean
        Get
            Return Me.picShown.Visible
        End Get
        Set(ByVal value As Boolean)
            Me.picShown.Visible = value
        End Set
    End Property

    ''' <summary>
    ''' GET/SET TITLE
    ''' </summary>
    Public Property title() As String
        Get
            Return Me.lblTitle.Text
        End Get
        Set(ByVal value As String)
            Me.lblTitle.Text = value
        End Set
    End Property

    ''' <summary>
    ''' GET/SET MESSAGE
    ''' </summary>
    Public Property message() As String
        Get
            Return Me.lblMessage.Text
        End Get
        Set(ByVal value As String)
            Me.lblMessage.Text = value
        End Set
    End Property

    ''' <summary>
    ''' GET/SET SHOWN IMAGE
    ''' </summary>
    Public Property image() As Image
        Get
            Return picShown.Image
        End Get
        Set(ByVal value As Image)
            Me.picShown.Image = value
        End Set
    End Property


    ''' <summary>
    ''' GET/SET SHOWN IMAGE FROM PICTURE.
    ''' </summary>
    Public Property imageFilePath() As String
        Get
            Return Me.imageFullPath_
        End Get
        Set(ByVal value As String)
            ' The path is stored before the existence check, so a missing path is still reported:
            ' setting a path that does not exist leaves the old picture shown while the getter
            ' returns the new path.
            Me.imageFullPath_ = value

            ' File.Exists returns False for Nothing, an empty string or the path of a folder,
            ' and it does not throw.
            If IO.File.Exists(value) Then
                If Me.isHtmlMode Then
                Else
                    ' Image.FromFile keeps the file locked while the image exists, and it throws
                    ' OutOfMemoryException when the file is not a valid image.
                    Me.picShown.Image = Image.FromFile(value)
                End If

            End If
        End Set
    End Property

    Private Sub lblTile_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lblTitle.LinkClicked
        RaiseEvent onTitleClicked()
    End Sub

End Class
