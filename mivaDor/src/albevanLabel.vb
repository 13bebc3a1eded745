' A composite label control showing a coloured square (lblColor), a title (lblTitle), a data value
' (lblTextData) and a footer (lblFooter). Most properties read and write a child control directly,
' so the child holds the value. Layout is set by hand: dataSpaceBetweenTitleAndData places the
' data label once, from the title's position at that moment. A link click on the data raises
' onDataLink_Clicked only when albevan_IsLink is True, and a double-click on the title or the data
' raises double_Click.
Imports System.ComponentModel
''' <summary>
''' Lets the Windows Forms designer create an onDataLink_Clicked handler when the control is
''' double-clicked.
''' </summary>
<DefaultEvent("onDataLink_Clicked")>
Public Class albevanLabel
#Region "DECLARATION"
    Shared albevanLabel_IC_AllobjectList As New System.Collections.Generic.List(Of WeakReference)
    Const This_ClassName As String = "LBL CTRL"
    ''' <summary>
    ''' The getter returns this stored value, not lblFooter's current Height.
    ''' </summary>
    Dim m_footerHeight As Integer
    Dim m_isMouseInLbl_TitreData_area As Boolean
    Dim m_isLink As Boolean
    Public Event double_Click(ByVal albevanLbl As albevanLabel)
    Public Event onDataLink_Clicked(ByVal albevanLbl As albevanLabel)
    ''' <summary>
    ''' Byte, so the gap ranges from 0 to 255 pixels.
    ''' </summary>
    Dim m_dataSpaceBetweenTitleAndData As Byte

#End Region
    Property footerHeight() As Integer
        Set(ByVal value As Integer)
            Me.lblFooter.Height = value
            m_footerHeight = value
        End Set
        Get
            Return m_footerHeight
        End Get
    End Property

    ''' <summary>
    ''' Get reads lblFooter only, while Set applies the value to all four child controls.
    ''' </summary>
    Public Overloads Property RightToLeft As RightToLeft
        Get
            Return lblFooter.RightToLeft
        End Get
        Set(value As RightToLeft)
            Me.lblFooter.RightToLeft = value
            Me.panelMain.RightToLeft = value
            Me.lblTitle.RightToLeft = value
            Me.lblTextData.RightToLeft = value

        End Set
    End Property

    Property albevan_dataBackColor As Color
        Get
            Return Me.lblTextData.BackColor
        End Get
        Set(value As Color)
            Me.lblTextData.BackColor = value
        End Set
    End Property

    <Category("Appearance")>
    Property albevan_titleWidth() As Integer
        Set(ByVal value As Integer)
            ' Does not move lblTextData; set dataSpaceBetweenTitleAndData again afterwards to keep
            ' the gap.
            Me.lblTitle.Width = value

        End Set
        Get
            Return Me.lblTitle.Width
        End Get
    End Property

    <Category("Appearance")>
    Property albevan_squareColor() As System.Drawing.Color
        Set(ByVal value As System.Drawing.Color)
            Me.lblColor.BackColor = value

        End Set
        Get
            Return Me.lblColor.BackColor
        End Get
    End Property

    <Category("Appearance")>
    Property albevan_titleText() As String
        Set(ByVal value As String)
            Me.lblTitle.Text = value
        End Set
        Get
            Return Me.lblTitle.Text
        End Get
    End Property

    <Category("Appearance")>
    Property albevan_spaceBetweenTextAndSequare() As Integer
        Get
            Return Me.lblTitle.Left
        End Get
        Set(ByVal value As Integer)
            ' Moves lblTitle's Left edge, measured from the control's left rather than from the
            ' square; lblTextData stays where it is.
            Me.lblTitle.Left = value
        End Set
    End Property


#Region "Mouse hover Handler"


#Region "Appearance Area properties"
    ''' <summary>
    ''' Colours the title only. Use albevan_dataColor for the data text.
    ''' </summary>
    <Category("Appearance")>
    Property albevan_textColor() As System.Drawing.Color
        Set(ByVal value As System.Drawing.Color)
            Me.lblTitle.ForeColor = value

        End Set
        Get
            Return Me.lblTitle.ForeColor
        End Get
    End Property


    <Category("Appearance")>
    Property albevan_isShowSquare() As Boolean
        Set(ByVal value As Boolean)
            Me.lblColor.Visible = value

        End Set
        Get
            Return Me.lblColor.Visible
        End Get
    End Property

#End Region

#End Region

#Region "Link properties GET AND SET HANDLING"
    Property albevan_IsUseDataAsLink As Boolean

    Public Overloads Property albevan_IsLink As Boolean
        Get
            Return m_isLink
        End Get
        Set(ByVal value As Boolean)


            ' Stored only; lblTextData_LinkClicked reads it to decide whether to raise
            ' onDataLink_Clicked.
            m_isLink = value
        End Set
    End Property

#End Region

#Region "Data PROPERTIES"
    <Category("Appearance")>
    Property albevan_dataText() As String
        Set(ByVal value As String)
            Me.lblTextData.Text = value
        End Set
        Get
            Return Me.lblTextData.Text
        End Get
    End Property


    <Category("Appearance")>
    Property albevan_dataColor() As System.Drawing.Color
        Get
            Return Me.lblTextData.ForeColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            Me.lblTextData.ForeColor = value

        End Set
    End Property


    <Category("Appearance")>
    Property dataSpaceBetweenTitleAndData As Byte
        Get
            Return m_dataSpaceBetweenTitleAndData
        End Get
        Set(ByVal value As Byte)
            m_dataSpaceBetweenTitleAndData = value
            ' A title at Left 20 with Width 100 has Right 120, so a gap of 8 puts the data at Left
            ' 128. The sum is taken only here.
            Me.lblTextData.Left = Me.lblTitle.Right + m_dataSpaceBetweenTitleAndData

        End Set
    End Property


#End Region

   
    ''' <summary>
    ''' Same value as albevan_dataText. This shadows the control's Text, which stays unchanged.
    ''' </summary>
    Public Overloads Property Text As String
        Get
            Return Me.lblTextData.Text
        End Get
        Set(ByVal value As String)
            Me.lblTextData.Text = value
        End Set
    End Property

    Private Sub lblTextData_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lblTextData.LinkClicked
        ' This gate turns the data label's link click into the public event only in link mode.
        If Me.albevan_IsLink Then RaiseEvent onDataLink_Clicked(Me)
    End Sub

    Private Sub label_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles lblTitle.DoubleClick, lblTextData.DoubleClick
        ' One handler serves both labels, so listeners get the whole control rather than the label
        ' that was clicked.
        RaiseEvent double_Click(Me)
    End Sub

End Class
