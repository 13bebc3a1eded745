''' <summary>
''' A custom title bar that drives the form given in parentDialog. Its link labels close the form,
''' minimize it or toggle it maximized, and pressing on panelTop or lblTitle and then moving drags
''' it. Assigning parentDialog hooks the form's Paint, to draw a frame in the header colour, and its
''' MouseMove, so dragging continues over the form body. Dragging shares state across three
''' handlers: MouseDown records the press offset and m_isMouseDown, MouseMove repositions the form,
''' and MouseUp clears the flag. The link and drag handlers use parentDialog without a Nothing
''' check, so it must be set first.
''' </summary>
Public Class albevanHeader
    Shared albevanHeader_IC_AllobjectList As New System.Collections.Generic.List(Of WeakReference) ' liste de type weakreference definie dans l'espace de nom systeme.collection.generic
    Const This_ClassName As String = "albevanHeader"

    Dim m_isMouseInLbl_MENU_area As Boolean 'To know if the mouse is on label Menu area.
    ''' <summary>
    ''' Set by a press on panelTop or lblTitle and cleared on release there; form_mouseMove moves
    ''' the dialog only while it is True.
    ''' </summary>
    Dim m_isMouseDown As Boolean
    Dim m_fileLOG_name As String  ' LOG file name

    ''' <summary>
    ''' Offset of the pointer from the dialog's top-left corner in screen pixels, kept fixed for the
    ''' whole drag.
    ''' </summary>
    Dim currentMouseX As Integer
    Dim currentMouseY As Integer

#Region "Custom Events"
    Public Event closed()
    Public Event reduced()
    ''' <summary>
    ''' Raised after each drag step with the dialog's new Left and Top.
    ''' </summary>
    Public Event moveControl(ByVal albevanHeader As albevanHeader, ByVal X As Long, ByVal Y As Long)

#End Region

#Region "properties GET AND SET HANDLING"

    ''' <summary>
    ''' The getter reads only lblMaximize2, while the setter shows or hides both maximize and
    ''' minimize; lblClose1 is left alone.
    ''' </summary>
    Property isShowControlBox As Boolean
        Get
            Return Me.lblMaximize2.Visible
        End Get
        Set(value As Boolean)
            Me.lblMaximize2.Visible = value
            Me.lblMinimize.Visible = value

        End Set
    End Property
    Private WithEvents p_ParentDialog As Form
    Property parentDialog As Form
        Get
            Return p_ParentDialog
        End Get
        Set(ByVal dialog As Form)

            ' The previous form's handlers are removed; Nothing detaches the header.
            If p_ParentDialog IsNot Nothing Then
                ' Without this, the old form would keep calling CustomHeader_Paint and
                ' form_mouseMove and would keep this header reachable through its event lists.
                RemoveHandler p_ParentDialog.Paint, AddressOf Me.CustomHeader_Paint
                RemoveHandler p_ParentDialog.MouseMove, AddressOf form_mouseMove
            End If
            p_ParentDialog = dialog
            If dialog Is Nothing Then Return
            ' The handlers are attached only after the field is set, since both of them read
            ' parentDialog.
            AddHandler parentDialog.Paint, AddressOf Me.CustomHeader_Paint
            AddHandler parentDialog.MouseMove, AddressOf form_mouseMove

        End Set

    End Property

    Public Overloads Property BackColor As Color
        Get
            Return Me.panelTop.BackColor
        End Get
        Set(value As Color)
            Me.panelTop.BackColor = value
        End Set
    End Property

    Property mainPictureName As String

    Property isLoadmainPicture As Boolean

    Property isLoadLeftPicture As Boolean

    Property Font As Font

    Property titleAutosize As Boolean

    Property titleDock As DockStyle

    Property titleAnchor As AnchorStyles

    Property titleLocation As Point


    Overloads Property ForeColor As System.Drawing.Color
        Get
            Return lblTitle.ForeColor
        End Get


        Set(value As System.Drawing.Color)
            lblTitle.ForeColor = value
        End Set
    End Property

#End Region

#Region "Inherited Properties GET AND SET HANDLING"
    Property HeaderPicture As Image
        Set(ByVal value As Image)

            Me.panelMain.BackgroundImage = value
        End Set
        Get
            Return Me.panelMain.BackgroundImage
        End Get

    End Property
    Property title As String
        Set(ByVal value As String)
            Me.lblTitle.Text = value
        End Set
        Get
            Return Me.lblTitle.Text
        End Get

    End Property

#End Region

    Property isActiveMinimize() As Boolean
        Set(ByVal value As Boolean)
            Me.lblMinimize.Visible = value
        End Set
        Get
            Return Me.lblMinimize.Visible
        End Get
    End Property

    Property isActiveClose() As Boolean
        Set(ByVal value As Boolean)
            Me.lblClose1.Visible = value
        End Set
        Get
            Return Me.lblClose1.Visible
        End Get
    End Property
    Property isActiveMaximize() As Boolean
        Get
            Return Me.lblMaximize2.Visible
        End Get
        Set(value As Boolean)
            Me.lblMaximize2.Visible = value
        End Set
    End Property


    Property albevan_Title_TextAlign As ContentAlignment
        Get
            Return Me.lblTitle.TextAlign
        End Get
        Set(value As ContentAlignment)
            Me.lblTitle.TextAlign = value
        End Set
    End Property

#Region "Handlers"

    Private Sub lblClose1_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lblClose1.LinkClicked
        parentDialog.Close()
        RaiseEvent closed()
    End Sub

    Private Sub lblMinimize_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lblMinimize.LinkClicked
        parentDialog.WindowState = FormWindowState.Minimized
        RaiseEvent reduced()
    End Sub

    Private Sub lblMaximize2_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lblMaximize2.LinkClicked
        ' Maximized goes to Normal, while Normal or Minimized goes to Maximized.
        parentDialog.WindowState = If(parentDialog.WindowState = FormWindowState.Maximized, FormWindowState.Normal, FormWindowState.Maximized)
    End Sub

    ''' <summary>
    ''' Keeps where the pointer was pressed, in screen coordinates, from the dialog's corner.
    ''' </summary>
    Private Sub header_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles panelTop.MouseDown, lblTitle.MouseDown
        ' Converts to screen coordinates because sender may be panelTop or lblTitle, whose origins
        ' differ. A dialog at (100,50) and a press at screen (130,60) give the offset (30,10).
        Dim p As Point = CType(sender, Control).PointToScreen(e.Location)
        m_isMouseDown = True
        currentMouseX = p.X - parentDialog.Left
        currentMouseY = p.Y - parentDialog.Top
    End Sub

    Private Sub header_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles panelTop.MouseUp, lblTitle.MouseUp
        m_isMouseDown = False
    End Sub

    ''' <summary>
    ''' Drags parentDialog while the pointer is down on the header, also where it runs over the dialog.
    ''' </summary>
    Private Sub form_mouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles panelTop.MouseMove, lblTitle.MouseMove
        ' Also requires the left button to be down in this move event, so a move with no button
        ' held does not drag even if m_isMouseDown stayed True.
        If m_isMouseDown AndAlso e.Button = MouseButtons.Left Then
            Dim p As Point = CType(sender, Control).PointToScreen(e.Location)
            ' Continuing the example, a pointer at screen (200,90) puts the dialog at (170,80),
            ' which keeps the grab point under the pointer. When sender is the dialog itself,
            ' PointToScreen still yields the same screen point.
            parentDialog.Location = New Point(p.X - currentMouseX, p.Y - currentMouseY)
            RaiseEvent moveControl(Me, parentDialog.Left, parentDialog.Top)
        End If
    End Sub

    ''' <summary>
    ''' Draws a one-pixel frame round parentDialog in the header's colour.
    ''' </summary>
    Private Sub CustomHeader_Paint(ByVal sender As Object, ByVal e As PaintEventArgs)
        Using pen As New Pen(Me.BackColor)
            ' Width and height are reduced by one because DrawRectangle covers one pixel past
            ' them; a 300x200 client area gives a frame from (0,0) to (299,199).
            e.Graphics.DrawRectangle(pen, 0, 0, parentDialog.ClientSize.Width - 1, parentDialog.ClientSize.Height - 1)
        End Using
    End Sub

#End Region

End Class
