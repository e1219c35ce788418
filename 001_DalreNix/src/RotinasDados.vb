' Provides the shared data-access, messaging and printing routines that the point-of-sale forms
' call. Most functions build a SqlCommand on the shared cnLoja or cnTransmissao connection and
' fill a new DataTable or DataSet. On failure they clear its columns or tables instead of
' throwing. Remote lookups branch on wc_tipoacesso: "D" uses WebServiceLocal, anything else uses a
' SOAP client pointed at wc_cnWeb, and both are wrapped between exibir_aguardando and
' fechar_aguardando. Promotion checks report through the shared stPromocao structure. Printing
' takes two steps: a popular_* function turns order rows into a dsImpressao dataset, then an
' imprimir_* function binds it to a DevExpress report, sets which sections show, and previews or
' prints it.
Imports System.IO
Imports DevExpress.XtraReports.UI

Namespace DalreNix
Module RotinasDados
    ''' <summary>
    ''' Returns a status code from the chosen sender. "ZZZ" means the API path is disabled or an
    ''' unexpected exception escaped. Otherwise the sender's own code comes back: "000" after a
    ''' completed POST, or "XXX - " plus the error text after a web failure. wl_enviolocal picks
    ''' enviar_sms_zenvia_api_local, otherwise enviar_sms_comtele_api_local is used. wc_senha is
    ''' passed as the API token and wc_usuario as the sender field.
    ''' </summary>
    Public Function enviarSMS(wc_usuario As String, wc_senha As String, wc_fone As String, wc_mensagem As String, wl_enviolocal As Boolean, wl_smsapi As Boolean) As String

        enviarSMS = "ZZZ"
        ' With the API path switched off the user is warned and nothing is sent.
        If wl_smsapi = False Then
            Call mensagem("Atenção!", "Envio via DLL não disponível.")
            Return "ZZZ"
        End If

        'usar api para ambiente local
        Try
            ' Strips every non-digit and then prefixes the country code 55. For example, "(11)
            ' 2345-6789" becomes "1123456789" and is sent as "551123456789". A number that already
            ' starts with 55 is still prefixed.
            wc_fone = conteudo_string_caracteres_validos(wc_fone, "0123456789")
            wc_fone = "55" + wc_fone

            If wl_enviolocal Then
                enviarSMS = enviar_sms_zenvia_api_local(wc_fone, wc_mensagem, wc_senha, wc_usuario)
            Else
                enviarSMS = enviar_sms_comtele_api_local(wc_fone, wc_mensagem, wc_senha, wc_usuario)
            End If

            Exit Function
        Catch ex As Exception
            ' Exceptions other than the WebException each sender catches for itself end up here
            ' and map to the same "ZZZ" code as a disabled API.
            enviarSMS = "ZZZ"
            Exit Function
        End Try
    End Function
    ''' <summary>
    ''' Posts one text message as JSON, with the token in the X-API-TOKEN header. Returns "000" once
    ''' UploadData completes without a WebException, and "XXX - " plus the error description
    ''' otherwise. The reply content does not affect the result; only whether the POST throws
    ''' decides it.
    ''' </summary>
    Public Function enviar_sms_zenvia_api_local(wc_fone As String, wc_msg As String, wc_token As String, wc_remetente As String) As String
        enviar_sms_zenvia_api_local = ""
        ' The urlZenvia app setting replaces the default endpoint. If(...) falls back only when
        ' the setting is absent (Nothing), not when it is an empty string.
        Dim apiUrl As String = If(Configuration.ConfigurationManager.AppSettings("urlZenvia"), "https://api.zenvia.com/v2/channels/sms/messages")
        Dim apiToken As String = Trim(wc_token)
        Dim remetente As String = Trim(wc_remetente)
        Dim destinatario As String = wc_fone
        Dim mensagem As String = wc_msg

        ' Crie um objeto WebClient para enviar a solicitação à API
        Dim client As New System.Net.WebClient()

        ' Defina o protocolo de segurança para TLS 1.2 (ou superior, se necessário)
        System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12

        ' The TLS 1.2 setting just made on ServicePointManager is process-wide, so it also governs
        ' every later connection in the application. Content-Type is set explicitly because
        ' UploadData sends the raw bytes without declaring a type.
        client.Headers.Add("Content-Type", "application/json")
        client.Headers.Add("X-API-TOKEN", apiToken)

        ' Corpo da solicitação em formato JSON
        Dim requestBody As String = "{""from"":""" & remetente & """,""to"":""" & destinatario & """,""contents"":[{""type"":""text"",""text"":" & Newtonsoft.Json.JsonConvert.ToString(mensagem) & "}]}"

        ' Converta o corpo da solicitação em bytes
        Dim requestBodyBytes As Byte() = System.Text.Encoding.UTF8.GetBytes(requestBody)

        ' The message text goes through JsonConvert.ToString, which quotes and escapes it, so
        ' accents, quotes and line breaks in it still produce valid JSON in the UTF-8 body. Only
        ' WebException is caught here; any other exception propagates to enviarSMS.
        Try
            ' Faça a solicitação POST e obtenha a resposta
            Dim responseBytes As Byte() = client.UploadData(apiUrl, "POST", requestBodyBytes)

            ' Converta a resposta em uma string
            Dim responseBody As String = System.Text.Encoding.UTF8.GetString(responseBytes)

            enviar_sms_zenvia_api_local = "000"
        Catch ex As System.Net.WebException
            ' Err.Description carries the message of the caught WebException, for example a
            ' rejected token or an unreachable host, so callers can show it after the "XXX - "
            ' prefix.
            enviar_sms_zenvia_api_local = "XXX - " & Err.Description
        End Try
    End Function
    ''' <summary>
    ''' Follows the same flow as enviar_sms_zenvia_api_local, with three differences: the token goes
    ''' in an auth-key header, the body is a flat object with Sender, Receivers and Content, and
    ''' Receivers carries the single phone number as a string. Return codes are the same: "000" on a
    ''' completed POST, "XXX - " plus the error text on a WebException.
    ''' </summary>
    Public Function enviar_sms_comtele_api_local(wc_fone As String, wc_msg As String, wc_token As String, wc_remetente As String) As String
        enviar_sms_comtele_api_local = ""
        ' The urlComtele app setting replaces the default endpoint whenever it is present.
        Dim apiUrl As String = If(Configuration.ConfigurationManager.AppSettings("urlComtele"), "https://sms.comtele.com.br/api/v2/send")
        Dim apiToken As String = Trim(wc_token)
        Dim remetente As String = Trim(wc_remetente)
        Dim destinatario As String = wc_fone
        Dim mensagem As String = wc_msg

        ' Crie um objeto WebClient para enviar a solicitação à API
        Dim client As New System.Net.WebClient()

        ' Defina o protocolo de segurança para TLS 1.2 (ou superior, se necessário)
        System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12

        client.Headers.Add("Content-Type", "application/json")
        client.Headers.Add("auth-key", apiToken)

        ' Corpo da solicitação em formato JSON
        Dim requestBody As String = "{""Sender"":""" & remetente & """,""Receivers"":""" & destinatario & """,""Content"":" & Newtonsoft.Json.JsonConvert.ToString(wc_msg) & "}"

        ' Converta o corpo da solicitação em bytes
        Dim requestBodyBytes As Byte() = System.Text.Encoding.UTF8.GetBytes(requestBody)

        Try
            ' Faça a solicitação POST e obtenha a resposta
            Dim responseBytes As Byte() = client.UploadData(apiUrl, "POST", requestBodyBytes)

            ' Converta a resposta em uma string
            Dim responseBody As String = System.Text.Encoding.UTF8.GetString(responseBytes)

            enviar_sms_comtele_api_local = "000"
        Catch ex As System.Net.WebException
            enviar_sms_comtele_api_local = "XXX - " & Err.Description
        End Try
    End Function
    ''' <summary>
    ''' Asks the remote service to record a cash-back message for a customer code and phone, with a
    ''' message type code. Returns False if the service call throws, or if the first returned row
    ''' has vf False. In every other case the initial True is returned.
    ''' </summary>
    Public Function registrar_mensagem_cash_back(wn_codigo As Integer, wc_celular As String, wn_codtipomsg As Integer) As Boolean
        registrar_mensagem_cash_back = True
        Dim tb As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                Call exibir_aguardando()
                tb = WebServiceLocal.CB_RegistrarNovaMensagem(wn_wregcliente, wn_codigo, wc_celular, wn_codtipomsg)
            Catch ex As Exception
                registrar_mensagem_cash_back = False
            Finally
                Call fechar_aguardando()
            End Try
        Else
            Try
                Call exibir_aguardando()
                ' A new SOAP client is created per call and its endpoint is replaced with
                ' wc_cnWeb. The configured server is therefore used, not the address from the
                ' client configuration.
                Dim wsnet As New webLordaNor.ServiceNVSoapClient
                Try
                    wsnet.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    tb = wsnet.CB_RegistrarNovaMensagem(wn_wregcliente, wn_codigo, wc_celular, wn_codtipomsg)
                Finally
                    ' Abort in Finally tears down the channel right after the single call, whether
                    ' it succeeded or threw. This pattern repeats for every remote call in this
                    ' module.
                    wsnet.Abort()
                End Try
            Catch ex As Exception
                registrar_mensagem_cash_back = False
            Finally
                Call fechar_aguardando()
            End Try
        End If
        ' A failed call returns before the row check, because tb is then still the empty table
        ' created above and has no row 0.
        If registrar_mensagem_cash_back = False Then Return False
        ' The service reports success through the boolean vf column of its first row. When it is
        ' True, control reaches End Function and the initial True is returned.
        If tb.Rows(0)("vf") = False Then Return False
    End Function
    ''' <summary>
    ''' Returns True as soon as any row has operacao "E". Returns False for an empty table or when
    ''' no row matches.
    ''' </summary>
    Public Function pedido_tem_troca(tb As DataTable) As Boolean
        pedido_tem_troca = False
        Dim i As Integer
        For i = 0 To tb.Rows.Count - 1
            With tb.Rows(i)
                If .Item("operacao") = "E" Then
                    Return True
                End If
            End With
        Next
    End Function
    ''' <summary>
    ''' Shows an image stored as bytes in the logo picture on frmIncial. DBNull returns False
    ''' without touching the picture. Any other value returns True, even when decoding fails and the
    ''' picture is cleared instead.
    ''' </summary>
    Public Function carregar_logo(logo As Object) As Boolean
        If IsDBNull(logo) Then
            Return False
        End If
        Dim byteLogo() As Byte
        Dim ms As IO.MemoryStream
        Dim bm As Bitmap

        Try
            ' DirectCast requires the value to already be a Byte(); any other type throws, lands
            ' in the Catch and clears the picture.
            byteLogo = DirectCast(logo, Byte())
            ms = New IO.MemoryStream(byteLogo)
            ' The MemoryStream stays open because a GDI+ Bitmap built from a stream needs that
            ' stream for as long as the bitmap is used.
            bm = New Bitmap(ms)
            frmIncial.pctLogo710x355.Image = bm
        Catch ex As Exception
            frmIncial.pctLogo710x355.Image = Nothing
            frmIncial.pctLogo710x355.Refresh()
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Writes the logo column of every parametros row, since the update has no WHERE. An empty path
    ''' stores DBNull, which clears the logo; otherwise the file's bytes from retorna_byte are
    ''' stored. Returns True on success. On a database failure it reports through erro_comum and
    ''' returns False.
    ''' </summary>
    Public Function gravar_logo(wc_arquivo As String) As Boolean

        Dim Cmd As New SqlClient.SqlCommand
        Cmd.Connection = cnLoja
        Cmd.CommandText = "update parametros set logo=@plogo"
        Cmd.Parameters.Add("plogo", SqlDbType.Image)
        If wc_arquivo = "" Then
            Cmd.Parameters("plogo").Value = DBNull.Value
        Else
            ' retorna_byte runs before the Try, so a missing or locked file throws to the caller
            ' rather than being reported by erro_comum.
            Cmd.Parameters("plogo").Value = retorna_byte(wc_arquivo)
        End If

        Try
            ' abrir_cnSQL and fechar_cn bracket each statement so the shared connection is not
            ' left open between calls. The same open–execute–close pattern recurs throughout this
            ' module.
            Call abrir_cnSQL(cnLoja)
            Cmd.ExecuteNonQuery()
            Call fechar_cn(cnLoja)
            gravar_logo = True
        Catch ex As Exception
            Call erro_comum(Err.Description)
            Call fechar_cn(cnLoja)
            gravar_logo = False
        End Try

    End Function
    ''' <summary>
    ''' Reads a whole file into a byte array sized from FileInfo.Length. The length passes through
    ''' Convert.ToInt32, so a file of 2 GB or more raises an OverflowException. A zero-length file
    ''' gives ArquivoByte(-1), which is an empty array.
    ''' </summary>
    Public Function retorna_byte(wc_nomearquivo) As Object
        Dim fs As FileStream = New FileStream(wc_nomearquivo, FileMode.Open, FileAccess.Read)
        Dim Info As New System.IO.FileInfo(wc_nomearquivo)
        Dim LongArquivo As Long = Info.Length
        Dim TamanhoArquivo As Long
        TamanhoArquivo = Convert.ToInt32(LongArquivo)
        ' VB array bounds are inclusive, so the upper bound is the file length minus one and the
        ' array holds exactly the file's bytes.
        Dim ArquivoByte(TamanhoArquivo - 1) As Byte
        fs.Read(ArquivoByte, 0, TamanhoArquivo)
        fs.Close()
        Return ArquivoByte

    End Function
    ''' <summary>
    ''' Refreshes the queue and fiscal-status panel on frmIncial from local tables. The pending
    ''' venda_fila count drives the progress bar, the loja flag drives the On-Line/Off-Line label,
    ''' and the counts from nfce_offline, nfce_offlineerro and nfce_limbo fill their labels.
    ''' Warnings appear when the oldest offline document is 12 hours old or more, when any offline
    ''' error exists, and when stNFCe.validadePFX is within 15 days or already past. Database errors
    ''' are swallowed and the defaults below are shown instead. It always returns True.
    ''' </summary>
    Public Function acerta_barra_fila() As Boolean
        ' -1 marks a queue count that was not read. If the first query fails it stays -1 and is
        ' written to the bar unchanged.
        Dim wn_offline As Integer = -1
        Dim wl_statusoffline As Boolean = False
        ' Both dates default to today so the labels and the hour difference have a value when the
        ' queries never run.
        Dim wdt_DataInicioOffLine As Date = Today()
        Dim wn_qtdregistrosoffline As Integer = 0
        Dim wn_qtdregistrosofflineerro As Integer = 0
        Dim wn_qtdregistroslimboerro As Integer = 0
        Dim wdt_dataregistrooffline As Date = Today()

        Dim cColaEsperaContador As New SqlClient.SqlCommand
        cColaEsperaContador.Connection = cnLoja
        cColaEsperaContador.CommandText = "select count(codigo) as registrosfila from venda_fila"
        Dim cStatusOffLine As New SqlClient.SqlCommand
        cStatusOffLine.Connection = cnLoja
        cStatusOffLine.CommandText = "select NFCeOffLine,NFCeOffLineInicio from loja"
        Dim cQtdOffline As New SqlClient.SqlCommand
        cQtdOffline.Connection = cnLoja
        cQtdOffline.CommandText = "select count(codigo) from nfce_offline"
        Dim cQtdOfflineErro As New SqlClient.SqlCommand
        cQtdOfflineErro.Connection = cnLoja
        cQtdOfflineErro.CommandText = "select count(codigo) from nfce_offlineerro"
        Dim cQtdLimboErro As New SqlClient.SqlCommand
        cQtdLimboErro.Connection = cnLoja
        cQtdLimboErro.CommandText = "select count(codigo) from nfce_limbo"
        Dim cDataOfflineErro As New SqlClient.SqlCommand
        cDataOfflineErro.Connection = cnLoja
        cDataOfflineErro.CommandText = "select top 1 dtemissao from nfce_offline order by dtemissao"
        Try
            Call abrir_cnSQL(cnLoja)
            ' ExecuteScalar returns the count as an Object, which VB converts to Integer on
            ' assignment.
            wn_offline = cColaEsperaContador.ExecuteScalar
            Dim drOff As SqlClient.SqlDataReader
            drOff = cStatusOffLine.ExecuteReader
            ' Only the first loja row is used. The start date is read only while the offline flag
            ' is on. If the flag is on and the date is NULL, GetDateTime throws, and the remaining
            ' counts keep their zero defaults.
            If drOff.Read Then
                wl_statusoffline = drOff.GetBoolean(0)
                If wl_statusoffline = True Then
                    wdt_DataInicioOffLine = drOff.GetDateTime(1)
                End If
            End If
            ' The reader must be closed before the next ExecuteScalar, because a connection
            ' without MARS cannot run another command while a reader is open on it.
            drOff.Close()
            wn_qtdregistrosoffline = cQtdOffline.ExecuteScalar
            wn_qtdregistrosofflineerro = cQtdOfflineErro.ExecuteScalar
            wn_qtdregistroslimboerro = cQtdLimboErro.ExecuteScalar
            ' The oldest emission date is fetched only when offline rows exist. With zero rows the
            ' scalar would be Nothing and the today default is kept.
            If wn_qtdregistrosoffline <> 0 Then
                wdt_dataregistrooffline = cDataOfflineErro.ExecuteScalar
            End If
            Call fechar_cn(cnLoja)
        Catch ex As Exception
            Call fechar_cn(cnLoja)
        End Try
        If wn_offline <> -1 Then
            ' The bar position is capped at 100, so 250 queued rows show the same as 100. An
            ' unread count of -1 passes through uncapped.
            If wn_offline > 100 Then wn_offline = 100
        End If
        frmIncial.barraComunicacao.Position = wn_offline
        If wl_statusoffline Then
            frmIncial.lblStatusNFCe.Text = "Off-Line"
            frmIncial.lblStatusNFCe.ForeColor = Color.Red
            ' The date is joined with &, so it appears in the current culture's default
            ' date-and-time format.
            frmIncial.lblInicioOffLine.Text = "Desde: " & wdt_DataInicioOffLine
        Else
            frmIncial.lblStatusNFCe.Text = "On-Line"
            frmIncial.lblStatusNFCe.ForeColor = Color.Green
            frmIncial.lblInicioOffLine.Text = "Em operação"
        End If
        frmIncial.lblOffline.Text = wn_qtdregistrosoffline
        frmIncial.lblOfflineerro.Text = wn_qtdregistrosofflineerro
        frmIncial.lblLimbo.Text = wn_qtdregistroslimboerro

        'inicializar alertas
        frmIncial.fraAvisoOffLine.Visible = False
        ' Both alert frames and their labels are reset to the normal look first, so a warning from
        ' an earlier refresh disappears once its condition clears.
        frmIncial.lblOfflinedata.BackColor = Color.Transparent
        frmIncial.lblOfflinedata.ForeColor = Color.Black

        frmIncial.fraAvisoErroOffline.Visible = False
        frmIncial.lblOfflineerro.BackColor = Color.Transparent
        frmIncial.lblOfflineerro.ForeColor = Color.Black

        If wn_qtdregistrosoffline <> 0 Then
            frmIncial.lblOfflinedata.Text = "Desde: " & wdt_dataregistrooffline
            Dim iHours As Integer ' Time Difference in Hours
            ' Hours run from the oldest offline emission to now. An oldest document 36 hours old
            ' gives 36 and turns the label red with the alert frame shown. One issued 10 hours ago
            ' gives 10 and leaves the normal look.
            iHours = DateDiff(DateInterval.Hour, wdt_dataregistrooffline, Now)
            If iHours >= 12 Then
                frmIncial.lblOfflinedata.BackColor = Color.Red
                frmIncial.lblOfflinedata.ForeColor = Color.White
                frmIncial.fraAvisoOffLine.Visible = True
            End If
        Else
            frmIncial.lblOfflinedata.Text = ""
        End If

        ' Any row in nfce_offlineerro raises the error frame and turns its count label red; unlike
        ' offline documents, there is no age threshold.
        If wn_qtdregistrosofflineerro <> 0 Then
            frmIncial.fraAvisoErroOffline.Visible = True
            frmIncial.lblOfflineerro.BackColor = Color.Red
            frmIncial.lblOfflineerro.ForeColor = Color.White
        End If

        'certificado
        frmIncial.fraAvisoCertificado.Visible = False
        ' The comparison is against the type's default value, so an unset certificate date skips
        ' the certificate warning entirely.
        If stNFCe.validadePFX <> Nothing Then
            ' Days are counted from today to the expiry date. A result from 0 to 15 shows "Vence
            ' dia" and a negative one shows "Venceu dia". For example, an expiry 10 days ahead
            ' gives 10 and a warning, while one 20 days ahead gives 20 and no warning.
            Dim wn_dias As Integer = DateDiff(DateInterval.Day, Today, stNFCe.validadePFX)
            If wn_dias <= 15 And wn_dias >= 0 Then
                frmIncial.fraAvisoCertificado.Visible = True
                frmIncial.lblAvisoCertificado.Text = "Vence dia " & Format(stNFCe.validadePFX, "d")
            End If
            If wn_dias < 0 Then
                frmIncial.fraAvisoCertificado.Visible = True
                frmIncial.lblAvisoCertificado.Text = "Venceu dia " & Format(stNFCe.validadePFX, "d")
            End If
        End If

        Return True
    End Function
    ''' <summary>
    ''' Runs a batch of selects described by the rows of tbTabelas, using the column layout that
    ''' inserir_pedido_select writes. Returns one DataSet with a table per request, named by
    ''' tbretorno. Each row picks one of four filter shapes: a string key, no key, one integer key,
    ''' or two integer keys. If any request fails, every table is removed, so the caller gets either
    ''' all results or an empty DataSet.
    ''' </summary>
    Public Function carrega_lista_tabelas(tbTabelas As DataTable) As DataSet
        carrega_lista_tabelas = New DataSet
        Dim adapterDados As SqlClient.SqlDataAdapter
        Dim i As Integer
        Dim wc_order As String = ""
        Dim wc_campo As String
        Dim wc_campo2 As String
        Dim Cmd As New SqlClient.SqlCommand
        Cmd.Connection = cnLoja
        Try
            For i = 0 To tbTabelas.Rows.Count - 1
                With tbTabelas.Rows(i)
                    ' criar_tabela adds the named target table first, so the Fill at the end of
                    ' the iteration has a table to load into.
                    Call criar_tabela(.Item("tbretorno"), carrega_lista_tabelas, True)
                    ' One command object serves every request, so the previous row's parameters
                    ' are cleared before this row's are added.
                    Cmd.Parameters.Clear()
                    ' tborder is appended as raw text after "order by"; an empty value means no
                    ' ordering.
                    If .Item("tborder") = "" Then
                        wc_order = ""
                    Else
                        wc_order = " order by " & .Item("tborder")
                    End If

                    ' A non-empty campochavestring takes precedence over both integer keys. When
                    ' the key column contains a dot, the parameter name comes from
                    ' conteudo_linha_apostexto's result instead of the full column name, because
                    ' "@p" followed by a dotted name is not a valid parameter.
                    If .Item("campochavestring") <> "" Then
                        'existe parametro com string
                        If verificar_texto_existe_string(.Item("campochavestring"), ".") = True Then
                            wc_campo = conteudo_linha_apostexto(.Item("campochavestring"), ".")
                        Else
                            wc_campo = .Item("campochavestring")
                        End If

                        ' The column list, table and key names are spliced in from the request
                        ' row. Only the key value travels as a parameter, typed VarChar in this
                        ' branch.
                        Cmd.CommandText = "select " & .Item("campos") & " from " & .Item("tbselect") & " where " & .Item("campochavestring") & "=@p" & wc_campo & wc_order
                        Cmd.Parameters.Add("p" & wc_campo, SqlDbType.VarChar)
                        Cmd.Parameters("p" & wc_campo).Value = .Item("valorchavestring")
                    Else
                        ' An empty campochave gives an unfiltered select of the whole table,
                        ' ordered only if tborder was given.
                        If .Item("campochave") = "" Then
                            Cmd.CommandText = "select " & .Item("campos") & " from " & .Item("tbselect") & wc_order
                        Else
                            If .Item("campochave2") = "" Then
                                'existe parametro 
                                If verificar_texto_existe_string(.Item("campochave"), ".") = True Then
                                    wc_campo = conteudo_linha_apostexto(.Item("campochave"), ".")
                                Else
                                    wc_campo = .Item("campochave")
                                End If

                                Cmd.CommandText = "select " & .Item("campos") & " from " & .Item("tbselect") & " where " & .Item("campochave") & "=@p" & wc_campo & wc_order
                                ' Single integer key, bound as Int from valorchave.
                                ' inserir_pedido_select always stores a number, so it is the empty
                                ' campochave test above, not a zero value, that turns the filter
                                ' off.
                                Cmd.Parameters.Add("p" & wc_campo, SqlDbType.Int)
                                Cmd.Parameters("p" & wc_campo).Value = .Item("valorchave")
                            Else
                                'existe parametro 
                                If verificar_texto_existe_string(.Item("campochave"), ".") = True Then
                                    wc_campo = conteudo_linha_apostexto(.Item("campochave"), ".")
                                Else
                                    wc_campo = .Item("campochave")
                                End If
                                If verificar_texto_existe_string(.Item("campochave2"), ".") = True Then
                                    wc_campo2 = conteudo_linha_apostexto(.Item("campochave2"), ".")
                                Else
                                    wc_campo2 = .Item("campochave2")
                                End If

                                ' Two integer keys are joined with AND and bound from valorchave
                                ' and valorchave2. Each parameter name is derived from its own
                                ' column in the same way as the single-key case.
                                Cmd.CommandText = "select " & .Item("campos") & " from " & .Item("tbselect") & " where " & .Item("campochave") & "=@p" & wc_campo & " and " & .Item("campochave2") & "=@p" & wc_campo2 & wc_order
                                Cmd.Parameters.Add("p" & wc_campo, SqlDbType.Int)
                                Cmd.Parameters.Add("p" & wc_campo2, SqlDbType.Int)
                                Cmd.Parameters("p" & wc_campo).Value = .Item("valorchave")
                                Cmd.Parameters("p" & wc_campo2).Value = .Item("valorchave2")
                            End If
                        End If
                    End If
                    ' A fresh adapter wraps the shared command for each request. Fill opens and
                    ' closes cnLoja by itself when the connection is closed, so no explicit open
                    ' is needed here.
                    adapterDados = New SqlClient.SqlDataAdapter(Cmd)
                    adapterDados.Fill(carrega_lista_tabelas.Tables(.Item("tbretorno")))
                End With
            Next
        Catch ex As Exception
            ' Because every table is cleared on any failure, a caller cannot tell which request
            ' broke; it has to check whether the table it expects exists.
            carrega_lista_tabelas.Tables.Clear()
        End Try
    End Function
    ''' <summary>
    ''' Appends one request row to tb in the layout carrega_lista_tabelas reads, so tb must already
    ''' have all ten columns. Pass "" for unused key and order columns and 0 for unused integer
    ''' values. A non-empty campochavestring makes carrega_lista_tabelas ignore the integer keys.
    ''' </summary>
    Public Function inserir_pedido_select(tb As DataTable, wc_tbselect As String, wc_tbretorno As String, wc_campos As String, wc_campochave As String, wn_valorchave As Integer, wc_campochave2 As String, wn_valorchave2 As Integer, wc_tborder As String, wc_campochavestring As String, wc_valorchavestring As String) As Boolean
        tb.Rows.Add()
        ' Each assignment re-reads the last row index, which is always the row just added by
        ' Rows.Add().
        tb.Rows(tb.Rows.Count - 1).Item("tbselect") = wc_tbselect
        tb.Rows(tb.Rows.Count - 1).Item("tbretorno") = wc_tbretorno
        tb.Rows(tb.Rows.Count - 1).Item("campos") = wc_campos
        tb.Rows(tb.Rows.Count - 1).Item("campochave") = wc_campochave
        tb.Rows(tb.Rows.Count - 1).Item("valorchave") = wn_valorchave
        tb.Rows(tb.Rows.Count - 1).Item("campochave2") = wc_campochave2
        tb.Rows(tb.Rows.Count - 1).Item("valorchave2") = wn_valorchave2
        tb.Rows(tb.Rows.Count - 1).Item("tborder") = wc_tborder
        tb.Rows(tb.Rows.Count - 1).Item("campochavestring") = wc_campochavestring
        tb.Rows(tb.Rows.Count - 1).Item("valorchavestring") = wc_valorchavestring
        Return True
    End Function
    ''' <summary>
    ''' Returns every column of a table, sorted by one or two columns, in a DataTable named
    ''' "retorno". wc_ordem1 is required. If it is empty, "order by" has nothing after it, the
    ''' select fails, and the result comes back with no columns.
    ''' </summary>
    Public Function carrega_cadastro_padrao(wc_nometabela As String, wc_ordem1 As String, wc_ordem2 As String) As DataTable
        carrega_cadastro_padrao = New DataTable("retorno")
        Dim cComBuscaDados As New SqlClient.SqlCommand
        cComBuscaDados.Connection = cnLoja
        If wc_ordem2 = "" Then
            cComBuscaDados.CommandText = "select * from " & wc_nometabela & " order by " & wc_ordem1
        Else
            cComBuscaDados.CommandText = "select * from " & wc_nometabela & " order by " & wc_ordem1 & "," & wc_ordem2
        End If
        Dim adapterDados As SqlClient.SqlDataAdapter
        Try
            adapterDados = New SqlClient.SqlDataAdapter(cComBuscaDados)
            adapterDados.Fill(carrega_cadastro_padrao)
        Catch ex As Exception
            ' Clearing Columns instead of returning Nothing is this module's error signal. Callers
            ' such as popular_pedido_relatorio check the result with tb_Vazia before using it.
            carrega_cadastro_padrao.Columns.Clear()
        End Try
    End Function
    ''' <summary>
    ''' Works like carrega_cadastro_padrao but selects only the comma-separated columns in
    ''' wc_campos, for example "descricao" or "titulo_pedido,subtitulo_pedido".
    ''' </summary>
    Public Function carrega_cadastro_padrao_campos(wc_nometabela As String, wc_campos As String, wc_ordem1 As String, wc_ordem2 As String) As DataTable
        carrega_cadastro_padrao_campos = New DataTable("retorno")
        Dim cComBuscaDados As New SqlClient.SqlCommand
        cComBuscaDados.Connection = cnLoja
        If wc_ordem2 = "" Then
            cComBuscaDados.CommandText = "select " & wc_campos & " from " & wc_nometabela & " order by " & wc_ordem1
        Else
            cComBuscaDados.CommandText = "select " & wc_campos & " from " & wc_nometabela & " order by " & wc_ordem1 & "," & wc_ordem2
        End If
        Dim adapterDados As SqlClient.SqlDataAdapter
        Try
            adapterDados = New SqlClient.SqlDataAdapter(cComBuscaDados)
            adapterDados.Fill(carrega_cadastro_padrao_campos)
        Catch ex As Exception
            carrega_cadastro_padrao_campos.Columns.Clear()
        End Try
    End Function
    Public Function carrega_cadastro_padrao_int(wc_nometabela As String, wc_campo As String, wn_valor As Integer, Optional wc_ordem1 As String = "", Optional wc_ordem2 As String = "") As DataTable
        carrega_cadastro_padrao_int = New DataTable("retorno")
        Dim cComBuscaDados As New SqlClient.SqlCommand
        cComBuscaDados.Connection = cnLoja
        Dim wc_ordens As String = ""
        ' For example, wc_ordem1 "" with wc_ordem2 "codigo" skips the first two branches and gives
        ' " order by codigo".
        If wc_ordem1 <> "" And wc_ordem2 <> "" Then
            wc_ordens = " order by " & wc_ordem1 & "," & wc_ordem2
        Else
            If wc_ordem1 <> "" Then
                wc_ordens = " order by " & wc_ordem1
            Else
                If wc_ordem2 <> "" Then
                    wc_ordens = " order by " & wc_ordem2
                End If
            End If
        End If
        cComBuscaDados.CommandText = "select * from " & wc_nometabela & " where " & wc_campo & "=@pvalor" & wc_ordens
        cComBuscaDados.Parameters.Add("pvalor", SqlDbType.Int)
        cComBuscaDados.Parameters("pvalor").Value = wn_valor
        Dim adapterDados As SqlClient.SqlDataAdapter
        Try
            adapterDados = New SqlClient.SqlDataAdapter(cComBuscaDados)
            adapterDados.Fill(carrega_cadastro_padrao_int)
        Catch ex As Exception
            carrega_cadastro_padrao_int.Columns.Clear()
        End Try
    End Function
    ''' <summary>
    ''' Same as carrega_cadastro_padrao_int, but the value is bound as VarChar so it can match text
    ''' columns.
    ''' </summary>
    Public Function carrega_cadastro_padrao_string(wc_nometabela As String, wc_campo As String, wc_valor As String, Optional wc_ordem1 As String = "", Optional wc_ordem2 As String = "") As DataTable
        carrega_cadastro_padrao_string = New DataTable("retorno")
        Dim cComBuscaDados As New SqlClient.SqlCommand
        cComBuscaDados.Connection = cnLoja
        Dim wc_ordens As String = ""
        If wc_ordem1 <> "" And wc_ordem2 <> "" Then
            wc_ordens = " order by " & wc_ordem1 & "," & wc_ordem2
        Else
            If wc_ordem1 <> "" Then
                wc_ordens = " order by " & wc_ordem1
            Else
                If wc_ordem2 <> "" Then
                    wc_ordens = " order by " & wc_ordem2
                End If
            End If
        End If
        cComBuscaDados.CommandText = "select * from " & wc_nometabela & " where " & wc_campo & "=@pvalor" & wc_ordens
        cComBuscaDados.Parameters.Add("pvalor", SqlDbType.VarChar)
        cComBuscaDados.Parameters("pvalor").Value = wc_valor
        Dim adapterDados As SqlClient.SqlDataAdapter
        Try
            adapterDados = New SqlClient.SqlDataAdapter(cComBuscaDados)
            adapterDados.Fill(carrega_cadastro_padrao_string)
        Catch ex As Exception
            carrega_cadastro_padrao_string.Columns.Clear()
        End Try
    End Function
    Public Function carrega_cadastro_query_int(wc_query As String, wn_valor As Integer) As DataTable
        carrega_cadastro_query_int = New DataTable("retorno")
        Dim w As String = UCase(wc_query)
        Dim cComBuscaDados As New SqlClient.SqlCommand
        cComBuscaDados.Connection = cnLoja
        cComBuscaDados.CommandText = wc_query
        cComBuscaDados.Parameters.Add("pvalor", SqlDbType.Int)
        cComBuscaDados.Parameters("pvalor").Value = wn_valor
        Dim adapterDados As SqlClient.SqlDataAdapter
        Try
            adapterDados = New SqlClient.SqlDataAdapter(cComBuscaDados)
            adapterDados.Fill(carrega_cadastro_query_int)
        Catch ex As Exception
            carrega_cadastro_query_int.Columns.Clear()
        End Try
    End Function
    Public Function carrega_cadastro_query_int2(wc_query As String, wn_valor1 As Integer, wn_valor2 As Integer) As DataTable
        carrega_cadastro_query_int2 = New DataTable("retorno")
        Dim w As String = UCase(wc_query)
        Dim cComBuscaDados As New SqlClient.SqlCommand
        cComBuscaDados.Connection = cnLoja
        cComBuscaDados.CommandText = wc_query
        cComBuscaDados.Parameters.Add("pvalor1", SqlDbType.Int)
        cComBuscaDados.Parameters.Add("pvalor2", SqlDbType.Int)
        cComBuscaDados.Parameters("pvalor1").Value = wn_valor1
        cComBuscaDados.Parameters("pvalor2").Value = wn_valor2
        Dim adapterDados As SqlClient.SqlDataAdapter
        Try
            adapterDados = New SqlClient.SqlDataAdapter(cComBuscaDados)
            adapterDados.Fill(carrega_cadastro_query_int2)
        Catch ex As Exception
            carrega_cadastro_query_int2.Columns.Clear()
        End Try
    End Function
    ''' <summary>
    ''' Runs the given query text with no parameters at all; the caller builds the complete
    ''' statement.
    ''' </summary>
    Public Function carrega_cadastro_query(wc_query As String) As DataTable
        carrega_cadastro_query = New DataTable("retorno")
        Dim w As String = UCase(wc_query)
        Dim cComBuscaDados As New SqlClient.SqlCommand
        cComBuscaDados.Connection = cnLoja
        cComBuscaDados.CommandText = wc_query
        Dim adapterDados As SqlClient.SqlDataAdapter
        Try
            adapterDados = New SqlClient.SqlDataAdapter(cComBuscaDados)
            adapterDados.Fill(carrega_cadastro_query)
        Catch ex As Exception
            carrega_cadastro_query.Columns.Clear()
        End Try
    End Function
    ''' <summary>
    ''' Lists users that are active and active in the store, with a type code no higher than the
    ''' given maximum, excluding type 30. Rows for the given store or for store 0 are included,
    ''' sorted by user description. Because store 0 rows match any wn_codloja, they appear for every
    ''' store.
    ''' </summary>
    Public Function carrega_usuario_nivel(wn_codtipomaximo As Integer, wn_codloja As Integer) As DataTable
        carrega_usuario_nivel = New DataTable("retorno")
        Dim Cmd As New SqlClient.SqlCommand
        Cmd.Connection = cnLoja
        Cmd.CommandText = "select usuario.*,usuario_tipo.descricao as descricao_tipo from usuario inner join usuario_tipo on usuario.cod_tipo=usuario_tipo.codigo WHERE (ativo = 1) AND (ativoloja = 1) AND (cod_tipo <> 30) AND (cod_tipo <= @pcod_tipo) AND (cod_loja = @pcod_loja or cod_loja=0) ORDER BY usuario.descricao"
        Cmd.Parameters.Add("pcod_tipo", SqlDbType.Int)
        Cmd.Parameters.Add("pcod_loja", SqlDbType.Int)
        Cmd.Parameters("pcod_tipo").Value = wn_codtipomaximo
        Cmd.Parameters("pcod_loja").Value = wn_codloja
        Dim adapterDados As SqlClient.SqlDataAdapter
        Try
            adapterDados = New SqlClient.SqlDataAdapter(Cmd)
            adapterDados.Fill(carrega_usuario_nivel)
        Catch ex As Exception
            carrega_usuario_nivel.Columns.Clear()
        End Try
    End Function
    ''' <summary>
    ''' Loads the user rows whose description equals the fixed literal in the query, together with
    ''' their type description.
    ''' </summary>
    Public Function carrega_usuario_Velmerex() As DataTable
        carrega_usuario_Velmerex = New DataTable("retorno")
        Dim Cmd As New SqlClient.SqlCommand
        Cmd.Connection = cnLoja
        Cmd.CommandText = "SELECT usuario.*,usuario_tipo.descricao as descricao_tipo from usuario inner join usuario_tipo on usuario.cod_tipo=usuario_tipo.codigo where usuario.descricao='VELMEREX'"
        Dim adapterDados As SqlClient.SqlDataAdapter
        Try
            adapterDados = New SqlClient.SqlDataAdapter(Cmd)
            adapterDados.Fill(carrega_usuario_Velmerex)
        Catch ex As Exception
            carrega_usuario_Velmerex.Columns.Clear()
        End Try
    End Function
    ''' <summary>
    ''' Treats the database as empty only when marca has no rows. Any error, including a missing
    ''' table, reports it as not empty.
    ''' </summary>
    Public Function verifica_base_limpa() As Boolean
        verifica_base_limpa = True
        Dim Cmd As New SqlClient.SqlCommand
        Cmd.Connection = cnLoja
        Cmd.CommandText = "select top 1 descricao from marca"
        Dim dr As SqlClient.SqlDataReader
        Try
            Call abrir_cnSQL(cnLoja)
            dr = Cmd.ExecuteReader
            If dr.Read Then verifica_base_limpa = False
            Call fechar_cn(cnLoja)
        Catch ex As Exception
            Call fechar_cn(cnLoja)
            verifica_base_limpa = False
        End Try
    End Function
    ''' <summary>
    ''' Stores the given flag in pausa_comunicacao on every parametros row. em_comunicacao_banco
    ''' reads it back and treats "S" as true. Returns False when the update fails.
    ''' </summary>
    Public Function pausar_comunicacao(wc_simnao As String) As Boolean

        Dim Cmd2 As New SqlClient.SqlCommand
        Cmd2.Connection = cnLoja
        Cmd2.CommandText = "update parametros set pausa_comunicacao=@psimnao"
        Cmd2.Parameters.Add("psimnao", SqlDbType.VarChar)
        Cmd2.Parameters("psimnao").Value = wc_simnao

        Try
            Call abrir_cnSQL(cnLoja)
            Cmd2.ExecuteNonQuery()
            Call fechar_cn(cnLoja)
            pausar_comunicacao = True
        Catch ex As Exception
            Call fechar_cn(cnLoja)
            pausar_comunicacao = False
        End Try
    End Function
    ''' <summary>
    ''' Reads existe_transferencia from parametros over cnTransmissao and returns it. "N" is
    ''' returned if the connection or transaction cannot be started. A read failure is logged and
    ''' also leaves "N".
    ''' </summary>
    Public Function verifica_transferencia() As String
        verifica_transferencia = "N"
        Dim cVendaCabec As New SqlClient.SqlCommand
        cVendaCabec.Connection = cnTransmissao
        cVendaCabec.CommandText = "select existe_transferencia from parametros"
        Dim comTransacao As SqlClient.SqlTransaction
        Try
            Call abrir_cnSQL(cnTransmissao)
            ' The single read runs inside a transaction that is committed immediately, on
            ' cnTransmissao rather than cnLoja.
            comTransacao = cnTransmissao.BeginTransaction
            cVendaCabec.Transaction = comTransacao
        Catch ex As Exception
            ' If opening the connection or BeginTransaction fails, the connection is closed and
            ' the default comes back without any log entry.
            Call fechar_cn(cnTransmissao)
            'sair
            Exit Function
        End Try
        Try
            verifica_transferencia = cVendaCabec.ExecuteScalar
            comTransacao.Commit()
            Call fechar_cn(cnTransmissao)
        Catch ex As Exception
            ' comTransacao always exists here, because this block is reached only after the first
            ' Try completed.
            comTransacao.Rollback()
            Call fechar_cn(cnTransmissao)
            Call gravar_log(Err.Description)
        End Try
    End Function
    ''' <summary>
    ''' Same pattern as verifica_transferencia, for the existe_nfependente flag.
    ''' </summary>
    Public Function verifica_nfe() As String
        verifica_nfe = "N"
        Dim cNfeCabec As New SqlClient.SqlCommand
        cNfeCabec.Connection = cnTransmissao
        cNfeCabec.CommandText = "select existe_nfependente from parametros"
        Dim comTransacao As SqlClient.SqlTransaction
        Try
            Call abrir_cnSQL(cnTransmissao)
            comTransacao = cnTransmissao.BeginTransaction
            cNfeCabec.Transaction = comTransacao
        Catch ex As Exception
            Call fechar_cn(cnTransmissao)
            'sair
            Exit Function
        End Try
        Try
            verifica_nfe = cNfeCabec.ExecuteScalar
            comTransacao.Commit()
            Call fechar_cn(cnTransmissao)
        Catch ex As Exception
            comTransacao.Rollback()
            Call fechar_cn(cnTransmissao)
            Call gravar_log(Err.Description)
        End Try
    End Function
    ''' <summary>
    ''' Returns "S" when any pedido_cabec row has cod_status 1 and a date no later than yesterday.
    ''' Orders dated today do not count.
    ''' </summary>
    Public Function verifica_pedidocliente() As String
        verifica_pedidocliente = "N"
        'se encontrar registros retorna S,
        Dim cPedidoCliente As New SqlClient.SqlCommand
        cPedidoCliente.Connection = cnTransmissao
        cPedidoCliente.CommandText = "select top 1 codigo from pedido_cabec where cod_status=1 and data<=@pdata"
        cPedidoCliente.Parameters.Add("pdata", SqlDbType.Date)
        ' Yesterday's date is bound as a SQL Date with no time part, so an order from any hour of
        ' yesterday satisfies data<=@pdata.
        cPedidoCliente.Parameters("pdata").Value = Today.AddDays(-1)
        Dim comTransacao As SqlClient.SqlTransaction
        Try
            Call abrir_cnSQL(cnTransmissao)
            comTransacao = cnTransmissao.BeginTransaction
            cPedidoCliente.Transaction = comTransacao
        Catch ex As Exception
            Call fechar_cn(cnTransmissao)
            'sair
            Exit Function
        End Try
        Try
            Dim drPedido As SqlClient.SqlDataReader
            drPedido = cPedidoCliente.ExecuteReader
            If drPedido.Read Then verifica_pedidocliente = "S"
            drPedido.Close()
            comTransacao.Commit()
            Call fechar_cn(cnTransmissao)
        Catch ex As Exception
            comTransacao.Rollback()
            Call fechar_cn(cnTransmissao)
            Call gravar_log(Err.Description)
        End Try
    End Function
    ''' <summary>
    ''' Returns "S" when any modelo_cor row has conferido 'N'. Unlike the sibling checks, a failure
    ''' to open the connection or start the transaction is also logged.
    ''' </summary>
    Public Function verifica_alteracao_preco() As String
        verifica_alteracao_preco = "N"

        Dim cModeloCor As New SqlClient.SqlCommand
        cModeloCor.Connection = cnTransmissao
        cModeloCor.CommandText = "select top 1 codigo from modelo_cor where conferido='N'"
        Dim comTransacao As SqlClient.SqlTransaction
        Try
            Call abrir_cnSQL(cnTransmissao)
            comTransacao = cnTransmissao.BeginTransaction
            cModeloCor.Transaction = comTransacao
        Catch ex As Exception
            Call fechar_cn(cnTransmissao)
            Call gravar_log(Err.Description)
            'sair
            Exit Function
        End Try
        Try
            Dim dr As SqlClient.SqlDataReader
            dr = cModeloCor.ExecuteReader
            If dr.Read Then
                verifica_alteracao_preco = "S"
            Else
                verifica_alteracao_preco = "N"
            End If
            dr.Close()
            comTransacao.Commit()
            Call fechar_cn(cnTransmissao)
        Catch ex As Exception
            comTransacao.Rollback()
            Call fechar_cn(cnTransmissao)
            Call gravar_log(Err.Description)
        End Try
    End Function
    ''' <summary>
    ''' Returns "S" when some pedido_cabec row has trocaconferida 0 and cod_status 2, the same
    ''' condition as consulta_pedidos filter 3.
    ''' </summary>
    Public Function verifica_vistartrocas() As String
        verifica_vistartrocas = "N"
        Dim cNfeCabec As New SqlClient.SqlCommand
        cNfeCabec.Connection = cnTransmissao
        cNfeCabec.CommandText = "select top 1 codigo from pedido_cabec where trocaconferida=0 and cod_status=2"
        Dim comTransacao As SqlClient.SqlTransaction
        Try
            Call abrir_cnSQL(cnTransmissao)
            comTransacao = cnTransmissao.BeginTransaction
            cNfeCabec.Transaction = comTransacao
        Catch ex As Exception
            Call fechar_cn(cnTransmissao)
            'sair
            Exit Function
        End Try
        Try
            Dim dr As SqlClient.SqlDataReader
            dr = cNfeCabec.ExecuteReader
            If dr.Read Then verifica_vistartrocas = "S"
            dr.Close()
            comTransacao.Commit()
            Call fechar_cn(cnTransmissao)
        Catch ex As Exception
            comTransacao.Rollback()
            Call fechar_cn(cnTransmissao)
            Call gravar_log(Err.Description)
        End Try
    End Function
    ''' <summary>
    ''' Shows the virtual keyboard dialog and relies on it to fill stUsuario and set confirma. After
    ''' a confirmed login, a user of type 5 or higher whose password equals the fixed value checked
    ''' below must change it through alterar_senha_123. Refusing to change it returns False. A
    ''' successful login writes the user name and type to frmIncial's label.
    ''' </summary>
    Public Function efetuar_login_logout(wl_permitecancelar As Boolean) As Boolean

        'tecladovirtual
        stUsuario.confirma = False
        ' cod_tipo_maximo and permitecancelar are set before ShowDialog so the dialog can read
        ' them. confirma is reset so a True left over from an earlier login is not taken as a new
        ' one.
        stUsuario.cod_tipo_maximo = 70
        stUsuario.permitecancelar = wl_permitecancelar
        frmTecladoVirtual.ShowDialog()
        If stUsuario.confirma Then
            Dim wl_ok As Boolean = True
            ' The account whose description equals this fixed literal is exempt from the forced
            ' password change.
            If Not stUsuario.descricao = "ADM PROVISÓRIO" Then
                If stUsuario.senha = "123" Then
                    If stUsuario.cod_tipo >= 5 Then
                        wl_ok = alterar_senha_123()
                    End If
                End If
            End If
            If wl_ok Then
                'usuario login
                frmIncial.lblUsuario.Text = stUsuario.descricao & " | " & stUsuario.descricaotipo
                Return True
            Else
                Return False
            End If
        End If
        ' Reached when the dialog was not confirmed. The result is still True, so callers must
        ' look at stUsuario.confirma to tell a cancel from a login.
        Return True
    End Function
    ''' <summary>
    ''' Before forcing a password change, checks with the remote service that stUsuario.codigo still
    ''' exists there. Returns False when the service cannot be reached, when the user no longer
    ''' exists, or when frmSenha closes without confirmation. Otherwise it returns
    ''' stUsuario.confirmaalterasenha.
    ''' </summary>
    Public Function alterar_senha_123() As Boolean
        alterar_senha_123 = True
        Dim wl_ok As Boolean = True
        Dim wl_verifcar_web As Boolean = True

        Call exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                wl_ok = WebServiceLocal.verificar_usuario_existe(wn_wregcliente, stUsuario.codigo)
            Catch ex As Exception
                ' An exception only marks the lookup as failed while wl_ok keeps its True default.
                ' That is why the wl_verifcar_web test must run before the wl_ok test.
                wl_verifcar_web = False
            End Try
        Else
            Try
                Dim wsnet As New webLordaNor.ServiceNVSoapClient
                Try
                    wsnet.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    wl_ok = wsnet.verificar_usuario_existe(wn_wregcliente, stUsuario.codigo)
                Finally
                    wsnet.Abort()
                End Try
            Catch ex As Exception
                wl_verifcar_web = False
            End Try
        End If
        Call fechar_aguardando()

        If wl_verifcar_web = False Then
            Call erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        If wl_ok = False Then
            Call mensagem("Atenção!", "Este usuário foi excluído da RETAGUARDA.")
            Return False
        End If

        ' Both flags are set before ShowDialog for frmSenha to read and update. Resetting
        ' confirmaalterasenha makes sure only a confirmation given in this dialog counts.
        stUsuario.confirmaalterasenha = False
        stUsuario.trocainicial = True
        frmSenha.ShowDialog()
        If stUsuario.confirmaalterasenha = False Then
            Call mensagem("Atenção!", "Usuário só poderá ser utilizado se a senha for alterada.")
        End If
        Return stUsuario.confirmaalterasenha
    End Function
    ''' <summary>
    ''' Returns True when pausa_comunicacao is "S". A read failure, including a NULL flag that
    ''' cannot convert to String, is reported through erro_comunica_velmerex and keeps the "S"
    ''' default. An unreadable flag therefore counts as paused.
    ''' </summary>
    Public Function em_comunicacao_banco() As Boolean
        Dim cComunica As New SqlClient.SqlCommand
        cComunica.Connection = cnLoja
        cComunica.CommandText = "select pausa_comunicacao from parametros"
        Dim wc_resultado As String = "S"

        Try
            Call abrir_cnSQL(cnLoja)
            wc_resultado = cComunica.ExecuteScalar
            Call fechar_cn(cnLoja)
        Catch ex As Exception
            Call erro_comunica_velmerex("Function em_comunicacao_banco - " & Err.Description)
        End Try

        If wc_resultado = "S" Then Return True
        Return False
    End Function
    ''' <summary>
    ''' Loads the start-up tables into one DataSet: the estacao rows for this machine, plus all rows
    ''' of conexao, controle, loja and parametros. acesso_opcoes and acesso_botao are filled only
    ''' when parametros.versao starts with a digit of 5 or more; otherwise they stay empty. Any
    ''' failure clears every table.
    ''' </summary>
    Public Function carrega_tabelas_form_inicial(wc_maquina As String) As DataSet
        carrega_tabelas_form_inicial = New DataSet
        Dim adapterDados As SqlClient.SqlDataAdapter
        Dim wn_versao As Integer = 0
        Dim wc_versao As String = ""
        Dim cComunica As New SqlClient.SqlCommand
        cComunica.Connection = cnLoja
        Dim cEstacao As New SqlClient.SqlCommand
        cEstacao.Connection = cnLoja
        cEstacao.CommandText = "select * from estacao where maquina=@pmaquina order by chave"
        cEstacao.Parameters.Add("pmaquina", SqlDbType.VarChar)
        cEstacao.Parameters("pmaquina").Value = wc_maquina

        'criar tabelas para adapter criar os campos
        Call criar_tabela("conexao", carrega_tabelas_form_inicial, True)
        Call criar_tabela("controle", carrega_tabelas_form_inicial, True)
        Call criar_tabela("loja", carrega_tabelas_form_inicial, True)
        Call criar_tabela("parametros", carrega_tabelas_form_inicial, True)
        Call criar_tabela("estacao", carrega_tabelas_form_inicial, True)
        Call criar_tabela("acesso_opcoes", carrega_tabelas_form_inicial, True)
        Call criar_tabela("acesso_botao", carrega_tabelas_form_inicial, True)
        ' All seven tables are created before the Try, so each Fill has a named target. The two
        ' access tables exist even when they are not loaded.
        Try
            'estacao
            adapterDados = New SqlClient.SqlDataAdapter(cEstacao)
            adapterDados.Fill(carrega_tabelas_form_inicial.Tables("estacao"))
            'Conexao trabalhar com segurança
            cComunica.CommandText = "select * from conexao order by chave"
            adapterDados = New SqlClient.SqlDataAdapter(cComunica)
            adapterDados.Fill(carrega_tabelas_form_inicial.Tables("conexao"))

            'controle
            cComunica.CommandText = "select * from controle order by chave"
            adapterDados = New SqlClient.SqlDataAdapter(cComunica)
            adapterDados.Fill(carrega_tabelas_form_inicial.Tables("controle"))

            'loja
            cComunica.CommandText = "select * from loja order by chave"
            adapterDados = New SqlClient.SqlDataAdapter(cComunica)
            adapterDados.Fill(carrega_tabelas_form_inicial.Tables("loja"))

            'parametros
            cComunica.CommandText = "select * from parametros order by id"
            adapterDados = New SqlClient.SqlDataAdapter(cComunica)
            adapterDados.Fill(carrega_tabelas_form_inicial.Tables("parametros"))

            ' Only the first character of versao is compared. "5.2" gives 5 and loads the access
            ' tables, "4.9" gives 4 and skips them, and "10.0" gives 1 and also skips them. Val of
            ' a non-digit is 0. An empty parametros table makes Rows(0) throw, which clears
            ' everything.
            wc_versao = carrega_tabelas_form_inicial.Tables("parametros").Rows(0).Item("versao")
            wc_versao = Mid(wc_versao, 1, 1)
            wn_versao = Val(wc_versao)
            If wn_versao >= 5 Then
                'acesso opcoes
                cComunica.CommandText = "select * from acesso_opcoes order by guia"
                adapterDados = New SqlClient.SqlDataAdapter(cComunica)
                adapterDados.Fill(carrega_tabelas_form_inicial.Tables("acesso_opcoes"))
                'acesso botoes
                cComunica.CommandText = "select * from acesso_botao order by guia"
                adapterDados = New SqlClient.SqlDataAdapter(cComunica)
                adapterDados.Fill(carrega_tabelas_form_inicial.Tables("acesso_botao"))
            End If
        Catch ex As Exception
            carrega_tabelas_form_inicial.Tables.Clear()
        End Try
    End Function
    ''' <summary>
    ''' Boolean counterpart of verifica_pedidocliente, with the same query and yesterday cutoff,
    ''' returning True instead of "S".
    ''' </summary>
    Public Function tem_pedidoaberto() As Boolean
        tem_pedidoaberto = False
        Dim cPedidoCliente As New SqlClient.SqlCommand
        cPedidoCliente.Connection = cnTransmissao
        cPedidoCliente.CommandText = "select top 1 codigo from pedido_cabec where cod_status=1 and data<=@pdata"
        cPedidoCliente.Parameters.Add("pdata", SqlDbType.Date)
        cPedidoCliente.Parameters("pdata").Value = Today.AddDays(-1)
        Dim comTransacao As SqlClient.SqlTransaction
        Try
            Call abrir_cnSQL(cnTransmissao)
            comTransacao = cnTransmissao.BeginTransaction
            cPedidoCliente.Transaction = comTransacao
        Catch ex As Exception
            Call fechar_cn(cnTransmissao)
            'sair
            Exit Function
        End Try
        Try
            Dim drPedido As SqlClient.SqlDataReader
            drPedido = cPedidoCliente.ExecuteReader
            If drPedido.Read Then tem_pedidoaberto = True
            drPedido.Close()
            comTransacao.Commit()
            Call fechar_cn(cnTransmissao)
        Catch ex As Exception
            comTransacao.Rollback()
            Call fechar_cn(cnTransmissao)
            Call gravar_log(Err.Description)
        End Try
    End Function
    Public Function retorna_variavel_int(wc_nometabela As String, wc_nomecamporetorno As String, wc_nomecampoprocura As String, wn_valorcampo As Integer) As Integer
        retorna_variavel_int = -1
        Dim Cmd As New SqlClient.SqlCommand
        Cmd.Connection = cnLoja
        If wc_nomecampoprocura <> "" Then
            Cmd.CommandText = "select top 1 " & wc_nomecamporetorno & " from " & wc_nometabela & " where " & wc_nomecampoprocura & "=@pvalor"
            Cmd.Parameters.Add("pvalor", SqlDbType.Int)
            Cmd.Parameters("pvalor").Value = wn_valorcampo
        Else
            Cmd.CommandText = "select top 1" & wc_nomecamporetorno & " from " & wc_nometabela
        End If
        Try
            cnLoja.Open()
            retorna_variavel_int = Cmd.ExecuteScalar
            cnLoja.Close()
        Catch ex As Exception
            If cnLoja.State = ConnectionState.Open Then cnLoja.Close()
            retorna_variavel_int = -1
        End Try
    End Function
    ''' <summary>
    ''' Fetches recebimentocompleto from the remote parametros table and returns it as a string. An
    ''' error message is shown and "" is returned when the service call fails, when tb_Vazia reports
    ''' the result empty, or when it has no rows.
    ''' </summary>
    Public Function retorna_tipo_recebimentocompleto() As String
        Dim wl_ok As Boolean = True


        Dim wc_status As String = ""
        Dim tb As New DataTable
        Call exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                tb = WebServiceLocal.web_carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "recebimentocompleto", "codigo", "")
            Catch ex As Exception
                wl_ok = False
            End Try
        Else
            Try
                Dim wsnet As New webLordaNor.ServiceNVSoapClient
                Try
                    wsnet.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    tb = wsnet.web_carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "recebimentocompleto", "codigo", "")
                Finally
                    wsnet.Abort()
                End Try
            Catch ex As Exception
                wl_ok = False
            End Try
        End If
        Call fechar_aguardando()

        If wl_ok = False Then
            Call erro_comum("Não foi possível acessar o banco de dados.")
            Return ""
        End If
        If tb_Vazia(tb) Then
            Call erro_comum("Não foi possível acessar o banco de dados.")
            Return ""
        End If
        If tb.Rows.Count = 0 Then
            Call erro_comum("Não foi possível acessar o banco de dados.")
            Return ""
        End If
        wc_status = tb.Rows(0).Item("recebimentocompleto")
        Return wc_status
    End Function
    ''' <summary>
    ''' Copies versao into versao_servidor on every parametros row. Returns False if the update
    ''' fails.
    ''' </summary>
    Public Function forcar_versao() As Boolean
        Dim Cmd As New SqlClient.SqlCommand
        Cmd.Connection = cnLoja
        Cmd.CommandText = "update parametros set versao_servidor=versao "
        Try
            Call abrir_cnSQL(cnLoja)
            Cmd.ExecuteNonQuery()
            Call fechar_cn(cnLoja)
            forcar_versao = True
        Catch ex As Exception
            forcar_versao = False
        End Try
    End Function
    ''' <summary>
    ''' Finds products by internal code or by a scanned code and returns one row per match. Each row
    ''' carries model, colour, prices, brand, size, unit and category. A non-zero wn_codigo wins and
    ''' the scanned text is ignored. Otherwise the stLoja settings decide which code columns the
    ''' scanned text is compared against.
    ''' </summary>
    Public Function busca_produto(wn_codigo As Integer, wc_codigobarras As String) As DataTable
        busca_produto = New DataTable("produto")
        Dim adapterDados As SqlClient.SqlDataAdapter
        Dim Cmd As New SqlClient.SqlCommand
        Dim wc_criterio As String = ""
        If wn_codigo <> 0 Then
            wc_criterio = "produto.codigo=@pcodigo"
            Cmd.Parameters.Add("pcodigo", SqlDbType.Int)
            Cmd.Parameters("pcodigo").Value = wn_codigo
        Else
            ' For example, with own codes on and EAN off, a scanned code matches codbarras or
            ' codproprio only. With both on, all three columns are tried.
            If stLoja.usar_codigo_proprio = "S" And stLoja.usar_codigo_EAN = "S" Then
                ' For the two specific values tested here, the EAN column is matched by substring
                ' (LIKE '%code%'), so a short code can match several products. Other stores need
                ' an exact EAN match.
                If wn_registrocliente = 2084260 Or stLoja.sistema_anterior = 12 Then
                    wc_criterio = "produto.codbarras=@pcodbarras or produto.codproprio=@pcodbarras or codEAN LIKE '%' + @pcodbarras + '%'"
                Else
                    wc_criterio = "produto.codbarras=@pcodbarras or produto.codproprio=@pcodbarras or produto.codEAN=@pcodbarras"
                End If
            Else
                If stLoja.usar_codigo_proprio = "S" Then
                    wc_criterio = "produto.codbarras=@pcodbarras or produto.codproprio=@pcodbarras"
                Else
                    If stLoja.usar_codigo_EAN = "S" Then
                        wc_criterio = "produto.codbarras=@pcodbarras or produto.codEAN=@pcodbarras"
                    Else
                        wc_criterio = "produto.codbarras=@pcodbarras"
                    End If
                End If
            End If
            ' The single @pcodbarras parameter is reused by every OR branch of the criterion.
            Cmd.Parameters.Add("pcodbarras", SqlDbType.VarChar)
            Cmd.Parameters("pcodbarras").Value = wc_codigobarras
        End If
        Cmd.Connection = cnLoja
        ' With photos enabled, the query left-joins modelo_cor_fotos. A product without photos
        ' still comes back, with linkimg ''. A colour with several photo rows comes back once per
        ' photo. Without photos, linkimg is a constant '' cast to varchar, so both branches return
        ' the same columns.
        If stDigital.exibirfotopdv Then
            Cmd.CommandText = "select produto.codigo as cod_produto,produto.codbarras,produto.cod_modelocor,modelo_cor.cor_aux,modelo_cor.precoanterior,modelo_cor.precovenda,modelo_cor.precovendainicial,modelo_cor.precoatacado,modelo.descricao as descricao_modelo,modelo.codigo as cod_modelo,modelo.cod_marca,modelo.cod_grupo,modelo.cod_genero,modelo.cod_categoria,modelo.cod_subcategoria,modelo.cod_colecao,marca.descricao as descricao_marca,tamanho.descricao as descricao_tamanho,unidade.descricao as descricao_unidade,unidade.fracionado,categoria.descricao as descricao_categoria, isnull(linkimg01,'') as linkimg from produto inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo inner join marca on modelo.cod_marca=marca.codigo inner join tamanho on produto.cod_tamanho=tamanho.codigo inner join unidade on modelo.cod_unidade=unidade.codigo inner join categoria on modelo.cod_categoria=categoria.codigo left join modelo_cor_fotos on modelo_cor.codigo=modelo_cor_fotos.cod_modelocor where " & wc_criterio
        Else
            Cmd.CommandText = "select produto.codigo as cod_produto,produto.codbarras,produto.cod_modelocor,modelo_cor.cor_aux,modelo_cor.precoanterior,modelo_cor.precovenda,modelo_cor.precovendainicial,modelo_cor.precoatacado,modelo.descricao as descricao_modelo,modelo.codigo as cod_modelo,modelo.cod_marca,modelo.cod_grupo,modelo.cod_genero,modelo.cod_categoria,modelo.cod_subcategoria,modelo.cod_colecao,marca.descricao as descricao_marca,tamanho.descricao as descricao_tamanho,unidade.descricao as descricao_unidade,unidade.fracionado,categoria.descricao as descricao_categoria, cast('' as varchar) as linkimg from produto inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo inner join marca on modelo.cod_marca=marca.codigo inner join tamanho on produto.cod_tamanho=tamanho.codigo inner join unidade on modelo.cod_unidade=unidade.codigo inner join categoria on modelo.cod_categoria=categoria.codigo where " & wc_criterio
        End If

        Try
            adapterDados = New SqlClient.SqlDataAdapter(Cmd)
            adapterDados.Fill(busca_produto)
        Catch ex As Exception
            busca_produto.Columns.Clear()
        End Try
    End Function
    ''' <summary>
    ''' Lists banca items for a product that are still unused (utilizado 'N') and belong to a banca
    ''' header with status 3. The list is ordered by item code and carries the net price and the
    ''' header's authorisation flags.
    ''' </summary>
    Public Function verifica_produto_em_promocao(wn_codigoproduto As Integer) As DataTable
        verifica_produto_em_promocao = New DataTable("produto")
        Dim adapterDados As SqlClient.SqlDataAdapter
        Dim Cmd As New SqlClient.SqlCommand

        Cmd.Connection = cnLoja
        Cmd.CommandText = "select banca_item.precoliquido,banca_item.cod_banca,banca_item.codigo,banca_cabec.comautorizacao,banca_cabec.confirmauso from banca_item inner join banca_cabec on banca_item.cod_banca=banca_cabec.codigo where utilizado='N' and banca_cabec.status=3 and cod_produto=@pcod_produto order by banca_item.codigo"
        Cmd.Parameters.Add("pcod_produto", SqlDbType.Int)
        Cmd.Parameters("pcod_produto").Value = wn_codigoproduto
        Try
            adapterDados = New SqlClient.SqlDataAdapter(Cmd)
            adapterDados.Fill(verifica_produto_em_promocao)
        Catch ex As Exception
            verifica_produto_em_promocao.Columns.Clear()
        End Try
    End Function
    ''' <summary>
    ''' Asks the remote service for a product's stock in a store; the service uses -100000 to report
    ''' an error. wc_tipobloqueio decides how failures surface. With "S", an error message is shown
    ''' and -100000 is returned. With "X", failures are hidden and 100 is returned. Any other value
    ''' returns the raw quantity, which is 0 if the call threw.
    ''' </summary>
    Public Function retorna_quantidade_estoque(wn_codproduto As Integer, wn_codloja As Integer, wc_tipobloqueio As String) As Integer
        Dim wl_ok As Boolean = True


        Dim wn_quantidade As Integer = 0
        Call exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                wn_quantidade = WebServiceLocal.consultar_estoque_produto_loja(wn_wregcliente, wn_codproduto, wn_codloja)
            Catch ex As Exception
                wl_ok = False
            End Try
        Else
            Try
                Dim wsnet As New webLordaNor.ServiceNVSoapClient
                Try
                    wsnet.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    wn_quantidade = wsnet.consultar_estoque_produto_loja(wn_wregcliente, wn_codproduto, wn_codloja)
                Finally
                    wsnet.Abort()
                End Try
            Catch ex As Exception
                wl_ok = False
            End Try
        End If
        Call fechar_aguardando()

        Select Case wc_tipobloqueio
            Case "S"
                If wl_ok = False Then
                    Call erro_comum("Não foi possível acessar o banco de dados. Verifique sua conexão com a Internet.")
                    Return -100000
                End If
                If wn_quantidade = -100000 Then
                    'houve erro no retorno
                    Call erro_comum("Houve um erro na consulta de estoque.")
                    Return -100000
                End If
                Return wn_quantidade
            ' For example, with "X" an unreachable service and a service-side error both return
            ' 100, exactly like a real stock of 100.
            Case "X"
                If wl_ok = False Then
                    Return 100
                End If
                If wn_quantidade = -100000 Then
                    Return 100
                End If
                Return wn_quantidade
            Case Else
                Return wn_quantidade
        End Select
    End Function
    ''' <summary>
    ''' Loads pr_modelos rows whose header has status 2 and a date range that includes today. They
    ''' are sorted by code descending, then net price descending. verifica_modelo_promocao takes the
    ''' first row that matches, so this order decides which promotion wins when a model appears more
    ''' than once.
    ''' </summary>
    Public Function carrega_pr_modelos(wn_codloja As Integer) As DataTable
        carrega_pr_modelos = New DataTable("produto")
        Dim adapterDados As SqlClient.SqlDataAdapter
        Dim Cmd As New SqlClient.SqlCommand
        Cmd.Connection = cnLoja
        Cmd.CommandText = "select * from pr_modelos where cod_cabec in (select pr_cabec.codigo from pr_cabec where cod_status=2 and dtinicio<=@phoje and dtfinal>=@phoje) order by codigo desc,precoliquido desc"
        Cmd.Parameters.Add("phoje", SqlDbType.Date)
        Cmd.Parameters.Add("pcod_loja", SqlDbType.Int)
        ' Today is bound as a SQL Date, and both ends of the range are inclusive, so a promotion
        ' that starts or ends today matches.
        Cmd.Parameters("phoje").Value = data_sem_hora(Today)
        Cmd.Parameters("pcod_loja").Value = wn_codloja
        Try
            adapterDados = New SqlClient.SqlDataAdapter(Cmd)
            adapterDados.Fill(carrega_pr_modelos)
        Catch ex As Exception
            carrega_pr_modelos.Columns.Clear()
        End Try
    End Function

    ''' <summary>
    ''' Loads item-level promotion rules (by brand, category, both, or neither) active today, sorted
    ''' by code descending and then by ordem. verifica_itens_promocao applies the first rule that
    ''' fits, so this order sets their precedence.
    ''' </summary>
    Public Function carrega_pr_itens(wn_codloja As Integer) As DataTable
        carrega_pr_itens = New DataTable("produto")
        Dim adapterDados As SqlClient.SqlDataAdapter
        Dim Cmd As New SqlClient.SqlCommand
        Cmd.Connection = cnLoja
        Cmd.CommandText = "select * from pr_itens where cod_cabec in (select pr_cabec.codigo from pr_cabec where cod_status=2 and dtinicio<=@phoje and dtfinal>=@phoje) order by codigo desc,ordem"
        Cmd.Parameters.Add("phoje", SqlDbType.Date)
        Cmd.Parameters.Add("pcod_loja", SqlDbType.Int)
        Cmd.Parameters("phoje").Value = data_sem_hora(Today)
        Cmd.Parameters("pcod_loja").Value = wn_codloja
        Try
            adapterDados = New SqlClient.SqlDataAdapter(Cmd)
            adapterDados.Fill(carrega_pr_itens)
        Catch ex As Exception
            carrega_pr_itens.Columns.Clear()
        End Try
    End Function
    ''' <summary>
    ''' Resets stPromocao, then copies the original price, discount value and net price from the
    ''' first tbModelosPromocao row whose cod_modelo matches, marking the type "M". The outcome is
    ''' read from stPromocao.empromocao; the return value is always True. tipopromocao is written
    ''' only when a row matches.
    ''' </summary>
    Public Function verifica_modelo_promocao(wn_codmodelo As Integer, tbModelosPromocao As DataTable) As Boolean
        '1 - modelo em promocao
        stPromocao.descontoP = 0
        stPromocao.descontoR = 0
        stPromocao.precoDE = 0
        stPromocao.precoPOR = 0
        stPromocao.empromocao = False

        Dim i As Integer
        For i = 0 To tbModelosPromocao.Rows.Count - 1
            With tbModelosPromocao.Rows(i)
                If .Item("cod_modelo") = wn_codmodelo Then
                    'modelo em promoção
                    stPromocao.empromocao = True
                    stPromocao.precoDE = .Item("precopadrao")
                    stPromocao.descontoR = .Item("desconto_v")
                    stPromocao.precoPOR = .Item("precoliquido")
                    stPromocao.tipopromocao = "M"
                    Exit For
                End If
            End With
        Next
        Return True
    End Function
    ''' <summary>
    ''' Resets stPromocao, then applies the first tbItensPromocao row that fits the given brand and
    ''' category, setting only the percentage discount descontoP. A row with neither brand nor
    ''' category is store-wide and matches any product. A row with only one of them must match that
    ''' one, and a row with both must match both. Rows are tested in table order, so an early
    ''' general row shadows more specific rows after it.
    ''' </summary>
    Public Function verifica_itens_promocao(wn_marca As Integer, wn_categoria As Integer, tbItensPromocao As DataTable) As Boolean
        '1 - modelo em promocao
        stPromocao.descontoP = 0
        stPromocao.descontoR = 0
        stPromocao.precoDE = 0
        stPromocao.precoPOR = 0
        stPromocao.empromocao = False

        Dim i As Integer
        For i = 0 To tbItensPromocao.Rows.Count - 1
            With tbItensPromocao.Rows(i)
                ' Select Case True runs the first Case whose expression is True. The both-NULL
                ' test must come first so that a store-wide row is not caught by the single-NULL
                ' tests.
                Select Case True
                    Case IsDBNull(.Item("cod_marca")) And IsDBNull(.Item("cod_categoria"))
                        'desconto geral
                        stPromocao.descontoP = .Item("desconto")
                        stPromocao.empromocao = True
                        Exit For
                    ' For example, a row with cod_marca NULL and cod_categoria 7 applies to a
                    ' product in category 7. For a product in category 8 the loop moves on to the
                    ' next row.
                    Case IsDBNull(.Item("cod_marca"))
                        If Not IsDBNull(.Item("cod_categoria")) Then
                            'criterio por categoria
                            If .Item("cod_categoria") = wn_categoria Then
                                stPromocao.descontoP = .Item("desconto")
                                stPromocao.empromocao = True
                                Exit For
                            End If
                        End If
                    Case IsDBNull(.Item("cod_categoria"))
                        If Not IsDBNull(.Item("cod_marca")) Then
                            'criterio por marca
                            If .Item("cod_marca") = wn_marca Then
                                stPromocao.descontoP = .Item("desconto")
                                stPromocao.empromocao = True
                                Exit For
                            End If
                        End If
                    Case Else
                        If Not IsDBNull(.Item("cod_marca")) Then
                            If Not IsDBNull(.Item("cod_categoria")) Then
                                'criterio por marca e categoria
                                If .Item("cod_marca") = wn_marca And .Item("cod_categoria") = wn_categoria Then
                                    stPromocao.descontoP = .Item("desconto")
                                    stPromocao.empromocao = True
                                    Exit For
                                End If
                            End If
                        End If
                End Select
            End With
        Next
        ' The type is set to "I" only when a rule applied; otherwise tipopromocao keeps its
        ' earlier value.
        If stPromocao.empromocao Then stPromocao.tipopromocao = "I"
        Return True
    End Function
    ''' <summary>
    ''' Loads gift-promotion models active today, with each header's minimum value and optional
    ''' brand and category. They are sorted by minimum value ascending, so verifica_se_brinde tries
    ''' the lowest threshold first.
    ''' </summary>
    Public Function carrega_pr_modelosBrinde(wn_codloja As Integer) As DataTable
        carrega_pr_modelosBrinde = New DataTable("produto")
        Dim adapterDados As SqlClient.SqlDataAdapter
        Dim Cmd As New SqlClient.SqlCommand
        Cmd.Connection = cnLoja
        Cmd.CommandText = "select pr_modelosbrinde.*,pr_cabecbrinde.vlminimo,pr_cabecbrinde.cod_marca,pr_cabecbrinde.cod_categoria from pr_modelosbrinde inner join pr_cabecbrinde on pr_modelosbrinde.cod_cabec=pr_cabecbrinde.codigo where cod_cabec in (select pr_cabecbrinde.codigo from pr_cabecbrinde where cod_status=2 and dtinicio<=@phoje and dtfinal>=@phoje) order by pr_cabecbrinde.vlminimo"
        Cmd.Parameters.Add("phoje", SqlDbType.Date)
        Cmd.Parameters.Add("pcod_loja", SqlDbType.Int)
        Cmd.Parameters("phoje").Value = data_sem_hora(Today)
        Cmd.Parameters("pcod_loja").Value = wn_codloja
        Try
            adapterDados = New SqlClient.SqlDataAdapter(Cmd)
            adapterDados.Fill(carrega_pr_modelosBrinde)
        Catch ex As Exception
            carrega_pr_modelosBrinde.Columns.Clear()
        End Try
    End Function
    ''' <summary>
    ''' Decides whether a model can be given as a gift with the current order. For each row with
    ''' this model, it checks the header's criterion: a plain minimum order value, or a minimum
    ''' spent on a brand, a category or both (through verificar_criterios_brinde). On the first
    ''' success it copies the promotion prices into stPromocao and sets valorminimobrindeok. If the
    ''' model matches but no criterion is met, empromocao stays True, valorminimobrindeok stays
    ''' False, and mensagembrindiinvalido explains why.
    ''' </summary>
    Public Function verifica_se_brinde(wn_codmodelo As Integer, wn_vlpedido As Single, tbModelosBrinde As DataTable, tbPedido As DataTable) As Boolean
        '1 - modelo em promocao
        stPromocao.descontoP = 0
        stPromocao.descontoR = 0
        stPromocao.precoDE = 0
        stPromocao.precoPOR = 0
        stPromocao.empromocao = False
        stPromocao.valorminimobrindeok = False

        Dim i As Integer
        Dim wl_insere As Boolean = False
        For i = 0 To tbModelosBrinde.Rows.Count - 1
            With tbModelosBrinde.Rows(i)
                If .Item("cod_modelo") = wn_codmodelo Then
                    'modelo em promoção
                    stPromocao.empromocao = True

                    ' The minimum and the message are overwritten by each matching row. After a
                    ' failed check they therefore describe the last row tried, which has the
                    ' highest threshold given the ascending sort.
                    stPromocao.valorminimodefinido = .Item("vlminimo")
                    Select Case True
                        Case IsDBNull(.Item("cod_marca")) And IsDBNull(.Item("cod_categoria"))
                            ' For example, with vlminimo 200 an order of 180.00 leaves wl_insere
                            ' False and the loop goes on. An order of 250.00 sets it, and the
                            ' block below fills stPromocao.
                            stPromocao.mensagembrindiinvalido = "Valor mínimo da compra não atingido para usar este brinde. Valor mínimo: " & Format(stPromocao.valorminimodefinido, "n2") & "."
                            'valor minimo
                            If wn_vlpedido >= .Item("vlminimo") Then wl_insere = True
                        ' A NULL category with a brand means brand only, so 0 is passed as the
                        ' category to tell verificar_criterios_brinde to ignore it. The next Case
                        ' does the same for category only.
                        Case IsDBNull(.Item("cod_categoria"))
                            'criterio por marca
                            wl_insere = verificar_criterios_brinde(tbPedido, .Item("cod_marca"), 0, stPromocao.valorminimodefinido)
                            stPromocao.mensagembrindiinvalido = "Verifique critérios de Marca/Categoria para utilizar o Brinde. Valor mínimo: " & Format(stPromocao.valorminimodefinido, "n2") & "."
                        Case IsDBNull(.Item("cod_marca"))
                            'criterio por categoria
                            wl_insere = verificar_criterios_brinde(tbPedido, 0, .Item("cod_categoria"), stPromocao.valorminimodefinido)
                            stPromocao.mensagembrindiinvalido = "Verifique critérios de Marca/Categoria para utilizar o Brinde. Valor mínimo: " & Format(stPromocao.valorminimodefinido, "n2") & "."
                        Case Else
                            'criterio por marca e categoria
                            wl_insere = verificar_criterios_brinde(tbPedido, .Item("cod_marca"), .Item("cod_categoria"), stPromocao.valorminimodefinido)
                            stPromocao.mensagembrindiinvalido = "Verifique critérios de Marca/Categoria para utilizar o Brinde. Valor mínimo: " & Format(stPromocao.valorminimodefinido, "n2") & "."
                    End Select
                End If
                ' Tested for every row, but it can only be True right after a matching row met its
                ' criterion, because wl_insere is set nowhere else.
                If wl_insere Then
                    stPromocao.empromocao = True
                    stPromocao.precoDE = .Item("precopadrao")
                    stPromocao.descontoR = .Item("desconto_v")
                    stPromocao.precoPOR = .Item("precoliquido")
                    stPromocao.tipopromocao = "M"
                    stPromocao.valorminimobrindeok = True
                    Exit For
                End If
            End With
        Next
        Return True
    End Function
    ''' <summary>
    ''' Sums qtd × precovenda over the order items whose model belongs to the given brand and/or
    ''' category, looking each model up in modelo one item at a time. Returns True when the sum
    ''' reaches wn_valorminimo. A 0 category means brand only, and a 0 brand with a category means
    ''' category only. Errors are shown to the user and return False.
    ''' </summary>
    Public Function verificar_criterios_brinde(tbItensPedido As DataTable, wn_codmarca As Integer, wn_codcategoria As Integer, wn_valorminimo As Single) As Boolean
        Dim i As Integer
        Dim wn_valortotal As Single = 0
        Dim tbMarcaCategoria As New DataTable
        Dim adapterDados As SqlClient.SqlDataAdapter
        Dim cModelo As New SqlClient.SqlCommand
        Try
            cModelo.Connection = cnLoja
            cModelo.CommandText = "select cod_marca,cod_categoria from modelo where codigo = @pcodigo"
            cModelo.Parameters.Add("pcodigo", SqlDbType.Int)
            For i = 0 To tbItensPedido.Rows.Count - 1
                With tbItensPedido.Rows(i)
                    ' tbMarcaCategoria is reused for every item. Clearing only its rows keeps the
                    ' columns from the first Fill, so Rows(0) is always the current item's model.
                    tbMarcaCategoria.Rows.Clear()
                    cModelo.Parameters("pcodigo").Value = .Item("cod_modelo")
                    adapterDados = New SqlClient.SqlDataAdapter(cModelo)
                    adapterDados.Fill(tbMarcaCategoria)

                    ' For example, with brand 3, category 0 and minimum 150: items 2 × 40.00
                    ' (brand 3), 1 × 90.00 (brand 5) and 1 × 80.00 (brand 3) add 80 + 80 = 160.
                    ' That is not below 150, so the result is True.
                    If wn_codcategoria = 0 Then
                        'criterio so por marca
                        If tbMarcaCategoria.Rows(0).Item("cod_marca") = wn_codmarca Then wn_valortotal += .Item("qtd") * .Item("precovenda")
                    Else
                        If wn_codmarca = 0 Then
                            'criterio so por categoria
                            If tbMarcaCategoria.Rows(0).Item("cod_categoria") = wn_codcategoria Then wn_valortotal += .Item("qtd") * .Item("precovenda")
                        Else
                            'criterio marca e categoria
                            If tbMarcaCategoria.Rows(0).Item("cod_marca") = wn_codmarca And tbMarcaCategoria.Rows(0).Item("cod_categoria") = wn_codcategoria Then wn_valortotal += .Item("qtd") * .Item("precovenda")
                        End If
                    End If
                End With
            Next
            ' Equality counts as reaching the minimum: a total exactly equal to it returns True.
            If wn_valortotal < wn_valorminimo Then
                Return False
            Else
                Return True
            End If
        Catch ex As Exception
            mensagem("Erro", Err.Description)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Returns an order's items joined with product, colour, model, brand, size, unit and category,
    ''' in item-code order. popular_pedido_relatorio and popular_pedido_relatorio_marketplace read
    ''' their item lines from it. ifederal and iestadual are selected twice, raw and through ISNULL.
    ''' Fill names the second copies ifederal1 and iestadual1, so ifederal itself holds the raw
    ''' value, which may be DBNull.
    ''' </summary>
    Public Function itens_pedido_completo(wn_codigopedido As Integer) As DataTable
        itens_pedido_completo = New DataTable("produto")
        Dim adapterDados As SqlClient.SqlDataAdapter
        Dim Cmd As New SqlClient.SqlCommand
        Cmd.Connection = cnLoja
        Cmd.CommandText = "select pedido_item.*,produto.codbarras,isnull(produto.codEAN,'') as codEAN,modelo_cor.cor_aux,modelo_cor.codigo as codigo_modelocor,modelo_cor.precoanterior,modelo_cor.precovenda,modelo_cor.precovendainicial,modelo_cor.precoatacado,modelo.descricao as descricao_modelo,modelo.codigo as cod_modelo,modelo.tributos_aproximados,modelo.ifederal,modelo.iestadual,modelo.cod_regimeentrada,modelo.ncm,modelo.cod_categoria,modelo.cod_marca,modelo.cod_grupo,isnull(ifederal,0) as ifederal,isnull(iestadual,0) as iestadual,marca.descricao as descricao_marca,tamanho.descricao as descricao_tamanho,unidade.descricao as descricao_unidade,categoria.descricao as descricao_categoria from pedido_item inner join produto on pedido_item.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo inner join marca on modelo.cod_marca=marca.codigo inner join tamanho on produto.cod_tamanho=tamanho.codigo inner join unidade on modelo.cod_unidade=unidade.codigo inner join categoria on modelo.cod_categoria=categoria.codigo where cod_pedido=@pcod_pedido order by pedido_item.codigo"
        Cmd.Parameters.Add("pcod_pedido", SqlDbType.Int)
        Cmd.Parameters("pcod_pedido").Value = wn_codigopedido
        Try
            adapterDados = New SqlClient.SqlDataAdapter(Cmd)
            adapterDados.Fill(itens_pedido_completo)
        Catch ex As Exception
            itens_pedido_completo.Columns.Clear()
        End Try
    End Function
    ''' <summary>
    ''' Like itens_pedido_completo but for two orders at once, without precoatacado or the ISNULL
    ''' copies of the tax columns. Items of both orders are mixed in item-code order.
    ''' </summary>
    Public Function itens_dois_pedidos_completo(wn_codigopedido1 As Integer, wn_codigopedido2 As Integer) As DataTable
        itens_dois_pedidos_completo = New DataTable("produto")
        Dim adapterDados As SqlClient.SqlDataAdapter
        Dim Cmd As New SqlClient.SqlCommand
        Cmd.Connection = cnLoja
        Cmd.CommandText = "select pedido_item.*,produto.codbarras,isnull(produto.codEAN,'') as codEAN,modelo_cor.cor_aux,modelo_cor.codigo as codigo_modelocor,modelo_cor.precoanterior,modelo_cor.precovenda,modelo_cor.precovendainicial,modelo.descricao as descricao_modelo,modelo.codigo as cod_modelo,modelo.tributos_aproximados,modelo.ifederal,modelo.iestadual,modelo.cod_regimeentrada,modelo.ncm,modelo.cod_categoria,modelo.cod_marca,modelo.cod_grupo,marca.descricao as descricao_marca,tamanho.descricao as descricao_tamanho,unidade.descricao as descricao_unidade,categoria.descricao as descricao_categoria from pedido_item inner join produto on pedido_item.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo inner join marca on modelo.cod_marca=marca.codigo inner join tamanho on produto.cod_tamanho=tamanho.codigo inner join unidade on modelo.cod_unidade=unidade.codigo inner join categoria on modelo.cod_categoria=categoria.codigo where cod_pedido=@pcod_pedido1 or cod_pedido=@pcod_pedido2 order by pedido_item.codigo"
        Cmd.Parameters.Add("pcod_pedido1", SqlDbType.Int)
        Cmd.Parameters.Add("pcod_pedido2", SqlDbType.Int)
        Cmd.Parameters("pcod_pedido1").Value = wn_codigopedido1
        Cmd.Parameters("pcod_pedido2").Value = wn_codigopedido2
        Try
            adapterDados = New SqlClient.SqlDataAdapter(Cmd)
            adapterDados.Fill(itens_dois_pedidos_completo)
        Catch ex As Exception
            itens_dois_pedidos_completo.Columns.Clear()
        End Try
    End Function
    ''' <summary>
    ''' Lists order headers with seller, status and cancelling user under one of four filters.
    ''' Filter 1 is status 1 dated up to wd_dtinicio. Filter 2 is dated between the two dates,
    ''' inclusive. Filter 3 is trocaconferida 0 at status 2. Filter 4 is status 1 with
    ''' valemercadoria not 1. Any other number leaves the WHERE clause empty, so the query fails and
    ''' the result has no columns.
    ''' </summary>
    Public Function consulta_pedidos(wn_tipofiltro As Integer, wd_dtinicio As Date, wd_dtfinal As Date) As DataTable
        consulta_pedidos = New DataTable("pedido")
        Dim wc_criterio As String = ""
        Select Case wn_tipofiltro
            Case 1
                wc_criterio = "cod_status=1 and data<=@pinicio"
            Case 2
                wc_criterio = "data>=@pinicio and data<=@pfinal"
            Case 3
                wc_criterio = "trocaconferida=0 and cod_status=2"
            Case 4
                wc_criterio = "cod_status=1 and valemercadoria<>1"
        End Select
        Dim adapterDados As SqlClient.SqlDataAdapter
        Dim Cmd As New SqlClient.SqlCommand
        Cmd.Connection = cnLoja
        ' marcar is a constant False bit column on every row, giving the result a writable boolean
        ' column alongside the header data.
        Cmd.CommandText = "select cast(0 as bit) as marcar,pedido_cabec.codigo,pedido_cabec.data,pedido_cabec.horapedido,pedido_cabec.cliente,pedido_cabec.vltotal,pedido_cabec.valemercadoria,pedido_cabec.valemercadoriaefetivado,pedido_cabec.datacancela,pedido_cabec.cod_status,pedido_cabec.vale_nome,pedido_cabec.vale_qtdparcelas,pedido_cabec.vale_vlparcelas,pedido_cabec.vale_vencimento,pedido_cabec.motivocancela,pedido_cabec.cod_usuario,pedido_cabec.cod_pedidomp,pedido_cabec.nfce_numeroerro,pedido_cabec.nfce_serieerro,pedido_cabec.nfce_emissorerro,vendedor.descricao as vendedor_descricao,pedido_status.descricao as status_descricao,isnull(usuario.descricao,'') as usuario_descricao from pedido_cabec inner join vendedor on pedido_cabec.cod_vendedor=vendedor.codigo inner join pedido_status on pedido_cabec.cod_status=pedido_status.codigo left join usuario on pedido_cabec.usuariocancela=usuario.codigo where " & wc_criterio & " order by pedido_cabec.codigo"

        ' Parameters are added only for the filters whose criterion names them. Filters 3 and 4
        ' take none and ignore both dates.
        Select Case wn_tipofiltro
            Case 1
                Cmd.Parameters.Add("pinicio", SqlDbType.Date)
                Cmd.Parameters("pinicio").Value = wd_dtinicio
            Case 2
                Cmd.Parameters.Add("pinicio", SqlDbType.Date)
                Cmd.Parameters.Add("pfinal", SqlDbType.Date)
                Cmd.Parameters("pinicio").Value = wd_dtinicio
                Cmd.Parameters("pfinal").Value = wd_dtfinal
        End Select

        Try
            adapterDados = New SqlClient.SqlDataAdapter(Cmd)
            adapterDados.Fill(consulta_pedidos)
        Catch ex As Exception
            consulta_pedidos.Columns.Clear()
        End Try

    End Function
    ''' <summary>
    ''' Returns True when the order's cod_status is 1. A read error keeps the default 1, so an
    ''' unreadable order counts as status 1. A missing order makes ExecuteScalar return Nothing,
    ''' which becomes 0 and gives False.
    ''' </summary>
    Public Function pedido_aberto(wn_codpedido As Integer) As Boolean
        pedido_aberto = True
        Dim cCodStatus As New SqlClient.SqlCommand
        cCodStatus.Connection = cnLoja
        cCodStatus.CommandText = "select cod_status from pedido_cabec where codigo=@pcodigo"
        cCodStatus.Parameters.Add("pcodigo", SqlDbType.Int)
        cCodStatus.Parameters("pcodigo").Value = wn_codpedido
        Dim wn_codstatus As Integer = 1
        Try
            Call abrir_cnSQL(cnLoja)
            wn_codstatus = cCodStatus.ExecuteScalar
            Call fechar_cn(cnLoja)
        Catch ex As Exception
            Call fechar_cn(cnLoja)
        End Try
        If wn_codstatus <> 1 Then pedido_aberto = False
    End Function
    ''' <summary>
    ''' Decides whether order numbering may restart. It requires parametros.ultimopedido of at least
    ''' 100000 and a lowest stored order code of at least 50000, and shows a message for the first
    ''' check that fails. For example, ultimo 100250 with lowest 49990 stops at the second check,
    ''' while ultimo 100250 with lowest 60000 returns True. An empty pedido_cabec reads as 0 and
    ''' fails.
    ''' </summary>
    Public Function pedidos_acima_100000() As Boolean
        pedidos_acima_100000 = False
        Dim cUltimo As New SqlClient.SqlCommand
        cUltimo.Connection = cnLoja
        cUltimo.CommandText = "select ultimopedido from parametros"
        Dim wn_ultimo As Integer = 0
        Dim cMenorPedido As New SqlClient.SqlCommand
        cMenorPedido.Connection = cnLoja
        cMenorPedido.CommandText = "select top 1 codigo from pedido_cabec order by codigo"
        Dim wn_menornumero As Integer = 0
        Try
            Call abrir_cnSQL(cnLoja)
            wn_ultimo = cUltimo.ExecuteScalar
            wn_menornumero = cMenorPedido.ExecuteScalar
            Call fechar_cn(cnLoja)
        Catch ex As Exception
            Call mensagem("Erro", Err.Description)
            Call fechar_cn(cnLoja)
            Return False
        End Try
        If wn_ultimo < 100000 Then
            Call mensagem("Numeração", "Numeração só pode ser alterada quando atingir o valor de 100.000")
            Return False
        End If
        If wn_menornumero < 50000 Then
            Call mensagem("Numeração", "Numeração só pode ser alterada quando o menor pedido cadastrado for o número 50.000")
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Sets ultimopedido to 0 on every parametros row and confirms with a message, with no checks
    ''' of its own; pedidos_acima_100000 holds the conditions. ExecuteScalar on an UPDATE runs the
    ''' statement and returns Nothing.
    ''' </summary>
    Public Function voltar_numeracao_pedido() As Boolean
        Dim cMenorPedido As New SqlClient.SqlCommand
        cMenorPedido.Connection = cnLoja
        cMenorPedido.CommandText = "update parametros set ultimopedido=0"
        Try
            Call abrir_cnSQL(cnLoja)
            cMenorPedido.ExecuteScalar()
            Call fechar_cn(cnLoja)
            Call mensagem("Numeração", "Numeração reiniciada com sucesso.")
            Return True
        Catch ex As Exception
            Call mensagem("Erro", Err.Description)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Finds an order header by its full code, falling back to the last three digits when there is
    ''' no exact match. The fallback runs only for codes 1 to 999 and only among status-1 orders. It
    ''' is kept only when exactly one order matches.
    ''' </summary>
    Public Function carrega_pedido_venda_avancado(wn_codigo As Integer) As DataTable
        carrega_pedido_venda_avancado = New DataTable("retorno")
        Dim adapterDados As SqlClient.SqlDataAdapter
        Dim cComBuscaPedido As New SqlClient.SqlCommand
        cComBuscaPedido.Connection = cnLoja
        cComBuscaPedido.CommandText = "select * from pedido_cabec where codigo=@pcodigo"
        cComBuscaPedido.Parameters.Add("pcodigo", SqlDbType.Int)
        cComBuscaPedido.Parameters("pcodigo").Value = wn_codigo
        Dim cComBuscaPedidoTresUltimosNumeros As New SqlClient.SqlCommand
        cComBuscaPedidoTresUltimosNumeros.Connection = cnLoja
        ' right(codigo,3) yields text such as '045' for order 100045. Compared with the Int
        ' parameter, SQL Server converts it back to 45, so typing 45 finds that order.
        cComBuscaPedidoTresUltimosNumeros.CommandText = "select * from pedido_cabec where cod_status=1 and right(codigo,3)=@pcodigo"
        cComBuscaPedidoTresUltimosNumeros.Parameters.Add("pcodigo", SqlDbType.Int)
        cComBuscaPedidoTresUltimosNumeros.Parameters("pcodigo").Value = wn_codigo
        Try
            adapterDados = New SqlClient.SqlDataAdapter(cComBuscaPedido)
            adapterDados.Fill(carrega_pedido_venda_avancado)
            ' For example, code 45 with no order 45 but open orders 100045 and 200045 returns two
            ' rows. They are cleared, so the ambiguous code comes back empty.
            If carrega_pedido_venda_avancado.Rows.Count = 0 Then
                If wn_codigo >= 1 And wn_codigo <= 999 Then
                    adapterDados = New SqlClient.SqlDataAdapter(cComBuscaPedidoTresUltimosNumeros)
                    adapterDados.Fill(carrega_pedido_venda_avancado)
                    If carrega_pedido_venda_avancado.Rows.Count > 1 Then
                        carrega_pedido_venda_avancado.Rows.Clear()
                    End If
                End If
            End If
        Catch ex As Exception
            carrega_pedido_venda_avancado.Columns.Clear()
        End Try
    End Function
    ''' <summary>
    ''' Returns the headers of two orders in one table. Passing the same code twice returns one row.
    ''' </summary>
    Public Function carrega_dois_pedidos_venda(wn_codigo1 As Integer, wn_codigo2 As Integer) As DataTable
        carrega_dois_pedidos_venda = New DataTable("retorno")
        Dim adapterDados As SqlClient.SqlDataAdapter
        Dim cComBuscaPedido As New SqlClient.SqlCommand
        cComBuscaPedido.Connection = cnLoja
        cComBuscaPedido.CommandText = "select * from pedido_cabec where codigo=@pcodigo1 or codigo=@pcodigo2"
        cComBuscaPedido.Parameters.Add("pcodigo1", SqlDbType.Int)
        cComBuscaPedido.Parameters.Add("pcodigo2", SqlDbType.Int)
        cComBuscaPedido.Parameters("pcodigo1").Value = wn_codigo1
        cComBuscaPedido.Parameters("pcodigo2").Value = wn_codigo2
        Try
            adapterDados = New SqlClient.SqlDataAdapter(cComBuscaPedido)
            adapterDados.Fill(carrega_dois_pedidos_venda)
        Catch ex As Exception
            carrega_dois_pedidos_venda.Columns.Clear()
        End Try
    End Function
    ''' <summary>
    ''' Builds the dsImpressao dataset for printing one order. It has one pedidocliente_cabec row
    ''' with titles, number, customer, seller, totals and footer note, and one pedidocliente_item
    ''' row per item with quantity and standard price. The title depends on the kind of order: vale
    ''' mercadoria, customer bag (cod_sacolagerou set), or the store's own titles. Any failure shows
    ''' a message and returns the dataset with no tables, which callers must check before printing.
    ''' </summary>
    Public Function popular_pedido_relatorio(wn_codigopedido As Integer) As DataSet
        Dim tbPedido As New DataTable
        Dim tbItens As New DataTable
        Dim tbParametros As New DataTable
        Dim tbVendedor As New DataTable
        Dim ds As New dsImpressao
        Dim wl_ok As Boolean = True
        Dim i As Integer

        Dim wn_qtdpecas As Integer = 0

        Try
            Call exibir_aguardando()
            tbPedido = carrega_cadastro_padrao_int("pedido_cabec", "codigo", wn_codigopedido)
            tbItens = itens_pedido_completo(wn_codigopedido)
            tbParametros = carrega_cadastro_padrao_campos("loja", "titulo_pedido,subtitulo_pedido,ObsPedidoVenda,ObsSacolaCliente", "chave", "")
            ' The list of all sellers is replaced by the order's own seller once the order is
            ' found. When it is not found, the not-found check below stops before the seller is
            ' used.
            tbVendedor = carrega_cadastro_padrao_campos("vendedor", "descricao", "codigo", "")
            If tbPedido.Rows.Count <> 0 Then tbVendedor = carrega_cadastro_padrao_int("vendedor", "codigo", tbPedido.Rows(0).Item("cod_vendedor"), "codigo", "")
            If wl_ok Then
                ' tb_Vazia is checked before the row count because a failed load has no columns.
                ' The "Pedido não localizado" case is only reached with a well-formed but empty
                ' table.
                If tb_Vazia(tbPedido) Or tb_Vazia(tbItens) Then
                    Call fechar_aguardando()
                    Call erro_comum("Não foi possível carregar tabelas locais.")
                    wl_ok = False
                End If
            End If
            If wl_ok Then
                If tbPedido.Rows.Count = 0 Then
                    Call fechar_aguardando()
                    Call erro_comum("Pedido não localizado.")
                    wl_ok = False
                End If
            End If
            If wl_ok Then
                ds.Tables("pedidocliente_cabec").Rows.Add()
                With ds.Tables("pedidocliente_cabec").Rows(0)
                    ' valemercadoria is read as a Boolean. Vale orders get fixed titles and no bag
                    ' or customer code, and they take the customer name from the shared stVale.
                    If tbPedido.Rows(0).Item("valemercadoria") Then
                        .Item("titulo") = "VALE MERCADORIA"
                        .Item("subtitulo") = "FUNCIONÁRIO"
                        .Item("cod_sacolagerou") = 0
                        .Item("codigocliente") = 0
                    Else
                        If IsDBNull(tbPedido.Rows(0).Item("cod_sacolagerou")) Then
                            .Item("titulo") = tbParametros.Rows(0).Item("titulo_pedido")
                            .Item("subtitulo") = tbParametros.Rows(0).Item("subtitulo_pedido")
                            .Item("cod_sacolagerou") = 0
                            .Item("codigocliente") = 0
                        Else
                            .Item("titulo") = "SACOLA PARA CLIENTE"
                            .Item("subtitulo") = "Nome do Cliente"
                            .Item("cod_sacolagerou") = tbPedido.Rows(0).Item("cod_sacolagerou")
                            .Item("codigocliente") = tbPedido.Rows(0).Item("codigocliente")
                        End If
                    End If
                    .Item("numeropuro") = wn_codigopedido
                    ' cod_vendatipo 2 prefixes the number with "TROCA": order 1234 prints as
                    ' "TROCA N. 1234", any other type as "N. 1234".
                    If tbPedido.Rows(0).Item("cod_vendatipo") = 2 Then
                        .Item("numero") = "TROCA N. " & wn_codigopedido
                    Else
                        .Item("numero") = "N. " & wn_codigopedido
                    End If
                    ' Format with no pattern turns the date into the culture's general date
                    ' string.
                    .Item("data") = Format(tbPedido.Rows(0).Item("data"))
                    If tbPedido.Rows(0).Item("valemercadoria") Then
                        .Item("cliente") = stVale.nome
                    Else
                        ' The customer text prefers a non-blank nome and falls back to the cliente
                        ' column when nome is NULL or only spaces.
                        If Not IsDBNull(tbPedido.Rows(0).Item("nome")) Then
                            If Not Trim(tbPedido.Rows(0).Item("nome")) = "" Then
                                .Item("cliente") = tbPedido.Rows(0).Item("nome")
                            Else
                                .Item("cliente") = tbPedido.Rows(0).Item("cliente")
                            End If
                        Else
                            .Item("cliente") = tbPedido.Rows(0).Item("cliente")
                        End If
                    End If
                    .Item("vendedor") = tbVendedor.Rows(0).Item("descricao")
                    .Item("vldesconto") = tbPedido.Rows(0).Item("vldesconto")
                    .Item("valorbruto") = tbPedido.Rows(0).Item("vltotalbruto")
                    .Item("vltotal") = tbPedido.Rows(0).Item("vltotal")
                    .Item("datahora") = data_completa()
                    .Item("cod_vendatipo") = tbPedido.Rows(0).Item("cod_vendatipo")
                    .Item("tipoautorizatroca") = tbPedido.Rows(0).Item("tipoautorizatroca")
                    ' The footer note follows the same bag test as the title: bag orders use
                    ' ObsSacolaCliente, others use ObsPedidoVenda. NULL becomes "", which lets
                    ' imprimir_pedido hide the footer.
                    If IsDBNull(tbPedido.Rows(0).Item("cod_sacolagerou")) Then
                        If IsDBNull(tbParametros.Rows(0).Item("ObsPedidoVenda")) Then
                            .Item("ObsPedidoVenda") = ""
                        Else
                            .Item("ObsPedidoVenda") = Trim(tbParametros.Rows(0).Item("ObsPedidoVenda"))
                        End If
                    Else
                        If IsDBNull(tbParametros.Rows(0).Item("ObsSacolaCliente")) Then
                            .Item("ObsPedidoVenda") = ""
                        Else
                            .Item("ObsPedidoVenda") = Trim(tbParametros.Rows(0).Item("ObsSacolaCliente"))
                        End If
                    End If
                End With
                For i = 0 To tbItens.Rows.Count - 1
                    With tbItens.Rows(i)
                        ' Item rows are added in step with tbItens, so index i refers to the same
                        ' position in both tables.
                        ds.Tables("pedidocliente_item").Rows.Add()
                        ds.Tables("pedidocliente_item").Rows(i).Item("codigo") = tbItens.Rows(i).Item("codbarras")
                        Dim wc_modelo As String = Trim(tbItens.Rows(i).Item("descricao_modelo"))
                        If Not IsDBNull(.Item("prefixo")) Then
                            If Not Trim(.Item("prefixo")) = "" Then wc_modelo = Trim(.Item("prefixo")) & " " & wc_modelo
                        End If
                        ds.Tables("pedidocliente_item").Rows(i).Item("modelo") = wc_modelo
                        ds.Tables("pedidocliente_item").Rows(i).Item("fornecedor") = tbItens.Rows(i).Item("descricao_marca")
                        ' The description is the first 12 characters of the trimmed colour plus
                        ' the size. For example, colour "AZUL MARINHO ESCURO" with size "38" gives
                        ' "AZUL MARINHO 38".
                        ds.Tables("pedidocliente_item").Rows(i).Item("descricao") = Trim(Mid(Trim(tbItens.Rows(i).Item("cor_aux")), 1, 12) & " " & Trim(tbItens.Rows(i).Item("descricao_tamanho")))
                        ds.Tables("pedidocliente_item").Rows(i).Item("qtd") = tbItens.Rows(i).Item("qtde")
                        ds.Tables("pedidocliente_item").Rows(i).Item("unitario") = tbItens.Rows(i).Item("precopadrao")
                        ' Line totals use the standard price precopadrao. A discounted item also
                        ' gets a line with its net unit price: 2 × 50.00 shows 100.00 plus a note
                        ' with precoliquido 45 formatted as n2.
                        ds.Tables("pedidocliente_item").Rows(i).Item("total") = tbItens.Rows(i).Item("qtde") * tbItens.Rows(i).Item("precopadrao")
                        If Not tbItens.Rows(i).Item("desconto_v") = 0 Then
                            ds.Tables("pedidocliente_item").Rows(i).Item("linhadesconto") = "(Vl Unit com Desconto: " & Format(tbItens.Rows(i).Item("precoliquido"), "n2") & ")"
                        Else
                            ds.Tables("pedidocliente_item").Rows(i).Item("linhadesconto") = ""
                        End If
                        ds.Tables("pedidocliente_item").Rows(i).Item("marcar_troca") = True

                        wn_qtdpecas = wn_qtdpecas + tbItens.Rows(i).Item("qtde")
                    End With
                Next
                ds.Tables("pedidocliente_cabec").Rows(0).Item("qtdtotal") = wn_qtdpecas
            End If
            If Not wl_ok Then ds.Tables.Clear()
            ' Customer address lines are filled only for bag orders with a non-zero customer code.
            ' AndAlso matters here because after the clear above the table no longer exists.
            ' stPedidoCliente works as a cache: recuperar_dados_cliente runs only when nomecliente
            ' is empty.
            If wl_ok AndAlso Not ds.Tables("pedidocliente_cabec").Rows(0).Item("codigocliente") = 0 Then
                If stPedidoCliente.nomecliente = "" Then
                    Call recuperar_dados_cliente(ds.Tables("pedidocliente_cabec").Rows(0).Item("codigocliente"))
                End If
                ds.Tables("pedidocliente_cabec").Rows(0).Item("nomecliente") = stPedidoCliente.nomecliente
                ds.Tables("pedidocliente_cabec").Rows(0).Item("enderecocliente") = stPedidoCliente.enderecocliente
                ds.Tables("pedidocliente_cabec").Rows(0).Item("bairrocliente") = stPedidoCliente.bairrocliente
                ds.Tables("pedidocliente_cabec").Rows(0).Item("cidadecliente") = stPedidoCliente.cidadecliente
                ds.Tables("pedidocliente_cabec").Rows(0).Item("cepcliente") = stPedidoCliente.cepcliente
                ds.Tables("pedidocliente_cabec").Rows(0).Item("celularcliente") = stPedidoCliente.celularcliente
            End If
            Call fechar_aguardando()
        Catch ex As Exception
            Call fechar_aguardando()
            ds.Tables.Clear()
            erro_comum(ex.Message)
        End Try

        Return ds

    End Function
    ''' <summary>
    ''' Binds a dataset from popular_pedido_relatorio to rptPedidoCliente and previews or prints it.
    ''' Before that it grows the page for long orders and sets the seller labels and footers from
    ''' the store settings, the copy type and the bag flag. wn_via 0 is the plain copy, 1 the
    ''' cashier copy and 2 the package copy. On copies 0 and 1, GroupFooter2 shows only for exchange
    ''' orders (cod_vendatipo 2) with tipoautorizatroca 1.
    ''' </summary>
    Public Function imprimir_pedido(wl_visualizar As Boolean, ds As DataSet, wn_via As Integer, wl_sacola As Boolean) As Boolean
        Dim rpt As New rptPedidoCliente()
        rpt.ShowPrintMarginsWarning = False
        rpt.DataSource = ds
        If ds.Tables("pedidocliente_item").Rows.Count > 15 Then
            ' The page grows by 130 units for each item beyond 15. For example, 20 items add 5 ×
            ' 130 = 650.
            rpt.PageHeight = rpt.PageHeight + ((ds.Tables("pedidocliente_item").Rows.Count - 15) * 130)
        End If
        rpt.GroupFooter1.Visible = False
        rpt.lblVendedor.Visible = True
        rpt.lblNomeVendedor.Visible = True
        ' nomevendedorpedido "N" hides both seller labels and "X" keeps only the name label; any
        ' other value shows both.
        Select Case stLoja.nomevendedorpedido 'tipos: "X" - codigo letra
            Case "N"
                rpt.lblVendedor.Visible = False
                rpt.lblNomeVendedor.Visible = False
            Case "X"
                rpt.lblVendedor.Visible = False
                rpt.lblNomeVendedor.Visible = True
        End Select
        rpt.lblLoja.Text = stLoja.sigla

        ' An empty note, which is what popular_pedido_relatorio writes for a NULL setting, hides
        ' GroupFooter5. GroupFooter6 shows only for bag copies.
        If ds.Tables("pedidocliente_cabec").Rows(0).Item("ObsPedidoVenda") = "" Then rpt.GroupFooter5.Visible = False
        If Not wl_sacola Then rpt.GroupFooter6.Visible = False
        Select Case wn_via
            Case 0
                If wl_sacola Then
                    rpt.GroupFooter2.Visible = False
                    rpt.GroupFooter3.Visible = False
                Else
                    rpt.lblVia.Text = ""
                    If ds.Tables("pedidocliente_cabec").Rows(0).Item("cod_vendatipo") = 2 Then
                        If ds.Tables("pedidocliente_cabec").Rows(0).Item("tipoautorizatroca") = 1 Then
                            rpt.GroupFooter2.Visible = True
                        Else
                            rpt.GroupFooter2.Visible = False
                        End If
                    Else
                        rpt.GroupFooter2.Visible = False
                    End If
                End If
            Case 1
                rpt.lblVia.Text = "VIA CAIXA"
                If ds.Tables("pedidocliente_cabec").Rows(0).Item("cod_vendatipo") = 2 Then
                    If ds.Tables("pedidocliente_cabec").Rows(0).Item("tipoautorizatroca") = 1 Then
                        rpt.GroupFooter2.Visible = True
                    Else
                        rpt.GroupFooter2.Visible = False
                    End If
                Else
                    rpt.GroupFooter2.Visible = False
                End If
            Case 2
                rpt.lblVia.Text = "VIA PACOTE"
                rpt.GroupFooter2.Visible = False
            Case Else
                rpt.lblVia.Text = ""
        End Select

        ' One registro value swaps the report header and GroupFooter3 for the page header and
        ' GroupFooter7. This runs after the copy switch, so it decides GroupFooter3's final
        ' visibility.
        If wn_registrocliente = 2052490 Then
            rpt.GroupFooter3.Visible = False
            rpt.ReportHeader.Visible = False
            rpt.GroupFooter7.Visible = True
            rpt.PageHeader.Visible = True
        Else
            rpt.GroupFooter3.Visible = True
            rpt.ReportHeader.Visible = True
            rpt.GroupFooter7.Visible = False
            rpt.PageHeader.Visible = False
        End If

        ' Only a printed report is disposed here; a previewed one is left for the preview window.
        If wl_visualizar Then
            rpt.ShowPreview()
        Else
            rpt.Print()
            rpt.Dispose()
        End If

        Return True

    End Function
    ''' <summary>
    ''' Applies the same seller-label rules as imprimir_pedido to rptPedidoSemValor, with no footer
    ''' or copy logic.
    ''' </summary>
    Public Function imprimir_pedido_sem_valor(wl_visualizar As Boolean, ds As DataSet) As Boolean
        Dim rpt As New rptPedidoSemValor()
        rpt.ShowPrintMarginsWarning = False
        rpt.DataSource = ds
        rpt.lblVendedor.Visible = True
        rpt.lblNomeVendedor.Visible = True
        Select Case stLoja.nomevendedorpedido 'tipos: "X" - codigo letra
            Case "N"
                rpt.lblVendedor.Visible = False
                rpt.lblNomeVendedor.Visible = False
            Case "X"
                rpt.lblVendedor.Visible = False
                rpt.lblNomeVendedor.Visible = True
        End Select
        rpt.lblLoja.Text = stLoja.sigla

        If wl_visualizar Then
            rpt.ShowPreview()
        Else
            rpt.Print()
            rpt.Dispose()
        End If

        Return True

    End Function
    ''' <summary>
    ''' Prints one instalment slip of a vale mercadoria order, where wn_via is the instalment
    ''' number. The due date is stVale.vencimento moved forward wn_via − 1 months. For example,
    ''' wn_via 3 with 5 instalments shows "3/5" and a due date two months after the first one.
    ''' </summary>
    Public Function imprimir_pedido_vale_mercadoria(wl_visualizar As Boolean, ds As DataSet, wn_via As Integer) As Boolean
        Dim rpt As New rptPedidoCliente()
        rpt.ShowPrintMarginsWarning = False
        rpt.DataSource = ds
        rpt.GroupFooter1.Visible = True
        rpt.GroupFooter2.Visible = False
        rpt.GroupFooter3.Visible = False
        'pedido vale mercadoria
        Dim wdt_vencimento As Date
        wdt_vencimento = stVale.vencimento.AddMonths(wn_via - 1)
        rpt.lblValeParcela.Text = wn_via & "/" & stVale.qtdparcelas
        rpt.lblValeVencimento.Text = format_data(wdt_vencimento)
        rpt.lblValeValor.Text = Format(stVale.vlparcelas, "n2")
        rpt.lblLoja.Text = stLoja.sigla
        rpt.GroupFooter5.Visible = False
        If wn_registrocliente = 2052490 Then
            rpt.GroupFooter3.Visible = False
            rpt.ReportHeader.Visible = False
            rpt.GroupFooter7.Visible = True
            rpt.PageHeader.Visible = True
        Else
            rpt.GroupFooter3.Visible = True
            rpt.ReportHeader.Visible = True
            rpt.GroupFooter7.Visible = False
            rpt.PageHeader.Visible = False
        End If

        If wl_visualizar Then
            rpt.ShowPreview()
        Else
            rpt.Print()
            rpt.Dispose()
        End If

        Return True

    End Function
    ''' <summary>
    ''' Builds the dataset that imprimir_pedido_marketplace prints. It follows
    ''' popular_pedido_relatorio with these differences: the store titles are always used, the note
    ''' field holds cod_pedidomp, item lines use the net price precoliquido, and cod_status is
    ''' forced to 2 when wl_mostrarcomopago is set.
    ''' </summary>
    Public Function popular_pedido_relatorio_marketplace(wn_codigopedido As Integer, wl_mostrarcomopago As Boolean) As DataSet
        Dim tbPedido As New DataTable
        Dim tbItens As New DataTable
        Dim tbParametros As New DataTable
        Dim tbVendedor As New DataTable
        Dim ds As New dsImpressao
        Dim wl_ok As Boolean = True
        Dim i As Integer

        Dim wn_qtdpecas As Integer = 0

        Try
            Call exibir_aguardando()
            tbPedido = carrega_cadastro_padrao_int("pedido_cabec", "codigo", wn_codigopedido)
            tbItens = itens_pedido_completo(wn_codigopedido)
            tbParametros = carrega_cadastro_padrao_campos("loja", "titulo_pedido,subtitulo_pedido,ObsPedidoVenda,ObsSacolaCliente", "chave", "")
            tbVendedor = carrega_cadastro_padrao_campos("vendedor", "descricao", "codigo", "")
            tbVendedor = carrega_cadastro_padrao_int("vendedor", "codigo", tbPedido.Rows(0).Item("cod_vendedor"), "codigo", "")
            If wl_ok Then
                If tb_Vazia(tbPedido) Or tb_Vazia(tbItens) Then
                    Call fechar_aguardando()
                    Call erro_comum("Não foi possível carregar tabelas locais.")
                    wl_ok = False
                End If
            End If
            If wl_ok Then
                If tbPedido.Rows.Count = 0 Then
                    Call fechar_aguardando()
                    Call erro_comum("Pedido não localizado.")
                    wl_ok = False
                End If
            End If
            If wl_ok Then
                ds.Tables("pedidocliente_cabec").Rows.Add()
                With ds.Tables("pedidocliente_cabec").Rows(0)
                    If wl_mostrarcomopago Then
                        .Item("cod_status") = 2
                    Else
                        .Item("cod_status") = tbPedido.Rows(0).Item("cod_status")
                    End If
                    .Item("titulo") = tbParametros.Rows(0).Item("titulo_pedido")
                    .Item("subtitulo") = tbParametros.Rows(0).Item("subtitulo_pedido")
                    .Item("cod_sacolagerou") = 0
                    .Item("codigocliente") = 0
                    .Item("numeropuro") = wn_codigopedido
                    .Item("numero") = "N. " & wn_codigopedido
                    .Item("data") = Format(tbPedido.Rows(0).Item("data"))
                    If tbPedido.Rows(0).Item("valemercadoria") Then
                        .Item("cliente") = stVale.nome
                    Else
                        If Not IsDBNull(tbPedido.Rows(0).Item("nome")) Then
                            If Not Trim(tbPedido.Rows(0).Item("nome")) = "" Then
                                .Item("cliente") = tbPedido.Rows(0).Item("nome")
                            Else
                                .Item("cliente") = tbPedido.Rows(0).Item("cliente")
                            End If
                        Else
                            .Item("cliente") = tbPedido.Rows(0).Item("cliente")
                        End If
                    End If
                    ' codigocliente is overwritten with the order's value after being zeroed
                    ' above. Customer address lines are therefore added below whenever the order
                    ' has a customer code.
                    .Item("codigocliente") = tbPedido.Rows(0).Item("codigocliente")
                    .Item("vendedor") = tbVendedor.Rows(0).Item("descricao")
                    .Item("vldesconto") = tbPedido.Rows(0).Item("vldesconto")
                    .Item("vltotal") = tbPedido.Rows(0).Item("vltotal")
                    .Item("datahora") = data_completa()
                    .Item("cod_vendatipo") = tbPedido.Rows(0).Item("cod_vendatipo")
                    .Item("tipoautorizatroca") = tbPedido.Rows(0).Item("tipoautorizatroca")
                    .Item("ObsPedidoVenda") = tbPedido.Rows(0).Item("cod_pedidomp")
                End With
                For i = 0 To tbItens.Rows.Count - 1
                    With tbItens.Rows(i)
                        ds.Tables("pedidocliente_item").Rows.Add()
                        ds.Tables("pedidocliente_item").Rows(i).Item("codigo") = tbItens.Rows(i).Item("codbarras")
                        ds.Tables("pedidocliente_item").Rows(i).Item("modelo") = Trim(tbItens.Rows(i).Item("descricao_modelo"))
                        ds.Tables("pedidocliente_item").Rows(i).Item("fornecedor") = tbItens.Rows(i).Item("descricao_marca")
                        ds.Tables("pedidocliente_item").Rows(i).Item("descricao") = Trim(Mid(Trim(tbItens.Rows(i).Item("cor_aux")), 1, 12) & " " & Trim(tbItens.Rows(i).Item("descricao_tamanho")))
                        ds.Tables("pedidocliente_item").Rows(i).Item("qtd") = tbItens.Rows(i).Item("qtde")
                        ds.Tables("pedidocliente_item").Rows(i).Item("unitario") = tbItens.Rows(i).Item("precoliquido")
                        ds.Tables("pedidocliente_item").Rows(i).Item("total") = tbItens.Rows(i).Item("qtde") * tbItens.Rows(i).Item("precoliquido")
                        wn_qtdpecas = wn_qtdpecas + tbItens.Rows(i).Item("qtde")
                    End With
                Next
                ds.Tables("pedidocliente_cabec").Rows(0).Item("qtdtotal") = wn_qtdpecas
            End If
            If Not ds.Tables("pedidocliente_cabec").Rows(0).Item("codigocliente") = 0 Then
                If stPedidoCliente.nomecliente = "" Then
                    Call recuperar_dados_cliente(ds.Tables("pedidocliente_cabec").Rows(0).Item("codigocliente"))
                End If
                ds.Tables("pedidocliente_cabec").Rows(0).Item("nomecliente") = stPedidoCliente.nomecliente
                ds.Tables("pedidocliente_cabec").Rows(0).Item("enderecocliente") = stPedidoCliente.enderecocliente
                ds.Tables("pedidocliente_cabec").Rows(0).Item("bairrocliente") = stPedidoCliente.bairrocliente
                ds.Tables("pedidocliente_cabec").Rows(0).Item("cidadecliente") = stPedidoCliente.cidadecliente
                ds.Tables("pedidocliente_cabec").Rows(0).Item("cepcliente") = stPedidoCliente.cepcliente
                ds.Tables("pedidocliente_cabec").Rows(0).Item("celularcliente") = stPedidoCliente.celularcliente
            End If
            Call fechar_aguardando()
        Catch ex As Exception
            Call fechar_aguardando()
            ds.Tables.Clear()
            erro_comum(ex.Message)
        End Try

        Return ds

    End Function
    ''' <summary>
    ''' Prints the dataset on rptPedidoEntreLojas. grupoPago shows when cod_status is 2. The freight
    ''' is shown with two decimals, so 12.5 appears as "Frete: R$ 12.50" in n2 format.
    ''' </summary>
    Public Function imprimir_pedido_marketplace(wl_visualizar As Boolean, ds As DataSet, wn_valorfrete As Single) As Boolean
        Dim rpt As New rptPedidoEntreLojas()
        rpt.ShowPrintMarginsWarning = False
        rpt.DataSource = ds
        rpt.lblVendedor.Visible = True
        rpt.lblNomeVendedor.Visible = True
        Select Case stLoja.nomevendedorpedido 'tipos: "X" - codigo letra
            Case "N"
                rpt.lblVendedor.Visible = False
                rpt.lblNomeVendedor.Visible = False
            Case "X"
                rpt.lblVendedor.Visible = False
                rpt.lblNomeVendedor.Visible = True
        End Select
        rpt.lblLoja.Text = stLoja.sigla
        If ds.Tables("pedidocliente_cabec").Rows(0).Item("cod_status") = 2 Then
            rpt.grupoPago.Visible = True
        Else
            rpt.grupoPago.Visible = False
        End If
        rpt.lblFrete.Text = "Frete: R$ " & Format(wn_valorfrete, "n2")

        rpt.GroupFooter5.Visible = True
        rpt.GroupFooter6.Visible = True

        If wl_visualizar Then
            rpt.ShowPreview()
        Else
            rpt.Print()
            rpt.Dispose()
        End If

        Return True

    End Function
    ''' <summary>
    ''' Fills stPedidoCliente with a customer's name, address and phone from the remote clientes
    ''' table. The fields are first reset to a placeholder name and blanks, which is what remains if
    ''' the lookup fails. The phone line prefers fonecelular, then foneres, then fonecom. It always
    ''' returns True.
    ''' </summary>
    Public Function recuperar_dados_cliente(wn_codigocliente As Integer) As Boolean
        stPedidoCliente.nomecliente = "Preencher dados do Cliente"
        stPedidoCliente.enderecocliente = ""
        stPedidoCliente.bairrocliente = ""
        stPedidoCliente.cidadecliente = ""
        stPedidoCliente.cepcliente = ""
        stPedidoCliente.celularcliente = ""

        Dim tb As New DataTable
        Try
            Call exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tb = WebServiceLocal.web_carrega_cadastro_padrao_int(wn_wregcliente, "clientes", "codigo", "codigo", wn_codigocliente)
            Else
                Dim wsnet As New webLordaNor.ServiceNVSoapClient
                Try
                    wsnet.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    tb = wsnet.web_carrega_cadastro_padrao_int(wn_wregcliente, "clientes", "codigo", "codigo", wn_codigocliente)
                Finally
                    wsnet.Abort()
                End Try
            End If
            Call fechar_aguardando()
            ' A result with no columns leaves the placeholder values in place.
            If tb.Columns.Count <> 0 Then
                With tb.Rows(0)
                    stPedidoCliente.nomecliente = .Item("nome")
                    stPedidoCliente.enderecocliente = .Item("tipoLogradouro") & " " & .Item("logradouro") & " " & .Item("numero")
                    stPedidoCliente.bairrocliente = .Item("bairro")
                    stPedidoCliente.cidadecliente = .Item("cidade") & " " & .Item("estado")
                    stPedidoCliente.cepcliente = "CEP: " & .Item("cep")
                    If Not .Item("fonecelular") = "" Then
                        stPedidoCliente.celularcliente = "CELULAR: " & .Item("fonecelular")
                    Else
                        If Not .Item("foneres") = "" Then
                            stPedidoCliente.celularcliente = "TELEFONE: " & .Item("foneres")
                        Else
                            stPedidoCliente.celularcliente = "TELEFONE: " & .Item("fonecom")
                        End If
                    End If
                End With
            End If
        Catch ex As Exception
            Call fechar_aguardando()
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Builds a print dataset for a defect analysis from values the caller supplies. The header
    ''' number is wn_codigodefeito passed through cripto_numero, and the raw code appears in the
    ''' gerente field. Item lines use precovenda, with the colour cut to 15 characters.
    ''' </summary>
    Public Function popular_analise_defeito(wn_codigodefeito As Integer, wd_data As Date, wc_nomecliente As String, wn_valorcredito As Single, wc_texto As String, tbItens As DataTable) As DataSet
        Dim ds As New dsImpressao
        Dim i As Integer

        Try
            Call exibir_aguardando()
            ds.Tables("pedidocliente_cabec").Rows.Add()
            With ds.Tables("pedidocliente_cabec").Rows(0)
                .Item("titulo") = "ANÁLISE DE DEFEITO"
                .Item("subtitulo") = "CLIENTE"
                .Item("numero") = "N. " & cripto_numero(wn_codigodefeito)
                .Item("data") = Format(wd_data, "d")
                .Item("cliente") = wc_nomecliente
                .Item("vltotal") = wn_valorcredito
                .Item("datahora") = data_completa()
                .Item("texto") = wc_texto
                .Item("gerente") = "Controle Interno nº: " & wn_codigodefeito
            End With
            For i = 0 To tbItens.Rows.Count - 1
                With tbItens.Rows(i)
                    ds.Tables("pedidocliente_item").Rows.Add()
                    ds.Tables("pedidocliente_item").Rows(i).Item("codigo") = tbItens.Rows(i).Item("codbarras")
                    ds.Tables("pedidocliente_item").Rows(i).Item("modelo") = Trim(tbItens.Rows(i).Item("descricao_modelo"))
                    ds.Tables("pedidocliente_item").Rows(i).Item("fornecedor") = tbItens.Rows(i).Item("descricao_marca")
                    ds.Tables("pedidocliente_item").Rows(i).Item("descricao") = Trim(Mid(Trim(tbItens.Rows(i).Item("cor_aux")), 1, 15) & " " & Trim(tbItens.Rows(i).Item("descricao_tamanho")))
                    ds.Tables("pedidocliente_item").Rows(i).Item("qtd") = tbItens.Rows(i).Item("qtde")
                    ds.Tables("pedidocliente_item").Rows(i).Item("unitario") = tbItens.Rows(i).Item("precovenda")
                    ds.Tables("pedidocliente_item").Rows(i).Item("total") = tbItens.Rows(i).Item("qtde") * tbItens.Rows(i).Item("precovenda")
                End With
            Next
            Call fechar_aguardando()
        Catch ex As Exception
            Call fechar_aguardando()
            ds.Tables.Clear()
            erro_comum(ex.Message)
        End Try

        Return ds

    End Function

    ''' <summary>
    ''' Prints rptAnaliseDefeito with the given barcode text and the logo currently shown on
    ''' frmIncial. The logo is whatever carregar_logo last loaded, or nothing if it was cleared.
    ''' </summary>
    Public Function imprimir_analise_defeito(wl_visualizar As Boolean, wc_barcode As String, ds As DataSet) As Boolean
        Dim rpt As New rptAnaliseDefeito()
        rpt.ShowPrintMarginsWarning = False
        rpt.DataSource = ds
        rpt.XrPictureBox1.Image = frmIncial.pctLogo710x355.Image
        rpt.barCODE.Text = wc_barcode

        If wl_visualizar Then
            rpt.ShowPreview()
        Else
            rpt.Print()
            rpt.Dispose()
        End If

        Return True

    End Function
    ''' <summary>
    ''' Returns the most recent venda_caixa row with cod_status 0 for this station, or an empty
    ''' table when there is none.
    ''' </summary>
    Public Function caixa_para_fechar(wc_estacao As String) As DataTable
        caixa_para_fechar = New DataTable("caixa")
        Dim adapterDados As SqlClient.SqlDataAdapter
        Dim Cmd As New SqlClient.SqlCommand
        Cmd.Connection = cnLoja
        Cmd.CommandText = "select top 1 * from venda_caixa where estacao=@pestacao and cod_status=0 order by codigo desc"
        Cmd.Parameters.Add("pestacao", SqlDbType.VarChar)
        Cmd.Parameters("pestacao").Value = wc_estacao
        Try
            adapterDados = New SqlClient.SqlDataAdapter(Cmd)
            adapterDados.Fill(caixa_para_fechar)
        Catch ex As Exception
            caixa_para_fechar.Columns.Clear()
        End Try
    End Function
    ''' <summary>
    ''' Records fiscal document data on a sale in a single transaction. It sets tiposn 0 with the
    ''' access key, XML, issuer and document number and series. It sets the buyer CPF/CNPJ only when
    ''' the sale has no customer code. It then queues the sale in venda_fila with tiporegistro 5.
    ''' Either all three statements commit or the rollback leaves the sale untouched. Both failure
    ''' paths return False.
    ''' </summary>
    Public Function mudar_tiposn(wn_codvenda As Integer, wc_cpfcnpj As String, wc_chaveacesso As String, wc_xml As String, wc_cnpjemissor As String, wn_nfcenumero As Integer, wn_nfceserie As Integer) As Boolean
        'altera CPF e SN
        Dim cCaixa As New SqlClient.SqlCommand
        cCaixa.Connection = cnLoja
        cCaixa.CommandText = "update venda_cabec set tiposn=0,sat_chaveacesso=@psat_chaveacesso,xmlsat=@pxmlsat,cnpjemissor=@pcnpjemissor,nfcenumero=@pnfcenumero,nfceserie=@pnfceserie where codigo=@pcodigo"
        cCaixa.Parameters.Add("psat_chaveacesso", SqlDbType.VarChar)
        cCaixa.Parameters.Add("pxmlsat", SqlDbType.VarChar)
        cCaixa.Parameters.Add("pcnpjemissor", SqlDbType.VarChar)
        cCaixa.Parameters.Add("pnfcenumero", SqlDbType.Int)
        cCaixa.Parameters.Add("pnfceserie", SqlDbType.Int)
        cCaixa.Parameters.Add("pcodigo", SqlDbType.Int)
        cCaixa.Parameters("psat_chaveacesso").Value = wc_chaveacesso
        cCaixa.Parameters("pxmlsat").Value = wc_xml
        cCaixa.Parameters("pcnpjemissor").Value = wc_cnpjemissor
        cCaixa.Parameters("pnfcenumero").Value = wn_nfcenumero
        cCaixa.Parameters("pnfceserie").Value = wn_nfceserie
        cCaixa.Parameters("pcodigo").Value = wn_codvenda

        Dim cVenda As New SqlClient.SqlCommand
        cVenda.Connection = cnLoja
        ' Because of the codcliente-is-null condition, a sale linked to a customer keeps its
        ' cpfcnpj. The statement then updates zero rows without raising an error.
        cVenda.CommandText = "update venda_cabec set cpfcnpj=@pcpfcnpj where codigo=@pcodigo and codcliente is null"
        cVenda.Parameters.Add("pcpfcnpj", SqlDbType.VarChar)
        cVenda.Parameters.Add("pcodigo", SqlDbType.Int)
        cVenda.Parameters("pcpfcnpj").Value = wc_cpfcnpj
        cVenda.Parameters("pcodigo").Value = wn_codvenda

        Dim cFila As New SqlClient.SqlCommand
        cFila.Connection = cnLoja
        ' The queue row added here is one of the venda_fila rows acerta_barra_fila counts for its
        ' progress bar.
        cFila.CommandText = "insert into venda_fila (tiporegistro,chave) values (@ptiporegistro,@pchave)"
        cFila.Parameters.Add("ptiporegistro", SqlDbType.Int)
        cFila.Parameters.Add("pchave", SqlDbType.Int)
        cFila.Parameters("ptiporegistro").Value = 5
        cFila.Parameters("pchave").Value = wn_codvenda

        Dim comTransacao As SqlClient.SqlTransaction
        Try
            Call abrir_cnSQL(cnLoja)
            comTransacao = cnLoja.BeginTransaction
            cCaixa.Transaction = comTransacao
            cVenda.Transaction = comTransacao
            cFila.Transaction = comTransacao
        Catch ex As Exception
            Call fechar_cn(cnLoja)
            Return False
        End Try
        Try
            cCaixa.ExecuteNonQuery()
            cVenda.ExecuteNonQuery()
            cFila.ExecuteNonQuery()
            comTransacao.Commit()
            Call fechar_cn(cnLoja)
            Return True
        Catch ex As Exception
            comTransacao.Rollback()
            Call fechar_cn(cnLoja)
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Looks up a postal code through the webdne service at wc_cnWebDNE and writes one row into
    ''' tbCEP. Type, street, district and city are upper-cased and cut to 10, 60, 40 and 40
    ''' characters. No match leaves tbCEP unchanged, and any error clears its rows. It always
    ''' returns True.
    ''' </summary>
    Public Function popular_tabela_cep(wc_cep As String, wn_origem As Integer, tbCEP As DataTable) As Boolean
        Try
            ' The CEP is read as "NNNNN-NNN": characters 1–5 and 7–9 are joined and converted to
            ' an integer, so "12345-678" becomes 12345678. A leading zero is lost in the integer,
            ' and non-digit text throws into the Catch.
            Dim wn_cep As Integer = Mid(wc_cep, 1, 5) & Mid(wc_cep, 7, 3)
            Dim ds As New DataSet
            Dim ws As New webdne.ServiceSoapClient
            Try
                ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWebDNE)
                Call exibir_aguardando()
                ds = ws.consulta_cep(5051, wn_origem, wn_cep)
            Finally
                ws.Abort()
            End Try
            Call fechar_aguardando()
            If ds.Tables(0).Rows.Count <> 0 Then
                With ds.Tables(0).Rows(0)
                    ' The rows are cleared and a single row added only after a match, so an
                    ' earlier result survives a lookup that finds nothing.
                    tbCEP.Rows.Clear()
                    tbCEP.Rows.Add()
                    tbCEP.Rows(0).Item("tipologradouro") = UCase(Mid(.Item("tipologradouro"), 1, 10))
                    tbCEP.Rows(0).Item("logradouro") = UCase(Mid(.Item("logradouro"), 1, 60))
                    tbCEP.Rows(0).Item("bairro") = UCase(Mid(.Item("bairro"), 1, 40))
                    tbCEP.Rows(0).Item("cidade") = UCase(Mid(.Item("cidade"), 1, 40))
                    tbCEP.Rows(0).Item("estado") = .Item("estado")
                    tbCEP.Rows(0).Item("ibge") = .Item("ibge")
                End With
                ' AcceptChanges marks the new row as Unchanged, so later change tracking on tbCEP
                ' treats it as the baseline.
                tbCEP.AcceptChanges()
            End If
        Catch ex As Exception
            ' fechar_aguardando runs here too, so an exception after exibir_aguardando does not
            ' leave the waiting indicator open.
            Call fechar_aguardando()
            tbCEP.Rows.Clear()
        End Try
        Return True
    End Function

End Module
End Namespace
