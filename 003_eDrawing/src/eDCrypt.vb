Imports System.IO
Imports System.Security.Cryptography

Namespace Global.eDCrypt
    ''' <summary>
    ''' File encryption with a password: AES with a key derived from the password (PBKDF2) and a
    ''' random salt and IV, which lead the encrypted file.
    ''' </summary>
    Public Class eDCrypt
        ''' <summary>
        ''' An encrypted file is a 16-byte salt, a 16-byte IV, then the ciphertext; the key comes
        ''' from PBKDF2 with 10000 iterations.
        ''' </summary>
        Private Const eDSaltSize As Integer = 16, eDIterations As Integer = 10000

        Public Sub eDEncryptFile(eDSourceFile As String, eDTargetFile As String, eDPassword As String)
            Dim eDSalt(eDSaltSize - 1) As Byte
            Using eDRandom = RandomNumberGenerator.Create()
                eDRandom.GetBytes(eDSalt)
            End Using
            ' Aes.Create defaults to CBC with PKCS7 padding, so the 13-byte text "PANEL GA 415V"
            ' becomes one 16-byte block and a 48-byte file.
            Using eDAes = eDCreateAes(eDPassword, eDSalt), eDTarget = File.Create(eDTargetFile)
                eDAes.GenerateIV()
                ' Salt and IV are written in clear before the CryptoStream starts, so decryption
                ' can read them back from the same file.
                eDTarget.Write(eDSalt, 0, eDSalt.Length)
                eDTarget.Write(eDAes.IV, 0, eDAes.IV.Length)
                ' Disposing the CryptoStream writes the final padded block; without it the output
                ' would be cut short.
                Using eDCryptoStream As New CryptoStream(eDTarget, eDAes.CreateEncryptor(), CryptoStreamMode.Write), eDSource = File.OpenRead(eDSourceFile)
                    eDSource.CopyTo(eDCryptoStream)
                End Using
            End Using
        End Sub

        Public Sub eDDecryptFile(eDSourceFile As String, eDTargetFile As String, eDPassword As String)
            Using eDSource = File.OpenRead(eDSourceFile)
                Dim eDSalt(eDSaltSize - 1) As Byte, eDIV(15) As Byte
                ' A file shorter than 32 bytes is refused before any key is derived.
                If eDSource.Read(eDSalt, 0, eDSalt.Length) <> eDSalt.Length OrElse eDSource.Read(eDIV, 0, eDIV.Length) <> eDIV.Length Then
                    Throw New CryptographicException("Not an encrypted file")
                End If
                Using eDAes = eDCreateAes(eDPassword, eDSalt)
                    ' The same password and stored salt derive the same key; a different password
                    ' gives a different key and no readable output.
                    eDAes.IV = eDIV
                    Using eDCryptoStream As New CryptoStream(eDSource, eDAes.CreateDecryptor(), CryptoStreamMode.Read), eDTarget = File.Create(eDTargetFile)
                        eDCryptoStream.CopyTo(eDTarget)
                    End Using
                End Using
            End Using
        End Sub

        Private Shared Function eDCreateAes(eDPassword As String, eDSalt As Byte()) As Aes
            Dim eDAes = Aes.Create()
            Using eDKey As New Rfc2898DeriveBytes(eDPassword, eDSalt, eDIterations)
                ' 32 bytes gives a 256-bit AES key.
                eDAes.Key = eDKey.GetBytes(32)
            End Using
            Return eDAes
        End Function
    End Class
End Namespace
