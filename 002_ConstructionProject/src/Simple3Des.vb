Imports System
Imports System.Text
Imports System.IO
Imports System.Security.Cryptography

Public Class Simple3Des
    ''' <summary>
    ''' A single provider per instance holds the key and IV set in the constructor, and both
    ''' EncryptData and DecryptData use it.
    ''' </summary>
    Dim TripleDes As New TripleDESCryptoServiceProvider

    Sub New()
        ' The key text is the assembly name, so instances made this way in the same application
        ' derive the same key and can decrypt each other's output.
        MyClass.New(My.Application.Info.AssemblyName)
    End Sub

    Sub New(ByVal key As String)
        Try
            ' KeySize and BlockSize are in bits, so they are divided by 8. With the default
            ' 192-bit key this asks for 24 bytes, and the 64-bit block gives an 8-byte IV.
            Me.TripleDes.Key = TruncateHash(key, TripleDes.KeySize \ 8)
            Me.TripleDes.IV = TruncateHash("", TripleDes.BlockSize \ 8)
        Catch ex As Exception
            My.Application.Log.WriteException(ex)
        End Try
    End Sub

    Public Function EncryptData(ByVal plaintext As String) As String
        Try
            Dim plainbytes As Byte() = System.Text.Encoding.Unicode.GetBytes(plaintext)
            Dim ms As MemoryStream = New MemoryStream
            Dim cs As CryptoStream = New CryptoStream(ms, Me.TripleDes.CreateEncryptor, CryptoStreamMode.Write)
            cs.Write(plainbytes, 0, plainbytes.Length)
            ' Without this, the padded final block would never reach ms and the output would be
            ' cut short.
            cs.FlushFinalBlock()
            Return Convert.ToBase64String(ms.ToArray)
        Catch ex As Exception
            My.Application.Log.WriteException(ex)
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' DecryptData reverses EncryptData: Base64 to bytes, decrypt, then UTF-16 to text. Unlike
    ''' EncryptData, which logs and returns "", it logs and rethrows.
    ''' </summary>
    Public Function DecryptData(ByVal encryptedtext As String) As String
        Try
            Dim encryptedbytes As Byte() = Convert.FromBase64String(encryptedtext)
            Dim ms As MemoryStream = New MemoryStream
            Dim cs As CryptoStream = New CryptoStream(ms, Me.TripleDes.CreateDecryptor, CryptoStreamMode.Write)
            cs.Write(encryptedbytes, 0, encryptedbytes.Length)
            cs.FlushFinalBlock()
            Return System.Text.Encoding.Unicode.GetString(ms.ToArray)
        Catch ex As Exception
            My.Application.Log.WriteException(ex)
            Throw
        End Try
    End Function

    Private Shared Function TruncateHash(ByVal key As String, ByVal length As Integer) As Byte()
        Dim sha1 As New SHA1CryptoServiceProvider
        Dim keyBytes As Byte() = System.Text.Encoding.Unicode.GetBytes(key)
        Dim hash As Byte() = sha1.ComputeHash(keyBytes)
        ' SHA-1 yields 20 bytes. For 24 the array is padded with 4 zero bytes, and for 8 it keeps
        ' the first 8.
        ReDim Preserve hash(length - 1)
        Return hash
    End Function
End Class
