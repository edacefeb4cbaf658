' Stand-in for Chilkat.Crypt2 (ChilkatDotNet4), as the card-number conversion uses it: a secret key
' made from a passphrase, and decryption of base64 text with Triple DES in CBC mode over the
' framework's TripleDESCryptoServiceProvider (zero IV, PKCS#7 padding).
Imports System.Security.Cryptography
Imports System.Text

Namespace Global.Chilkat

    Public Class Crypt2
        Private _key() As Byte = {}

        Public Property CryptAlgorithm As String = "3des"
        Public Property CipherMode As String = "cbc"
        Public Property KeyLength As Integer = 128
        Public Property EncodingMode As String = "base64"

        Public Function UnlockComponent(ByVal unlockCode As String) As Boolean
            Return True
        End Function

        ''' <summary>
        ''' A key of KeyLength bits made from the passphrase: its MD5 hash, followed by further MD5
        ''' hashes (of the previous hash and the passphrase) while more bytes are needed.
        ''' </summary>
        Public Function GenEncodedSecretKey(ByVal password As String, ByVal encoding As String) As String
            Dim pass() As Byte = System.Text.Encoding.Default.GetBytes(password)
            Dim key As New List(Of Byte), block() As Byte = {}
            Using md5 As MD5 = MD5.Create()
                Do While key.Count < KeyLength \ 8
                    block = md5.ComputeHash(block.Concat(pass).ToArray())
                    key.AddRange(block)
                Loop
            End Using
            Return Encode(key.Take(KeyLength \ 8).ToArray(), encoding)
        End Function

        Public Sub SetEncodedKey(ByVal keyStr As String, ByVal encoding As String)
            _key = Decode(keyStr, encoding)
        End Sub

        ''' <summary>Decrypts EncodingMode-encoded cipher text to a string; "" when it cannot.</summary>
        Public Function DecryptStringENC(ByVal encodedEncryptedData As String) As String
            Try
                Dim data() As Byte = Decode(encodedEncryptedData, EncodingMode)
                Using tdes As New TripleDESCryptoServiceProvider With {.Key = _key, .IV = New Byte(7) {},
                        .Mode = System.Security.Cryptography.CipherMode.CBC, .Padding = PaddingMode.PKCS7},
                      decryptor As ICryptoTransform = tdes.CreateDecryptor()
                    Return System.Text.Encoding.Default.GetString(decryptor.TransformFinalBlock(data, 0, data.Length))
                End Using
            Catch ex As Exception
                Return ""
            End Try
        End Function

        Private Shared Function Encode(ByVal bytes() As Byte, ByVal encoding As String) As String
            If encoding.ToLower() = "hex" Then Return BitConverter.ToString(bytes).Replace("-", "")
            Return Convert.ToBase64String(bytes)
        End Function

        Private Shared Function Decode(ByVal text As String, ByVal encoding As String) As Byte()
            If encoding.ToLower() = "hex" Then
                Return Enumerable.Range(0, text.Length \ 2).Select(Function(i) Convert.ToByte(text.Substring(i * 2, 2), 16)).ToArray()
            End If
            Return Convert.FromBase64String(text)
        End Function
    End Class

End Namespace
