' Checks whether a string looks like an email address. The domain part is first converted to its
' ASCII (IDN) form, and then the whole string is matched against a single address pattern. Both
' regex steps run under timeouts, and a timeout counts as a failed check.
Imports System.Globalization
Imports System.Text.RegularExpressions

Public Class RegexUtilities

    ''' <summary>
    ''' Set by DomainMapper during the replace and read right after it, so it is reset at the start
    ''' of every check.
    ''' </summary>
    Dim invalid As Boolean = False

    Public Function IsValidEmail(strIn As String) As Boolean

        invalid = False
        If String.IsNullOrEmpty(strIn) Then
            Return False
        End If

        ' Use IdnMapping class to convert Unicode domain names.
        Try
            strIn = Regex.Replace(strIn, "(@)(.+)$", AddressOf Me.DomainMapper, RegexOptions.None, TimeSpan.FromMilliseconds(200))
        Catch e As RegexMatchTimeoutException
            Return False
        End Try

        If invalid Then
            Return False
        End If

        ' Return true if strIn is in valid e-mail format.
        Try
            Return Regex.IsMatch(strIn, "^(?(" & ControlChars.Quote & ")(" & ControlChars.Quote & ".+?(?<!\\)" & ControlChars.Quote & "@)|(([0-9a-z]((\.(?!\.))|[-!#\$%&'\*\+/=\?\^`\{\}\|~\w])*)(?<=[0-9a-z])@))(?(\[)(\[(\d{1,3}\.){3}\d{1,3}\])|(([0-9a-z][-\w]*[0-9a-z]*\.)+[a-z0-9][\-a-z0-9]{0,22}[a-z0-9]))$", RegexOptions.IgnoreCase, TimeSpan.FromMilliseconds(250))
        Catch e As RegexMatchTimeoutException
            Return False
        End Try
    End Function

    Private Function DomainMapper(match As Match) As String
        ' IdnMapping class with default property values.
        Dim idn As New IdnMapping()

        ' The pattern matches from the first @, so group 2 is everything after it; for "a@b@c" it
        ' is "b@c".
        Dim domainName As String = match.Groups(2).Value
        Try
            domainName = idn.GetAscii(domainName)
        Catch e As ArgumentException
            invalid = True
        End Try
        Return match.Groups(1).Value + domainName
    End Function
End Class
