Imports System.Globalization
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text
Imports System.Text.RegularExpressions

''' <summary>
''' Encrypts text with Triple DES in CBC mode and exchanges all keys, IVs and ciphertext as hex
''' strings. Text is encoded as UTF-16 before encryption and decoded the same way after decryption.
''' One shared provider serves both key generation and the transforms.
''' </summary>
Class Des3

    Private Shared actionKey As String = "<3DES_KEY_HEX_48_CHARS>"
    ''' <summary>
    ''' These are the key and IV used by the one-argument overloads. HexToBytes turns each pair of
    ''' hex characters into one byte, so this 16-character IV yields 8 bytes, which is one Triple
    ''' DES block.
    ''' </summary>
    Private Shared actionIv As String = "A7CA9DAE9DF08C02"


    ''' <summary>
    ''' GenerateKey and GenerateIV overwrite this provider's own Key and IV. Encrypt and Decrypt
    ''' pass an explicit key and IV to CreateEncryptor and CreateDecryptor, so generated values
    ''' never change their output.
    ''' </summary>
    Private Shared des3Provider As New TripleDESCryptoServiceProvider()

    Shared Sub New()
        ' Transforms created later inherit this mode and the provider's default PKCS7 padding, so
        ' ciphertext always comes in whole 8-byte blocks.
        des3Provider.Mode = CipherMode.CBC
    End Sub
    ''' <summary>
    ''' With the default 192-bit key size, this returns 24 random bytes as 48 hex characters, ready
    ''' to pass as the key argument of Encrypt.
    ''' </summary>
    Public Shared Function GenerateKey() As String
        des3Provider.GenerateKey()
        Return BytesToHex(des3Provider.Key)
    End Function
    Public Shared Function GenerateIV() As String
        des3Provider.GenerateIV()
        Return BytesToHex(des3Provider.IV)
    End Function
    ''' <summary>
    ''' Upper- and lower-case digits are both accepted. The input needs an even length and only hex
    ''' digits, because any other character makes Byte.Parse throw.
    ''' </summary>
    Private Shared Function HexToBytes(hex As String) As Byte()
        Dim res As Byte() = New Byte(hex.Length / 2 - 1) {}
        Dim i As Integer = 0
        While i < hex.Length / 2
            Dim current As String = hex.Substring(i * 2, 2)
            res(i) = Byte.Parse(current, NumberStyles.HexNumber)
            i += 1
        End While
        Return res
    End Function
    ''' <summary>
    ''' Writes each byte as two upper-case digits, so {10, 255} becomes "0AFF".
    ''' </summary>
    Private Shared Function BytesToHex(bytes As Byte()) As String
        Dim res As New StringBuilder()
        For i As Integer = 0 To bytes.Length - 1
            res.AppendFormat("{0:X2}", bytes(i))
        Next
        Return res.ToString()
    End Function

    ''' <summary>
    ''' Each character becomes 2 bytes. For example, "AB" gives 4 bytes, which are padded to one
    ''' 8-byte block and returned as 16 hex characters. An empty string still yields one full
    ''' padding block.
    ''' </summary>
    Public Shared Function Encrypt(data As String, key As String, iv As String) As String
        Dim dataByte As Byte() = Encoding.Unicode.GetBytes(data)
        Dim keyByte As Byte() = HexToBytes(key)
        Dim ivByte As Byte() = HexToBytes(iv)
        Dim ms As New MemoryStream()
        Dim crStream As New CryptoStream(ms, des3Provider.CreateEncryptor(keyByte, ivByte), CryptoStreamMode.Write)
        crStream.Write(dataByte, 0, dataByte.Length)
        ' The padded final block is written only here, so this call must come before ms.ToArray.
        ' ToArray still works after Close has closed the memory stream.
        crStream.FlushFinalBlock()
        crStream.Close()
        Return BytesToHex(ms.ToArray())
    End Function

    ''' <summary>
    ''' If the key, IV or data are wrong, the padding check in FlushFinalBlock can throw. The
    ''' Finally block closes the stream anyway before the exception propagates.
    ''' </summary>
    Public Shared Function Decrypt(data As String, key As String, iv As String) As String
        Dim dataByte As Byte() = HexToBytes(data)
        Dim keyByte As Byte() = HexToBytes(key)
        Dim ivByte As Byte() = HexToBytes(iv)
        Dim ms As New MemoryStream()
        Dim crStream As New CryptoStream(ms, des3Provider.CreateDecryptor(keyByte, ivByte), CryptoStreamMode.Write)
        Try
            crStream.Write(dataByte, 0, dataByte.Length)
            crStream.FlushFinalBlock()
        Finally
            crStream.Close()
        End Try
        ' Decodes as UTF-16 to mirror the encoding used in Encrypt.
        Return Encoding.Unicode.GetString(ms.ToArray())
    End Function

    Public Shared Function Encrypt(data As String) As String
        Return Encrypt(data, actionKey, actionIv)
    End Function

    Public Shared Function Decrypt(data As String) As String
        Return Decrypt(data, actionKey, actionIv)
    End Function
End Class

''' <summary>
''' Marks ciphertext with a fixed hex prefix so that Decrypt can tell encrypted strings apart from
''' plain ones and pass plain values through unchanged.
''' </summary>
Class CryptManager
    Private Shared prefix As String = "1E04C72491BC8A8D"
    ''' <summary>
    ''' Requires one or more complete pairs of hex digits, so an empty string or an odd length
    ''' fails.
    ''' </summary>
    Private Shared Function StringIsHex(str As String) As Boolean
        Dim regex = New Regex("^([A-Fa-f0-9]{2})+$")
        Return regex.IsMatch(str)
    End Function
    ''' <summary>
    ''' The prefix on its own does not count as encrypted, because at least one hex pair must follow
    ''' it.
    ''' </summary>
    Private Shared Function IsEncrypted(str As String) As Boolean
        If str.StartsWith(prefix) AndAlso StringIsHex(str.Substring(prefix.Length)) Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' In VB, Nothing compares equal to String.Empty, so both are returned as they are. Encrypting
    ''' them therefore never adds the prefix.
    ''' </summary>
    Friend Shared Function Encrypt(ByVal str As String) As String
        If str <> String.Empty Then
            Return prefix & Des3.Encrypt(str)
        Else
            Return str
        End If
    End Function

    ''' <summary>
    ''' Any string that is not prefix plus hex comes back unchanged, so stored values may be either
    ''' plain or encrypted. Passing Nothing makes StartsWith throw.
    ''' </summary>
    Friend Shared Function Decrypt(ByVal str As String) As String
        If IsEncrypted(str) Then
            Return Des3.Decrypt(str.Substring(prefix.Length))
        Else
            Return str
        End If
    End Function
End Class


''' <summary>
''' Class for encrypting and decrypting strings
''' </summary>
Public NotInheritable Class Crypto3Des
    Implements IDisposable
    ''' <summary>
    ''' The triple DES provider
    ''' </summary>
    Private TripleDes As TripleDESCryptoServiceProvider
    ''' <summary>
    ''' Dispose of the provider
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Clearing the field makes a second Dispose do nothing. Any later Encrypt or Decrypt call
        ' then fails on the missing provider.
        If TripleDes IsNot Nothing Then
            TripleDes.Dispose()
            TripleDes = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Initialize the key and IV
    ''' </summary>
    ''' <param name="key">The key to use</param>
    Public Sub New(key As String)
        TripleDes = New TripleDESCryptoServiceProvider()
        'Truncate the key to the length it can handle
        TripleDes.Key = TruncateHash(key, TripleDes.KeySize \ 8)
        ' The IV is hashed from an empty string, so it is identical for every instance and only
        ' the key depends on the argument.
        TripleDes.IV = TruncateHash("", TripleDes.BlockSize \ 8)
    End Sub

    ''' <summary>
    ''' Truncates the key based on the hash
    ''' </summary>
    ''' <param name="key">Key to truncate</param>
    ''' <param name="length">Length to truncate to</param>
    ''' <returns>The truncated key</returns>
    Private Shared Function TruncateHash(key As String, length As Integer) As Byte()
        Dim sha1 = New SHA1CryptoServiceProvider()
        ' Hash The Key
        Dim keyBytes As Byte() = Encoding.Unicode.GetBytes(key)
        ' SHA-1 produces 20 bytes. For the 24-byte key (KeySize 192 \ 8), ReDim Preserve appends 4
        ' zero bytes; for the 8-byte IV, it keeps the first 8 bytes.
        Dim hash As Byte() = sha1.ComputeHash(keyBytes)
        ' Truncate or Pad The Hash
        ReDim Preserve hash(length - 1)
        Return hash
    End Function


    ''' <summary>
    ''' The output is Base64 rather than hex, so it cannot be read by Des3 or CryptManager. For
    ''' example, "AB" becomes 8 ciphertext bytes, which is 12 Base64 characters.
    ''' </summary>
    Public Function Encrypt(plaintext As String) As String
        ' Convert The Plaintext string To A Byte Array 
        Dim plaintextBytes As Byte() = Encoding.Unicode.GetBytes(plaintext)
        ' Create The Stream 
        Dim ms As New System.IO.MemoryStream()
        ' Create The Encryptor
        Dim encStream As New CryptoStream(ms, TripleDes.CreateEncryptor(), CryptoStreamMode.Write)
        encStream.Write(plaintextBytes, 0, plaintextBytes.Length)
        encStream.FlushFinalBlock()
        encStream.Close()
        Return Convert.ToBase64String(ms.ToArray())
    End Function

    ''' <summary>
    ''' Text that is not valid Base64 makes FromBase64String throw before any decryption starts.
    ''' </summary>
    Public Function Decrypt([encryptedtext] As String) As String
        ' Convert The Encrypted Text String To A Byte Array 
        Dim encryptedBytes As Byte() = Convert.FromBase64String(encryptedtext)
        ' Create The Stream 
        Dim ms As New System.IO.MemoryStream()
        ' Create The Decryptor 
        Dim decStream As New CryptoStream(ms, TripleDes.CreateDecryptor(), CryptoStreamMode.Write)
        Try
            decStream.Write(encryptedBytes, 0, encryptedBytes.Length)
            decStream.FlushFinalBlock()
        Finally
            decStream.Close()
        End Try
        Return Encoding.Unicode.GetString(ms.ToArray())
    End Function
End Class
