Imports System.Data
Imports System.Data.SqlClient

Namespace DalreNix
''' <summary>
''' Because this is a Module, every member is shared: there is one copy per running process, any
''' code in the project can reach it without an instance, and it is set up once when the module is
''' first touched. Code passes data around by writing a field before an action and reading it
''' afterwards. Nothing resets these values between uses, so a value left by an earlier operation
''' stays until some code overwrites it.
''' </summary>
Module VariaveisPublicas
    ''' <summary>
    ''' At module level the prefixes follow the declared types: every wc_ field is String, every wn_
    ''' field Integer, every wl_ field Boolean and the one wd_ field Date. Strings start as Nothing,
    ''' Integers as 0 and Booleans as False until something assigns them.
    ''' </summary>
    Public wc_versao As String
    Public wc_release As String
    Public wc_caminhonomewebservice As String
    ''' <summary>
    ''' The two-argument If returns the AppSettings value whenever the key exists. It falls back to
    ''' the literal only when the lookup gives Nothing, which means the key is absent. A key that is
    ''' present with an empty value stays an empty string. The initializer runs once, at module
    ''' initialization, so editing the config file later does not change this field unless code
    ''' reassigns it.
    ''' </summary>
    Public wc_ipDataCenter As String = If(Configuration.ConfigurationManager.AppSettings("ipDataCenter"), "203.0.113.10")
    ''' <summary>
    ''' The value is "http" until code assigns another. It is a separate field from wc_ipDataCenter,
    ''' so either can change without the other.
    ''' </summary>
    Public wc_protocolo As String = "http"

    '' conexões 
    Public cnLoja As New SqlConnection
    Public cnTransmissao As New SqlConnection
    Public cnLog As New SqlConnection

    ''' <summary>
    ''' A Date field defaults to Date.MinValue (1/1/0001 00:00:00). Readers see that value until
    ''' something assigns this field.
    ''' </summary>
    Public wd_data_do_servidor As Date

    ''' <summary>
    ''' These five message fields are independent shared values, not a unit. Setting the title and
    ''' body clears neither of the others, so wl_mensagem_confirma keeps whatever Boolean an earlier
    ''' use left in it.
    ''' </summary>
    Public wc_mensagem_titulo As String
    Public wc_mensagem_corpo As String
    Public wl_mensagem_confirma As Boolean
    Public wc_mensagem_cor As String ' mensagem alterada para acompanhar nm cor do tema
    Public wc_mensagem_copia As String ' variavel para incluir mensagem de erro e copiar pelo botao direito


    ''' <summary>
    ''' wl_confirma is distinct from wl_mensagem_confirma and from every confirma field inside the
    ''' structures below. Each flag changes only when code assigns that exact field.
    ''' </summary>
    Public wl_confirma As Boolean
    Public wc_auxtitulogrid As String
    Public wc_nomeform As String
    ''' <summary>
    ''' Both are Integers that read 0 until assigned.
    ''' </summary>
    Public wn_widthform As Integer
    Public wn_heightform As Integer

    Public wc_operacao As String

    Public wc_diretorioraiz As String
    Public wc_auxvar As String

    ''' <summary>
    ''' wc_verificarSQL, wc_usaTEF and wc_PDVDARUMA are Strings, not Booleans, so any test on them
    ''' is a text comparison. With VB's = operator a Nothing string compares equal to "". Calling a
    ''' member such as .Trim on a field still at Nothing throws NullReferenceException.
    ''' </summary>
    Public wc_verificarSQL As String
    Public wc_usaTEF As String
    Public wc_PDVDARUMA As String
    ''' <summary>
    ''' Both Integers start at 0, so a comparison against any nonzero code is False until they are
    ''' set.
    ''' </summary>
    Public wn_sat As Integer
    Public wn_fabricante As Integer
    Public wc_stringcodigostef As String
    Public wc_nomebanco As String

    ''' <summary>
    ''' These four fields are plain Strings, unlike the SqlConnection objects above. Assigning one
    ''' leaves cnLoja, cnTransmissao and cnLog untouched, because a connection only changes when its
    ''' own ConnectionString property is assigned.
    ''' </summary>
    Public wc_cnWebVelmerex As String
    Public wc_cnWebDNE As String
    Public wc_cnDireta As String
    Public wc_cnWeb As String

    Public wc_tipoacesso As String

    ''' <summary>
    ''' Two separate Integers: writing one does not change the other, and both read 0 until
    ''' assigned.
    ''' </summary>
    Public wn_registrocliente As Integer
    Public wn_wregcliente As Integer

    ''' <summary>
    ''' The PUBLIC-suffixed trio are an Integer, a String and a Boolean with no link between them.
    ''' wl_motivocancelaPUBLIC keeps its last value across uses unless code resets it.
    ''' </summary>
    Public wn_tamanhomotivoPUBLIC As Integer
    Public wc_motivocancelaPUBLIC As String
    Public wl_motivocancelaPUBLIC As Boolean
    Public wl_codigoaceitaletra As Boolean

    ''' <summary>
    ''' Each DataTable starts empty, with no columns and no rows, so columns must be defined or a
    ''' schema loaded before rows can be added. Each is a single shared instance, so a Clear, Reset
    ''' or column change made by one routine is seen by every other.
    ''' </summary>
    Public tbProdutosXML As New DataTable
    Public tbDuplicatasXML As New DataTable
    ''' <summary>
    ''' Most structures below carry a confirma Boolean. Every struct field starts False, but the
    ''' shared instances persist, so code that tests confirma after an action reads True left over
    ''' from an earlier run unless something set it to False in between.
    ''' </summary>
    Public Structure StructureAlteraPreco
        Public operacao As String
        Public confirma As Boolean
    End Structure
    ''' <summary>
    ''' This structure has the same twelve String fields, in the same order, as three other
    ''' structures in this module. The four are still distinct types: one cannot be assigned to
    ''' another, and each has its own shared instance below, so moving values between them means
    ''' copying field by field.
    ''' </summary>
    Public Structure StructureBema
        Public pastasat As String
        Public numeroserie As String
        Public codigoativacao As String
        Public cnpjvelmerex As String
        Public signac As String
        Public numerocaixa As String
        Public cnpjcliente As String
        Public iecliente As String
        Public ultimosat As String
        Public tipoultimosat As String
        Public cpfultimosat As String
        Public preview As String
    End Structure
    Public Structure StructureBuscaCliente
        Public codcliente As Integer
        Public codpessoa As Integer
        Public cpf As String
        Public cnpj As String
        Public confirma As Boolean
    End Structure
    Public Structure StructureCashback
        ''' <summary>
        ''' The amount fields here are Single, a binary floating point type with about seven
        ''' significant digits. A value such as 0.1 is stored approximately, so an equality test
        ''' between two computed amounts can fail even when their decimal forms match.
        ''' </summary>
        Public valor As Single
        Public escolhacashcupom As Integer
        Public confirma As Boolean
        ''' <summary>
        ''' marca, categoria and escolhacashcupom are Integers that read 0 in an untouched instance.
        ''' </summary>
        Public marca As Integer
        Public categoria As Integer
        Public incidecupom As Single
        Public valorefetivodescontocupom As Single
        Public valortotal As Single
        Public compraminima As Single
        Public valorparcial As Single
        Public confirmaparcial As Boolean
    End Structure
    Public Structure StructureCliente
        ''' <summary>
        ''' exibirseleciona, clientesacola, confirma and confirmaLGPD are four independent flags.
        ''' Setting confirma to True says nothing about confirmaLGPD, which keeps its own value.
        ''' </summary>
        Public exibirseleciona As Boolean
        Public codigo As Integer
        Public codpessoa As Integer
        Public cpf As String
        Public cnpj As String
        Public nome As String
        Public clientesacola As Boolean
        Public nomeform As String
        Public confirma As Boolean
        Public confirmaLGPD As Boolean
    End Structure
    Public Structure StructureComanda
        Public numeropedido As Integer
        Public confirma As Boolean
    End Structure
    Public Structure StructureConfirmaOpcoes
        Public corpo As String
        Public titulo As String
        Public botao1 As String
        Public botao2 As String
        Public botao3 As String
        Public enablebot1 As Boolean
        Public textformularioproduto As String ' uso parametrizado do formulario produto
        ''' <summary>
        ''' retorno reads 0 until assigned, which is distinct from any nonzero result a caller might
        ''' store here.
        ''' </summary>
        Public retorno As Integer
    End Structure
    Public Structure StructureCupomFiscal
        Public cpf As String
        Public pessoa As Integer
        Public naoaceitartecla As Boolean
        Public botaoconfirma As String
        Public cupomtroca As Boolean
        Public confirma As Boolean
        Public mensagemerro As String
        Public xmlcupomteste As String ' não é um bloqueio de situação fiscal
        ''' <summary>
        ''' This Boolean is separate from the String xmlcupomteste above. Assigning one leaves the
        ''' other as it was.
        ''' </summary>
        Public xmlcupomtestereinviar As Boolean
    End Structure
    Public Structure StructureDefeito
        Public codigo As Integer
        Public procedencia As Integer
        Public formulario_chamada As String
        Public operacao As String
        Public nomecliente As String
        Public motivo As String
        Public confirma As Boolean
    End Structure
    Public Structure StructureDesconto
        Public autorizado As Boolean
        Public pedidointeiro As Boolean
        Public zerar As Boolean
    End Structure
    Public Structure StructureDigital
        Public codigo As Integer
        Public pasta_fotos As String
        Public nome_completo As String
        Public pasta_google As String
        ''' <summary>
        ''' arquivosonline and autenticacaoefetuada both start False and change only when assigned.
        ''' </summary>
        Public arquivosonline As Boolean
        Public autenticacaoefetuada As Boolean
        Public tipofotoproduto As Integer
        Public linkfoto As String
        Public indicefoto As Integer

        Public exibirfotopdv As Boolean
    End Structure
    Public Structure StructureEscolherForma
        ''' <summary>
        ''' cod_forma and cod_grupo are Integers while IDforma is a String, so the type does not tie
        ''' them together. Likewise valor, valorsaldo and valortotal are three unlinked Singles that
        ''' each change only when code assigns them.
        ''' </summary>
        Public cod_forma As Integer
        Public cod_grupo As Integer
        Public IDforma As String
        Public valor As Single
        Public valorsaldo As Single
        Public valortotal As Single
        Public parcelas As Integer
        Public descontoforma As Single
        Public descontoacumulado As Boolean
        Public mostrartroco As Boolean
        Public codunico As Integer
        Public nomeform As String
        Public captionbotao As String
        Public NSU As String
        Public confirma As Boolean
        ''' <summary>
        ''' confirmaNSU is independent of confirma. A caller can find one True and the other False.
        ''' </summary>
        Public confirmaNSU As Boolean
        Public TEF As Boolean
        Public codigobandeira As String
        Public permitecorrecaodinheiro As Boolean
        Public valordiferenteinformado As Single
    End Structure
    Public Structure StructureEtiqueta
        Public inicio As Integer
        Public confirma As Boolean
        Public imprimir_cnpj As Boolean
        ''' <summary>
        ''' An untouched StructureEtiqueta holds 0 here, which is none of the three codes listed.
        ''' </summary>
        Public tipo_selecionado As Integer   ' 1 preço, 2 padrão, 3 cores
        Public padrao_outras As String
        Public confirma_selecao As Boolean
        Public precoanterior As Boolean
        Public siglaloja As String
        Public codigoloja As Integer
        ''' <summary>
        ''' An untouched instance holds 0, which matches neither listed code.
        ''' </summary>
        Public tipotextolivre As Integer ' 1 = unica, 2 = multipla
    End Structure
    Public Structure StructureFecharVenda
        ''' <summary>
        ''' This valortotal is distinct from the fields of the same name in StructureEscolherForma,
        ''' StructureCashback, StructureVale and StructureRPE. Each structure instance keeps its
        ''' own.
        ''' </summary>
        Public valortotal As Single
        Public sotemdinheiro As Boolean
        Public sotemdinheiroedebito As Boolean
        Public tiposn As Boolean
        Public outrocomprovante As Boolean
        Public cpfcnpj As String
        Public codpessoa As Integer
        ''' <summary>
        ''' The sat_ fields come in pairs of a value and a cancela counterpart. Writing one never
        ''' fills the other.
        ''' </summary>
        Public sat_chaveacesso As String
        Public sat_chaveacessocancela As String
        Public sat_extrato As String
        Public sat_extratocancela As String
        Public sat_nserie As String
        Public sat_nseriecancela As String
        ''' <summary>
        ''' StructureNFCe also declares an xmlsat field, but the two are separate storage. A value
        ''' written to stFecharVenda.xmlsat is not visible through stNFCe.xmlsat.
        ''' </summary>
        Public xmlsat As String ' usado no fecharvendaauxiliar para registrar destino final da NFCe apos fechar a tela de fechamento da venda
        Public valorsynovo As Single
        Public confirma As Boolean
        Public sat_protocolo As String
        ''' <summary>
        ''' sat_nfeserie and sat_nfenumero are Integers, while sat_nserie and sat_protocolo are
        ''' Strings. Moving a value between them requires a conversion.
        ''' </summary>
        Public sat_nfeserie As Integer
        Public sat_nfenumero As Integer
    End Structure
    Public Structure StructureFormasDiversas
        Public valor As Single
        Public qtdparcelas As Integer
        Public ncontrato As String
        Public confirma As Boolean
    End Structure
    Public Structure StructureFornecedor
        Public codigo As Integer
        Public fantasia As String
        Public operacao As String
        Public pedidocompra As Boolean
        Public confirma As Boolean
    End Structure
    Public Structure StructureFracionado
        Public qtdfracionada As Single
        Public marca As String
        Public modelo As String
        Public confirma As Boolean
    End Structure
    Public Structure StructureFuncionario
        Public codigo As Integer
        Public nome As String
        Public descricao As String
        Public optBloqueioVM As Boolean
        Public VMlimite As Single
        Public confirma As Boolean
    End Structure
    ''' <summary>
    ''' StructureLoja holds dozens of settings in one value. Because it is a Structure, copying
    ''' stLoja into a local variable duplicates every field, and later edits to either copy stay
    ''' apart.
    ''' </summary>
    Public Structure StructureLoja
        Public codigo As Integer
        Public descricao As String
        Public estacao As String
        Public sigla As String
        Public tipoestacao As Integer
        Public tiposenha As String
        Public caixaaberto As Boolean
        Public codigocaixa As Integer
        Public computador As String
        Public comunicador As String
        ''' <summary>
        ''' usar_codigo_proprio, usar_codigo_EAN, sistema_anterior, pausa_comunicacao and
        ''' caixa_sem_pdv are Strings, not Booleans, so they are tested as text. emcomunicacao and
        ''' exibirmensagemerrocomunicacao are real Booleans.
        ''' </summary>
        Public usar_codigo_proprio As String
        Public usar_codigo_EAN As String
        Public sistema_anterior As String
        Public tipoetiqueta As Integer
        Public emcomunicacao As Boolean
        Public pausa_comunicacao As String
        Public caixa_sem_pdv As String
        ''' <summary>
        ''' libera_troca and libera_troca_caixa are separate Integers, and both read 0 in an
        ''' untouched instance.
        ''' </summary>
        Public libera_troca As Integer
        Public libera_troca_caixa As Integer
        Public regime_tributario As String
        Public recebecaixa1 As String
        Public nomevendedorpedido As String
        Public exibirmensagemerrocomunicacao As Boolean
        Public prefixoparcelamento As String
        Public viaspedido As Integer
        Public EtiquetaRecebimento As String
        Public logotipoSAT As String

        ''' <summary>
        ''' The tax fields come as a plain set and an ST-suffixed set with matching names, fourteen
        ''' fields in all. StructureNFCe declares the same fourteen names, but the two sets are not
        ''' linked, so filling stLoja leaves stNFCe unchanged.
        ''' </summary>
        Public cfop As String
        Public icms_cst As String
        Public icms_aliquota As Single
        Public pis_cst As String
        Public pis_aliquota As Single
        Public cofins_cst As String
        Public cofins_aliquota As Single
        Public cfopST As String
        Public icms_cstST As String
        Public icms_aliquotaST As Single
        Public pis_cstST As String
        Public pis_aliquotaST As Single
        Public cofins_cstST As String
        Public cofins_aliquotaST As Single

        Public senhavaletroca As String
        Public vervalorpdv As String
        Public bloqueiavenda As String
        Public obsSAT As String
        Public cancelamentointegrado As String
        Public estoquetransferencia As Boolean
        Public fechacaixaliberado As Boolean
        Public tipocomanda As Integer
        '' opção para usar teclado para digitação do código do produto no pdv ----------------------------------------
        ''0=não (nunca, automático).
        ''1=sim (sempre, automático).
        ''2=Pedido 1 avierta (opção de confirmar ao clicar no botão Pedido 1).
        ''3=Pedido 2 em aberto (opção de confirmar ao clicar no botão Pedido 2).
        ''4=Ao abrir o caixa (opção de confirmar ao abrir o caixa).
        ''5=Ao iniciar processo de lançamento da próxima venda (se não iniciou ainda o segundo pedido ou pedidoi ao pressionar o botão Prox).
        Public usarteclado As Integer
        Public ClienteTroca As Integer

        Public exigirchavesattroca As Boolean
        Public OrdemImpressaoCupom As Integer
        ''a)  se o valor do parametro for = 0  (vale troca automatico não habilitado)  volr da tabela de promoções exportada para o PDV
        ''b)  se o valor do parâmetro for > 0  (vale troca automatico habilitado), executar somente quando o valor da venda corrente for maior ou igual ao valor parâmetro
        Public DescontoValeAutomatico As Single
        ''' <summary>
        ''' DescontoValeAutomaticoPromo is an Integer, while DescontoValeAutomatico above is a
        ''' Single. The two fields are set independently.
        ''' </summary>
        Public DescontoValeAutomaticoPromo As Integer

        Public deposito As Boolean
        Public LojaMovEstoque As Integer

        'Impressao Gerencial
        Public impressaogerencial As Boolean
        'Relatorio abertura caixa
        Public QtdDiasRelatorio As Integer
        Public AlteracaoPrecoFechaCaixa As Integer
        Public cdetqdiferenciada As Boolean

        ''' <summary>
        ''' The atacado_ group holds a Boolean switch, a Single minimum value, an Integer minimum
        ''' quantity and a Boolean for the discount. An untouched instance reads False, 0, 0 and
        ''' False.
        ''' </summary>
        Public atacado_usar As Boolean
        Public atacado_vlminimo As Single
        Public atacado_qtdminimo As Integer
        Public atacado_desconto As Boolean

        ''' <summary>
        ''' diretorio_raiz is an Integer here, while the module-level wc_diretorioraiz is a String.
        ''' They are separate fields with separate types.
        ''' </summary>
        Public diretorio_raiz As Integer
        Public letra_raiz As String
    End Structure
    Public Structure StructureLojaDeposito
        Public codigo As Integer
        Public fantasia As String
        Public siglaloja As String
        Public confirma As Boolean
    End Structure
    Public Structure StructureMarketplace
        Public codigopedido As Integer
        Public confirma As Boolean
    End Structure
    Public Structure StructureMensagemCaixa
        Public data_caixa As Date
        Public data_operacao As Date
        ''' <summary>
        ''' Because the default is 0, an untouched stMensagemCaixa reads as the first option listed.
        ''' </summary>
        Public opcao As Integer ' opcoes  0=nao, 1= sim 2= depois (somente para abertura de caixa)
    End Structure
    Public Structure StructureModelo
        Public cod_modelo As Integer
        Public descr_modelo As String
        Public descr_marca As String
        Public descr_tamanho As String
        Public descr_cor As String
        Public cod_marca As Integer
        Public cod_produto As Integer
        Public gradevitrine As String
        Public precodigitado As Single
        Public confirma As Boolean
        Public somentelistagem As Boolean
    End Structure
    Public Structure StructureModeloCor
        Public cor_aux As String
        Public precoanterior As Single
        Public precovenda As Single
        Public precoparcelado As Single
        Public confirma As Boolean
    End Structure
    Public Structure StructureMotorista
        Public codigo As Integer
        Public confirma As Boolean
    End Structure
    Public Structure StructureNFCe
        Public NFCeDetalhada As Boolean
        Public confirma As Boolean
        Public exibirmensagens As Boolean

        Public caixaestacao As String
        Public tipoestacao As Integer
        '' dados para troca de NFCe e Cupon fiscal 
        Public cod_regime As Integer
        Public razaonfe As String
        Public cnpj As String
        Public ie As String
        Public cep As String
        Public tipologradouro As String
        Public logradouro As String
        Public numero As String
        Public complemento As String
        Public bairro As String
        Public cidade As String
        Public estado As String
        Public cidadeibge As Integer
        Public linkqrcode As String

        '' validade do certsificado digital
        Public ibgeUF As Integer
        ''' <summary>
        ''' An unset validadePFX is Date.MinValue, so a comparison such as validadePFX &lt; Today is
        ''' True until a real date is stored.
        ''' </summary>
        Public validadePFX As Date

        Public icms_cst As String
        Public icms_aliquota As Single
        Public pis_cst As String
        Public pis_aliquota As Single
        Public cofins_cst As String
        Public cofins_aliquota As Single
        Public cfop As String
        Public icms_cstST As String
        Public icms_aliquotaST As Single
        Public pis_cstST As String
        Public pis_aliquotaST As Single
        Public cofins_cstST As String
        Public cofins_aliquotaST As Single
        Public cfopST As String

        Public obsSAT As String
        Public arquivoINI As String
        Public confirmatextoform As Boolean
        Public textoform As String

        Public comunicacao As Boolean

        Public permitefecharcaixa As Boolean
        Public loginvelmerexpendencias As Boolean

        Public emcomunicacao As Boolean
        Public NomeArq As String
        '' dados para troca de NFCe e Cupon fiscal 
        Public chDfe As String
        Public nfcenumero As Integer
        Public nfceserie As Integer
        Public cnpjemissor As String
        Public xmlsat As String ' usado no fecharvendaauxiliar para registrar destino final da NFCe apos fechar a tela de fechamento da venda
        Public xmlsatcancela As String ' usado na consulta do comprovante de cancelamento
        Public erroemissaoincluirpedido As Boolean

        Public NFCeVelmerex As Boolean
        Public NFCeVelmerexINI As String
        Public NFCeVelmerexConfirma As Boolean

        '' Usadas apenas para Testes de NFCe 
        Public chaveacessoteste As String
        ''' <summary>
        ''' Int16 holds only -32768 to 32767. Assigning a larger Integer converts with a range check
        ''' and throws OverflowException.
        ''' </summary>
        Public numeronfeteste As Int16
        Public valorteste As Single

        Public confirma_vinculo As Boolean

        ''' <summary>
        ''' tentativas_erro_fechamento, procedimento_falha and fase_reforma are Integers that start
        ''' at 0. Any counting with them only happens where code increments them explicitly.
        ''' </summary>
        Public tentativas_erro_fechamento As Integer
        Public procedimento_falha As Integer
        Public fase_reforma As Integer
    End Structure
    Public Structure StructureDimep
        Public pastasat As String
        Public numeroserie As String
        Public codigoativacao As String
        Public cnpjvelmerex As String
        Public signac As String
        Public numerocaixa As String
        Public cnpjcliente As String
        Public iecliente As String
        Public ultimosat As String
        Public tipoultimosat As String
        Public cpfultimosat As String
        Public preview As String
    End Structure
    Public Structure StructureNFE
        Public textocheck As String
        Public tiponfe As Integer
        Public origem As Integer
        Public chaveacessotroca As String
        Public codigonfegerada As Integer
        Public nota As Integer
        Public codigostatusnota As Integer
        Public confirma As Boolean
    End Structure
    Public Structure StructureOperacoesCaixa
        Public codigo As Integer
        Public cod_tipo As Integer
        Public tipodescricao As String
        Public tipoes As Integer
        Public confirma As Boolean

        Public lancamentoconciliado As Boolean
    End Structure
    Public Structure StructureOrigemDestino
        Public origem As Integer
        Public destino As Integer
        Public origem_descr As String
        Public destino_descr As String
        Public confirma As Boolean
    End Structure
    Public Structure StructurePagar
        Public codnota As Integer
        Public confirma As Boolean
        Public fornecedor_codigo As Integer ' campo usado apenas no pagamento (saida , entrada feito diretamente)
        Public fornecedor_fantasia As String ' campo usado apenas no pagamento (saida , entrada feito diretamente)

        Public numeronf As Integer
        ''' <summary>
        ''' valornf is Decimal, unlike the Single amounts elsewhere in this module. Single to
        ''' Decimal is a narrowing conversion, so under Option Strict On copying a Single in here
        ''' needs CDec.
        ''' </summary>
        Public valornf As Decimal
        Public emissaonf As Date
        Public chaveacessonfe As String
        ''' <summary>
        ''' chavecnpjfornecedor is an Integer, while the cnpj fields in other structures are
        ''' Strings. Moving values between them requires an explicit conversion.
        ''' </summary>
        Public chavecnpjfornecedor As Integer

    End Structure
    Public Structure StructureParametrosTEF
        Public host As String
        Public loja As String
        Public terminal As String
        Public cnpjvelmerex As String
        Public cnpjcliente As String
        Public tipo As Integer
        Public adm As Integer

    End Structure
    Public Structure StructurePedido
        Public codigo As Integer
        Public fantasia As String
        Public codfornecedor As Integer
        Public codigopedido As String
        Public codigorecebimento As Integer
        Public codigonf As Integer
        Public avisogeral As String
        Public avisoloja As String
        Public confirma As Boolean
    End Structure
    Public Structure StructurePedidoCliente
        Public numero As Integer
        Public numerosegundopedido As Integer
        Public numeroimprime As Integer
        Public codigoproduto As Integer
        Public valemercadoria As Boolean
        Public valorpedido As Single
        Public apenasvisualizar As Boolean
        Public confirma As Boolean
        ''' <summary>
        ''' An untouched instance holds 0, which is none of the listed query codes.
        ''' </summary>
        Public tipodeconsulta As Integer ' 1=consulta primeiro pedido aberto,2=recebimento de encomendaa 3=edicao de pedido correto
        Public fechamento2pedidos As Boolean
        Public nomecliente As String
        Public enderecocliente As String
        Public bairrocliente As String
        Public cidadecliente As String
        Public cepcliente As String
        Public celularcliente As String
        Public vendasempedidodireto As Boolean
        Public cod_pedidomp As Integer
        ''' <summary>
        ''' imprimirpedidoauto is a String, so it is compared as text rather than tested as a flag.
        ''' </summary>
        Public imprimirpedidoauto As String
        Public semvalor As Boolean
        Public semvalorconfirma As Boolean
    End Structure
    Public Structure StructurePeriodo
        Public confirma As Boolean
        ''' <summary>
        ''' No rule in the structure keeps inicio on or before final. Both start at Date.MinValue,
        ''' so an untouched period begins and ends on the same instant.
        ''' </summary>
        Public inicio As Date
        Public final As Date
    End Structure
    Public Structure StructurePromocao
        Public descontoP As Single
        Public descontoR As Single
        Public precoDE As Single
        Public precoPOR As Single
        Public tipopromocao As String
        Public empromocao As Boolean
        Public valorminimobrindeok As Boolean
        Public valorminimodefinido As Single
        Public mensagembrindiinvalido As String
        Public confirma As Boolean
    End Structure
    Public Structure StructureRPE
        Public autenticacao_ok As Boolean
        Public token As String
        Public erroautenticacao As String
        ''' <summary>
        ''' The token's start and end times both start at Date.MinValue. Code must assign both
        ''' before any time comparison between them means anything.
        ''' </summary>
        Public hora_tokeninicio As Date
        Public hora_tokenfinal As Date

        Public id_cliente As Integer

        Public retornogeral As Boolean
        Public errogeral As String

        Public DNS As String
        Public RPE_U As String
        Public RPE_P As String
        Public RPE_B As String

        Public nomecliente As String
        Public fat_vence As Date
        Public fat_valor As Single
        Public fat_vencefuturo As Date
        Public fat_valorfuturo As Single
        Public valorparcela As Single
        Public valortotal As Single
        Public qtdparcelas As Integer
        Public vencimentoparcela As Date
        Public cpf As String
        Public valorcompra As Single
        Public limite As Single
        Public saldoDisponivel As Single
        Public devedorTotal As Single
    End Structure
    Public Structure StructureRecebimento
        Public numeronota As String
        Public serienota As String
        ''' <summary>
        ''' numeronotaint and the String numeronota are independent. Setting one does not parse or
        ''' format into the other.
        ''' </summary>
        Public numeronotaint As Integer
        Public valornota As Single
        Public emissaonota As Date

        Public tituloformulario As String
        Public perguntaformulario As String
        Public labelfornecedor As String
        Public labelpedido As String
        Public nomeform As String

        Public confirma As Boolean

        Public datarecebimento As Date
        Public outradatarecebimento As Boolean
        Public confirmadatarecebimento As Boolean

        Public chaveacesso As String
        Public chavefornecedor As Integer

        '' valores de ICMS que não a nota foi informada , de acordo com regras que são diferentes para cada filial
        Public vicmsnota As Single
        ''' <summary>
        ''' vicmsnota and vicmspedido are separate Singles, each assigned on its own.
        ''' </summary>
        Public vicmspedido As Single

        Public tiporecebimento As Integer
        Public diferencaCalcnfe As Single

    End Structure
    Public Structure StructureRepositorio
        Public chaveacessonfe As String
        Public numeronf As Integer
        Public serienf As String
        Public valornf As Single
        Public emissaonf As Date
        Public cnpj As String
        Public valoricms As Single
        Public codigo As Integer
        Public cod_pedido As Integer
        '' repositório opcao de correção do número da NFE
        Public informarchaveacessonfe As String
        ''' <summary>
        ''' informarconfirma is this structure's only Boolean, and like the others it starts False.
        ''' </summary>
        Public informarconfirma As Boolean
        Public vdesc As Single
    End Structure
    Public Structure StructureSATTroca
        Public codigorepositorio As Integer
        Public codigovenda As Integer
        Public chaveacesso As String
        Public confirma As Boolean
        ''' <summary>
        ''' confirma and confirmabusca are independent flags, so each must be read and reset on its
        ''' own.
        ''' </summary>
        Public confirmabusca As Boolean
    End Structure
    Public Structure StructureSweda
        Public pastasat As String
        Public numeroserie As String
        Public codigoativacao As String
        Public cnpjvelmerex As String
        Public signac As String
        Public numerocaixa As String
        Public cnpjcliente As String
        Public iecliente As String
        Public ultimosat As String
        Public tipoultimosat As String
        Public cpfultimosat As String
        Public preview As String
    End Structure
    Public Structure StructureTanca
        Public pastasat As String
        Public numeroserie As String
        Public codigoativacao As String
        Public cnpjvelmerex As String
        Public signac As String
        Public numerocaixa As String
        Public cnpjcliente As String
        Public iecliente As String
        Public ultimosat As String
        Public tipoultimosat As String
        Public cpfultimosat As String
        Public preview As String
    End Structure
    Public Structure StructureTelaConsultaEstoque
        Public titulo As String
        Public botao As String
        Public buscarproduto As Boolean
        Public escolhercortamanho As Boolean
    End Structure
    Public Structure StructureTransferencia
        Public codigo As Integer
        Public procedencia As Integer
        Public verbotaonoestoque As Boolean
        Public formulario_chamada As String
        Public operacao As String
        Public confirma As Boolean
        Public transferenciamarketplace As Boolean
        Public cod_pedidomp As Integer
        Public canal_marketplace As String
        Public lojarecusatransferencia As Boolean
        Public motivorecusa As Boolean
        Public motivorecusaatendimento As String
    End Structure
    Public Structure StructureUsarTeclado
        Public senha As String
        Public confirma As Boolean
    End Structure
    Public Structure StructureUsuario
        Public codigo As Integer
        Public cod_tipo As Integer
        Public descricao As String
        ''' <summary>
        ''' senha is a String that starts as Nothing. confirma and confirmaalterasenha are separate
        ''' flags.
        ''' </summary>
        Public senha As String
        Public cod_tipo_maximo As Integer
        Public codigoultimaautorizacao As Integer
        Public codigoultimodesconto As Integer
        Public codigoultimotroca As Integer
        Public nomeultimaautorizacao As String
        Public confirma As Boolean
        Public confirmaalterasenha As Boolean
        Public trocainicial As Boolean
        Public tipoautorizatroca As Integer ' qual tipo de usuario pode autorizar a troca
        Public codtipoescolhido As Integer
        Public descricaotipo As String
        Public permitecancelar As Boolean
        ''' <summary>
        ''' permitecancelar and forcarversao start False in an untouched instance.
        ''' </summary>
        Public forcarversao As Boolean
    End Structure
    Public Structure StructureVale
        Public nome As String
        Public qtdparcelas As Integer
        Public vlparcelas As Single
        Public vencimento As Date
        Public valortotal As Single
        Public codigohistorico As Integer
        Public descricaoaux As String
        Public confirma As Boolean
    End Structure
    Public Structure StructureValeTroca
        Public tipo As Integer
        Public confirma As Boolean
    End Structure
    Public Structure structureCrediario
        Public codigo As Integer
        Public confirma As Boolean
        Public consultaacordo As Boolean
    End Structure
    Public Structure structureTEF
        Public valor As Single
        Public parcelas As Integer
        Public dc As String
        Public codigobandeira As String
        Public codgrupo As Integer
        Public codforma As Integer
        Public NSU As String
        Public confirma As Boolean
        Public titulo As String
        Public texto As String
        ''' <summary>
        ''' retorno_opcao, retorno_texto and retorno_botao are three independent fields. An Integer
        ''' left at 0 cannot be told apart from a stored 0.
        ''' </summary>
        Public retorno_opcao As Integer
        Public retorno_texto As String
        Public retorno_botao As Integer
        ''' <summary>
        ''' campomin and campomax are plain Integers, and nothing in the structure keeps campomin
        ''' less than or equal to campomax.
        ''' </summary>
        Public campomin As Integer
        Public campomax As Integer
        Public ocultar As Boolean
        Public campomonetario As Boolean
        Public CupomFiscal As String
        Public DatFiscal As String
        Public HoraFiscal As String
        Public Bandeira As String
        Public TextoCupomCliente As String
        Public TextoCupomLoja As String
        Public nomeform As String
        Public passoTEF As Integer
        ''' <summary>
        ''' This wn_-prefixed field lives inside the structure, so it is reached as stTEF.wn_tipoadm
        ''' rather than as a module-level variable.
        ''' </summary>
        Public wn_tipoadm As Integer
        Public CancelarProcessamentoPix As Boolean ' marcação do usuário na tela de pagamento com pix
    End Structure

    ''' <summary>
    ''' Each st field is a single module-level instance of its Structure, zero-initialized when the
    ''' module starts: Strings are Nothing, numbers 0, Booleans False and Dates MinValue. Because
    ''' structures are value types, Dim s = stCliente followed by s.confirma = True changes only the
    ''' local copy. To change the shared value, assign through the field, as in stCliente.confirma =
    ''' True, or pass the field ByRef.
    ''' </summary>
    Public stNFCe As StructureNFCe
    Public stRPE As StructureRPE
    Public stModelo As StructureModelo
    Public stModeloCor As StructureModeloCor
    Public stFornecedor As StructureFornecedor
    Public stPedido As StructurePedido
    Public stOrigemDestino As StructureOrigemDestino
    Public stTransferencia As StructureTransferencia
    Public stDefeito As StructureDefeito
    Public stMotorista As StructureMotorista
    Public stUsuario As StructureUsuario

    Public stLoja As StructureLoja
    Public stPedidoCliente As StructurePedidoCliente

    Public stDesconto As StructureDesconto
    Public stAlteraPreco As StructureAlteraPreco
    Public stEtiqueta As StructureEtiqueta

    Public stOperacoesCaixa As StructureOperacoesCaixa
    Public stCupomFiscal As StructureCupomFiscal
    Public stRecebimento As StructureRecebimento

    Public stRepositorio As StructureRepositorio

    Public stTelaConsultaEstoque As StructureTelaConsultaEstoque
    Public stMensagemCaixa As StructureMensagemCaixa
    Public stPeriodo As StructurePeriodo

    Public stPagar As StructurePagar
    Public stConfirma As StructureConfirmaOpcoes
    Public stVale As StructureVale
    Public stFormasDiversas As StructureFormasDiversas

    Public stDigital As StructureDigital
    Public stFuncionario As StructureFuncionario

    Public stSweda As StructureSweda
    Public stTanca As StructureTanca
    Public stDimep As StructureDimep
    Public stBema As StructureBema
    Public stEscolherForma As StructureEscolherForma
    Public stFecharVenda As StructureFecharVenda
    Public stCliente As StructureCliente
    Public stBuscaCliente As StructureBuscaCliente
    Public stValeTroca As StructureValeTroca
    ''' <summary>
    ''' VB identifiers are case-insensitive, so the lowercase structureCrediario and structureTEF
    ''' types are matched whatever casing a reference uses.
    ''' </summary>
    Public stCrediario As structureCrediario

    Public stTEF As structureTEF
    Public stParametrosTEF As StructureParametrosTEF

    Public stPromocao As StructurePromocao
    Public stComanda As StructureComanda
    Public stLojaDeposito As StructureLojaDeposito
    Public stUsarTeclado As StructureUsarTeclado
    Public stCashback As StructureCashback
    ''' <summary>
    ''' The field name differs from its type StructureSATTroca, so code reaches this instance only
    ''' as stCupomSatTroca.
    ''' </summary>
    Public stCupomSatTroca As StructureSATTroca
    Public stMarketplace As StructureMarketplace
    Public stNFE As StructureNFE
    Public stFracionado As StructureFracionado
End Module
End Namespace
