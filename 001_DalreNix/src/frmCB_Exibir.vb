' Shows a customer's cashback or discount coupons of one type, taken from the customer
' registration form's data, and lets the operator resend a coupon by SMS or WhatsApp, see its
' redemption code or rules, and reactivate expired cashbacks. Load copies the customer form's
' cashback table and keeps only rows of the current type. For type 1, when a reactivation day
' count is set, it also loads expired cashbacks into dsVencidos, and the second tab is shown only
' when that query returns rows. Resending builds text from the matching message template and, on
' return code "000", records the send and closes the form. Reactivation asks the server first,
' then moves the row from the expired list into tbCashDesconto.
Imports DevExpress.XtraNavBar
Namespace DalreNix
Public Class frmCB_Exibir
    ''' <summary>
    ''' Working copy of the customer form's cashback table, filtered to the current type on Load.
    ''' Grid positions map into it through wn_linhadev(GridView2), and cmdReativar_Click appends
    ''' reactivated entries to it.
    ''' </summary>
    Public tbCashDesconto As New DataTable
    ''' <summary>
    ''' Filled by cash_backs_vencidos. cmdReativar_Click reads its "cb_cabec" table (expired
    ''' entries, bound to GridView1) and its "cb_parametros" table (reactivation settings).
    ''' </summary>
    Dim dsVencidos As New Data.DataSet
    Private Sub frmCB_Exibir_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Copy, so deleting filtered-out rows and adding reactivated ones leaves
        ' frmCadastroCliente.tbCashback unchanged.
        tbCashDesconto = frmCadastroCliente.tbCashback.Copy
        ' The expired-cashback tab stays hidden unless the type 1 branch below finds expired rows.
        XtraTabControl1.TabPages(1).PageVisible = False

        ' wn_tipocashcupom picks the mode: 1 cashback, 2 percentage coupon, 3 coupon in R$. It
        ' sets the form title and the caption of the vlemissao column, and the rules link is shown
        ' only for the coupon types.
        Select Case frmCadastroCliente.wn_tipocashcupom
            Case 1
                Me.Text = "Cashback do Cliente"
                GridView2.Columns("vlemissao").Caption = "Valor Cashback"
                navRegras.Visible = False
                ' A zero diasvencidoreativa means reactivation is off, so no server query is made
                ' and the tab stays hidden.
                If frmCadastroCliente.tbCBParametros.Rows(0).Item("diasvencidoreativa") <> 0 Then
                    If cash_backs_vencidos() Then
                        If dsVencidos.Tables("cb_cabec").Rows.Count <> 0 Then
                            XtraTabControl1.TabPages(1).PageVisible = True
                            CbcabecBindingSource1.DataSource = dsVencidos.Tables("cb_cabec")
                        End If
                    End If
                End If
            Case 2
                Me.Text = "Cupom de Desconto do Cliente"
                GridView2.Columns("vlemissao").Caption = "% de Desconto"
                navRegras.Visible = True
            Case 3
                Me.Text = "Cupom de Desconto em R$"
                GridView2.Columns("vlemissao").Caption = "Valor do Cupom"
                navRegras.Visible = True
        End Select


        Dim n As Integer
        ' Iterating from the last row keeps the remaining indices valid if Delete removes a row at
        ' once instead of only marking it.
        For n = tbCashDesconto.Rows.Count - 1 To 0 Step -1
            If tbCashDesconto.Rows(n).Item("cod_tipo") <> frmCadastroCliente.wn_tipocashcupom Then
                tbCashDesconto.Rows(n).Delete()
            End If
        Next
        ' AcceptChanges drops the rows marked Deleted, so the grid and wn_linhadev indices see
        ' only rows of the current type.
        tbCashDesconto.AcceptChanges()
        CbcabecBindingSource.DataSource = tbCashDesconto
        ' With canalpadrao 2 the default channel is WhatsApp, so the link that resends just the
        ' code by SMS is offered.
        If frmCadastroCliente.dsClientes.Tables("cb_parametros").Rows(0).Item("canalpadrao") = 2 Then
            navNAOTEMWA.Visible = True
        Else
            navNAOTEMWA.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Returns False and warns when no table came back. dsVencidos is cleared first, so both a
    ''' failed call and an empty reply end with Tables.Count = 0. On success dsVencidos is replaced
    ''' by the returned DataSet.
    ''' </summary>
    Function cash_backs_vencidos() As Boolean
        Dim wn_codcliente As Integer
        Dim wn_diasvencido As Integer
        dsVencidos.Tables.Clear()
        wn_codcliente = frmCadastroCliente.dsClientes.Tables("clientes").Rows(0).Item("codigo")
        wn_diasvencido = frmCadastroCliente.tbCBParametros.Rows(0).Item("diasvencidoreativa")
        ' Access mode "D" calls WebServiceLocal directly. Any other mode calls the SOAP client at
        ' the address in wc_cnWeb.
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                dsVencidos = WebServiceLocal.buscar_cashback_vencido(VariaveisPublicas.wn_wregcliente, wn_codcliente, wn_diasvencido)
            Catch ex As Exception
                dsVencidos.Tables.Clear()
            End Try
        Else
            Try
                Dim ServidorWeb As New webLordaNor.ServiceNVSoapClient
                Try
                    ServidorWeb.Endpoint.Address = New System.ServiceModel.EndpointAddress(VariaveisPublicas.wc_cnWeb)
                    dsVencidos = ServidorWeb.buscar_cashback_vencido(VariaveisPublicas.wn_wregcliente, wn_codcliente, wn_diasvencido)
                Finally
                    ' Abort in Finally closes the channel whether the call returned or threw.
                    ServidorWeb.Abort()
                End Try
            Catch ex As Exception
                dsVencidos.Tables.Clear()
            End Try
        End If

        If dsVencidos.Tables.Count = 0 Then
            mensagem("Atenção!", "Não foi possível recuperar cashbacks vencidos.")
            Return False
        End If
        Return True
    End Function
    Private Sub navSMS_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSMS.LinkClicked
        reenviar_mensagem(False)
    End Sub
    Private Sub navNAOTEMWA_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navNAOTEMWA.LinkClicked
        reenviar_mensagem(True)
    End Sub
    ''' <summary>
    ''' With wl_semwa True, SMS is forced and only the redemption code is sent instead of the
    ''' template. Returns False when a precondition stops it or the user declines. Otherwise it
    ''' returns True once a send was attempted, whatever its result.
    ''' </summary>
    Function reenviar_mensagem(wl_semwa As Boolean) As Boolean
        If Not linha_valida(GridView2) Then Return False

        ' Only a station whose tipoestacao is 4 may resend.
        If Not VariaveisPublicas.stLoja.tipoestacao = 4 Then
            mensagem("Atenção!", "Apenas o caixa pode reenviar mensagens.")
            Return False
        End If
        Dim wc_mensagem As String = ""
        Dim wn_canalpadrao As Integer = frmCadastroCliente.dsClientes.Tables("cb_parametros").Rows(0).Item("canalpadrao")
        If wl_semwa Then
            wn_canalpadrao = 1
        End If
        If wn_canalpadrao = 1 Then
            wc_mensagem = "SMS"
        Else
            wc_mensagem = "WhatsApp"
            ' WhatsApp needs a cb_wa row, which supplies the apikey and fonekey read below, and it
            ' is allowed only for cashback type 1.
            If frmCadastroCliente.dsClientes.Tables("cb_wa").Rows.Count = 0 Then
                mensagem("Atenção!", "Não existe telefone configurado para envio de Whatsapp.")
                Return False
            End If
            If frmCadastroCliente.wn_tipocashcupom <> 1 Then
                mensagem("Atenção!", "Whatsapp não habilitado para envio de Cupom de Desconto.")
                Return False
            End If
        End If
        Dim wc_canalpadrao_desc As String = wc_mensagem
        Dim wd_validade As Date
        Dim wn_valor As Single
        Dim wc_cupom As String
        Dim wc_celular As String
        Dim wn_codcliente As Integer

        Dim wn_percentualmin As Single
        Dim wn_compraminima As Single = 0
        Dim wd_dtemissao As Date

        ' The confirmation is asked before any field is read, so declining changes nothing.
        With tbCashDesconto.Rows(wn_linhadev(GridView2))
            If Not confirma(wc_mensagem, "Confirma envio de " & wc_canalpadrao_desc & " para o celular " & .Item("celatual") & " ?") Then Return False
            wd_validade = .Item("dtvalidade")
            wn_valor = .Item("vlemissao")
            wc_cupom = .Item("codigocb")
            wc_celular = .Item("celatual")
            wn_codcliente = .Item("codigo")
            wn_percentualmin = .Item("percentualmincabec")
            wn_compraminima = .Item("compraminima")
            wd_dtemissao = .Item("dtemissao")
        End With
        Dim wn_linha_tpmensagem As Integer
        ' Finds the cb_tipomensagem row whose codigo matches the selected row's cod_tipomsg. If
        ' none matches, wn_linha_tpmensagem stays 0 and the first template is used.
        For n = 0 To frmCadastroCliente.dsClientes.Tables("cb_tipomensagem").Rows.Count - 1
            With frmCadastroCliente.dsClientes.Tables("cb_tipomensagem").Rows(n)
                If tbCashDesconto.Rows(wn_linhadev(GridView2)).Item("cod_tipomsg") = .Item("codigo") Then
                    wn_linha_tpmensagem = n
                    Exit For
                End If
            End With
        Next

        Dim wc_retorno As String = ""
        Dim wc_mensagem_final As String = ""
        Dim wc_cliente As String = frmCadastroCliente.dsClientes.Tables("clientes").Rows(0).Item("nome")
        Dim wc_mensagempadrao As String = frmCadastroCliente.dsClientes.Tables("cb_tipomensagem").Rows(wn_linha_tpmensagem).Item("texto")
        Dim wn_cod_mensagem As Integer = frmCadastroCliente.dsClientes.Tables("cb_tipomensagem").Rows(wn_linha_tpmensagem).Item("codigo")
        Dim wc_usuario As String = ""
        Dim wc_senha As String = ""
        Dim wc_apikey As String = ""
        Dim wc_fonekey As String = ""

        ' SMS authenticates with the user and password from cb_parametros. WhatsApp uses the keys
        ' from the first cb_wa row.
        If wn_canalpadrao = 1 Then
            wc_usuario = frmCadastroCliente.dsClientes.Tables("cb_parametros").Rows(0).Item("usuario")
            wc_senha = frmCadastroCliente.dsClientes.Tables("cb_parametros").Rows(0).Item("senha")
        Else
            wc_apikey = frmCadastroCliente.dsClientes.Tables("cb_wa").Rows(0).Item("apikey")
            wc_fonekey = frmCadastroCliente.dsClientes.Tables("cb_wa").Rows(0).Item("fonekey")
        End If


        ' Both flags are passed unchanged to enviarSMS. They are read even when the channel is
        ' WhatsApp.
        Dim wl_servidor_sms As Boolean = frmCadastroCliente.dsClientes.Tables("cb_parametros").Rows(0).Item("enviosmslocal")
        Dim wl_servidor_sms_newvarejo As Boolean = frmCadastroCliente.dsClientes.Tables("parametros").Rows(0).Item("sms_api")


        ' The no-WhatsApp path sends only "CODIGO DE RESGATE:" plus the code. Every other send
        ' fills the template.
        If wl_semwa Then
            wc_mensagem_final = "CODIGO DE RESGATE: " & wc_cupom
        Else
            wc_mensagem_final = gerar_mensagem_sms_cashback(wc_mensagempadrao, wc_cliente, wd_validade, wn_valor, wc_cupom, frmCadastroCliente.wn_tipocashcupom, wn_percentualmin, wn_canalpadrao, wn_compraminima, wd_dtemissao)
        End If
        If wn_canalpadrao = 1 Then
            wc_retorno = enviarSMS(wc_usuario, wc_senha, wc_celular, wc_mensagem_final, wl_servidor_sms, wl_servidor_sms_newvarejo)
            ' "000" is the success code for both senders. Only then is the send recorded and the
            ' form disposed. Any other code is shown in the error and the form stays open.
            If wc_retorno = "000" Then
                registrar_mensagem_cash_back(wn_codcliente, wc_celular, wn_cod_mensagem)
                mensagem("Envio", "Mensagem enviada com sucesso!")
                Dispose()
            Else
                erro_comum("Não foi possível enviar a mensagem. Código do erro: " & wc_retorno & ".")
            End If
        Else
            wc_retorno = enviar_whatsapp_gwapi(wc_apikey, wc_fonekey, wc_celular, wc_mensagem_final)
            If wc_retorno = "000" Then
                registrar_mensagem_cash_back(wn_codcliente, wc_celular, wn_cod_mensagem)
                mensagem("Envio", "Mensagem enviada com sucesso!")
                Dispose()
            Else
                erro_comum("Não foi possível enviar a mensagem. Código do erro: " & wc_retorno & ".")
            End If
        End If
        Return True
    End Function
    Private Sub navRegras_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navRegras.LinkClicked
        If Not linha_valida(GridView2) Then Return
        frmCB_Regras.ShowDialog()
    End Sub
    ''' <summary>
    ''' Fills a message template by plain text replacement of the tokens CBNOME, CBVALOR,
    ''' CBVALIDADE, CBCODIGO, CBMAXVALOR, CBCOMPRA and CBDATAINICIO. A token missing from the
    ''' template is simply left out of the result.
    ''' </summary>
    Function gerar_mensagem_sms_cashback(wc_mensagempadrao As String, wc_nome As String, wd_validade As Date, wn_valor As Single, wc_codigo As String,
                                       wn_codtipo As Integer, wn_percentualmin As Single, wn_canalpadrao As Integer, wn_compraminima As Single, wd_dtemissao As Date) As String
        Dim wc_mensagemnova As String
        wc_mensagemnova = wc_mensagempadrao
        wc_nome = bloco_da_linha(wc_nome, 1)
        ' Keeps at most the first 15 characters of the value from bloco_da_linha. Shorter names
        ' pass through unchanged.
        wc_nome = Mid(wc_nome, 1, 15)
        ' Day and month are padded to two digits, and the year is padded to four and then cut to
        ' its last two digits by Mid(…, 3, 2), giving dd/MM/yy.
        Dim wc_validade As String = strzeron(wd_validade.Day, 2) & "/" & strzeron(wd_validade.Month, 2) & "/" & Mid(strzeron(wd_validade.Year, 4), 3, 2)
        Dim wc_valorcashback As String = ""
        ' Type 2 is a percentage and shows no decimals. Types 1 and 3 are money and show two.
        Select Case wn_codtipo
            Case 1
                wc_valorcashback = Format(wn_valor, "n2")
            Case 2
                wc_valorcashback = Format(wn_valor, "n0")
            Case 3
                wc_valorcashback = Format(wn_valor, "n2")
        End Select
        Dim wn_valor_cabec As Single = 0
        Select Case wn_codtipo
            Case 1
                ' CBMAXVALOR is the purchase that uses the whole cashback. At 0% or 100% that is
                ' the cashback itself. Otherwise it is value*100/percent, pushed up to a whole
                ' number. Example: 15 at 40% gives 37.5, so 38, and 10 at 40% stays 25. For types
                ' 2 and 3 it stays 0,00.
                If wn_percentualmin = 100 Or wn_percentualmin = 0 Then
                    wn_valor_cabec = wn_valor
                    wn_valor_cabec = System.Math.Round(wn_valor_cabec, 2)
                Else
                    wn_valor_cabec = wn_valor * 100 / wn_percentualmin
                    ' Rounding to two places before Ceiling stops single-precision noise just
                    ' above a whole number from raising it by one. For example, a quotient stored
                    ' as 25.0000019 becomes 25, not 26.
                    wn_valor_cabec = System.Math.Round(wn_valor_cabec, 2)
                    wn_valor_cabec = System.Math.Ceiling(wn_valor_cabec)
                End If
            Case 2
            Case 3
        End Select
        Dim wc_valormaximocabec As String = Format(wn_valor_cabec, "n2")
        Dim wc_valorcompraminima As String = Format(wn_compraminima, "n2")
        Dim wc_dtemissao As String
        ' CBDATAINICIO shows the day after emission, in the same dd/MM/yy form as the validity
        ' date.
        wd_dtemissao = wd_dtemissao.AddDays(1)
        wc_dtemissao = strzeron(wd_dtemissao.Day, 2) & "/" & strzeron(wd_dtemissao.Month, 2) & "/" & Mid(strzeron(wd_dtemissao.Year, 4), 3, 2)

        wc_mensagemnova = wc_mensagemnova.Replace("CBNOME", wc_nome)
        wc_mensagemnova = wc_mensagemnova.Replace("CBVALOR", wc_valorcashback)
        wc_mensagemnova = wc_mensagemnova.Replace("CBVALIDADE", wc_validade)
        wc_mensagemnova = wc_mensagemnova.Replace("CBCODIGO", wc_codigo)
        wc_mensagemnova = wc_mensagemnova.Replace("CBMAXVALOR", wc_valormaximocabec)
        wc_mensagemnova = wc_mensagemnova.Replace("CBCOMPRA", wc_valorcompraminima)
        wc_mensagemnova = wc_mensagemnova.Replace("CBCOMPRA", wc_valorcompraminima)
        wc_mensagemnova = wc_mensagemnova.Replace("CBDATAINICIO", wc_dtemissao)
        ' acentosSMS is applied only on the SMS channel. WhatsApp text keeps the filled template
        ' as it is.
        If wn_canalpadrao = 1 Then
            wc_mensagemnova = acentosSMS(wc_mensagemnova)
        End If
        Return wc_mensagemnova
    End Function
    Private Sub navVerCodigo_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navVerCodigo.LinkClicked
        If Not linha_valida(GridView2) Then Return
        ' verifica_acesso must pass before the redemption code is shown.
        If Not verifica_acesso(0, 1, False) Then Return
        mensagem("Código", "Código de resgate: " & tbCashDesconto.Rows(wn_linhadev(GridView2)).Item("codigocb") & ".")
    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Dispose()
    End Sub
    ''' <summary>
    ''' Reactivates the expired cashback selected in GridView1. Checks run in this order: settings
    ''' are configured, the row was not reactivated before, the user confirms. Then
    ''' CB_RenegociarCashback is called, and on success the entry moves to the first tab with a new
    ''' validity date and minimum percentage.
    ''' </summary>
    Private Sub cmdReativar_Click(sender As Object, e As EventArgs) Handles cmdReativar.Click
        If Not linha_valida(GridView1) Then Return
        With dsVencidos.Tables("cb_cabec").Rows(wn_linhadev(GridView1))
            ' A zero percentualminreativado is treated as reactivation not being configured.
            If dsVencidos.Tables("cb_parametros").Rows(0).Item("percentualminreativado") = 0 Then
                mensagem("Atenção!", "Parâmetros de Renegociação não configurados.")
                Return
            End If
            ' The cashbackreativado flag allows only one reactivation per cashback.
            If .Item("cashbackreativado") = True Then
                mensagem("Atenção!", "Este cashback já foi reativado uma vez. Não pode ser reativado novamente.")
                Return
            End If
            If Not confirma("Reativar", "Confirma reativação do cashback de R$ " & Format(.Item("vlemissao"), "n2") & " ?") Then Return
            Dim wn_codcashback As Integer = dsVencidos.Tables("cb_cabec").Rows(wn_linhadev(GridView1)).Item("codigo")
            Dim wn_novadatavalidade As Integer = dsVencidos.Tables("cb_parametros").Rows(0).Item("validadediasreativado")
            Dim wn_percmin As Single = dsVencidos.Tables("cb_parametros").Rows(0).Item("percentualminreativado")
            Dim wl_conectado As Boolean = True
            Dim tbRetorno As New DataTable

            ' Same two-route call as cash_backs_vencidos. Any exception sets wl_conectado to
            ' False, and the waiting indicator is closed in Finally either way.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                Try
                    exibir_aguardando()
                    tbRetorno = WebServiceLocal.CB_RenegociarCashback(VariaveisPublicas.wn_wregcliente, wn_codcashback, wn_novadatavalidade, wn_percmin)
                Catch ex As Exception
                    wl_conectado = False
                Finally
                    fechar_aguardando()
                End Try
            Else
                Try
                    exibir_aguardando()
                    Dim ServidorWeb As New webLordaNor.ServiceNVSoapClient
                    Try
                        ServidorWeb.Endpoint.Address = New System.ServiceModel.EndpointAddress(VariaveisPublicas.wc_cnWeb)
                        tbRetorno = ServidorWeb.CB_RenegociarCashback(VariaveisPublicas.wn_wregcliente, wn_codcashback, wn_novadatavalidade, wn_percmin)
                    Finally
                        ServidorWeb.Abort()
                    End Try
                Catch ex As Exception
                    wl_conectado = False
                Finally
                    fechar_aguardando()
                End Try
            End If
            If Not wl_conectado Then
                mensagem("Atenção!", "Não foi possível conectar Servidor.")
                Return
            End If
            ' The server reports its result in the first row: vf False means refused, and mensagem
            ' carries the reason shown to the user.
            If tbRetorno.Rows(0).Item("vf") = False Then
                erro_comum(tbRetorno.Rows(0).Item("mensagem"))
                Return
            End If
            ' The new row becomes the last row and is filled from the expired row and the
            ' reactivation settings. Fields with no source are set to zero, an empty string or
            ' False.
            tbCashDesconto.Rows.Add()
            With tbCashDesconto.Rows(tbCashDesconto.Rows.Count - 1)
                ' Each field is read again through wn_linhadev(GridView1), so the expired row must
                ' still exist at this point.
                .Item("codigo") = dsVencidos.Tables("cb_cabec").Rows(wn_linhadev(GridView1)).Item("codigo")
                .Item("cod_tipo") = dsVencidos.Tables("cb_cabec").Rows(wn_linhadev(GridView1)).Item("cod_tipo")
                .Item("codigocb") = dsVencidos.Tables("cb_cabec").Rows(wn_linhadev(GridView1)).Item("codigocb")
                .Item("celatual") = dsVencidos.Tables("cb_cabec").Rows(wn_linhadev(GridView1)).Item("celatual")
                .Item("vlemissao") = dsVencidos.Tables("cb_cabec").Rows(wn_linhadev(GridView1)).Item("vlemissao")
                ' Validity restarts from today. With validadediasreativado = 30, it is today plus
                ' 30 days.
                .Item("dtvalidade") = Today.AddDays(wn_novadatavalidade)
                .Item("dtemissao") = dsVencidos.Tables("cb_cabec").Rows(wn_linhadev(GridView1)).Item("dtemissao")
                .Item("cod_tipomsg") = dsVencidos.Tables("cb_cabec").Rows(wn_linhadev(GridView1)).Item("cod_tipomsg")
                .Item("percentualmincabec") = wn_percmin
                .Item("permiteparcial") = dsVencidos.Tables("cb_parametros").Rows(0).Item("permiteparcial")
                .Item("UtilizacaoMultipla") = dsVencidos.Tables("cb_parametros").Rows(0).Item("UtilizacaoMultipla")
                .Item("diasvencidoreativa") = dsVencidos.Tables("cb_parametros").Rows(0).Item("diasvencidoreativa")
                .Item("cod_marca") = 0
                .Item("cod_categoria") = 0
                .Item("cupomreais") = 0
                .Item("compraminima") = 0
                .Item("codigoresgate") = ""
                .Item("validou") = False
                .Item("vlvendaproporcional") = 0
                .Item("vlemissaoproporcional") = 0


            End With
            ' The expired row is deleted only after the copy, because the copy reads it by the
            ' same grid index. AcceptChanges then removes it from the table.
            dsVencidos.Tables("cb_cabec").Rows(wn_linhadev(GridView1)).Delete()
            dsVencidos.Tables("cb_cabec").AcceptChanges()
            ' Switches to the first tab, where the reactivated entry now appears.
            XtraTabControl1.SelectedTabPageIndex = 0
        End With
    End Sub
End Class
End Namespace
