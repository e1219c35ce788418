Imports System.Security.Cryptography
Imports System.Text
Namespace DalreNix
Public Class Senhas

    Private Const chaveSenha = "CHAVE_SENHA_PLACEHOLDER"
    Private Shared valTripleDES As New TripleDESCryptoServiceProvider
    Private Shared valMD5 As New MD5CryptoServiceProvider
    Public Shared Function calculaMD5(ByVal value As String) As Byte()
        Dim valData() As Byte = Encoding.ASCII.GetBytes(value)
        Return valMD5.ComputeHash(valData)
    End Function


    '' Funçao para criptografar uma string no módulo TripleDES
    Public Shared Function criptografa(ByVal wc_string As String, ByVal wc_addchave As String) As String
        Try
            ' ' Definindo a chave secreta e o modo de criptografia
            valTripleDES.Key = calculaMD5(wc_addchave & chaveSenha)
            valTripleDES.Mode = CipherMode.ECB

            '' Convertendo a string para ser criptografada
            Dim valBuffer() As Byte = Encoding.ASCII.GetBytes(wc_string)

            ' ' Retornando a string criptografada
            Return Convert.ToBase64String(valTripleDES.CreateEncryptor().TransformFinalBlock(valBuffer, 0, valBuffer.Length))
        Catch ex As Exception
            Return String.Empty
        End Try
    End Function


    '' Funçao para descriptografar uma string no módulo TripleDES
    Public Shared Function descriptografa(ByVal wc_string As String, ByVal wc_addchave As String) As String
        Try
            ' ' Definindo a chave secreta e o modo de criptografia
            valTripleDES.Key = calculaMD5(wc_addchave & chaveSenha)
            valTripleDES.Mode = CipherMode.ECB

            '' Convertendo a string para ser descriptografada
            Dim valBuffer() As Byte = Convert.FromBase64String(wc_string)

            ' ' Retornando a string descriptografada
            Return Encoding.ASCII.GetString(valTripleDES.CreateDecryptor().TransformFinalBlock(valBuffer, 0, valBuffer.Length))
        Catch ex As Exception
            Return String.Empty
        End Try
    End Function
End Class
End Namespace
