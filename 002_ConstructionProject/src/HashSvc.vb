' Computes SHA-1 digests of a string's UTF-16 bytes, a 16-byte cut of that digest, and an
' uppercase hex form of any byte array.
Imports System.Security.Cryptography
Imports System.Text

Class HashSvc
    ''' <summary>
    ''' Keeps the first 16 of the 20 SHA-1 bytes.
    ''' </summary>
    Public Shared Function Hash16(value As String) As Byte()
        Dim hash As Byte() = HashSvc.Hash(value)
        Dim result As Byte() = New Byte(15) {}
        Array.Copy(hash, result, 16)
        Return result
    End Function

    Public Shared Function Hash(value As String) As Byte()
        Dim input As String = value
        Dim ByteSourceText As Byte() = New UnicodeEncoding().GetBytes(input)
        Dim Md5 As New SHA1Managed()

        Dim ByteHash As Byte() = Md5.ComputeHash(ByteSourceText)

        Return ByteHash
    End Function

    Public Shared Function HexString(HashValue As Byte()) As String
        Dim result As String = ""

        For Each b As Byte In HashValue
            ' Hex gives one digit for values below 16, so the padding turns 10 into 0A and keeps
            ' two characters per byte.
            result += Hex(b).ToUpper().PadLeft(2, "0"c)
        Next

        Return result
    End Function

End Class
