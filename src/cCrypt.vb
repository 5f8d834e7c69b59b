Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Ver- und Entschlüsselt das Proxy-Passwort der Clientkonfiguration (TripleDES, Base64).
''' </summary>
Public Class cCrypt
    ''' <summary>
    ''' The key is the 16-byte MD5 hash of a fixed phrase, which TripleDES accepts as a two-part
    ''' key, so every installation derives the same key.
    ''' </summary>
    Private Shared ReadOnly schluessel As Byte() = New MD5CryptoServiceProvider().ComputeHash(Encoding.UTF8.GetBytes("Tarifrechner Proxy"))

    Private Shared Function transform(daten As Byte(), verschluesseln As Boolean) As Byte()
        Using des As New TripleDESCryptoServiceProvider()
            des.Key = schluessel
            des.IV = New Byte(7) {}
            Dim t As ICryptoTransform = If(verschluesseln, des.CreateEncryptor(), des.CreateDecryptor())
            ' With the default CBC mode and PKCS7 padding the result is padded to a multiple of 8
            ' bytes: 5 bytes of text give 8, and exactly 8 bytes give 16.
            Return t.TransformFinalBlock(daten, 0, daten.Length)
        End Using
    End Function

    Public Shared Function Encrypt(text As String) As String
        Return Convert.ToBase64String(transform(Encoding.UTF8.GetBytes(text), True))
    End Function

    Public Shared Function Decrypt(text As String) As String
        Return Encoding.UTF8.GetString(transform(Convert.FromBase64String(text), False))
    End Function
End Class
