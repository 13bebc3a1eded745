' Holds a field name and switches between single-value and range entry: setting isBetweenValue
' shows or hides the maximum box, the comparator and the 'and' label together.
Imports System.Runtime.CompilerServices
Public Class albevanMidleValueCTRL


    ''' <summary>
    ''' NAME OF THE INSTANCE
    ''' </summary>
    Private Const NAME As String = "COMP VAL CTRL"

    ''' <summary>
    ''' The field_ name_
    ''' </summary>
    Private field_Name_ As String


    Public Property fieldName() As String
        Get
            Return Me.field_Name_
        End Get
        Set(ByVal value As String)
            Me.field_Name_ = value

        End Set
    End Property

    Public Property isBetweenValue() As Boolean
        Get
            Return Me.txtMaxValue.Visible
        End Get
        Set(ByVal value As Boolean)
            ' The getter reads only txtMaxValue.Visible, so cmdComparator and lblAnd do not affect
            ' it.
            Me.txtMaxValue.Visible = value
            Me.cmdComparator.Visible = value
            Me.lblAnd.Visible = value
        End Set
    End Property


End Class
