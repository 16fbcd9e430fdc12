' Stand-in for the POP3 mail-receiving library (MailLibrary.Pop3): opens the inbox, saves the
' attachments of each message not received before into DataFolder, and writes the list of the
' files saved by this run to DataDescXmlPath (a data set "List" with table "FileList": FileName,
' NewFileName, FilePath, SenderAddress, SenderName, ReceivingDate). The ids of the messages
' already received are kept, one a line, in MsgIdStoragePath. Hands on to MailKit.
Imports MailKit.Net.Pop3
Imports MailKit.Security
Imports MimeKit

Namespace MailLibrary.Pop3

    Public Class Pop3Client
        Public DataDescXmlPath As String
        Public DataFolder As String
        Public MsgIdStoragePath As String

        Private ReadOnly user As String, password As String, host As String, port As String, ssl As Boolean
        Private client As MailKit.Net.Pop3.Pop3Client
        Private index As Integer
        Private knownIds As HashSet(Of String)
        Private list As DataTable

        ''' <summary>The port as the settings keep it; an empty one is the protocol's default.</summary>
        Public Sub New(user As String, password As String, host As String, port As String, ssl As Boolean)
            Me.user = user : Me.password = password : Me.host = host : Me.port = port : Me.ssl = ssl
        End Sub

        ''' <summary>Signs in and starts a new list of received files.</summary>
        Public Sub OpenInbox()
            client = New MailKit.Net.Pop3.Pop3Client()
            client.Connect(host, If(String.IsNullOrEmpty(port), 0, CInt(port)), If(ssl, SecureSocketOptions.SslOnConnect, SecureSocketOptions.Auto))
            client.Authenticate(user, password)
            index = 0
            knownIds = New HashSet(Of String)(If(File.Exists(MsgIdStoragePath), File.ReadAllLines(MsgIdStoragePath), New String() {}))
            Dim ds As New DataSet("List")
            list = ds.Tables.Add("FileList")
            For Each c In {"FileName", "NewFileName", "FilePath", "SenderAddress", "SenderName"}
                list.Columns.Add(c, GetType(String))
            Next
            list.Columns.Add("ReceivingDate", GetType(Date))
        End Sub

        Public ReadOnly Property MessageCount As Integer
            Get
                Return client.Count
            End Get
        End Property

        Public ReadOnly Property EndOfBox As Boolean
            Get
                Return index >= client.Count
            End Get
        End Property

        ''' <summary>Takes the next message; True when it was new and its attachments were saved.</summary>
        Public Function NextEmail() As Boolean
            Dim i = index
            index += 1
            Dim uid = If(client.SupportsUids, client.GetMessageUid(i), Nothing)
            Dim msg As MimeMessage = client.GetMessage(i)
            Dim id = If(uid, msg.MessageId)
            If id IsNot Nothing AndAlso knownIds.Contains(id) Then Return False
            Directory.CreateDirectory(DataFolder)
            Dim sender = msg.From.Mailboxes.FirstOrDefault()
            For Each part In msg.Attachments.OfType(Of MimePart)()
                If String.IsNullOrEmpty(part.FileName) Then Continue For
                Dim newName = UniqueName(Path.GetFileName(part.FileName))
                Dim fullName = Path.Combine(DataFolder, newName)
                Using fs As New FileStream(fullName, FileMode.Create, FileAccess.Write)
                    part.Content.DecodeTo(fs)
                End Using
                list.Rows.Add(part.FileName, newName, fullName, sender?.Address, sender?.Name, msg.Date.LocalDateTime)
            Next
            If id IsNot Nothing Then
                knownIds.Add(id)
                File.AppendAllLines(MsgIdStoragePath, {id})
            End If
            Return True
        End Function

        Private Function UniqueName(name As String) As String
            Dim candidate = name, n = 1
            While File.Exists(Path.Combine(DataFolder, candidate))
                candidate = String.Format("{0} ({1}){2}", Path.GetFileNameWithoutExtension(name), n, Path.GetExtension(name))
                n += 1
            End While
            Return candidate
        End Function

        ''' <summary>Signs out and writes the list of the files received by this run.</summary>
        Public Sub CloseConnection()
            If client.IsConnected Then client.Disconnect(True)
            client.Dispose()
            list.DataSet.WriteXml(DataDescXmlPath, XmlWriteMode.WriteSchema)
        End Sub
    End Class

End Namespace
