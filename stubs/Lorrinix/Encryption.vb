' Stand-in for the maker's Lorrinix.Common Encryption class (the program's ICE object): AES
' encryption of short texts (the SQL user and password kept in the settings file). The AES key is
' derived (PBKDF2) from the pass key given to each call together with the instance key; each result
' is a random IV followed by the cipher text, as Base64, so it is safe inside the XML settings file.
Imports System.Security.Cryptography
Imports System.Text

Namespace Global.Lorrinix

    Public Class Encryption

        Public Event LogMessage As EventHandler(Of LorrinixLogEventArgs)
        Public Event LogException As EventHandler(Of LorrinixExceptionEventArgs)

        Private ReadOnly m_Salt As Byte()

        Public Sub New(key As String)
            Using sha As SHA256 = SHA256.Create()
                m_Salt = sha.ComputeHash(Encoding.UTF8.GetBytes(If(key, String.Empty)))
            End Using
        End Sub

        Private Function CreateAes(passKey As String) As Aes
            Dim a As Aes = Aes.Create()
            Using kdf As New Rfc2898DeriveBytes(If(passKey, String.Empty), m_Salt, 10000)
                a.Key = kdf.GetBytes(32)
            End Using
            Return a
        End Function

        Public Function Encrypt(plainText As String, passKey As String) As String
            Try
                Using a As Aes = CreateAes(passKey)
                    a.GenerateIV()
                    Dim data As Byte() = Encoding.UTF8.GetBytes(If(plainText, String.Empty))
                    Using enc As ICryptoTransform = a.CreateEncryptor()
                        Dim cipher As Byte() = enc.TransformFinalBlock(data, 0, data.Length)
                        Return Convert.ToBase64String(a.IV.Concat(cipher).ToArray())
                    End Using
                End Using
            Catch ex As Exception
                RaiseEvent LogException(Me, New LorrinixExceptionEventArgs(ex, "Encrypt"))
                Return String.Empty
            End Try
        End Function

        ''' <summary>The inverse of Encrypt with the same pass key. Text that does not decrypt gives
        ''' String.Empty and a LogException event.</summary>
        Public Function Decrypt(cipherText As String, passKey As String) As String
            Try
                Dim all As Byte() = Convert.FromBase64String(cipherText)
                Using a As Aes = CreateAes(passKey)
                    a.IV = all.Take(16).ToArray()
                    Using dec As ICryptoTransform = a.CreateDecryptor()
                        Return Encoding.UTF8.GetString(dec.TransformFinalBlock(all, 16, all.Length - 16))
                    End Using
                End Using
            Catch ex As Exception
                RaiseEvent LogException(Me, New LorrinixExceptionEventArgs(ex, "Decrypt"))
                Return String.Empty
            End Try
        End Function

    End Class

End Namespace
