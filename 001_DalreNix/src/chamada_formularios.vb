' Routes a menu choice, given as a tab number, an option and an optional submenu number, to the
' modal dialog that carries it out. chamar_formulario picks the routine for the tab, and each
' routine calls verifica_acesso before anything else. Each routine then either refuses with a
' message or primes shared state objects such as stLoja, stCliente or stPedidoCliente before
' ShowDialog, and it reads the flags those dialogs leave behind. verifica_acesso and
' verifica_acesso_botao look up rules in tables already loaded into frmIncial.dsInicial and may
' prompt for a higher user's password, while the two retorna_tipo_recebimento functions fetch
' receiving parameters through a local or remote service chosen by wc_tipoacesso.
Namespace DalreNix
Module chamada_formularios

    ''' <summary>
    ''' Receiving type that picks the dialog in tab 10, option 130. It starts at 1 and is written by
    ''' retorna_tipo_recebimento_entradaCD from the tiporecebimentocompra column. In that option it
    ''' is then replaced by the choice left in stRecebimento.tiporecebimento.
    ''' </summary>
    Public wn_chamaformulario_tiporecebimento As Integer = 1
    ''' <summary>
    ''' Private to the module. It is set only by retorna_tipo_recebimento_entradaCD from the
    ''' tipoentradaCD column and is not read anywhere else in this module.
    ''' </summary>
    Dim wn_chamaformulario_tipoentradaCD As Integer = 1

    ''' <summary>
    ''' Holds the recebimentocompleto column loaded by retorna_tipo_recebimento_entradaCD. It is
    ''' public so other code can read it after that call.
    ''' </summary>
    Public wc_chamaformulario_recebimentocompleto As String = ""

    ''' <summary>
    ''' Dispatches on tab 0, 10, 20, 30 or 40, and any other tab does nothing. The tab routine's
    ''' result is discarded, so callers get True even when access was refused or a precondition
    ''' failed.
    ''' </summary>
    Public Function chamar_formulario(ByVal wn_guia As Integer, ByVal wn_opcao As Integer, _
                                      Optional ByVal wn_submenu As Integer = 0) As Boolean
        Select Case wn_guia
            Case 0              'Caixa Rápido
                chamar_opcoes_guia0(wn_opcao)
            Case 10             'Operações do Caixa
                chamar_opcoes_guia10(wn_opcao, wn_submenu)
            Case 20             'Gerenciar Estoque
                chamar_opcoes_guia20(wn_opcao, wn_submenu)
            Case 30             'Pedidos de Venda
                chamar_opcoes_guia30(wn_opcao)
            Case 40             'Administração
                chamar_opcoes_guia40(wn_opcao)
        End Select
        Return True
    End Function

    ''' <summary>
    ''' Handles tab 0. Option 80 is the only option here that passes True to verifica_acesso, so a
    ''' provisional admin can reach it. Every other option rejects a provisional admin before the
    ''' table lookup.
    ''' </summary>
    Public Function chamar_opcoes_guia0(ByVal wn_opcao As Integer) As Boolean
        Select Case wn_opcao
            Case 80
                If verifica_acesso(0, wn_opcao, True) = False Then
                    Return False
                End If
            Case Else
                If verifica_acesso(0, wn_opcao) = False Then
                    Return False
                End If
        End Select
        Select Case wn_opcao
            Case 10     'CONSULTAR ESTOQUE
                ' wl_confirma is cleared before the product code dialog so that a True left by an
                ' earlier search cannot open the stock screen; only that dialog can set it again.
                ' With escolhercortamanho False, the search does not ask for color or size.
                wl_confirma = False
                stTelaConsultaEstoque.buscarproduto = True
                stTelaConsultaEstoque.escolhercortamanho = False
                stConfirma.textformularioproduto = "Consultar Estoque"
                frmSolicitaCodigoProduto.ShowDialog()
                If wl_confirma Then
                    ' Stores flagged with estoquetransferencia get the transfer stock view instead
                    ' of the plain stock view.
                    If stLoja.estoquetransferencia Then
                        frmTransferenciaEstoque.ShowDialog()
                    Else
                        frmEstoque.ShowDialog()
                    End If
                End If
            Case 20     'CONSULTAR PREÇO
                wl_confirma = False
                stTelaConsultaEstoque.buscarproduto = True
                stTelaConsultaEstoque.escolhercortamanho = False
                stConfirma.textformularioproduto = "Consultar Preço"
                frmSolicitaCodigoProduto.ShowDialog()
                If wl_confirma Then
                    frmConsultaPreco.ShowDialog()
                End If
            Case 30     'CADASTRO DE CLIENTE 
                ' Resets stCliente to a blank registration before the form opens: not in selection
                ' mode, codpessoa 1, empty CPF and CNPJ, code 0 and not tied to a bag. This way
                ' the form starts a new record instead of showing the last one used.
                stCliente.exibirseleciona = False
                stCliente.codpessoa = 1
                stCliente.cpf = ""
                stCliente.cnpj = ""
                stCliente.codigo = 0
                stCliente.clientesacola = False
                frmCadastroCliente.ShowDialog()
            Case 40     'ALTERAR PREÇO
                ' A result of "N" stops before the dialog and refreshes the banner with "N". After
                ' a confirmed edit, the banner is refreshed with a new call to
                ' verifica_alteracao_preco so it shows the current state.
                If verifica_alteracao_preco() = "N" Then
                    mensagem("Atenção!", "Preços já foram conferidos.")
                    exibir_aviso_preco("N")
                    Return False
                End If
                stAlteraPreco.confirma = False
                stAlteraPreco.operacao = "P"
                frmAlteracoesPreco.ShowDialog()
                If stAlteraPreco.confirma Then
                    exibir_aviso_preco(verifica_alteracao_preco)
                End If
            Case 50  'Solicitar produtos para transferência
                frmTransferencias.ShowDialog()
            Case 60 'Consultar pedidos do cliente
                ' tipodeconsulta selects the mode of the shared order query form: 1 here, 3 for
                ' option 70 and 2 from tab 30. After the form closes, the matching banner is
                ' refreshed from a fresh check.
                stPedidoCliente.tipodeconsulta = 1
                frmConsultaPedidoCliente.ShowDialog()
                exibir_aviso_pedidocliente(verifica_pedidocliente())
            Case 70
                stPedidoCliente.tipodeconsulta = 3
                frmConsultaPedidoCliente.ShowDialog()
                exibir_aviso_vistartrocas(verifica_vistartrocas())
            Case 80
                ' Logout path: cancelling is disabled and the user label is cleared. The login
                ' dialog then repeats with no other exit until efetuar_login_logout reports
                ' success, so the station cannot stay without a logged-in user.
                stUsuario.permitecancelar = False
                frmIncial.lblUsuario.Text = ""
                Do
                    If efetuar_login_logout(False) Then
                        Exit Do
                    End If
                Loop
            Case 90     'Tempo de Comunicação
                frmTempoComunicacao.ShowDialog()

        End Select
        Return True
    End Function

    ''' <summary>
    ''' Handles tab 10, the register operations. Several options demand valida_entrada_caixa first.
    ''' Options 20, 30, 66/3 and 92 also require station type 4. Where this function writes Return
    ''' 0, the Integer converts to False.
    ''' </summary>
    Public Function chamar_opcoes_guia10(ByVal wn_opcao As Integer, ByVal wn_submenu As Integer) As Boolean
        'Verificar se existe acesso a esta opção.
        If verifica_acesso(10, wn_opcao) = False Then
            Return False
        End If
        Select Case wn_opcao
            Case 10     'Efetuar venda
                If valida_entrada_caixa() = False Then
                    Return 0
                End If
                ' A sale needs both the register entry check and
                ' verificar_caixa_ini_variaveis(False). Either one returning False aborts before
                ' the sale dialog opens.
                If verificar_caixa_ini_variaveis(False) = False Then
                    Return False
                End If
                frmFecharVenda.ShowDialog()
                '-----------------------------------------------------------------------------------
            Case 20  'Abrir Caixa
                ' Opening and closing are limited to station type 4 and to the opposite register
                ' state. Opening an open register, or closing a closed one, is refused with a
                ' message.
                If stLoja.tipoestacao <> 4 Then
                    mensagem("Atenção!", "Esta estação não é um caixa.")
                    Return False
                End If
                If stLoja.caixaaberto Then
                    mensagem("Atenção!", "O caixa já está aberto.")
                    Return False
                End If
                frmAbreCaixa.ShowDialog()
                '-----------------------------------------------------------------------------------
            Case 30  'Fechar caixa
                If stLoja.tipoestacao <> 4 Then
                    mensagem("Atenção!", "Esta estação não é um caixa.")
                    Return False
                End If
                If stLoja.caixaaberto = False Then
                    mensagem("Atenção!", "O caixa já está fechado.")
                    Return False
                End If
                'Baixar Pedidos em Aberto antes de fechar.
                If stLoja.fechacaixaliberado = False Then
                    ' Unless fechacaixaliberado is set, any open sales order blocks the close.
                    If tem_pedidoaberto() Then
                        mensagem("Atenção!", "Caixa não pode ser fechado quando existem PEDIDOS DE VENDA EM ABERTO.")
                        Return False
                    End If
                End If
                ' Only setting 2 blocks closing when verifica_alteracao_preco reports "S". Any other
                ' setting lets the register close.
                If stLoja.AlteracaoPrecoFechaCaixa = 2 Then
                    '2 - Avisa principal que não deixa fechar
                    If verifica_alteracao_preco() = "S" Then
                        mensagem("Atenção!", "Caixa não pode ser fechado quando existe ALTERAÇÃO DE PREÇO para conferência do Gerente.")
                        Return False
                    End If
                End If
                ' permitefecharcaixa is cleared first, and only the cancelled-orders listing can
                ' set it. If that dialog closes without setting it, the close stops before
                ' frmFechaCaixa. The checks run in this order: open orders, then the price review,
                ' then cancelled orders.
                stNFCe.permitefecharcaixa = False
                'chamando a listagem dos pedidos cancelados. Não existem vendas com pedidos cancelados, caso tenha que corrigir antes de fechar.
                frmNFCeListaPedidosCancelamento.ShowDialog()
                If stNFCe.permitefecharcaixa = False Then
                    Return False
                End If
                frmFechaCaixa.ShowDialog()
                '-----------------------------------------------------------------------------------
            Case 40  'Suprimento / Sangria / Pagamentos
                If valida_entrada_caixa() = False Then
                    Return 0
                End If
                ' The type dialog sets confirma and cod_tipo. Types 4 and 6 open the cash form and
                ' type 5 opens the general form. Any other confirmed type opens nothing.
                stOperacoesCaixa.confirma = False

                frmOperacoesCaixaTipo.ShowDialog()
                If stOperacoesCaixa.confirma = True Then
                    Select Case stOperacoesCaixa.cod_tipo
                        Case 4, 6 'DINHEIRO
                            frmOperacoesCaixaDinheiro.ShowDialog()
                        Case 5
                            frmOperacoesCaixa.ShowDialog()
                    End Select
                End If
                '-----------------------------------------------------------------------------------
            Case 50     'Transações de Vale Troca
                Select Case wn_submenu
                    Case 1  'Emitir Vale Troca
                        ' When senhavaletroca is "S", issuing a voucher needs a password prompt
                        ' with cod_tipo_maximo 50, and the user may cancel it. A cancelled prompt
                        ' leaves confirma False and stops here.
                        If stLoja.senhavaletroca = "S" Then
                            stUsuario.confirma = False
                            stUsuario.cod_tipo_maximo = 50
                            stUsuario.permitecancelar = True
                            frmTecladoVirtual.ShowDialog()
                            If stUsuario.confirma = False Then
                                Return False
                            End If
                        End If

                        stValeTroca.tipo = 1
                        frmValeTrocaEmitir.ShowDialog()
                    Case 2
                        frmValeTrocaAdm.ShowDialog()
                End Select
            Case 60     'VALE PRESENTE
                Select Case wn_submenu
                    Case 1
                        ' Selling and recharging in submenus 1 and 2 need the register entry
                        ' check. The balance lookup in submenu 3 does not.
                        If valida_entrada_caixa() = False Then
                            Return False
                        End If
                        frmVP_Vender.ShowDialog()
                    Case 2
                        If valida_entrada_caixa() = False Then
                            Return False
                        End If
                        frmVP_Recarga.ShowDialog()
                    Case 3
                        frmVP_Saldo.ShowDialog()
                End Select
            Case 65     'CREDIÁRIO
                Select Case wn_submenu
                    Case 0
                        frmOpcoesCrediario.ShowDialog()
                    Case 1  'RECEBER CREDIÁRIO
                        If valida_entrada_caixa() = False Then
                            Return False
                        End If
                        ' Both installment flows clear the customer selection and differ only in
                        ' consultaacordo: False for receiving a parcel and True for settling an
                        ' agreement. The second dialog opens only if the lookup dialog confirmed a
                        ' customer.
                        stCliente.confirma = False
                        stCliente.codigo = 0
                        stCrediario.consultaacordo = False
                        frmCredContratoOuCPF.ShowDialog()
                        If stCliente.confirma Then
                            frmCredReceberParcela.ShowDialog()
                        End If
                    Case 2 'EFETIVAR ACORDO
                        If valida_entrada_caixa() = False Then
                            Return False
                        End If
                        stCliente.confirma = False
                        stCliente.codigo = 0
                        stCrediario.consultaacordo = True
                        frmCredContratoOuCPF.ShowDialog()
                        If stCliente.confirma Then
                            frmCredEfetivarAcodo.ShowDialog()
                        End If
                    Case 3
                        frmClientesCrediario.ShowDialog()
                End Select
            Case 66     'REDE PRÉ-PAGO EQUITY
                Select Case wn_submenu
                    Case 1
                        ' cpf is cleared, and for the simulation valorcompra too, so these dialogs
                        ' do not start with values from an earlier use.
                        stRPE.cpf = ""
                        frmRPE_Fatura.ShowDialog()
                    Case 2
                        stRPE.cpf = ""
                        stRPE.valorcompra = 0
                        frmRPE_Simular.ShowDialog()
                    Case 3
                        ' This administrative screen opens with wn_tipoadm 2 here and 1 under
                        ' option 92. Both paths require a register station and a wc_usaTEF value
                        ' other than "N".
                        If stLoja.tipoestacao <> 4 Then
                            mensagem("Atenção!", "Esta estação não é um caixa.")
                            Return False
                        End If
                        If wc_usaTEF = "N" Then
                            mensagem("Atenção!", "Esta estação não está configurada para uso de TEF.")
                            Return False
                        End If
                        stTEF.wn_tipoadm = 2
                        frmAdmTEFVelmerex.ShowDialog()
                End Select
            Case 70     'Relação de Caixas
                frmRelacaoCaixas.ShowDialog()
            Case 80     'Relação das Estações
                frmRelacaoCaixasEstacao.ShowDialog()
            Case 90     'Operações com NFCe
                frmOperacoesNFCe.ShowDialog()
            Case 92     'ADMINISTRATIVO NETMED
                If stLoja.tipoestacao <> 4 Then
                    mensagem("Atenção!", "Esta estação não é um caixa.")
                    Return False
                End If
                If wc_usaTEF = "N" Then
                    mensagem("Atenção!", "Esta estação não está configurada para uso de TEF.")
                    Return False
                End If
                ' Only TEF type 2 opens the administrative screen. Any other type falls through
                ' silently and the function still returns True.
                Select Case stParametrosTEF.tipo '--------------------------------------
                    Case 2 'netmed
                        stTEF.wn_tipoadm = 1
                        frmAdmTEFVelmerex.ShowDialog()
                End Select
            Case 100    'Despesa Funcionario
                If valida_entrada_caixa() = False Then
                    Return 0
                End If
                frmDespesaFuncionario.ShowDialog()
            Case 110    'Efetivar de Vale Mercadoria em Aberto
                If valida_entrada_caixa() = False Then
                    Return False
                End If
                ' Two-step flow: the selection dialog must confirm a voucher, and then the voucher
                ' is effectuated. Only a confirmed effectuation clears the print fields and prints
                ' the order, with imprimirpedidoauto "N" and semvalor False.
                stPedidoCliente.confirma = False
                frmSelecionarVMAberto.ShowDialog()
                If stPedidoCliente.confirma = False Then
                    Return False
                End If
                stVale.confirma = False
                frmEfetivarValeMercadoria.ShowDialog()
                If stVale.confirma Then
                    stPedidoCliente.nomecliente = ""
                    stPedidoCliente.cod_pedidomp = 0
                    stPedidoCliente.imprimirpedidoauto = "N"
                    stPedidoCliente.semvalor = False
                    frmImprimePedidoCliente.ShowDialog()
                End If
            Case 120    'MOVIMENTO FINANCEIRO
                frmMovimentoFinanceiro.ShowDialog()
            Case 130    'RECEBER MERCADORIA DO CD (ENTRADA NO CD)
                ' The Boolean result is not checked; on success the call fills the three module
                ' fields. tiporecebimento is then set to 0, so a dialog that closes without a
                ' choice leaves 0, which reaches Case Else and returns False.
                retorna_tipo_recebimento_entradaCD()
                stRecebimento.tiporecebimento = 0
                frmTipoRecebimento2.ShowDialog()
                wn_chamaformulario_tiporecebimento = stRecebimento.tiporecebimento
                ' Warehouse stations must pick the target store for types 1 and 2, and a cancelled
                ' pick ends the option. Other stations use their own store. Example: a
                ' non-warehouse store choosing type 3 gets its own code, acronym and description
                ' copied into stLojaDeposito, then frmReceberConciliado opens.
                If stLoja.deposito Then
                    If wn_chamaformulario_tiporecebimento = 1 Or wn_chamaformulario_tiporecebimento = 2 Then
                        stLojaDeposito.confirma = False
                        frmSelecionarLoja.ShowDialog()
                        If stLojaDeposito.confirma = False Then
                            Return False
                        End If
                    End If
                Else
                    stLojaDeposito.codigo = stLoja.codigo
                    stLojaDeposito.siglaloja = stLoja.sigla
                    stLojaDeposito.fantasia = stLoja.descricao
                End If


                ' Types 1 to 4 each open a different dialog. Any other value, including the 0 left
                ' when no choice is made, returns False.
                Select Case wn_chamaformulario_tiporecebimento
                    Case 1     '---------------------------------------------------------
                        frmPedidos.ShowDialog()
                    Case 2     '---------------------------------------------------------
                        frmRecebimentoSemPedidoPainel.ShowDialog()
                    Case 3     '---------------------------------------------------------
                        frmReceberConciliado.ShowDialog()

                    Case 4     '---------------------------------------------------------
                        frmHistorioRecebimentoConciliado.ShowDialog()
                    Case Else
                        Return False
                End Select
            Case 140    'INFORMAR NOTA FISCAL
                ' Warehouse stations must choose a store before informing an invoice, and a
                ' cancelled choice ends the option. Other stations go straight to the form.
                If stLoja.deposito Then
                    stLojaDeposito.confirma = False
                    frmSelecionarLoja.ShowDialog()
                    If stLojaDeposito.confirma = False Then
                        Return False
                    End If
                End If
                frmInformarNota.ShowDialog()
            Case 150
                Select Case wn_submenu
                    Case 1
                        frmSacolaEnvio.ShowDialog()
                    Case 2  'Sacolas Pendentes
                        frmSacolasPendentes.ShowDialog()
                End Select
        End Select
        Return True
    End Function

    ''' <summary>
    ''' Handles tab 20, stock management and labels. The label options repeat one rule: with
    ''' cdetqdiferenciada on a warehouse station, the chosen store's acronym and code are copied
    ''' into stEtiqueta. Otherwise stEtiqueta keeps whatever it already holds.
    ''' </summary>
    Public Function chamar_opcoes_guia20(ByVal wn_opcao As Integer, ByVal wn_submenu As Integer) As Boolean
        If verifica_acesso(20, wn_opcao) = False Then
            Return False
        End If
        Select Case wn_opcao
            Case 10     'Solicitar Produtos para transferência
                frmTransferencias.ShowDialog()
            Case 20     'Registrar Defeito
                frmDefeitos.ShowDialog()
            Case 30     'Avaliar Alterações temporária
                ' operacao "T" opens the price change dialog in a different mode from the "P" used
                ' by tab 0, option 40. No confirm flag is read back here.
                stAlteraPreco.operacao = "T"
                frmAlteracoesPreco.ShowDialog()
            Case 40     'Retirar produtos de Banca
                frmBancas.ShowDialog()
            Case 43     'Produtos em Promoção
                frmProdutosPromocao.ShowDialog()
            Case 45     'Produtos Contagem Rápida
                frmCR_Estoque.ShowDialog()
            Case 47     'ENTRADA PRODUTO
                'Seleciona o produto escolhendo o tamanho.

                wl_confirma = False
                ' Unlike the tab 0 lookups, escolhercortamanho True makes the product dialog ask
                ' for color and size. If the dialog does not confirm, the entry form never opens.
                stTelaConsultaEstoque.buscarproduto = True
                stTelaConsultaEstoque.escolhercortamanho = True
                frmSolicitaCodigoProduto.ShowDialog()
                If wl_confirma = False Then
                    Return False
                End If

                frmEntradaProduto.ShowDialog()
            Case 50     'Imprimir Etiqueta de Produto em Falta

                'REGISTROS PARA PARAMETRIZAR SE TERÁ CÓDIGO ALTERNATIVO DE ETIQUETA.
                If stLoja.cdetqdiferenciada Then
                    If stLoja.deposito Then
                        stLojaDeposito.confirma = False
                        frmSelecionarLoja.ShowDialog()
                        If stLojaDeposito.confirma = False Then
                            Return False
                        End If
                        stEtiqueta.siglaloja = stLojaDeposito.siglaloja
                        stEtiqueta.codigoloja = stLojaDeposito.codigo
                    End If
                End If


                ' confirma and somentelistagem are both cleared before the model dialog opens.
                ' Quantities are asked only when a model was confirmed.
                stModelo.confirma = False
                stModelo.somentelistagem = False
                frmModelos.ShowDialog()
                If stModelo.confirma Then
                    frmProdutosQuantidades.ShowDialog()
                End If

            Case 60     'IMPRIMIR ETIQUETA DE PRODUTOS
                If stLoja.cdetqdiferenciada Then
                    If stLoja.deposito Then
                        stLojaDeposito.confirma = False
                        frmSelecionarLoja.ShowDialog()
                        If stLojaDeposito.confirma = False Then
                            Return False
                        End If
                        stEtiqueta.siglaloja = stLojaDeposito.siglaloja
                        stEtiqueta.codigoloja = stLojaDeposito.codigo
                    End If
                End If

                ' padrao_outras tells the shared label form which mode to use: "P" here and "O"
                ' for the loose labels of option 70.
                stEtiqueta.padrao_outras = "P"
                frmImprimeEtiquetaVariado.ShowDialog()
            Case 70     'IMPRIMIR ETIQUETA AVULSA
                Select Case wn_submenu
                    Case 1
                        If stLoja.cdetqdiferenciada Then
                            If stLoja.deposito Then
                                stLojaDeposito.confirma = False
                                frmSelecionarLoja.ShowDialog()
                                If stLojaDeposito.confirma = False Then
                                    Return False
                                End If
                                stEtiqueta.siglaloja = stLojaDeposito.siglaloja
                                stEtiqueta.codigoloja = stLojaDeposito.codigo
                            End If
                        End If
                        stEtiqueta.padrao_outras = "O"
                        frmImprimeEtiquetaVariado.ShowDialog()
                    Case 2  'TEXTO LIVRE
                        ' The free-text label layout depends on wn_registrocliente: the listed
                        ' numbers map to layout 1, 2 or 3. Any other number shows a message and
                        ' leaves tipotextolivre at 0, so no form opens. Example: a number from the
                        ' second list sets 3 and opens frmImprimeEtiquetaPreco3.
                        Select Case wn_registrocliente
                            Case 2048620, 2054000, 2082640
                                stEtiqueta.tipotextolivre = 1
                            Case 2041960, 2050870, 2070200, 2080001, 2086980
                                stEtiqueta.tipotextolivre = 3
                            Case 2060590, 2059150
                                stEtiqueta.tipotextolivre = 2
                            Case 5001609
                                stEtiqueta.tipotextolivre = 2
                            Case Else
                                stEtiqueta.tipotextolivre = 0
                                mensagem("Atenção!", "Não existem etiquetas cadastradas para esse tipo de impressão.")
                        End Select
                        If stEtiqueta.tipotextolivre <> 0 Then
                            stEtiqueta.padrao_outras = "O"
                            Select Case stEtiqueta.tipotextolivre
                                Case 1 '-----------------------------------------------------------------
                                    frmImprimeEtiquetaPreco.ShowDialog()
                                Case 2 '----------------------------------------------------------------
                                    frmImprimeEtiquetaPreco2.ShowDialog()
                                Case 3
                                    frmImprimeEtiquetaPreco3.ShowDialog()
                            End Select
                        End If
                End Select
            Case 80    'Meta de vendas
                frmMetaVendaGerente.ShowDialog()
            Case 90     'INDICADORES
                frmRelatorioVendas.ShowDialog()
            Case 100     'Tela de Vendas Resumida
                frmVendasDetalhado.ShowDialog()
            Case 110     'Imprimir Relatório Vendedor
                frmCR_VendasVendedor.ShowDialog()
            Case 115
                frmCR_MelhoresModelos.ShowDialog()   'Relação de Melhores Modelos
            Case 117     'Relação de vales mercadoria


                frmCR_VerValeMercadoria.ShowDialog()


            Case 120 'Consultar Notas Lancadas COI
                frmNotasLancadas.ShowDialog()
            Case 130 'CORRIGIR RECEBIMENTO DE NOTA
                frmCorrigirNotaRecebimento.ShowDialog()
            Case 140
                frmParametros.ShowDialog()
        End Select
        Return True
    End Function

    ''' <summary>
    ''' Handles tab 30, sales orders. Options 10 and 30 reset the same four order fields and differ
    ''' only in valemercadoria, so the shared order form opens blank either as a plain order or as a
    ''' merchandise voucher.
    ''' </summary>
    Public Function chamar_opcoes_guia30(ByVal wn_opcao As Integer) As Boolean
        If verifica_acesso(30, wn_opcao) = False Then
            Return False
        End If
        Select Case wn_opcao
            Case 10     'Efetuar pedido
                stPedidoCliente.vendasempedidodireto = False
                stPedidoCliente.numero = 0
                stPedidoCliente.valemercadoria = False
                stPedidoCliente.apenasvisualizar = False
                frmPedidoCliente.ShowDialog()
            Case 20     'Consultar Pedido do Cliente
                stPedidoCliente.tipodeconsulta = 2
                frmConsultaPedidoCliente.ShowDialog()
            Case 30     'Efetuar Vale Mercadoria
                stPedidoCliente.vendasempedidodireto = False
                stPedidoCliente.numero = 0
                stPedidoCliente.valemercadoria = True
                stPedidoCliente.apenasvisualizar = False
                frmPedidoCliente.ShowDialog()
        End Select
        Return True
    End Function

    Public Function chamar_opcoes_guia40(ByVal wn_opcao As Integer) As Boolean
        Select Case wn_opcao
            ' Options 90 and 100 pass the provisional-admin check. Option 100 still requires the
            ' VELMEREX user below. Option 90 accepts either a provisional admin or VELMEREX.
            Case 90, 100
                If verifica_acesso(40, wn_opcao, True) = False Then
                    Return False
                End If
            Case Else
                If verifica_acesso(40, wn_opcao) = False Then
                    Return False
                End If
        End Select
        Select Case wn_opcao
            Case 10     'EXECUTAR ACESSO REMOTO

                ' CurDir is the process's current working directory, not necessarily the
                ' executable's folder. The installer is therefore looked for in a Remoto subfolder
                ' of wherever the process was started.
                Dim instalador As New System.IO.FileInfo(CurDir() & "\Remoto\AnyViewerSetup_x64.exe")
                If instalador.Exists = False Then
                    mensagem("Atenção", "Não foi possível encontrar o arquivo de acesso remoto.")
                Else
                    Process.Start(CurDir() & "\Remoto\AnyViewerSetup_x64.exe")
                End If

            Case 20     'CADASTRO DE USUÁRIOS
                frmUsuarios.ShowDialog()

            Case 30     'Analisador de arquivos TXT
                frmAnalisadorArquivos.ShowDialog()
            Case 40     'LOG DE COMUNICAÇÃO
                frmLogComunicacao.ShowDialog()
            Case 50     'LIMPEZA DE PEDIDOS CANCELADOS
                frmLimpezaPedidos.ShowDialog()
            Case 60     'Voltar numeração pedido para 1
                ' Renumbering goes ahead only when pedidos_acima_100000 returns True and the user
                ' confirms.
                If pedidos_acima_100000() = False Then
                    Return False
                End If
                If confirma("Numeração", "Pode voltar Numeração dos Pedidos para 1 ?") = False Then
                    Return False
                End If
                voltar_numeracao_pedido()
            Case 70 'ACERTO GERAL DE PREÇOS
                ' Price adjustment and backup are refused when comunicador is "N". Backup returns
                ' True on refusal, while price adjustment returns False.
                If stLoja.comunicador = "N" Then
                    mensagem("Acerto Geral de Preços", "Este opção deve ser utilizada no COMUNICADOR.")
                    Return False
                End If
                frmAlteracaoGeralPrecos.ShowDialog()

            Case 80     'PESQUISA DE PC DISPONÍVEIS PARA CONEXÃO
                frmConexao.ShowDialog()

            Case 90 'ENVIAR CARGA TOTAL DO COMUNICADOR
                If adm_provisorio() = False Then
                    If stUsuario.descricao <> "VELMEREX" Then
                        mensagem("Atenção!", "Opção disponível apenas para o usuário VELMEREX.")
                        Return False
                    End If
                End If
                frmCargaTotalNova.ShowDialog()
            Case 100  'Pausar comunicação com Servidor
                ' Pausing needs this user description, a communicator station ("S") and no
                ' communication in progress. It toggles pausa_comunicacao between "N" and "S", and
                ' the local flag changes only after pausar_comunicacao succeeds. Declining the
                ' confirmation leaves the flag as it was, and the banner is still refreshed.
                If stUsuario.descricao <> "VELMEREX" Then
                    mensagem("Atenção!", "Opção disponível apenas para o usuário VELMEREX.")
                    Return False
                End If
                If stLoja.comunicador <> "S" Then
                    mensagem("Atenção!", "Este computador não é o comunicador.")
                    Return False
                End If
                If stLoja.emcomunicacao Then
                    mensagem("Atenção!", "Sistema em comunicação no momento. Tente mais tarde.")
                    Return False
                End If
                If stLoja.pausa_comunicacao = "N" Then
                    If confirma("Pausa Comunicação", "Confirma PAUSA para Comunicação ?") Then
                        If pausar_comunicacao("S") = False Then
                            erro_comum("Não foi possível PAUSAR para Comunicação.")
                            Return False
                        End If
                        stLoja.pausa_comunicacao = "S"
                    End If
                Else
                    If confirma("Liberar Comunicação", "Confirma LIBERADO para Comunicação ?") Then
                        If pausar_comunicacao("N") = False Then
                            erro_comum("Não foi possível LIBERAR Comunicação.")
                            Return False
                        End If
                        stLoja.pausa_comunicacao = "N"
                    End If
                End If
                exibir_aviso_pausa_comunicacao(stLoja.pausa_comunicacao)

            Case 110  'BACKUP DO SISTEMA
                If stLoja.comunicador = "N" Then
                    mensagem("Atenção!", "Para fazer o Backup, utilize o Servidor da Loja.")
                    Return True
                End If
                frmBackup.ShowDialog()

            Case 120 'Transferência de Tarefas
                ' Task transfer is limited to the user whose description matches this literal. No
                ' provisional-admin exception applies here.
                If stUsuario.descricao <> "VELMEREX" Then
                    mensagem("Atenção!", "Opção disponível apenas para o usuário VELMEREX.")
                    Return False
                End If

                frmSuporte.ShowDialog()

        End Select
        Return True
    End Function

    '********************************************************************************************************************************
    'Busca o código do controle do acesso. Ex: A Guia de Vendas possui opção de efetuar vale mercadoria que compreende guia 30 / Opção 30 
    'Caso o código não seja encontrado, liberar acesso.
    'Caso encontrado, se tem permissão de acesso, se não tiver, pede senha do usuário com acesso maior.
    'Em todos os casos, retorna se pode ou não continuar a rotina de chamada.
    Public Function verifica_acesso(ByVal wn_guia As Integer, ByVal wn_opcao As Integer, _
                                    Optional ByVal wl_admprovisoriousa As Boolean = False) As Boolean
        ' Rejects a provisional admin unless the caller passed True. It then scans acesso_opcoes
        ' for the first row matching the tab, the option and the station type, and no row means
        ' free access. A row with tipoacesso 0 blocks the option on this station. Any other value
        ' always shows the virtual keyboard with that value as cod_tipo_maximo, and the call
        ' succeeds only if the keyboard sets confirma. Example: tipoacesso 2 for tab 30, option 30
        ' on a type 4 station prompts with cod_tipo_maximo 2.
        If wl_admprovisoriousa = False Then
            If adm_provisorio() Then
                mensagem("Atenção", "ADM PROVISÓRIO não pode usar essa opção.")
                Return False
            End If
        End If
        Dim wn_achou As Integer = -1
        Dim x As Integer
        For x = 0 To frmIncial.dsInicial.Tables("acesso_opcoes").Rows.Count - 1
            Dim drOpcoes As DataRow
            drOpcoes = frmIncial.dsInicial.Tables("acesso_opcoes").Rows(x)
            If ((drOpcoes("guia") = wn_guia) And _
                (drOpcoes("opcao") = wn_opcao) And _
                (drOpcoes("tipomaquina") = stLoja.tipoestacao)) Then
                wn_achou = x
                Exit For
            End If
            drOpcoes = Nothing
        Next x
        ' -1 is the not-found marker that remains when the loop ends without a match.
        If wn_achou = -1 Then
            Return True
        End If
        Dim drPesquisa As DataRow
        drPesquisa = frmIncial.dsInicial.Tables("acesso_opcoes").Rows(wn_achou)
        If drPesquisa("tipoacesso") = 0 Then
            mensagem("Atenção!", "Esta opção não está disponível para " & _
                     stLoja.estacao & ".")
            Return False
        End If
        stUsuario.confirma = False
        stUsuario.cod_tipo_maximo = drPesquisa("tipoacesso")
        stUsuario.permitecancelar = True
        frmTecladoVirtual.ShowDialog()
        If stUsuario.confirma = False Then
            Return False
        End If
        drPesquisa = Nothing
        Return True
    End Function
    ''' <summary>
    ''' Same lookup and prompt as verifica_acesso, but on acesso_botao, keyed by tab, option and
    ''' button. It has no station-type filter and no provisional-admin check. With no As clause, the
    ''' return type is Object, holding a Boolean.
    ''' </summary>
    Public Function verifica_acesso_botao(ByVal wn_guia As Integer, ByVal wn_opcao As Integer, ByVal wn_botao As Integer)
        Dim wn_achou As Integer = -1
        Dim x As Integer
        For x = 0 To frmIncial.dsInicial.Tables("acesso_botao").Rows.Count - 1
            Dim drOpcoes As DataRow
            drOpcoes = frmIncial.dsInicial.Tables("acesso_botao").Rows(x)
            If ((drOpcoes("guia") = wn_guia) And
                (drOpcoes("opcao") = wn_opcao) And
                (drOpcoes("botao") = wn_botao)) Then
                wn_achou = x
                Exit For
            End If
            drOpcoes = Nothing
        Next
        If wn_achou = -1 Then
            Return True
        End If
        Dim drPesquisa As DataRow
        drPesquisa = frmIncial.dsInicial.Tables("acesso_botao").Rows(wn_achou)
        If drPesquisa("tipoacesso") = 0 Then
            mensagem("Atenção!", "Esta opção não está disponível.")
            Return False
        End If
        stUsuario.confirma = False
        stUsuario.cod_tipo_maximo = drPesquisa("tipoacesso")
        stUsuario.permitecancelar = True
        frmTecladoVirtual.ShowDialog()
        If stUsuario.confirma = False Then
            Return False
        End If
        drPesquisa = Nothing
        Return True
    End Function
    '***************************************************************************************************************************************

    Public Function retorna_tipo_recebimento() As Integer
        ' Asks for the order receiving type for wn_wregcliente. When wc_tipoacesso is "D" it uses
        ' the local service object; otherwise it builds a SOAP client pointed at wc_cnWeb. Any
        ' exception shows an error and returns 0; otherwise the service's value is returned.
        Dim wn_retorno As Integer = 1
        Dim wl_teveretorno As Boolean = True
        exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                wn_retorno = WebServiceLocal.retorna_tipo_recebimento_pedido(wn_wregcliente)
            Catch ex As Exception
                wl_teveretorno = False
            End Try
        Else
            Try
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ' Abort in the Finally block closes the channel whether the call succeeded or
                    ' threw. The outer Try then turns a thrown call into wl_teveretorno False.
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    wn_retorno = ws.retorna_tipo_recebimento_pedido(wn_wregcliente)
                Finally
                    ws.Abort()
                End Try
            Catch ex As Exception
                wl_teveretorno = False
            End Try
        End If
        ' Every exception is caught above, so this line always runs after either branch and the
        ' wait indicator is not left open.
        fechar_aguardando()
        If wl_teveretorno = False Then
            erro_comum("Não foi possível tipo de recebimento.")
            Return 0
        Else
            Return wn_retorno
        End If
    End Function

    ''' <summary>
    ''' Loads tipoentradaCD, tiporecebimentocompra and recebimentocompleto from the parametros table
    ''' for wn_wregcliente, using the same local or remote switch. A failed call, a table that
    ''' tb_Vazia reports as empty, or zero rows each show the same error and return False with the
    ''' module fields unchanged. Otherwise the first row is copied into the three module fields and
    ''' True is returned.
    ''' </summary>
    Public Function retorna_tipo_recebimento_entradaCD() As Boolean
        Dim wl_teveretorno As Boolean = True
        Dim rg As New DataTable
        exibir_aguardando()
        If wc_tipoacesso = "D" Then 'desktop
            Try
                rg = WebServiceLocal.web_carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", _
                                                                         "tipoentradaCD,tiporecebimentocompra,recebimentocompleto", "codigo", "")
            Catch ex As Exception
                wl_teveretorno = False
            End Try
        Else 'web

            Try
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)

                    rg = ws.web_carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", _
                                                                "tipoentradaCD,tiporecebimentocompra,recebimentocompleto", "codigo", "")
                Finally
                    ws.Abort()
                End Try
            Catch ex As Exception
                wl_teveretorno = False
            End Try
        End If
        fechar_aguardando()
        If wl_teveretorno = False Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If
        If tb_Vazia(rg) Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If
        If rg.Rows.Count = 0 Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If
        Dim drreg As DataRow
        ' Only the first row is read, and any further rows are ignored.
        drreg = rg.Rows(0)
        wn_chamaformulario_tiporecebimento = drreg("tiporecebimentocompra")
        wn_chamaformulario_tipoentradaCD = drreg("tipoentradaCD")
        wc_chamaformulario_recebimentocompleto = drreg("recebimentocompleto")
        drreg = Nothing
        Return True
    End Function

End Module
End Namespace
