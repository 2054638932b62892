' Stand-in for SmartAccLibrary's SmartAccSecurity: TripleDES (CBC, PKCS7) of UTF-8 text, as base64.
Imports System.Security.Cryptography
Imports System.Text

Namespace SmartAccLibrary.SmartAcc.Security
    Public Class SmartAccSecurity
        Private ReadOnly FKey As Byte()
        Private ReadOnly FIV As Byte()

        Public Sub New(ByVal key As Byte(), ByVal iv As Byte())
            FKey = key
            FIV = iv
        End Sub

        Public Function Encrypt(ByVal text As String) As String
            Using des As TripleDES = TripleDES.Create()
                Using encryptor As ICryptoTransform = des.CreateEncryptor(FKey, FIV)
                    Dim data As Byte() = Encoding.UTF8.GetBytes(If(text, String.Empty))
                    Return Convert.ToBase64String(encryptor.TransformFinalBlock(data, 0, data.Length))
                End Using
            End Using
        End Function

        ''' <summary>Throws FormatException or CryptographicException when the text was not made by Encrypt with the same key.</summary>
        Public Function Decrypt(ByVal encryptedText As String) As String
            Using des As TripleDES = TripleDES.Create()
                Using decryptor As ICryptoTransform = des.CreateDecryptor(FKey, FIV)
                    Dim data As Byte() = Convert.FromBase64String(encryptedText)
                    Return Encoding.UTF8.GetString(decryptor.TransformFinalBlock(data, 0, data.Length))
                End Using
            End Using
        End Function
    End Class
End Namespace
