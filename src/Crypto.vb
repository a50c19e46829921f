Option Explicit On

Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Symmetric encryption of the passwords kept in the settings. The key text is hashed to the
''' provider's key and IV; the result is Base64 so it can be stored as a setting.
''' </summary>
Public Class Crypto
    Public Enum Providers
        DES
    End Enum

    Private m_algorithm As SymmetricAlgorithm

    Public Sub New(ByVal provider As Providers)
        m_algorithm = New DESCryptoServiceProvider
    End Sub

    Public Function Encrypt(ByVal text As String, ByVal key As String) As String
        Dim data() As Byte = Encoding.UTF8.GetBytes(text)
        Return Convert.ToBase64String(m_algorithm.CreateEncryptor(MakeKey(key, 0), MakeKey(key, 8)).TransformFinalBlock(data, 0, data.Length))
    End Function

    Public Function Decrypt(ByVal text As String, ByVal key As String) As String
        If text = "" Then Return ""
        Dim data() As Byte = Convert.FromBase64String(text)
        Return Encoding.UTF8.GetString(m_algorithm.CreateDecryptor(MakeKey(key, 0), MakeKey(key, 8)).TransformFinalBlock(data, 0, data.Length))
    End Function

    Private Function MakeKey(ByVal key As String, ByVal offset As Integer) As Byte()
        Dim hash() As Byte = MD5.Create().ComputeHash(Encoding.UTF8.GetBytes(key))
        Dim part(7) As Byte
        Array.Copy(hash, offset, part, 0, 8)
        Return part
    End Function
End Class
