Imports System.Security.Cryptography
Imports System.Text

Public Class SenhasCopiaMembrosPrivados
    Private Const chaveSenha As String = "CHAVE_SENHA_PLACEHOLDER"
    Private Shared valTripleDES As New TripleDESCryptoServiceProvider
    Private Shared valMD5 As New MD5CryptoServiceProvider
    Public Shared Function calculaMD5(ByVal value As String) As Byte()
        Dim byt() As Byte = ASCIIEncoding.ASCII.GetBytes(value)
        Return valMD5.ComputeHash(byt)
    End Function

    Public Shared Function criptografa(ByVal wc_string As String, ByVal wc_addchave As String) As String
        Try
            SyncLock valTripleDES
                valTripleDES.Key = calculaMD5(wc_addchave + chaveSenha)
                valTripleDES.Mode = CipherMode.ECB

                Dim byt As Byte() = ASCIIEncoding.ASCII.GetBytes(wc_string)
                Using encrypt As ICryptoTransform = valTripleDES.CreateEncryptor()
                    Dim retorno As Byte() = encrypt.TransformFinalBlock(byt, 0, byt.Length)
                    Return Convert.ToBase64String(retorno)
                End Using
            End SyncLock
        Catch ex As Exception
            Return String.Empty
        End Try
    End Function
    Public Shared Function descriptografa(ByVal wc_string As String, ByVal wc_addchave As String) As String
        Try
            SyncLock valTripleDES
                valTripleDES.Key = calculaMD5(wc_addchave + chaveSenha)
                valTripleDES.Mode = CipherMode.ECB

                Dim byt As Byte() = Convert.FromBase64String(wc_string)
                Using encrypt As ICryptoTransform = valTripleDES.CreateDecryptor()
                    Dim retorno As Byte() = encrypt.TransformFinalBlock(byt, 0, byt.Length)
                    Return ASCIIEncoding.ASCII.GetString(retorno)
                End Using
            End SyncLock
        Catch ex As Exception
            Return String.Empty
        End Try
    End Function
End Class
