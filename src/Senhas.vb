Imports System.Security.Cryptography

Public Class Senhas
    Const chaveSenha As String = "CHAVE_SENHA_PLACEHOLDER"
    Shared valTripleDES As New TripleDESCryptoServiceProvider 'valor utilizado para o algoritmo tripleDES
    Shared valMD5 As New MD5CryptoServiceProvider

    Public Shared Function calculaMD5(ByVal value As String) As Byte()
        Dim wl_str As Byte() = System.Text.Encoding.ASCII.GetBytes(value)
        Return valMD5.ComputeHash(wl_str)
    End Function

    Public Shared Function criptografa(ByVal wc_string As String, ByVal wc_addchave As String) As String
        Try

            ' The key is set on the shared provider and used at once, under its lock, so that two
            ' threads with different keys cannot mix them.
            SyncLock valTripleDES
                'atribui o valor da senha
                valTripleDES.Key = calculaMD5(wc_addchave + chaveSenha)
                'atribui o algoritmo a tripleDes
                valTripleDES.Mode = CipherMode.ECB
                'pega a partir da string passada
                Dim key As Byte() = System.Text.Encoding.ASCII.GetBytes(wc_string)
                'converte a string
                Using encrypt As ICryptoTransform = valTripleDES.CreateEncryptor()
                    criptografa = Convert.ToBase64String(encrypt.TransformFinalBlock(key, 0, key.Length))
                End Using
            End SyncLock

        Catch ex As Exception
            criptografa = String.Empty
        End Try
    End Function

    Public Shared Function descriptografa(ByVal wc_string As String, ByVal wc_addchave As String) As String
        Try
            SyncLock valTripleDES
                'atribui o valor da senha
                valTripleDES.Key = calculaMD5(wc_addchave + chaveSenha)
                'atribui o algoritmo a tripleDes
                valTripleDES.Mode = CipherMode.ECB
                'converte a string
                Dim key As Byte() = System.Convert.FromBase64String(wc_string)
                'retorna o valor convertido
                Using decrypt As ICryptoTransform = valTripleDES.CreateDecryptor()
                    descriptografa = System.Text.Encoding.ASCII.GetString(decrypt.TransformFinalBlock(key, 0, key.Length))
                End Using
            End SyncLock
        Catch ex As Exception
            descriptografa = String.Empty
        End Try
    End Function

End Class
