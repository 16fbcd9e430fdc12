' Static helpers for credentials: salted SHA-512 hashing returned as Base64, random salt and
' password generation drawn from a cryptographic random source, and invariant-culture date
' parsing.
Imports System.Text
Imports System.Xml.Serialization
Imports System.Security.Cryptography

Friend Class UserScr
    Private Shared iso As Encoding = Encoding.GetEncoding("ISO-8859-1")

    ''' <summary>
    ''' The salt is appended to the password before UTF-8 encoding, so the same pair always gives
    ''' the same 88-character Base64 string.
    ''' </summary>
    Public Shared Function Hash512(password As String, salt As String) As String
        Dim passwordBytes As Byte() = Encoding.UTF8.GetBytes(password + salt)

        'https://msdn.microsoft.com/en-us/library/system.security.cryptography.sha512(v=vs.110).aspx 
        Dim hash2 As SHA512 = New SHA512Managed()

        Dim hashedBytes As Byte() = hash2.ComputeHash(passwordBytes)
        Return Convert.ToBase64String(hashedBytes)
    End Function

    ''' <summary>
    ''' Builds a 100-character salt, each character picked independently from CharSet through
    ''' SecureNext.
    ''' </summary>
    Public Shared Function CreateRandomSalt() As String
        Dim CharSet As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz0123456789!@#$%^&*()_+=][}{<>"
        Dim salt As String = ""

        Dim sb As New StringBuilder
        Dim rndNumber As Integer
        For i = 1 To 100
            rndNumber = SecureNext(0, CharSet.Length)
            salt += CharSet.Substring(rndNumber, 1)
        Next i

        Return salt
    End Function

    ''' <summary>
    ''' Returns Nothing when parsing fails, including for null or empty input.
    ''' </summary>
    Public Shared Function getdate(ByVal DateString As String) As Nullable(Of Date)
        Dim d As DateTime
        If DateTime.TryParse(DateString, Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None, d) Then
            Return d
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Returned as a StringBuilder, so callers call ToString to get the 10-character password.
    ''' </summary>
    Public Shared Function CreatePwd() As StringBuilder
        Dim CharSet As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ0123456789" & "ABCDEFGHIJKLMNOPQRSTUVWXYZ".ToLower
        Dim sb As New StringBuilder
        Dim rndNumber As Integer
        For i = 1 To 10
            rndNumber = SecureNext(0, CharSet.Length)
            sb.Append(CharSet.Substring(rndNumber, 1))
        Next i

        Return sb
    End Function

    ''' <summary>
    ''' Maps four random bytes to the range from minValue up to but excluding maxValue, by taking an
    ''' unsigned 32-bit value modulo the range width. For example, a value of 125 with a width of 62
    ''' gives 1. maxValue must exceed minValue.
    ''' </summary>
    Private Shared Function SecureNext(minValue As Integer, maxValue As Integer) As Integer
        Dim bytes(3) As Byte
        Using rng As New RNGCryptoServiceProvider()
            rng.GetBytes(bytes)
        End Using
        Return minValue + CInt(BitConverter.ToUInt32(bytes, 0) Mod CUInt(maxValue - minValue))
    End Function

End Class
