Imports System.Security.Cryptography
Imports System.IO
Imports System.Text

''' <summary>
''' Key and IV are derived from strings by SHA1. Any instance built from the same key text can read
''' the output.
''' </summary>
Public Class Simple3Des

    Private TripleDes As New Security.Cryptography.TripleDESCryptoServiceProvider

    ''' <summary>
    ''' Stored passwords decrypt only while the assembly name stays the same.
    ''' </summary>
    Sub New()
        ' Initialize the crypto provider with the key of default value
        Me.New(My.Application.Info.AssemblyName)
    End Sub

    Sub New(ByVal key As String)
        ' Initialize the crypto provider with the key of your choice
        Try
            ' KeySize is 192 bits, so 24 bytes are needed. The 20-byte SHA1 hash is padded with 4
            ' zero bytes by ReDim Preserve.
            TripleDes.Key = TruncateHash(key, TripleDes.KeySize \ 8)
            ' The IV is fixed, so the same plaintext and key always give the same ciphertext.
            TripleDes.IV = TruncateHash("", TripleDes.BlockSize \ 8)
        Catch ex As Exception
            My.Application.Log.WriteException(ex)
        End Try
    End Sub

    Function EncryptData(ByVal plaintext As String) As String
        ' Convert the plaintext string to a byte array. 
        Try
            ' UTF-16 must match the encoding in DecryptData.
            Dim plaintextBytes() As Byte = Encoding.Unicode.GetBytes(plaintext)

            ' Create the stream.
            Dim ms As New System.IO.MemoryStream
            ' Create the encoder to write to the stream.
            Dim encStream As New CryptoStream(ms, _
                TripleDes.CreateEncryptor(), _
                System.Security.Cryptography.CryptoStreamMode.Write)

            ' Use the crypto stream to write the byte array to the stream.
            encStream.Write(plaintextBytes, 0, plaintextBytes.Length)
            ' Writes the padded last block. Without it, the stream lacks the final block.
            encStream.FlushFinalBlock()

            ' Convert the encrypted stream to a printable string.
            Return Convert.ToBase64String(ms.ToArray)
        Catch ex As Exception
            My.Application.Log.WriteException(ex)
        End Try
        ' Failures are logged and give "", which callers cannot tell apart from empty input.
        Return ""
    End Function

    Function DecryptData(ByVal encryptedtext As String) As String

        Try
            ' Convert the encrypted text string to a byte array. 
            Dim encryptedBytes() As Byte = Convert.FromBase64String(encryptedtext)

            ' Create the stream.
            Dim ms As New System.IO.MemoryStream
            ' Create the decoder to write to the stream.
            Dim decStream As New CryptoStream(ms, _
                TripleDes.CreateDecryptor(), _
                System.Security.Cryptography.CryptoStreamMode.Write)

            ' Use the crypto stream to write the byte array to the stream.
            decStream.Write(encryptedBytes, 0, encryptedBytes.Length)
            ' A wrong key or corrupt text fails here or in FromBase64String and ends as "".
            decStream.FlushFinalBlock()

            ' Convert the plaintext stream to a string. 
            Return Encoding.Unicode.GetString(ms.ToArray)
        Catch ex As Exception
            My.Application.Log.WriteException(ex)
        End Try
        Return ""

    End Function

    Private Function TruncateHash(ByVal key As String, _
                                  ByVal length As Integer) As Byte()

        Dim sha1 As New System.Security.Cryptography.SHA1CryptoServiceProvider
        ' Hash the key.  
        Dim keyBytes() As Byte = System.Text.Encoding.Unicode.GetBytes(key)
        Dim hash() As Byte = sha1.ComputeHash(keyBytes)
        ' Truncate or pad the hash.  
        ReDim Preserve hash(length - 1)
        Return hash

    End Function

End Class
