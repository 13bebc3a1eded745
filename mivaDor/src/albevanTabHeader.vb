' Tracks a tab header's reduced mode and raises isModeChanged whenever isReduceMode is set; all
' instances share tabCollection.
Imports System.Runtime.CompilerServices
Imports System.Drawing
Public Class albevanTabHeader


    ''' <summary>
    ''' NAME OF THE INSTANCE
    ''' </summary>
    Private Const NAME As String = "albevanPanel"

    Public Enum SHOW_MODE
        IS_REDUCE_MODE = 0
        IS_DEVELOPPED_MODE = 1
    End Enum
    Public Shared tabCollection As New Collection
    Public Event isModeChanged()

    Private isAutoClose_ As Boolean
    Private control_Ref As Control
    Private absoluteHeight_ As Long
    Private previousHeight_ As Long
    Private backPicture_ As Image
    Private reduceMode As Image
    Private isreduceMode_ As String
    Private groupName_ As String



    Public Property isReduceMode() As Boolean
        Get
            ' Stored as text: True becomes "True", and an unset field (Nothing) reads as False.
            Return Me.isreduceMode_ = True.ToString()
        End Get
        Set(ByVal value As Boolean)
            Me.isreduceMode_ = value
            ' Raised on every set, even when the value has not changed.
            RaiseEvent isModeChanged()


        End Set
    End Property


End Class
