' Stand-in for the mail-sending client of the mail library (MailLibrary.SMTP): the framework's
' SMTP client (host, port, Timeout, Credentials, EnableSsl) with one call that sends a message
' with files attached.
Imports System.Net.Mail

Namespace MailLibrary

    Public Class SMTP
        Inherits SmtpClient

        Public Sub New(host As String, port As Integer)
            MyBase.New(host, port)
        End Sub

        ''' <summary>
        ''' Sends a message with the given subject and no text from fromAddress to toAddress, each
        ''' file of files attached; empty slots of files are skipped.
        ''' </summary>
        Public Sub SendNewMsg(subject As String, toAddress As String, fromAddress As String, files As String())
            Using msg As New MailMessage(fromAddress, toAddress)
                msg.Subject = subject
                msg.Body = String.Empty
                If files IsNot Nothing Then
                    For Each f As String In files
                        If Not String.IsNullOrEmpty(f) Then msg.Attachments.Add(New Attachment(f))
                    Next
                End If
                Send(msg)
            End Using
        End Sub
    End Class

End Namespace
