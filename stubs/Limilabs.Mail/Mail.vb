' Stand-in for the mail library Mail.dll (Limilabs.Mail): building a message with attachments,
' reading one from its EML text, and its mailboxes. Messages are MimeKit messages.
Imports MimeKit
Imports Limilabs.Mail.Headers

Namespace Limilabs.Mail.Headers
    ''' <summary>A mail address.</summary>
    Public Class MailBox
        Public ReadOnly Property Address As String
        Public Sub New(address As String)
            Me.Address = address
        End Sub
    End Class
End Namespace

Namespace Limilabs.Mail

    ''' <summary>An attachment of a message.</summary>
    Public Class MimeData
        Private ReadOnly part As MimePart
        Friend Sub New(part As MimePart)
            Me.part = part
        End Sub
        ''' <summary>The attachment's file name, or Nothing when it has none.</summary>
        Public ReadOnly Property FileName As String
            Get
                Return part.FileName
            End Get
        End Property
        ''' <summary>Writes the decoded content to the file.</summary>
        Public Sub Save(path As String)
            Using fs As New FileStream(path, FileMode.Create, FileAccess.Write)
                part.Content.DecodeTo(fs)
            End Using
        End Sub
    End Class

    ''' <summary>A message.</summary>
    Public Interface IMail
        ReadOnly Property From As IList(Of MailBox)
        ReadOnly Property Subject As String
        ReadOnly Property Attachments As IList(Of MimeData)
    End Interface

    Friend Class Mail
        Implements IMail
        Friend ReadOnly Message As MimeMessage
        Friend Sub New(message As MimeMessage)
            Me.Message = message
        End Sub
        Public ReadOnly Property From As IList(Of MailBox) Implements IMail.From
            Get
                Return Message.From.Mailboxes.Select(Function(m) New MailBox(m.Address)).ToList()
            End Get
        End Property
        Public ReadOnly Property Subject As String Implements IMail.Subject
            Get
                Return If(Message.Subject, String.Empty)
            End Get
        End Property
        Public ReadOnly Property Attachments As IList(Of MimeData) Implements IMail.Attachments
            Get
                Return Message.Attachments.OfType(Of MimePart).Select(Function(p) New MimeData(p)).ToList()
            End Get
        End Property
    End Class

    ''' <summary>Builds a message, or reads one from its EML text.</summary>
    Public Class MailBuilder
        Public ReadOnly Property From As New List(Of MailBox)
        Public ReadOnly Property [To] As New List(Of MailBox)
        Public ReadOnly Property Bcc As New List(Of MailBox)
        Public Property Subject As String
        Private ReadOnly files As New List(Of String)

        Public Sub AddAttachment(path As String)
            files.Add(path)
        End Sub

        Public Function Create() As IMail
            Dim msg As New MimeMessage()
            msg.From.AddRange(From.Select(Function(m) MailboxAddress.Parse(m.Address)))
            msg.To.AddRange([To].Select(Function(m) MailboxAddress.Parse(m.Address)))
            msg.Bcc.AddRange(Bcc.Select(Function(m) MailboxAddress.Parse(m.Address)))
            msg.Subject = Subject
            Dim body As New BodyBuilder()
            For Each f In files
                body.Attachments.Add(f)
            Next
            msg.Body = body.ToMessageBody()
            Return New Mail(msg)
        End Function

        ''' <summary>Reads a message from its EML text (one character a byte, as the IMAP client gives it).</summary>
        Public Function CreateFromEml(eml As String) As IMail
            Using ms As New MemoryStream(System.Text.Encoding.GetEncoding(28591).GetBytes(eml))
                Return New Mail(MimeMessage.Load(ms))
            End Using
        End Function
    End Class
End Namespace
