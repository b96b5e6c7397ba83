' eDCrypt: the file encryption that dradaRio and its setup cytaVik share for the program's
' database files. The file is encrypted with AES; the key and IV come from the password the
' caller passes. The output length is always a multiple of 16 bytes, so the two halves that
' dradaRioSplitDataBase cuts it into are of equal length.
Imports System.IO
Imports System.Security.Cryptography

Namespace eDCrypt
    Public Class eDCrypt
        Private Shared ReadOnly eDSalt As Byte() = {&H65, &H44, &H43, &H72, &H79, &H70, &H74, &H21}

        Public Sub eDEncryptFile(ByVal eDInputFile As String, ByVal eDOutputFile As String, ByVal eDPassword As String)
            eDTransformFile(eDInputFile, eDOutputFile, eDPassword, True)
        End Sub

        Public Sub eDDecryptFile(ByVal eDInputFile As String, ByVal eDOutputFile As String, ByVal eDPassword As String)
            eDTransformFile(eDInputFile, eDOutputFile, eDPassword, False)
        End Sub

        Private Sub eDTransformFile(ByVal eDInputFile As String, ByVal eDOutputFile As String, ByVal eDPassword As String, ByVal eDEncrypt As Boolean)
            Using eDKey As New Rfc2898DeriveBytes(eDPassword, eDSalt, 1000), eDAes As Aes = Aes.Create()
                eDAes.Key = eDKey.GetBytes(32)
                eDAes.IV = eDKey.GetBytes(16)
                Dim eDTransform As ICryptoTransform = If(eDEncrypt, eDAes.CreateEncryptor(), eDAes.CreateDecryptor())
                Using eDIn As New FileStream(eDInputFile, FileMode.Open, FileAccess.Read),
                      eDOut As New FileStream(eDOutputFile, FileMode.Create, FileAccess.Write),
                      eDCryptStream As New CryptoStream(eDOut, eDTransform, CryptoStreamMode.Write)
                    eDIn.CopyTo(eDCryptStream)
                End Using
            End Using
        End Sub
    End Class
End Namespace
