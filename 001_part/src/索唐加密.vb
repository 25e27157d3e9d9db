Imports System.Security.Cryptography
Imports System.Text
''' <summary>
''' Hashes a string's UTF-8 bytes with SHA-1 and returns the 20-byte digest as Base64 text.
''' </summary>
Module 索唐加密
    Public Function mySHA(ByVal SourceStr As String) As String
        Dim Hash As SHA1 = New SHA1CryptoServiceProvider
        Dim SourceBytes As Byte() = Encoding.UTF8.GetBytes(SourceStr)
        Dim EncryptBytes As Byte() = Hash.ComputeHash(SourceBytes)
        Hash.Clear()
        ' Twenty bytes always encode to 28 characters ending in one "=".
        Return Convert.ToBase64String(EncryptBytes)
    End Function
End Module
