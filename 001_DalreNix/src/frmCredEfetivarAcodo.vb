' Lets the cashier receive the down payment of a client's credit agreement and then put that
' agreement into effect. On load it fetches the client's pending agreements from the web service
' and reads local payment tables. It then opens the receipt panel directly or asks the user to
' pick one agreement from a grid. Payment forms chosen in frmEscolherFormaPagto build up in
' DsCaixa.pagto_outras_operacoes and are checked against calValor. Efetivation asks the server to
' confirm the agreement, then writes the sale header, one financial row per payment and a queue
' entry in a single local transaction. habilitar_recebimento must run first because it sets the
' chosen contract code.
Namespace DalreNix
Public Class frmCredEfetivarAcodo
    ''' <summary>
    ''' Replaced as a whole by the service's DataSet in carregar_dataset; the form reads its
    ''' "clientes" and "cred_contrato" tables.
    ''' </summary>
    Public dsTabelas As New DataSet
    Dim tbVendaMovimento As New DataTable
    Dim tbVendaPagto As New DataTable
    Dim tbVendaPagtoGrupo As New DataTable
    ''' <summary>
    ''' Amount still to be received; set by calcular_saldo and handed to the payment picker as
    ''' valorsaldo.
    ''' </summary>
    Public wn_saldo As Single

    ''' <summary>
    ''' Stays 0 until habilitar_recebimento runs; both server calls (efetivar and desfazer) send it
    ''' as the contract key.
    ''' </summary>
    Dim wn_codigocontratoescolhido As Integer = 0 '= codigo(pk) da tabela contrato (cred_contrato)
    Dim wc_ncontratoescolhido As String = "" '= ncontrato da tabela cred_contrato

    Dim wd_datadehoje As Date = Today

    ''' <summary>
    ''' 512 is the Win32 CS_NOCLOSE class style; ORing it into ClassStyle disables the window's
    ''' close box, so the form is left only through its nav links.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = 512
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    ''' <summary>
    ''' A failure in either loader disposes the form before anything is shown; row 0 of "clientes"
    ''' is read without a count check.
    ''' </summary>
    Private Sub frmCredEfetivarAcodo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If carregar_dataset() = False Then
            Me.Dispose()
        Else

            If carregar_tabelas_locais() = False Then
                Me.Dispose()
            Else
                lblCliente.Text = dsTabelas.Tables("clientes").Rows(0).Item("nome")

                ' With no agreements both actions are hidden. With exactly one, its receipt panel
                ' opens at once. With several, only the selection link shows until the user picks
                ' a grid row.
                Select Case dsTabelas.Tables("cred_contrato").Rows.Count
                    Case 0
                        fraRecebimento.Visible = False
                        navEfetivar.Visible = False
                        navSelecionar.Visible = False
                    Case 1    'tem um acordo
                        navEfetivar.Visible = True
                        navSelecionar.Visible = False
                        habilitar_recebimento(0)
                    Case Else      'tem mais de um acordo
                        fraRecebimento.Visible = False
                        navEfetivar.Visible = False
                        navSelecionar.Visible = True
                End Select

            End If

        End If

    End Sub

    ''' <summary>
    ''' Calls the same service method either in process (wc_tipoacesso "D") or through the SOAP
    ''' client pointed at wc_cnWeb; the waiting indicator is closed on success and on exception
    ''' alike.
    ''' </summary>
    Public Function carregar_dataset() As Boolean
        dsTabelas.Tables.Clear()
        Try
            Rotinas.exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.frmCredAcordosParaEfetivar(wn_wregcliente, stCliente.codigo)
            Else
                Dim wbd As New webLordaNor.ServiceNVSoapClient
                wbd.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                dsTabelas = wbd.frmCredAcordosParaEfetivar(wn_wregcliente, stCliente.codigo)
                wbd.Close()
            End If

            Rotinas.fechar_aguardando()
            ' A DataSet with no tables counts as a failed load even when no exception was raised.
            If dsTabelas.Tables.Count = 0 Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                EfetivaracordoBindingSource.DataSource = dsTabelas.Tables("cred_contrato")
                Return True
            End If
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Loads the movement rows with IDmovimento 'EA' plus the payment forms and groups; row 0 of
    ''' tbVendaMovimento later supplies cod_vendamovimento for the sale header.
    ''' </summary>
    Public Function carregar_tabelas_locais() As Boolean
        'tenta carregar as tabelas locais 
        tbVendaMovimento.Rows.Clear()
        tbVendaPagto.Rows.Clear()
        tbVendaPagtoGrupo.Rows.Clear()
        Try
            Rotinas.exibir_aguardando()

            'carregar tbVendaMovimento
            tbVendaMovimento = carrega_cadastro_query("select * from venda_movimento where IDmovimento='EA'")

            'carregar tbVendaPagto e tbVendaPagtoGrupo
            tbVendaPagto = carrega_cadastro_padrao("venda_pagto", "codigo", "")
            tbVendaPagtoGrupo = carrega_cadastro_padrao("venda_pagtogrupo", "codigo", "")

            Rotinas.fechar_aguardando()
            ' If any of the three tables is empty, the load fails and the form is disposed by the
            ' Load handler.
            If tb_Vazia(tbVendaMovimento) Or tb_Vazia(tbVendaPagto) Or tb_Vazia(tbVendaPagtoGrupo) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            Else
                If tbVendaMovimento.Rows.Count = 0 Then
                    Rotinas.erro_comum("Não existe a Forma de Pagamento EFETIVAÇÃO ACORDO cadastrada.")
                    Return False
                Else
                    VendapagtoBindingSource.DataSource = tbVendaPagto
                    Return True
                End If
            End If
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Takes vlentrada, codigo and ncontrato from the given row of cred_contrato, so the index must
    ''' be valid for that table.
    ''' </summary>
    Public Function habilitar_recebimento(wn_linha As Integer)
        Dim wn_valorrecebimento As Single = 0

        With dsTabelas.Tables("cred_contrato").Rows(wn_linha)
            wn_valorrecebimento = .Item("vlentrada")
            wn_codigocontratoescolhido = .Item("codigo")
            wc_ncontratoescolhido = .Item("ncontrato")
        End With

        ' Two-decimal rounding keeps the target comparable with the rounded payment sums, e.g.
        ' 150.456 becomes 150.46.
        wn_valorrecebimento = Math.Round(wn_valorrecebimento, 2)

        fraRecebimento.Visible = True
        navEfetivar.Visible = True
        navSelecionar.Visible = False

        calValor.Value = wn_valorrecebimento
        lblValor.Text = "Valor a Receber: R$ " + Format(wn_valorrecebimento, "n2") + " - Contrato: " + wc_ncontratoescolhido

        ' Pending payment rows are cleared so that forms entered for a previously selected
        ' agreement are not carried into this one.
        DsCaixa.pagto_outras_operacoes.Rows.Clear()
        Return True
    End Function

    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked 'selecionar acordo
        ' Nothing happens unless linha_valida accepts the current GridView2 row.
        If linha_valida(GridView2) Then
            habilitar_recebimento(wn_linhadev(GridView2))
        End If

    End Sub

    ''' <summary>
    ''' Opens the payment picker only when the forms do not exceed calValor and some balance is
    ''' left.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click 'adicionar
        If calcular_saldo() Then
            If wn_saldo = 0 Then
                mensagem("Atenção!", "Não existe saldo a receber.")
                Exit Sub
            End If

            'inicializa variáveis de passagem
            stEscolherForma.codunico = 0
            stEscolherForma.captionbotao = "Receber"
            stEscolherForma.confirma = False
            stEscolherForma.nomeform = Me.Name
            stEscolherForma.valorsaldo = wn_saldo
            stEscolherForma.mostrartroco = False

            stEscolherForma.NSU = ""
            stEscolherForma.TEF = False
            stEscolherForma.codigobandeira = ""
            stEscolherForma.codigobandeira = ""

            frmEscolherFormaPagto.ShowDialog()

            If stEscolherForma.confirma Then
                incluir_forma()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Balance = calValor minus the sum of forms. For example, with calValor 200.00 and forms
    ''' 120.00 and 50.00, wn_saldo is 30.00; with forms totalling 210.00 it returns False and leaves
    ''' wn_saldo unchanged.
    ''' </summary>
    Public Function calcular_saldo() As Boolean
        Dim wn_somaformas As Single = somatoria_formas()
        wn_somaformas = Math.Round(wn_somaformas, 2)
        ' The rounded value is written back to the control, so calValor itself is changed here.
        calValor.Value = Math.Round(calValor.Value, 2)

        If wn_somaformas > calValor.Value Then
            mensagem("Atenção!", "Valor total do lançamento está menor que a somatória das formas.")
            Return False
        Else
            wn_saldo = calValor.Value - wn_somaformas
            wn_saldo = Math.Round(wn_saldo, 2)
            Return True
        End If
    End Function

    ''' <summary>
    ''' Adds the valor of every pending payment row and rounds the total to two decimals; as a side
    ''' effect it also rounds calValor in place.
    ''' </summary>
    Public Function somatoria_formas() As Single
        Dim wi_cont As Integer
        Dim wn_qtdeitens As Single = 0

        'calcula valor referencia para as parcelas
        For wi_cont = 0 To DsCaixa.pagto_outras_operacoes.Rows.Count - 1
            With DsCaixa.pagto_outras_operacoes(wi_cont)
                wn_qtdeitens += .Item("valor")
            End With
        Next
        wn_qtdeitens = Math.Round(wn_qtdeitens, 2)
        calValor.Value = Math.Round(calValor.Value, 2)

        Return wn_qtdeitens
    End Function

    ''' <summary>
    ''' Appends the form picked in frmEscolherFormaPagto; group 1 may appear only once among the
    ''' pending rows, and a second one is refused with False.
    ''' </summary>
    Public Function incluir_forma() As Boolean
        Dim wi_cont As Integer

        'so inclui dinheiro uma vez
        If stEscolherForma.cod_grupo = 1 Then
            For wi_cont = 0 To DsCaixa.pagto_outras_operacoes.Rows.Count - 1
                With DsCaixa.pagto_outras_operacoes.Rows(wi_cont)
                    If .Item("cod_vendapagtogrupo") = 1 Then
                        mensagem("Atenção!", "Forma de pagamento do grupo DINHEIRO, só pode ser incluida uma vez.")
                        Return False
                    End If
                End With
            Next
        End If


        ' Rows.Add with no values appends a row of defaults, which is then filled through the last
        ' index.
        DsCaixa.pagto_outras_operacoes.Rows.Add()
        With DsCaixa.pagto_outras_operacoes.Rows(DsCaixa.pagto_outras_operacoes.Rows.Count - 1)
            .Item("cod_vendapagtogrupo") = stEscolherForma.cod_grupo
            .Item("cod_vendapagto") = stEscolherForma.cod_forma
            .Item("qtde") = stEscolherForma.parcelas
            .Item("valor") = stEscolherForma.valor
            .Item("NSU") = stEscolherForma.NSU
            .Item("TEF") = stEscolherForma.TEF
            .Item("codbandeira") = stEscolherForma.codigobandeira

        End With
        Return True
    End Function

    ''' <summary>
    ''' The TEF warning is only informational; the row can still be removed after confirmation.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click 'excluir

        If linha_valida(GridView1) Then
            If DsCaixa.pagto_outras_operacoes.Rows(wn_linhadev(GridView1)).Item("TEF") = True Then
                mensagem("Atenção!", "Este pagamento foi autorizado via TEF. Deve ser cancelado junto a administradora do cartão.")
            End If

            Dim wn_valornoexcluir As Single = DsCaixa.pagto_outras_operacoes.Rows(wn_linhadev(GridView1)).Item("valor")
            If confirma("Excluir", "Pode excluir o pagamento de R$ " + Format(wn_valornoexcluir, "n2") + " ?") Then
                Try
                    DsCaixa.pagto_outras_operacoes.Rows(wn_linhadev(GridView1)).Delete()
                    ' AcceptChanges removes the deleted row physically, so later loops over Rows
                    ' do not meet a row in Deleted state, whose Item access would throw.
                    DsCaixa.pagto_outras_operacoes.AcceptChanges()
                Catch
                    erro_comum(Err.Description)
                    Exit Sub
                End Try
            End If
        End If

    End Sub

    ''' <summary>
    ''' Efetivation requires the pending forms to add up exactly to calValor; somatoria_formas
    ''' rounds both sides to two decimals first.
    ''' </summary>
    Private Sub navEfetivar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEfetivar.LinkClicked 'efetivar 
        Dim wn_somaformas As Single = somatoria_formas()
        If wn_somaformas <> calValor.Value Then
            mensagem("Atenção!", "Valor total do lançamento está diferente que a somatória das formas.")
            Exit Sub
        End If

        If confirma("Salvar", "Confirma Efetivação do Acordo ?") Then
            ' The server confirms the agreement before anything is written locally. If the local
            ' transaction below fails, desfazer_contrato_acordo returns it to awaiting activation.
            If Not efetivar_contrato_acordo() Then
                Exit Sub
            End If

            'gravação Padrão
            Dim comm1 As New SqlClient.SqlCommand
            With comm1
                .Connection = cnLoja
                .CommandText = "insert into venda_cabec (cod_vendatipo,cod_vendamovimento,cod_usuario,cod_vendedor,cod_pedido,cod_caixaloja,cod_estacao,data,hora,vldesconto,vlliquido,obs,cod_status,chaveretaguarda,bccomissao) values (@pcod_vendatipo,@pcod_vendamovimento,@pcod_usuario,@pcod_vendedor,@pcod_pedido,@pcod_caixaloja,@pcod_estacao,@pdata,@phora,@pvldesconto,@pvlliquido,@pobs,2,0,0)"

                .Parameters.Add("pcod_vendatipo", SqlDbType.Int)
                .Parameters.Add("pcod_vendamovimento", SqlDbType.Int)
                .Parameters.Add("pcod_usuario", SqlDbType.Int)
                .Parameters.Add("pcod_vendedor", SqlDbType.Int)
                .Parameters.Add("pcod_pedido", SqlDbType.Int)
                .Parameters.Add("pcod_caixaloja", SqlDbType.Int)
                .Parameters.Add("pcod_estacao", SqlDbType.VarChar)
                .Parameters.Add("pdata", SqlDbType.Date)
                .Parameters.Add("phora", SqlDbType.VarChar)
                .Parameters.Add("pvldesconto", SqlDbType.Decimal)
                .Parameters.Add("pvlliquido", SqlDbType.Decimal)
                .Parameters.Add("pobs", SqlDbType.VarChar)

                .Parameters("pcod_vendatipo").Value = 5
                .Parameters("pcod_vendamovimento").Value = tbVendaMovimento.Rows(0).Item("codigo")   'tem que ser EFETIVACAO ACORDO 
                .Parameters("pcod_usuario").Value = stUsuario.codigo
                .Parameters("pcod_vendedor").Value = 0
                .Parameters("pcod_pedido").Value = 0
                .Parameters("pcod_caixaloja").Value = stLoja.codigocaixa
                .Parameters("pcod_estacao").Value = stLoja.estacao
                .Parameters("pdata").Value = stMensagemCaixa.data_operacao
                .Parameters("phora").Value = hora_minuto_segundo()
                .Parameters("pvldesconto").Value = 0
                .Parameters("pvlliquido").Value = calValor.Value
                .Parameters("pobs").Value = "RECEBIMENTO CREDIÁRIO"

            End With

            ' Reads the highest codigo for this cash register inside the same transaction and
            ' takes it as the id of the header just inserted.
            Dim comm2 As New SqlClient.SqlCommand
            With comm2
                .Connection = cnLoja
                .CommandText = "select top 1 codigo from venda_cabec where cod_caixaloja=@pcod_caixaloja order by codigo desc"
                .Parameters.Add("pcod_caixaloja", SqlDbType.Int)
                .Parameters("pcod_caixaloja").Value = stLoja.codigocaixa
            End With

            ' One command reused for every payment row; its parameter values are overwritten on
            ' each loop pass.
            Dim comm3 As New SqlClient.SqlCommand
            With comm3
                .Connection = cnLoja
                .CommandText = "insert into venda_financeiro (cod_venda,cod_vendapagto,valor,parcelas,NSU,TEF,codbandeira) values (@pcod_venda,@pcod_vendapagto,@pvalor,@pparcelas,@pNSU,@pTEF,@pcodbandeira)"

                .Parameters.Add("pcod_venda", SqlDbType.Int)
                .Parameters.Add("pcod_vendapagto", SqlDbType.Int)
                .Parameters.Add("pvalor", SqlDbType.Decimal)
                .Parameters.Add("pparcelas", SqlDbType.Int)
                .Parameters.Add("pNSU", SqlDbType.VarChar)
                .Parameters.Add("pTEF", SqlDbType.Bit)
                .Parameters.Add("pcodbandeira", SqlDbType.VarChar)

            End With

            ' Queues the new sale for later processing, with tiporegistro 3 and the sale code as
            ' key.
            Dim commfila As New SqlClient.SqlCommand
            With commfila
                .Connection = cnLoja
                .CommandText = "insert into venda_fila (tiporegistro,chave) values (@ptiporegistro,@pchave)"
                .Parameters.Add("ptiporegistro", SqlDbType.Int)
                .Parameters.Add("pchave", SqlDbType.Int)
                .Parameters("ptiporegistro").Value = 3 'venda
            End With

            Dim trans1 As SqlClient.SqlTransaction
            Dim wi_cont As Integer
            Dim wn_codigovendaematual As Integer = 0
            Dim wn_contforma As Integer = 0

            Try
                ' If the connection or transaction cannot be started, nothing is written locally,
                ' and the agreement the server already confirmed is undone.
                abrir_cnSQL(cnLoja)
                ' All four commands must share trans1 so the header, payments and queue entry
                ' commit or roll back together.
                trans1 = cnLoja.BeginTransaction()
                comm1.Transaction = trans1
                comm2.Transaction = trans1
                comm3.Transaction = trans1
                commfila.Transaction = trans1
            Catch
                fechar_cn(cnLoja)
                erro_comum(Err.Description)
                desfazer_contrato_acordo()
                Exit Sub
            End Try

            Try
                comm1.ExecuteNonQuery()

                'executa comando 2 e guarda id
                wn_codigovendaematual = comm2.ExecuteScalar

                'incluir itens (para cada linha na tabela de pagto crediario)
                For wi_cont = 0 To DsCaixa.pagto_outras_operacoes.Rows.Count - 1
                    With DsCaixa.pagto_outras_operacoes.Rows(wi_cont)
                        'parametros 3
                        comm3.Parameters("pcod_venda").Value = wn_codigovendaematual
                        comm3.Parameters("pcod_vendapagto").Value = .Item("cod_vendapagto")
                        comm3.Parameters("pvalor").Value = .Item("valor")
                        comm3.Parameters("pparcelas").Value = .Item("qtde")
                        comm3.Parameters("pNSU").Value = .Item("NSU")
                        comm3.Parameters("pTEF").Value = .Item("TEF")
                        comm3.Parameters("pcodbandeira").Value = .Item("codbandeira")

                        comm3.ExecuteNonQuery()
                    End With
                Next

                commfila.Parameters("pchave").Value = wn_codigovendaematual
                commfila.ExecuteNonQuery()

                ' The connection is closed only after commit; acerta_barra_fila runs once the data
                ' is stored, and then the form is disposed.
                trans1.Commit()
                fechar_cn(cnLoja)

                acerta_barra_fila()

                mensagem("Atenção!", "Acordo Efetivado com Sucesso.")
                Me.Dispose()

            Catch 'se der erro no try,cai aki
                ' Rolling back discards the header, every financial row and the queue entry at
                ' once, so the server side is then reverted too.
                trans1.Rollback()
                fechar_cn(cnLoja)
                erro_comum(Err.Description)
                desfazer_contrato_acordo()
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Returns False when the service cannot be reached (any exception on either path) or when row
    ''' 0 of the reply has vf False, in which case its mensagem text is shown.
    ''' </summary>
    Public Function efetivar_contrato_acordo() As Boolean
        Dim wb_retorno As Boolean = True
        Dim wdt_processamento As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                wdt_processamento = WebServiceLocal.frmCredEfetivarAcordoCaixa _
                (wn_wregcliente, wn_codigocontratoescolhido)

            Catch ex As Exception
                wb_retorno = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Rotinas.exibir_aguardando()
                Dim wbd As New webLordaNor.ServiceNVSoapClient
                wbd.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)

                wdt_processamento = wbd.frmCredEfetivarAcordoCaixa _
                    (wn_wregcliente, wn_codigocontratoescolhido)
                wbd.Close()

            Catch ex As Exception
                wb_retorno = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If

        If Not wb_retorno Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' Assumes a successful call returns at least one row carrying vf and mensagem.
        If wdt_processamento.Rows(0).Item("vf") = False Then
            Rotinas.erro_comum(wdt_processamento.Rows(0).Item("mensagem"))
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Returns the agreement to status 1 (awaiting activation) on the server, undoing
    ''' efetivar_contrato_acordo when the local sale could not be written.
    ''' </summary>
    Public Sub desfazer_contrato_acordo()
        ' Exceptions from either call are swallowed; the empty table left behind is then caught by
        ' the Rows.Count test below.
        Dim wdt_processamento As New DataTable
        Try
            If wc_tipoacesso = "D" Then
                wdt_processamento = WebServiceLocal.frmCredStatusContrato(wn_wregcliente, wn_codigocontratoescolhido, 1)
            Else
                Dim wbd As New webLordaNor.ServiceNVSoapClient
                wbd.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                wdt_processamento = wbd.frmCredStatusContrato(wn_wregcliente, wn_codigocontratoescolhido, 1)
                wbd.Close()
            End If
        Catch ex As Exception
        End Try

        ' OrElse short-circuits, so row 0 is read only when the reply has rows.
        If wdt_processamento.Rows.Count = 0 OrElse wdt_processamento.Rows(0).Item("vf") = False Then
            Rotinas.mensagem("Atenção!", "Não foi possível desfazer a efetivação do acordo no Servidor.")
        End If
    End Sub

    ''' <summary>
    ''' The only way out, since the close box is disabled by CreateParams.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
End Namespace
