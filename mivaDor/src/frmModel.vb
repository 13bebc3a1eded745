Option Explicit On
Option Strict On
Imports System.ComponentModel
Imports mivaDor.albevanHeader.albevan_Head_bar


''' <summary>
''' Base form for the library's dialogs; frmAddComments inherits it, so members added here reach
''' every derived dialog.
''' </summary>
Public Class frmModel

#Region "VARS"

    ''' <summary>
    ''' Private to this form; each derived form declares its own location constant, and this one
    ''' does not replace it.
    ''' </summary>
    Private Const C_WHERE_AM_I As String = "MOD DLG"

    Private m_originalWidth As Integer
    Private m_originalHeight As Integer
    Private m_isAddMode As Boolean
    Private m_isUpdateMode As Boolean
    Private m_isAnimateForm As Boolean
    Private m_buttonSelect As Button
    Private m_buttonDelete As Button
    Private m_buttonUpdate As Button
    Private m_buttonAdd As Button
    Private m_isUseThisIconForAllForm As Boolean
    Private m_sharedSettings As sharedSettingsCLS
    Private m_isUseSharedStyle As Boolean
    Private m_isMainDialog As Boolean
    Private m_instanceID As String
    Private m_isSingleInstance As Boolean
    Private m_isCheckAccessRight As Boolean
    Private m_isCloseWithEscape As Boolean
    Private m_isKeepLastPosition As Boolean
    ''' <summary>
    ''' Held as a Byte, so the opacity level is limited to 0 through 255.
    ''' </summary>
    Private m_opacityLevel As Byte
    Private m_isKeepLastSize As Boolean
    Private m_isUserTransparence As Boolean
    Private m_isAlwaysHidden As Boolean
    Private m_isAutoHideBorder As Boolean
    Private m_isShowBorderOnAltPress As Boolean
    Private m_isShareColor As Boolean
    Private m_isTabOnEnter As Boolean
    Private m_isBorderHidden As Boolean
    Private m_statusStrip As System.Windows.Forms.StatusStrip

#End Region


#Region "design mode"

    ''' <summary>
    ''' Is Shared Color for panels, grids...
    ''' </summary>
    Public Property isShareColor As Boolean

    ''' <summary>
    ''' Is enabled for alt press
    ''' </summary>
    Public Property isShowBorder_On_Alt_Press As Boolean

    ''' <summary>
    ''' Is Autohide Border
    ''' </summary>
    Public Property isAutoHideBorder As Boolean

    ''' <summary>
    ''' Is Always hidden
    ''' </summary>
    Public Property albevan_IsAlwaysHidden As Boolean

    ''' <summary>
    ''' FormBorderStyle
    ''' </summary>
    Public Property FormBorderStyle As System.Windows.Forms.FormBorderStyle

    ''' <summary>
    ''' Is Allowed User Transparence
    ''' </summary>
    Public Property isUserTransparence As Boolean

    ''' <summary>
    ''' Keep last size
    ''' </summary>
    Public Property isKeepLastSize As Boolean

    ''' <summary>
    ''' Keep last position
    ''' </summary>
    Public Property isKeepLastPosition As Boolean

    ''' <summary>
    ''' If form can be closed with escape key
    ''' </summary>
    Public Property isCloseWithEscape As Boolean

    ''' <summary>
    ''' If check access rights
    ''' </summary>
    Public Property isCheckAccessRight As Boolean

    ''' <remarks>Keep the adress of the view in order to create the only one instance</remarks>
    Public Property isSingleInstance As Boolean
    ''' <summary>
    ''' Read-only, so callers can read the instance identifier but never assign it.
    ''' </summary>
    Public ReadOnly Property instanceID As String
    Public Property albevan_isUseShared_Style As Boolean
    Public Property albevan_IsMainDialog As Boolean
    ''' <summary>
    ''' Private, so neither derived forms nor callers can reach the shared settings through this
    ''' property.
    ''' </summary>
    Private ReadOnly Property sharedSettings As sharedSettingsCLS


    ''' <summary>
    ''' Is this icon can be used for all form
    ''' </summary>
    Public Property albevan_isUse_This_Icon_For_All_Form As Boolean
    ''' <summary>
    ''' These hold references to buttons and stay Nothing until a caller assigns one.
    ''' </summary>
    Public Property buttonSelect As Button
    Public Property buttonDelete As Button
    Public Property buttonUpdate As Button
    Public Property buttonAdd As Button
    ''' <summary>
    ''' Add and update modes are separate flags, so nothing here stops both being True at once.
    ''' </summary>
    Public Property isAddMode As Boolean
    Public Property isUpdateMode As Boolean
    Public Property isAnimateForm As Boolean
    Public Property originalWidth As Integer
    Public Property originalHeight As Integer

    ''' <summary>
    ''' Tab on enter
    ''' </summary>
    Public Property tab_On_enter As Boolean


#End Region


End Class
