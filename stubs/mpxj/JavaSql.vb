' Stand-in for java.sql (Connection, Driver, DriverManager) and the two JDBC drivers the callers
' register (com.microsoft.sqlserver.jdbc.SQLServerDriver, oracle.jdbc.driver.OracleDriver).
' A JDBC URL becomes an ADO.NET connection (SqlClient for SQL Server, OracleClient for Oracle):
' the Connection wraps that open ADO.NET connection, and the Primavera database reader queries
' through it.
Imports System.Data

Namespace java.sql

    Public Class Connection
        Friend ReadOnly Db As IDbConnection

        Public Sub New(db As IDbConnection)
            Me.Db = db
        End Sub

        Public Sub close()
            Db.Close()
        End Sub
    End Class

    Public Interface Driver
        ''' <summary>Whether the driver serves this URL.</summary>
        Function acceptsURL(url As String) As Boolean
        ''' <summary>An open connection for the URL, or Nothing when the URL is not this driver's.</summary>
        Function connect(url As String, user As String, password As String) As Connection
    End Interface

    Public NotInheritable Class DriverManager
        Private Shared ReadOnly Drivers As New Generic.List(Of Driver)

        Private Sub New()
        End Sub

        Public Shared Sub registerDriver(driver As Driver)
            SyncLock Drivers
                If Not Drivers.Any(Function(d) d.GetType Is driver.GetType) Then Drivers.Add(driver)
            End SyncLock
        End Sub

        Public Shared Function getConnection(url As String, user As String, password As String) As Connection
            Dim driver As Driver
            SyncLock Drivers
                driver = Drivers.FirstOrDefault(Function(d) d.acceptsURL(url))
            End SyncLock
            If driver Is Nothing Then Throw New SQLException("No suitable driver found for " & url)
            Return driver.connect(url, user, password)
        End Function
    End Class

    Public Class SQLException
        Inherits Exception

        Public Sub New(message As String, Optional inner As Exception = Nothing)
            MyBase.New(message, inner)
        End Sub
    End Class
End Namespace

Namespace com.microsoft.sqlserver.jdbc
    ''' <summary>jdbc:sqlserver://host[:port][;property=value...] over System.Data.SqlClient.</summary>
    Public Class SQLServerDriver
        Implements java.sql.Driver

        Public Function acceptsURL(url As String) As Boolean Implements java.sql.Driver.acceptsURL
            Return url IsNot Nothing AndAlso url.StartsWith("jdbc:sqlserver://", StringComparison.OrdinalIgnoreCase)
        End Function

        Public Function connect(url As String, user As String, password As String) As java.sql.Connection Implements java.sql.Driver.connect
            If Not acceptsURL(url) Then Return Nothing
            Dim parts = url.Substring("jdbc:sqlserver://".Length).Split(";"c)
            Dim b As New SqlClient.SqlConnectionStringBuilder With {.DataSource = parts(0).Trim.Replace(":", ","), .UserID = user, .Password = password}
            For Each p In parts.Skip(1)
                Dim kv = p.Split({"="c}, 2)
                If kv.Length = 2 AndAlso kv(0).Trim.Equals("databaseName", StringComparison.OrdinalIgnoreCase) Then b.InitialCatalog = kv(1).Trim
            Next
            Dim db As New SqlClient.SqlConnection(b.ConnectionString)
            Try
                db.Open()
            Catch ex As Exception
                db.Dispose()
                Throw New java.sql.SQLException(ex.Message, ex)
            End Try
            Return New java.sql.Connection(db)
        End Function
    End Class
End Namespace

Namespace oracle.jdbc.driver
    ''' <summary>jdbc:oracle:thin:@host:port:SID over System.Data.OracleClient.</summary>
    Public Class OracleDriver
        Implements java.sql.Driver

        Public Function acceptsURL(url As String) As Boolean Implements java.sql.Driver.acceptsURL
            Return url IsNot Nothing AndAlso url.StartsWith("jdbc:oracle:thin:@", StringComparison.OrdinalIgnoreCase)
        End Function

        Public Function connect(url As String, user As String, password As String) As java.sql.Connection Implements java.sql.Driver.connect
            If Not acceptsURL(url) Then Return Nothing
            Dim parts = url.Substring("jdbc:oracle:thin:@".Length).Split(":"c)
            If parts.Length <> 3 Then Throw New java.sql.SQLException("Invalid Oracle URL " & url)
            Dim source = $"(DESCRIPTION=(ADDRESS=(PROTOCOL=TCP)(HOST={parts(0)})(PORT={parts(1)}))(CONNECT_DATA=(SID={parts(2)})))"
#Disable Warning BC40000 ' OracleClient is obsolete but is the framework's own Oracle provider
            Dim b As New OracleClient.OracleConnectionStringBuilder With {.DataSource = source, .UserID = user, .Password = password}
            Dim db As New OracleClient.OracleConnection(b.ConnectionString)
#Enable Warning BC40000
            Try
                db.Open()
            Catch ex As Exception
                db.Dispose()
                Throw New java.sql.SQLException(ex.Message, ex)
            End Try
            Return New java.sql.Connection(db)
        End Function
    End Class
End Namespace
