' A component that holds the settings for a file copy: the source and target paths, two status
' labels and a progress bar. The paths are kept in private fields behind albevan_SourceFile and
' albevan_CibleFile. The labels and the bar use auto-implemented properties, which have their own
' backing fields, separate from p_StatusLabel1, p_statusLabel2 and p_ProgressBar.
Imports System.ComponentModel

''' <summary>
''' Inheriting Component lets it sit in a form's component tray instead of on the form.
''' </summary>
Public Class albevanCopierCTRL
    Inherits System.ComponentModel.Component

#Region "Constantes"

    ''' <summary>
    ''' Constant representing the Form's name 
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Me_NAME As String = "COP CTRL"

#End Region

#Region "Global variables of the Form"

    Private components As System.ComponentModel.IContainer
    Private p_SourceFile As String
    Private p_CibleFile As String
    Private p_StatusLabel1 As Label
    Private p_statusLabel2 As Label
    Private p_ProgressBar As System.Windows.Forms.ProgressBar
    Private p_Automate As Boolean

#End Region

#Region "Class events and events Handler"

#End Region

#Region "Global private methods of the class"

#End Region

#Region "Properties"

    Public Property labelStatus1() As Label

    Public Property labelStatus2() As Label

    Public Property progressBar() As System.Windows.Forms.ProgressBar

    Public Property albevan_SourceFile() As String
        Get
            Return p_SourceFile
        End Get
        Set(ByVal Value As String)
            p_SourceFile = Value
        End Set
    End Property

    Public Property albevan_CibleFile() As String
        Get
            Return p_CibleFile
        End Get
        Set(ByVal Value As String)
            p_CibleFile = Value
        End Set
    End Property


#End Region

End Class
