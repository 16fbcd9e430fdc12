' Keeps the add-in's shared settings and its database access. Settings are values under one
' per-user registry key, and the password is stored encrypted by a shared Simple3Des instance.
' ConnectionStr builds a SQL Server connection string from those values. db keeps a single shared
' connection and rebuilds or reopens it whenever the settings change. The processor properties use
' that connection to keep a row in xls.vProcessors that matches the registry's processor name and
' exchange folder, and _processorGlobalPath caches the folder path for DirectoryExchange,
' ProcessorName and ProcessorGlobalPath.
Imports System.Data.SqlClient
Imports System.IO

Public Class CommonMisc

    ''' <summary>
    ''' Every setting below reads and writes values under this key, so settings are per Windows
    ''' user. Each getter passes a default that is returned when the value is absent.
    ''' </summary>
    Public Shared AppRegKey As String = "HKEY_CURRENT_USER\Software\Microsoft\Office\Excel\Addins\UltraXLS_Data"

    ''' <summary>
    ''' _db and _dbConnStr are the one shared connection and the string it was built with; db
    ''' compares that string with a fresh one to detect changed settings.
    ''' </summary>
    Private Shared _db As SqlClient.SqlConnection
    Private Shared _dbConnStr As String

    Private Const UserFolder As String = "Пользователи"

    Public Enum ConnectionType
        SQL = 0
    End Enum

    Public Shared DBType As CommonMisc.ConnectionType = ConnectionType.SQL

    Private Shared Enc As New Simple3Des()

    ''' <summary>
    ''' An empty value means the path has not been read yet, which makes ProcessorGlobalPath query
    ''' the database.
    ''' </summary>
    Shared _processorGlobalPath As String = String.Empty
    Public Shared Property DirectoryExchange As String
        Get
            Return My.Computer.Registry.GetValue(AppRegKey, "DirectoryExchange", "")
        End Get
        Set(value As String)
            My.Computer.Registry.SetValue(AppRegKey, "DirectoryExchange", value)

            'задаем папку для обмена при первом запуске
            If IsFistRun Or ((_processorGlobalPath <> $"{value}{Path.DirectorySeparatorChar}{UserFolder}{Path.DirectorySeparatorChar}") And value <> "") Then
                ' Any database error, including db returning Nothing, is swallowed. The registry
                ' value and the cached path stay updated even if the row was not.
                Try
                    _processorGlobalPath = $"{value}{Path.DirectorySeparatorChar}{UserFolder}{Path.DirectorySeparatorChar}"

                    ' The UPDATE runs first. Zero rows affected means this processor has no row
                    ' yet, so the same command, with both parameters already bound, is reused for
                    ' the INSERT.
                    Dim cmd As New SqlClient.SqlCommand("UPDATE xls.vProcessors SET GlobalPath= @GlobalPath WHERE Name=@Name", db)
                    cmd.CommandType = CommandType.Text
                    cmd.Parameters.AddWithValue("@GlobalPath", _processorGlobalPath)
                    cmd.Parameters.AddWithValue("@Name", If(ProcessorName, ""))

                    Dim code As Integer = cmd.ExecuteNonQuery()

                    If code = 0 Then
                        cmd.CommandText = "INSERT INTO xls.vProcessors (Name, GlobalPath, LastStartDate) VALUES (@Name, @GlobalPath, GETDATE());"
                        cmd.ExecuteNonQuery()
                    End If
                Catch ex As Exception

                End Try
            End If
        End Set
    End Property

    Public Shared Property IsFistRun As Boolean
        Get
            Dim res As String = My.Computer.Registry.GetValue(AppRegKey, "IsFistRun", "")
            ' A missing value counts as a first run. Otherwise the stored text, which the setter
            ' writes as True or False, is parsed.
            If String.IsNullOrEmpty(res) Then
                Return True
            Else
                Return Boolean.Parse(res)
            End If
        End Get
        Set(value As Boolean)
            My.Computer.Registry.SetValue(AppRegKey, "IsFistRun", value)
        End Set
    End Property

    Public Shared Function ReplaceForbiddenSymbols(s As String, Optional replaceSymbol As String = "_") As String
        Dim forbiddenSymbols = " -()[],.\/:;|?'<>*#""" 'список недопустимых символов

        Dim result As String = s, rep As Char = "_"c

        ' Only the first character of replaceSymbol is used, and an empty one falls back to an
        ' underscore. For example, "a b(c)" becomes "a_b_c_".
        If replaceSymbol.Length > 0 Then rep = replaceSymbol(0)

        For Each ch In forbiddenSymbols
            result = result.Replace(ch, rep)
        Next

        ' Cuts the result to at most 200 characters; shorter strings pass through unchanged.
        ReplaceForbiddenSymbols = Mid(result, 1, 200)
    End Function

    Public Shared ReadOnly Property ConnectionStr As String
        Get
            Dim csb As New SqlClient.SqlConnectionStringBuilder

            csb.DataSource = ConnectServer
            csb.InitialCatalog = ConnectDb
            ' Lets several commands keep readers open at once on the single shared connection that
            ' db hands out.
            csb.MultipleActiveResultSets = True

            ' An empty user name means Windows integrated authentication. Otherwise a SQL login is
            ' used with the decrypted password.
            If ConnectUser = "" Then
                csb.IntegratedSecurity = True
            Else
                csb.UserID = ConnectUser
                csb.Password = ConnectPwd
            End If

            Return csb.ConnectionString
        End Get
    End Property

    Public Shared ReadOnly Property db As SqlClient.SqlConnection
        Get
            Try
                ' Without a server name there is nothing to connect to. Callers get Nothing here,
                ' as they do on any connection failure below.
                If String.IsNullOrEmpty(ConnectServer) Then Return Nothing

                Dim connStr As String = ConnectionStr

                If IsNothing(_db) Then
                    _db = New SqlClient.SqlConnection(connStr)
                    _dbConnStr = connStr
                End If

                ' The settings changed after the connection was created. An open connection's
                ' string cannot be replaced, so the connection is closed first.
                If _dbConnStr <> connStr Then
                    If _db.State = ConnectionState.Open Then _db.Close()

                    _db.ConnectionString = connStr
                    _dbConnStr = connStr

                End If

                ' Opens the connection on first use, and again whenever it is not in the Open
                ' state.
                If _db.State <> ConnectionState.Open Then _db.Open()

                Return _db
            Catch ex As Exception
                Return Nothing
            End Try
        End Get
    End Property

    Public Shared Property ConnectServer As String
        Get
            Return My.Computer.Registry.GetValue(AppRegKey, "ConnectServer", "")
        End Get
        Set(value As String)
            My.Computer.Registry.SetValue(AppRegKey, "ConnectServer", value)
        End Set
    End Property

    Public Shared Property ConnectDb As String
        Get
            Return My.Computer.Registry.GetValue(AppRegKey, "ConnectDB", "")
        End Get
        Set(value As String)
            My.Computer.Registry.SetValue(AppRegKey, "ConnectDB", value)
        End Set
    End Property

    Public Shared Property ConnectUser As String
        Get
            Return My.Computer.Registry.GetValue(AppRegKey, "ConnectUser", "")
        End Get
        Set(value As String)
            My.Computer.Registry.SetValue(AppRegKey, "ConnectUser", value)
        End Set
    End Property

    Public Shared Property ConnectPwd As String
        Get
            Dim res As String = My.Computer.Registry.GetValue(AppRegKey, "ConnectPwd", "")

            ' An empty value means no password and is never decrypted. The setter likewise stores
            ' an empty password as empty, so it round-trips unchanged.
            If res <> "" Then
                res = Enc.DecryptData(res)
            End If

            Return res
        End Get
        Set(value As String)
            Dim val As String = ""

            If value <> "" Then
                val = Enc.EncryptData(value)
            End If

            My.Computer.Registry.SetValue(AppRegKey, "ConnectPwd", val)
        End Set
    End Property

    Public Shared Property ProcessorName As String
        Get
            ' Falls back to the machine name until a name has been saved.
            Return My.Computer.Registry.GetValue(AppRegKey, "ProcessorName", Environment.MachineName)
        End Get
        Set(value As String)
            Dim cmd As SqlCommand

            ' ProcessorId and ProcessorName are read before the registry changes, so the UPDATE
            ' matches the row under the old name. A value of 0 or less, which also results when
            ' the lookup fails, means no row exists, so one is inserted with the cached path.
            If ProcessorId <= 0 Then
                cmd = New SqlCommand("INSERT INTO xls.vProcessors (Name, GlobalPath, LastStartDate) VALUES (@Name, @GlobalPath, GETDATE());", db)
                cmd.Parameters.AddWithValue("@Name", If(value, ""))
                cmd.Parameters.AddWithValue("@GlobalPath", If(_processorGlobalPath, ""))
            Else
                cmd = New SqlCommand("UPDATE xls.vProcessors SET Name= @NewName WHERE Name=@Name", db)
                cmd.Parameters.AddWithValue("@NewName", If(value, ""))
                cmd.Parameters.AddWithValue("@Name", If(ProcessorName, ""))
            End If

            cmd.CommandType = CommandType.Text

            ' Errors here are not caught. A failed command therefore leaves the registry name
            ' unchanged, because the registry is written last.
            cmd.ExecuteNonQuery()

            My.Computer.Registry.SetValue(AppRegKey, "ProcessorName", value)
        End Set
    End Property

    Public Shared ReadOnly Property ProcessorId As Integer
        Get
            Try
                Dim cmd As New SqlClient.SqlCommand("SELECT Id FROM xls.vProcessors WHERE Name=@Name", db)
                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@Name", If(ProcessorName, ""))

                ' When no row matches, ExecuteScalar returns Nothing, which converts to 0. Any
                ' error also yields 0 through the Catch.
                Return cmd.ExecuteScalar()
            Catch
                Return 0
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Cached after the first read. If the lookup fails, finds no row or a NULL path, the fallback path has no
    ''' trailing separator, unlike the one built in DirectoryExchange.
    ''' </summary>
    Public Shared ReadOnly Property ProcessorGlobalPath As String
        Get
            If _processorGlobalPath <> "" Then
                Return _processorGlobalPath
            End If

            Try
                Dim cmd As New SqlClient.SqlCommand("SELECT GlobalPath FROM xls.vProcessors WHERE Name=@Name", db)

                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@Name", If(ProcessorName, ""))

                Dim res As Object = cmd.ExecuteScalar
                _processorGlobalPath = If(IsDBNull(res), $"{DirectoryExchange}{Path.DirectorySeparatorChar}{UserFolder}", res.ToString)

            Catch ex As Exception
                _processorGlobalPath = $"{DirectoryExchange}{Path.DirectorySeparatorChar}{UserFolder}"
            End Try

            Return _processorGlobalPath
        End Get
    End Property

    Public Shared Property ProcessorPool As Integer
        Get
            ' The value is stored as text and converted back on read, defaulting to 1 when absent.
            Return My.Computer.Registry.GetValue(AppRegKey, "ProcessorPool", 1)
        End Get
        Set(value As Integer)
            My.Computer.Registry.SetValue(AppRegKey, "ProcessorPool", value.ToString)
        End Set
    End Property

End Class
