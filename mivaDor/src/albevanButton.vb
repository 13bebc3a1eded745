''' <summary>
''' A picture button. On Load, picButton shows picture. It switches to overPicture while the mouse
''' is over it and back to picture when the mouse leaves. A click raises button_clicked with this
''' instance and the Ctrl state. data, tag, textButton and incrementationValue_On_MouseOver only
''' hold values for callers. Both images should be set before Load: if overPicture is Nothing, the
''' button shows no image on hover.
''' </summary>
Public Class albevanButton
   
#Region "Constantes"

    ''' <summary>
    ''' Constant representing the Class Name controlled into the program
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Me_NAME As String = "albevanPicture"

#End Region

#Region "Global variables of the Class"
    Dim p_Data As String
    Private p_Picture As Image
    Private p_PictureOver As Image

    Private p_textForButton As String
    Private ptag As Object
    Private p_incrementationValue_On_MouseOver As Integer
#End Region

#Region "Class events and events Handler"

    Public Event button_clicked(ByVal currentClass As albevanButton, ByVal isControlMode As Boolean)

#End Region

#Region "Controls properties"

    Public Property data() As String
        Get
            Return Me.p_Data
        End Get
        Set(ByVal value As String)
            Me.p_Data = value
        End Set
    End Property

    ''' <summary>
    ''' This untyped property is Object and has the same name as the inherited Tag, so it hides it.
    ''' Its value lives in ptag, apart from the base Tag.
    ''' </summary>
    Public Property tag()
        Get
            Return Me.ptag
        End Get
        Set(ByVal value)
            Me.ptag = value
        End Set
    End Property

    Public Property textButton() As String
        Get
            Return Me.p_textForButton
        End Get
        Set(ByVal value As String)
            Me.p_textForButton = value
        End Set
    End Property

    Public Property incrementationValue_On_MouseOver() As Integer
        Get
            Return Me.p_incrementationValue_On_MouseOver
        End Get
        Set(ByVal value As Integer)
            Me.p_incrementationValue_On_MouseOver = value
        End Set
    End Property

    Public Property picture() As Image
        Get
            Return Me.p_Picture
        End Get
        Set(ByVal value As Image)
            Me.p_Picture = value

        End Set
    End Property

    Public Property overPicture() As Image
        Get
            Return Me.p_PictureOver
        End Get
        Set(ByVal value As Image)
            Me.p_PictureOver = value
        End Set
    End Property

#End Region

#Region "Handlers"

    Private Sub albevanButton_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Without this, the button would show no image until the mouse first leaves it.
        Me.picButton.Image = Me.picture
    End Sub

    Private Sub picButton_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles picButton.MouseEnter
        Me.picButton.Image = Me.overPicture
    End Sub

    Private Sub picButton_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles picButton.MouseLeave
        Me.picButton.Image = Me.picture
    End Sub

    ''' <summary>
    ''' isControlMode is True while the Ctrl key is held.
    ''' </summary>
    Private Sub picButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles picButton.Click
        ' Example: with Ctrl and Shift held, ModifierKeys is Control Or Shift. Masking with
        ' Keys.Control leaves Keys.Control, so the comparison gives True. With only Shift held the
        ' mask gives None, so it gives False.
        RaiseEvent button_clicked(Me, (Control.ModifierKeys And Keys.Control) = Keys.Control)
    End Sub

#End Region

End Class
