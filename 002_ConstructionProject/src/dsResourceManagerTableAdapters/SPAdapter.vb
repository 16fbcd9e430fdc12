Namespace dsResourceManagerTableAdapters
    ''' <summary>
    ''' Stored-procedure adapter of the resource manager: holds the connection its queries run on.
    ''' </summary>
    Partial Public Class SPAdapter
        Inherits Global.System.ComponentModel.Component

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                Return _connection
            End Get
            Set(value As Global.System.Data.SqlClient.SqlConnection)
                _connection = value
            End Set
        End Property
    End Class
End Namespace
