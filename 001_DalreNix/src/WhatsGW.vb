' Sends a text message through the WhatsGW HTTP API and reports the outcome as a short status
' string. enviar_whatsapp_gwapi normalizes the destination number and posts a JSON body. It then
' passes the reply to retorna_resposta, which turns it into a DataSet that the sender checks for a
' success result.
Imports RestSharp
Imports Newtonsoft.Json
Imports System.Net
Namespace DalreNix
Module WhatsGW

    ''' <summary>
    ''' Returns "999" when the reply does not signal success, the code from Rotinas.strzeron(0, 3)
    ''' on success, and "XXX - " plus the error text on a WebException; other exceptions are not
    ''' caught here. The contact number keeps only its digits and gets 55 in front, so "(11)
    ''' 1234-5678" becomes "551112345678".
    ''' </summary>
    Public Function enviar_whatsapp_gwapi(ByVal wc_apikey As String, ByVal wc_phonenumber As String, ByVal wc_fone As String, ByVal wc_mensagem As String) As String
        Dim wc_retorno_envio As String = "999"
        Dim wd_resposta As New DataSet
        wc_fone = Rotinas.conteudo_string_caracteres_validos(wc_fone, "0123456789")
        wc_fone = "55" & wc_fone
        Try
            ' The endpoint comes from the urlWhatsGW app setting, with the service's public
            ' address used when that setting is absent.
            Dim url As String = If(System.Configuration.ConfigurationManager.AppSettings("urlWhatsGW"), "https://app.whatsgw.com.br/api/WhatsGw/Send")
            Dim request As WebClient = New WebClient
            request.Headers.Add("Content-Type", "application/json")
            ' Only the message body goes through JsonConvert.ToString, which quotes and escapes
            ' it; the other values are inserted as given.
            Dim dados As String = "{""apikey"" : """ & wc_apikey & """," &
                """phone_number"" : """ & wc_phonenumber & """," &
                """contact_phone_number"" : """ & wc_fone & """," &
                """message_custom_id"" : ""seuid""," &
                """message_type"" : ""text""," &
                """message_body"" : " & JsonConvert.ToString(wc_mensagem) & "}"
            Dim encoding As New System.Text.UTF8Encoding()
            Dim contentBytes As Byte() = encoding.GetBytes(dados)
            Dim resposta As Byte() = request.UploadData(url, "POST", contentBytes)
            Dim string_resposta As String
            string_resposta = System.Text.Encoding.UTF8.GetString(resposta)
            wd_resposta = retorna_resposta(string_resposta)
            ' These nested checks only find a result of "success" when retorna_resposta built its
            ' one-row table; any other reply leaves the status at "999".
            If wd_resposta.Tables.Count <> 0 Then
                If wd_resposta.Tables.Contains("Rootobject") Then
                    If wd_resposta.Tables("Rootobject").Rows.Count <> 0 Then
                        If wd_resposta.Tables("Rootobject").Columns.Contains("result") Then
                            If wd_resposta.Tables("Rootobject").Rows(0).Item("result") = "success" Then
                                wc_retorno_envio = Rotinas.strzeron(0, 3)
                            End If
                        End If
                    End If
                End If
            End If
        Catch ex As WebException
            wc_retorno_envio = "XXX - " & Err.Description
        End Try
        Return wc_retorno_envio
    End Function


    ''' <summary>
    ''' Does not parse the JSON. If the text contains "success" anywhere, it returns a DataSet whose
    ''' one-row Rootobject table has result set to "success"; otherwise, or on any exception, the
    ''' DataSet is empty.
    ''' </summary>
    Public Function retorna_resposta(ByVal wc_json As String) As DataSet
        Dim wd_retorno As New DataSet
        Try
            If verificar_texto_existe_string(wc_json, "success") Then
                criar_tabela("Rootobject", wd_retorno, True)
                wd_retorno.Tables("Rootobject").Columns.Add("result")
                wd_retorno.Tables("Rootobject").Rows.Add()
                wd_retorno.Tables("Rootobject").Rows(0).Item("result") = "success"
            End If
        Catch ex As Exception
        End Try
        Return wd_retorno
    End Function


End Module
End Namespace
