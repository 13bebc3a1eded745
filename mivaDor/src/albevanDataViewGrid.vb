Imports System.Runtime.Serialization.Formatters.Binary

''' <summary>
''' DataGridView subclass that carries a request string alongside the grid.
''' </summary>
Public Class albevanDataViewGrid

#Region "Constantes"

    ''' <summary>
    ''' Constant representing the Class's name
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Me_NAME As String = "DTGR"

#End Region

#Region "Global variables of the Form"

    Private p_request As String

#End Region

#Region "Class events and events Handler"

#End Region

    ''' <summary>
    ''' set or get the request
    ''' </summary>
    ''' <value>a string that holds the request</value>
    ''' <returns>a string that holds the request</returns>
    ''' <remarks></remarks>
    Public Property request() As String
        Get
            Return Me.p_request
        End Get
        Set(ByVal value As String)
            Me.p_request = value
        End Set
    End Property

End Class
