' Stand-in for the mail library Mail.dll (Limilabs.Client.SMTP, Limilabs.Client.IMAP): an SMTP
' client that sends a built message and an IMAP client that searches the inbox by UID and fetches
' messages, handing on to MailKit.
Imports MailKit
Imports MailKit.Search
Imports MailKit.Security
Imports Limilabs.Mail

Namespace Limilabs.Client.SMTP
    Public Class Smtp
        Implements IDisposable
        Private ReadOnly client As New MailKit.Net.Smtp.SmtpClient()

        Public Sub Connect(host As String, port As Integer, useSsl As Boolean)
            client.Connect(host, port, If(useSsl, SecureSocketOptions.SslOnConnect, SecureSocketOptions.Auto))
        End Sub

        ''' <summary>Signs in with the best mechanism the server offers.</summary>
        Public Sub UseBestLogin(user As String, password As String)
            client.Authenticate(user, password)
        End Sub

        Public Sub SendMessage(message As IMail)
            client.Send(CType(message, Mail.Mail).Message)
        End Sub

        Public Sub Close()
            If client.IsConnected Then client.Disconnect(True)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            client.Dispose()
        End Sub
    End Class
End Namespace

Namespace Limilabs.Client.IMAP
    ''' <summary>A range of UIDs: From(n) is n and above.</summary>
    Public Class Range
        Friend ReadOnly First As Long
        Private Sub New(first As Long)
            Me.First = first
        End Sub
        Public Shared Function From(first As Long) As Range
            Return New Range(first)
        End Function
    End Class

    ''' <summary>A search criterion.</summary>
    Public Class Expression
        Friend ReadOnly Query As SearchQuery
        Private Sub New(query As SearchQuery)
            Me.Query = query
        End Sub
        ''' <summary>Messages whose UID lies in the range.</summary>
        Public Shared Function UID(range As Range) As Expression
            Return New Expression(SearchQuery.Uids(New UniqueIdRange(New UniqueId(CUInt(Math.Max(1, range.First))), UniqueId.MaxValue)))
        End Function
    End Class

    ''' <summary>A search of the selected folder, run by Where.</summary>
    Public Class Search
        Private ReadOnly folder As IMailFolder
        Friend Sub New(folder As IMailFolder)
            Me.folder = folder
        End Sub
        Public Function Where(criterion As Expression) As List(Of Long)
            Return folder.Search(criterion.Query).Select(Function(u) CLng(u.Id)).ToList()
        End Function
    End Class

    Public Class Imap
        Implements IDisposable
        Private ReadOnly client As New MailKit.Net.Imap.ImapClient()
        Private folder As IMailFolder

        Public Sub Connect(host As String, port As Integer, useSsl As Boolean)
            client.Connect(host, port, If(useSsl, SecureSocketOptions.SslOnConnect, SecureSocketOptions.Auto))
        End Sub

        Public Sub Login(user As String, password As String)
            client.Authenticate(user, password)
        End Sub

        Public Sub SelectInbox()
            folder = client.Inbox
            folder.Open(FolderAccess.ReadOnly)
        End Sub

        Public Function Search() As Search
            Return New Search(folder)
        End Function

        ''' <summary>The message's EML text, one character a byte.</summary>
        Public Function GetMessageByUID(uid As Long) As String
            Using ms As New MemoryStream()
                folder.GetMessage(New UniqueId(CUInt(uid))).WriteTo(ms)
                Return System.Text.Encoding.GetEncoding(28591).GetString(ms.ToArray())
            End Using
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            If client.IsConnected Then client.Disconnect(True)
            client.Dispose()
        End Sub
    End Class
End Namespace
