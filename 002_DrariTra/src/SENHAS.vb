Imports System.Security.Cryptography
Imports System.Text

Public Class Senhas
    Private Const chaveSenha As String = "CHAVE_SENHA_PLACEHOLDER"
    ''' <summary>
    ''' The provider is shared across calls, so Key and Mode are reassigned on every call before any
    ''' transform runs.
    ''' </summary>
    Private Shared valTripleDES As New TripleDESCryptoServiceProvider()
    Private Shared valMD5 As New MD5CryptoServiceProvider()

    Public Shared Function calculaMD5(ByVal value As String) As Byte()
        Dim byteArquivo As Byte() = System.Text.Encoding.ASCII.GetBytes(value)
        Return valMD5.ComputeHash(byteArquivo)
    End Function

    Public Shared Function criptografa(ByVal wc_string As String, ByVal wc_addchave As String) As String
        'bloco td + catch responsável por capturar erros na criptografia
        Try

            ' The key is the 16-byte MD5 of the caller's extra key followed by the class constant,
            ' so descriptografa needs the same wc_addchave.
            valTripleDES.Key = calculaMD5(wc_addchave + chaveSenha)
            valTripleDES.Mode = CipherMode.ECB

            ' ASCII turns non-ASCII characters into '?', and those characters do not survive a
            ' round trip.
            Dim bytesRemessa As Byte() = System.Text.Encoding.ASCII.GetBytes(wc_string)
            Return Convert.ToBase64String(valTripleDES.CreateEncryptor().TransformFinalBlock(bytesRemessa, 0, bytesRemessa.Length))

        Catch ex As Exception
            Return String.Empty
        End Try
    End Function

    Public Shared Function descriptografa(ByVal wc_string As String, ByVal wc_addchave As String) As String
        'bloco td + catch responsável por capturar erros na descriptografia'
        Try
            valTripleDES.Key = calculaMD5(wc_addchave + chaveSenha)
            valTripleDES.Mode = CipherMode.ECB

            Dim bytesRemessa As Byte() = Convert.FromBase64String(wc_string)
            Return System.Text.Encoding.ASCII.GetString(valTripleDES.CreateDecryptor().TransformFinalBlock(bytesRemessa, 0, bytesRemessa.Length))
        Catch ex As Exception
            ' A bad Base64 string or a wrong key comes back as String.Empty instead of an
            ' exception.
            Return String.Empty
        End Try
    End Function
End Class
