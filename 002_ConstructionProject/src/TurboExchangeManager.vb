' Exchanges documents through a SQL Server database. A shared connection built from SM settings
' serves stored procedures that find the unsorted outbox folder, register outgoing files, and list
' and mark incoming files. SendXmlDoc saves a TaskForm under a unique name in the outbox, then
' resolves the user by e-mail and records the file. IncomingDocs loads the unprocessed rows once
' per instance and keys them by ID. SetProcessed updates both the database and that cached table,
' so IncomingDocs must be read before SetProcessed is called.
Imports System
Imports System.IO
Imports System.Data
Imports System.Data.SqlClient

Public Class TurboExchangeManager
    Inherits EmailManager

    Public Sub New()
        ' These inherited column names must match the columns the stored procedure returns,
        ' because the primary key and SetProcessed look rows up by them.
        col_id = "ID"
        col_receivedDate = "ReceivedDate"
        col_fileName = "FileName"
        col_newFileName = "CurrentName"
        col_fullFileName = "FullFileName"
        col_senderEmail = "SenderEMail"
        col_senderID = "SenderID"
        col_senderName = "SenderName"
        col_processed = "Processed"
    End Sub

    'connection provider
    Private Shared _conn As New SqlConnection()
    ''' <summary>
    ''' One connection is shared by all instances and reopened only when it is not Open; if opening
    ''' fails, Connect leaves _conn as Nothing and the open error is passed to the caller.
    ''' </summary>
    Public Shared ReadOnly Property Connection() As SqlConnection
        Get
            If _conn IsNot Nothing AndAlso _
                _conn.State = ConnectionState.Open Then
                Return _conn
            Else
                ' After Connect, _conn is open; if opening fails, the exception propagates and no
                ' value is returned.
                Connect()
                Return _conn
            End If
        End Get
    End Property

    'helper connection routine
    Private Shared Sub Connect()
        If _conn IsNot Nothing AndAlso _
            _conn.State = ConnectionState.Open Then _conn.Close()
        Dim SQLServer As String
        Dim DBName As String
        Dim UserName As String
        Dim Password As String

        SQLServer = SM.tesSqlServer
        DBName = SM.tesDbName
        UserName = SM.tesSqlUser
        Password = SM.tesSqlPassword

        ' The connection string is assembled from the four SM settings, for example "Data
        ' Source=srv;User ID=u;Password=p;Initial Catalog=db".
        Dim ConnStr = "Data Source=" & SQLServer & ";"
        ConnStr &= "User ID=" & UserName & ";"
        ConnStr &= "Password=" & Password & ";"
        ConnStr &= "Initial Catalog=" & DBName
        _conn = New SqlConnection(ConnStr)
        Try
            _conn.Open()
        Catch ex As Exception
            If _conn IsNot Nothing Then _conn.Dispose()
            _conn = Nothing
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Adds a counter before the extension until the name is free. For example, if "C:\Out\doc.xml"
    ''' and "C:\Out\doc(1).xml" exist, the result is "C:\Out\doc(2).xml".
    ''' </summary>
    Private Shared Function getUniqueFullName(fileName As String) As String
        Dim uniqueFileName = fileName

        Dim i = 0
        While File.Exists(uniqueFileName)
            i += 1
            ' The name is always rebuilt from the original, so the counter replaces the previous
            ' suffix instead of stacking "(1)(2)".
            uniqueFileName = Path.GetDirectoryName(fileName) + "\" + _
                             Path.GetFileNameWithoutExtension(fileName) + _
                             "(" + i.ToString + ")" + _
                             Path.GetExtension(fileName)
        End While

        Return uniqueFileName
    End Function

    '------------
    'available autoput directions
    '------------
    Private Shared Function storageIsNetwork() As Boolean
        ' Compares this machine's host name with the one the database function reports, ignoring
        ' case; if they differ, network paths are used. Each call runs a query, so every read of
        ' UseNetPath, UnsortedOutbox or the incoming list contacts the server.
        Dim localName = System.Net.Dns.GetHostName()

        Dim execCmd As New SqlCommand()
        execCmd.CommandText = "Select dbo.GetHostName ()"
        execCmd.Connection = Connection
        Dim serverName = execCmd.ExecuteScalar.ToString()

        If String.Compare(localName, serverName, True) = 0 Then
            Return False
        Else
            Return True
        End If
    End Function

    Public Shared ReadOnly Property UseNetPath As Boolean
        Get
            If storageIsNetwork() Then
                Return True
            Else
                Return False
            End If
        End Get
    End Property

    '------------
    'Unsorted output folder functions
    '------------
    Public Shared ReadOnly Property UnsortedOutbox As String
        Get
            Return getUnsortedOutbox()
        End Get
    End Property

    Public Shared Sub SendXmlDoc(doc As TaskForm, xmlFileName As String, _
                                 email As String, recepient As String)
        'actual file name
        Dim fileUniqueFullName = getUniqueFullName(UnsortedOutbox + "\" + xmlFileName)
        doc.Save(fileUniqueFullName)

        ' Only the file name actually saved, such as "doc(2).xml", goes to the database, together
        ' with the requested xmlFileName.
        Dim fileCurrentName As String = Path.GetFileName(fileUniqueFullName)
        'send to server
        sendFromUnsorted(email, fileCurrentName, xmlFileName, recepient)
    End Sub

    Private Shared Sub sendFromUnsorted(email As String, _
                                        fileCurrentName As String, fileOriginalName As String, _
                                        recepient As String)
        Dim execCmd As New SqlCommand()
        execCmd.Connection = Connection
        execCmd.CommandType = CommandType.StoredProcedure
        execCmd.CommandText = "GetUserID_byEMailWithCreation"
        execCmd.Parameters.AddWithValue("@EMail", email)
        execCmd.Parameters.AddWithValue("@UserName", recepient)
        ' Asks the procedure to create the user when the e-mail is unknown, and reads the user ID
        ' back through the output parameter.
        execCmd.Parameters.AddWithValue("@CreateIfNotExists", True)
        Dim outParam As New SqlParameter()
        outParam.ParameterName = "@UserID"
        outParam.Direction = ParameterDirection.Output
        outParam.DbType = DbType.String
        outParam.Size = 255
        execCmd.Parameters.Add(outParam)
        execCmd.ExecuteNonQuery()

        ' The same command object is reused, so the first procedure's parameters are cleared
        ' before the second call.
        execCmd.Parameters.Clear()
        execCmd.CommandText = "SendFileFromUnsortedOutbox"
        execCmd.Parameters.AddWithValue("@UserID", outParam.Value)
        execCmd.Parameters.AddWithValue("@FileCurrentName", fileCurrentName)
        execCmd.Parameters.AddWithValue("@FileRealName", fileOriginalName)
        execCmd.ExecuteNonQuery()
    End Sub

    Private Shared Function getUnsortedOutbox() As String
        Dim execCmd As New SqlCommand()
        execCmd.Connection = Connection
        execCmd.CommandType = CommandType.StoredProcedure
        execCmd.CommandText = "GetUnsortedOutboxFolder"
        execCmd.Parameters.AddWithValue("@NetPath", UseNetPath)
        Dim outParam As New SqlParameter()
        outParam.ParameterName = "@Folder"
        outParam.DbType = DbType.String
        outParam.Size = 255
        outParam.Direction = ParameterDirection.Output
        execCmd.Parameters.Add(outParam)
        execCmd.ExecuteNonQuery()

        ' An output value of DBNull becomes an empty string through ToString.
        Return outParam.Value.ToString()
    End Function

    '---------------
    ' Incoming Docs table with coresponding interface members
    '---------------
    Private Shared Function GetNotProcessedDocs() As DataTable
        Dim execCmd As New SqlCommand()
        execCmd.Connection = Connection
        execCmd.CommandType = CommandType.StoredProcedure
        execCmd.CommandText = "IncomingFile_GetNotProcessedFiles"
        execCmd.Parameters.AddWithValue("@NetPath", UseNetPath)

        Dim adapter As New SqlDataAdapter()
        adapter.SelectCommand = execCmd

        Dim incomingDocs As New DataTable()
        incomingDocs.TableName = "IncomingDocs"

        adapter.Fill(incomingDocs)

        Return incomingDocs
    End Function

    Public Overrides Sub SetProcessed(docId As Integer)
        Dim execCmd As New SqlCommand()
        execCmd.Connection = Connection
        execCmd.CommandType = CommandType.StoredProcedure
        execCmd.CommandText = "IncomingFile_SetProcessedToTrue"
        execCmd.Parameters.AddWithValue("@ID", docId)
        execCmd.ExecuteNonQuery()

        ' Runs after the database update and requires IncomingDocs to be loaded and to contain
        ' docId; otherwise the lookup on the cached table throws.
        _incomingDocs.Rows.Find(docId)(col_processed) = True
    End Sub

    Private _incomingDocs As DataTable
    Public Overrides ReadOnly Property IncomingDocs As DataTable
        Get
            ' Loaded once per instance; later database changes are not seen through this property.
            If _incomingDocs Is Nothing Then
                _incomingDocs = GetNotProcessedDocs()

                ' ID is made the primary key so that Rows.Find in SetProcessed can locate a row by
                ' document ID.
                Dim pk(0) As DataColumn
                pk(0) = _incomingDocs.Columns(col_id)
                _incomingDocs.PrimaryKey = pk
            End If
            Return _incomingDocs
        End Get
    End Property
End Class
