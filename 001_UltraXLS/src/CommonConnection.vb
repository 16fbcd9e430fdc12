''' <summary>
''' The shared connection and its settings as members of the UltraXLS namespace, so callers write
''' UltraXLS.db or, with Imports UltraXLS, db. Each member reads and writes CommonMisc.
''' </summary>
Public Module CommonConnection

    Public ReadOnly Property db As SqlClient.SqlConnection
        Get
            Return CommonMisc.db
        End Get
    End Property

    Public Property ConnectServer As String
        Get
            Return CommonMisc.ConnectServer
        End Get
        Set(value As String)
            CommonMisc.ConnectServer = value
        End Set
    End Property

    Public Property ConnectDb As String
        Get
            Return CommonMisc.ConnectDb
        End Get
        Set(value As String)
            CommonMisc.ConnectDb = value
        End Set
    End Property

    Public Property ConnectUser As String
        Get
            Return CommonMisc.ConnectUser
        End Get
        Set(value As String)
            CommonMisc.ConnectUser = value
        End Set
    End Property

    Public Property ConnectPwd As String
        Get
            Return CommonMisc.ConnectPwd
        End Get
        Set(value As String)
            CommonMisc.ConnectPwd = value
        End Set
    End Property

End Module
