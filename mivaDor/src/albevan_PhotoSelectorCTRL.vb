' Lets the user pick an image file, shows a resized copy and hands out image bytes. Choosing a
' file through lblSelectPhoto sets ImageLocation. Its setter loads the file, sizes the control
' with sizeControl, then stores a copy scaled to the picture area in selectedImage and
' picSelectedImage. imageData loads the file again on each read and converts that image with
' CWR.ImageToByteArray, not the scaled copy. lblRemovePicture clears the path, the stored image
' and the picture box.
Imports albevanFrmWk

Public Class albevan_PhotoSelectorCTRL

#Region "Constantes"

    ''' <summary>
    ''' Constant representing the  name of the Class
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Me_NAME As String = "PH SEL CTRL"

#End Region

#Region "Global variables of the Class"

    Private p_selectedImage As Image
    Private p_selectedImageLocation As String
    Private p_linksColor As Color
    Private p_Width As Integer
    Private p_Height As Integer
#End Region

#Region "Controls properties"

    Public ReadOnly Property imageData() As Byte()
        Get
            If Not Me.p_selectedImageLocation Is Nothing AndAlso Me.p_selectedImageLocation.Length > 0 Then
                ' Using disposes the loaded image after conversion. Image.FromFile locks the file
                ' while the image is alive, so disposing it releases the lock.
                Using img As Image = Image.FromFile(Me.p_selectedImageLocation)
                    If Not img Is Nothing Then
                        Return CWR.ImageToByteArray(img)
                    End If
                End Using

                Return Nothing
            Else
                Return Nothing
            End If

        End Get

    End Property



    Public Property linksColor() As Color
        Get
            Return Me.p_linksColor
        End Get
        Set(ByVal value As Color)
            Me.p_linksColor = value
        End Set
    End Property

    Public Property defaultWidth() As Integer
        Get
            Return Me.p_Width
        End Get
        Set(ByVal value As Integer)
            Me.p_Width = value
        End Set
    End Property

    Public Property selectedImage() As Image
        Get
            Return Me.p_selectedImage
        End Get
        Set(ByVal value As Image)
            Me.p_selectedImage = value
        End Set
    End Property

    Public Property ImageLocation() As String
        Get
            Return Me.p_selectedImageLocation
        End Get
        Set(ByVal value As String)
            Me.p_selectedImageLocation = value
            ' A Nothing or empty path stores the value but leaves the shown image as it is. A path
            ' that Image.FromFile cannot open throws out of this setter.
            If Not value Is Nothing AndAlso value.Length > 0 Then

                Using img As Image = Image.FromFile(value)
                    If Not img Is Nothing Then
                        Me.sizeControl(img)
                        ' The target size is the area sizeControl has just sized for img, so the
                        ' copy keeps img's width-to-height ratio.
                        Me.p_selectedImage = albevanImage.resizeImg(img, Me.Width - 2, Me.Height - Me.panelCommandPanel.Height - 2)

                        Me.picSelectedImage.Image = Me.p_selectedImage
                    End If
                End Using

            End If
        End Set
    End Property

#End Region

#Region "Methods"

    ''' <summary>
    ''' Takes defaultWidth when it is set, and the height that keeps img's proportions in the
    ''' picture area (Width - 2 by Height - panelCommandPanel.Height - 2).
    ''' </summary>
    Private Sub sizeControl(ByVal img As Image)
        ' With defaultWidth 0 or less, the current Width is kept.
        If Me.defaultWidth > 0 Then Me.Width = Me.defaultWidth
        ' Example: Width 202, panelCommandPanel.Height 30 and a 400x300 image give 200*300/400 =
        ' 150, so Height = 150+30+2 = 182. The picture area is then 200 by 150.
        Me.Height = CInt((Me.Width - 2) * img.Height / img.Width) + Me.panelCommandPanel.Height + 2
    End Sub

    Private Sub lblSelectPhoto_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lblSelectPhoto.LinkClicked
        Using dlg As New OpenFileDialog
            dlg.Filter = "Images|*.jpg;*.jpeg;*.png;*.gif;*.bmp"
            ' Setting the property rather than the field runs the load, size and display path.
            If dlg.ShowDialog() = DialogResult.OK Then Me.ImageLocation = dlg.FileName
        End Using
    End Sub

    Private Sub lblRemovePicture_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lblRemovePicture.LinkClicked
        ' Setting ImageLocation to Nothing clears only the path, because the setter skips loading.
        ' That is why the picture box is cleared separately on the next line.
        Me.selectedImage = Nothing
        Me.ImageLocation = Nothing
        Me.picSelectedImage.Image = Nothing
    End Sub

#End Region

End Class
