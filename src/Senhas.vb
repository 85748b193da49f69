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

            'atribui o valor da senha
            valTripleDES.Key = calculaMD5(wc_addchave + chaveSenha)
            'atribui o algoritmo a tripleDes
            valTripleDES.Mode = CipherMode.ECB
            'pega a partir da string passada
            Dim key As Byte() = System.Text.Encoding.ASCII.GetBytes(wc_string)
            'converte a string
            criptografa = Convert.ToBase64String(valTripleDES.CreateEncryptor().TransformFinalBlock(key, 0, key.Length))

        Catch ex As Exception
            criptografa = String.Empty
        End Try
    End Function

    Public Shared Function descriptografa(ByVal wc_string As String, ByVal wc_addchave As String) As String
        Try
            'atribui o valor da senha
            valTripleDES.Key = calculaMD5(wc_addchave + chaveSenha)
            'atribui o algoritmo a tripleDes
            valTripleDES.Mode = CipherMode.ECB
            'converte a string
            Dim key As Byte() = System.Convert.FromBase64String(wc_string)
            'retorna o valor convertido
            descriptografa = System.Text.Encoding.ASCII.GetString(valTripleDES.CreateDecryptor().TransformFinalBlock(key, 0, key.Length))
        Catch ex As Exception
            descriptografa = String.Empty
        End Try
    End Function

End Class
