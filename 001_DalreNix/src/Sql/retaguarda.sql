-- Head-office database DB<registro> (direct access): the tables and columns WebServiceLocal and its callers use.

create table a_ecivil (
    codigo int identity(1,1) primary key,
    descricao varchar(30)
)
GO

create table a_estado (
    sigla varchar(2)
)
GO

create table a_sexo (
    codigo int identity(1,1) primary key,
    descricao varchar(30)
)
GO

create table acesso_botao (
    codigo int identity(1,1) primary key,
    guia int,
    opcao int,
    botao int,
    tipoacesso int
)
GO

create table acesso_botao_atualiza (
    chave_atualiza int identity(1,1) primary key,
    cod_acesso_botao int,
    deletar bit,
    loja int,
    operacao varchar(1)
)
GO

create table acesso_opcoes (
    codigo int identity(1,1) primary key,
    guia int,
    opcao int,
    tipomaquina int,
    tipoacesso int
)
GO

create table acesso_opcoes_atualiza (
    chave_atualiza int identity(1,1) primary key,
    cod_acesso_opcoes int,
    deletar bit,
    loja int,
    operacao varchar(1)
)
GO

create table banca_cabec (
    codigo int identity(1,1) primary key,
    descricao varchar(30),
    data date,
    hora time,
    cod_loja int,
    cod_status int,
    cod_usuariopedido int,
    qtde int,
    cod_usuario int,
    comautorizacao varchar(1),
    confirmauso varchar(1),
    status int,
    senha varchar(20),
    chaveretaguarda int
)
GO

create table banca_item (
    codigo int identity(1,1) primary key,
    cod_banca int,
    cod_produto int,
    precobruto decimal(10,2),
    precoliquido decimal(10,2),
    desconto decimal(10,2),
    utilizado varchar(1)
)
GO

create table caixa_operacoes (
    codigo int identity(1,1) primary key,
    cod_tipo int,
    cod_movimento int,
    cod_loja int,
    cod_usuario int,
    cod_caixa int,
    estacao varchar(5),
    dtoperacao date,
    hroperacao time,
    vlliquido decimal(10,2),
    obs varchar(max)
)
GO

create table categoria (
    codigo int identity(1,1) primary key,
    descricao varchar(15),
    pontos int,
    ncmpadrao varchar(8)
)
GO

create table categoria_atualiza (
    chave_atualiza int identity(1,1) primary key,
    cod_categoria int,
    deletar bit,
    loja int,
    operacao varchar(1)
)
GO

create table cb_cabec (
    codigo int identity(1,1) primary key,
    cod_tipo int,
    codigocb varchar(100),
    celatual varchar(100),
    vlemissao decimal(10,2),
    dtvalidade date,
    dtemissao smalldatetime,
    cod_tipomsg int,
    percentualmincabec decimal(10,2),
    cod_cupom int,
    cod_cliente int,
    cod_status int,
    hremissao time,
    celemissao varchar(100),
    ultimoenvio date,
    cod_lojacb int,
    vlemissaoinicial decimal(10,2),
    vlvenda decimal(10,2) default 0,
    dtefetiva date,
    vldescontoefetivocupom decimal(10,2) default 0,
    cashbackreativado int
)
GO

create table cb_cupomdesconto (
    codigo int identity(1,1) primary key,
    cod_marca int,
    cod_categoria int,
    cupomreais decimal(10,2),
    compraminima decimal(10,2)
)
GO

create table cb_mensagem (
    cod_cabec int,
    cod_tipomsg int,
    dtmensagem date,
    hrmensagem time,
    celmensagem varchar(100),
    msgextra int
)
GO

create table cb_parametros (
    codigo int identity(1,1) primary key,
    permiteparcial bit,
    UtilizacaoMultipla int,
    diasvencidoreativa int,
    liberausomesmodia bit,
    usuario varchar(100),
    senha varchar(50),
    enviosmslocal bit,
    percentualminreativado decimal(10,2),
    canalpadrao int,
    validadediasreativado int,
    considerarvendadesconto varchar(100),
    percentualmin decimal(10,2),
    permitirparafuncionario bit,
    validadedias int,
    vlcashmin decimal(10,2),
    vlvendamin decimal(10,2)
)
GO

create table cb_tipomensagem (
    codigo int identity(1,1) primary key,
    texto varchar(max)
)
GO

create table cb_wa (
    codigo int identity(1,1) primary key,
    apikey varchar(100),
    fonekey varchar(100)
)
GO

create table clientes (
    codigo int identity(1,1) primary key,
    nome varchar(100),
    codpessoa int,
    cpf varchar(20),
    cnpj varchar(20),
    codsexo int,
    codecivil int,
    codgrupo1 int,
    codgrupo2 int,
    nascimento date,
    diames varchar(100),
    cep varchar(9),
    tipologradouro varchar(100),
    logradouro varchar(100),
    numero varchar(20),
    complemento varchar(100),
    bairro varchar(100),
    cidade varchar(100),
    estado varchar(2),
    fonecelular varchar(20),
    foneres varchar(20),
    fonecom varchar(20),
    email varchar(100),
    datacadastro smalldatetime,
    cod_lojacadastro int,
    obs varchar(max),
    cod_usuariocadastro int,
    bloqueiosms bit default 0,
    exclusaoLGPD bit default 0,
    rg_numero varchar(20),
    rg_data date,
    rg_orgao varchar(20),
    cpt varchar(100),
    cptserie varchar(20),
    nomeconjuge varchar(100),
    cpfconjuge varchar(20),
    nomepai varchar(100),
    nomemae varchar(100),
    cod_nacionalidade int,
    naturalcidade varchar(100),
    naturalestado varchar(2),
    cod_escolaridade int,
    cod_tiporesidencia int,
    temporesidencia varchar(100),
    valoraluguel decimal(10,2),
    fantasia varchar(100),
    contato varchar(100),
    nascconjuge date,
    qtdfilhos int,
    obscrediario varchar(max),
    datacadastroincial date,
    cod_statuscrediario int,
    negativado int
)
GO

create table clientes_configura (
    codigo int identity(1,1) primary key,
    codecivil varchar(1),
    codgrupo1 varchar(1),
    codgrupo2 varchar(1),
    codsexo varchar(1),
    descricaogrupo1 varchar(30),
    descricaogrupo2 varchar(30),
    diames varchar(1),
    email varchar(1),
    endereco varchar(1),
    fonecelular varchar(1),
    fonecom varchar(1),
    foneres varchar(1),
    nascimento varchar(1),
    obs varchar(1)
)
GO

create table clientes_enderecos (
    codcli int
)
GO

create table clientes_fones (
    codcli int
)
GO

create table clientes_grupo1 (
    codigo int identity(1,1) primary key,
    descricao varchar(50)
)
GO

create table clientes_grupo2 (
    codigo int identity(1,1) primary key,
    descricao varchar(50)
)
GO

create table clientes_internet (
    codcli int
)
GO

create table clientes_renda (
    codcli int
)
GO

create table clientes_statuscrediario (
    codigo int identity(1,1) primary key,
    descricao varchar(30)
)
GO

create table colecao (
    codigo int identity(1,1) primary key,
    descricao varchar(15)
)
GO

create table colecao_atualiza (
    chave_atualiza int identity(1,1) primary key,
    cod_colecao int,
    operacao varchar(1),
    loja int,
    deletar bit
)
GO

create table cor (
    codigo int identity(1,1) primary key,
    descricao varchar(20)
)
GO

create table cor_atualiza (
    chave_atualiza int identity(1,1) primary key,
    cod_cor int,
    operacao varchar(1),
    loja int,
    deletar bit
)
GO

create table cp_ccusto (
    codigo int identity(1,1) primary key,
    cod_loja int,
    cod_ccloja int,
    cod_cc int
)
GO

create table cp_contacorrenteconcilia (
    cod_conta int,
    cod_loja int,
    cod_vendapagto int
)
GO

create table cp_extrato (
    cod_titulo int
)
GO

create table cp_grupo (
    codigo int identity(1,1) primary key,
    mercadoria int
)
GO

create table cp_localtitulo (
    codigo int identity(1,1) primary key,
    pendente int,
    ID varchar(100)
)
GO

create table cp_nota (
    codigo int identity(1,1) primary key,
    nota varchar(100),
    cod_ccusto int,
    cod_fornecedor int,
    cod_grupo int,
    cod_subgrupo int,
    dtemissao smalldatetime,
    dtlanca date,
    vlbruto decimal(10,2),
    vldesconto decimal(10,2),
    vlliquido decimal(10,2),
    cod_usuario int,
    automatico varchar(100),
    obs varchar(max),
    chaveacesso varchar(44),
    cod_lojalanca int,
    cod_funcpdfuncionario int,
    cod_pedido int,
    chavecnpj int,
    cod_caixaoperacoes int,
    diferencapedido decimal(10,2)
)
GO

create table cp_notapedido (
    codigo int identity(1,1) primary key,
    cod_nota int,
    cod_pedido int
)
GO

create table cp_subgrupo (
    codigo int identity(1,1) primary key,
    cod_grupo int,
    mercadoria int
)
GO

create table cp_titulo (
    codigo int identity(1,1) primary key,
    cod_nota int,
    nparcela int,
    titulo varchar(100),
    cod_local int,
    cod_status int,
    extra varchar(100),
    dtvencimento date,
    vloriginal decimal(10,2),
    vldesconto decimal(10,2),
    vljuros decimal(10,2),
    documento varchar(100),
    cod_cc int,
    cod_formapagto int,
    dtpagamento date,
    vlpago decimal(10,2),
    dtbaixa date,
    dtincidencia date,
    cod_usuariobaixa int
)
GO

create table cred_acordo (
    codparcela int,
    codcontratonovo int
)
GO

create table cred_contrato (
    codigo int identity(1,1) primary key,
    codplano int,
    codstatus int,
    codusuario int,
    ncontrato varchar(100),
    codcli int,
    codloja int,
    tipoacordo int,
    dtemissao date,
    hremissao time,
    qtdparcelas int,
    vlcompra decimal(10,2),
    vlentrada decimal(10,2),
    vlsaldo decimal(10,2),
    vltac decimal(10,2),
    vljuros decimal(10,2),
    vltotal decimal(10,2)
)
GO

create table cred_faixajuros (
    codigo int identity(1,1) primary key,
    inicio int,
    final int,
    vjuros decimal(10,2)
)
GO

create table cred_parametros (
    codigo int identity(1,1) primary key,
    vlmulta decimal(10,2),
    imppagtolojaseparado bit,
    vliniciocontagem decimal(10,2),
    vldiasmulta decimal(10,2)
)
GO

create table cred_parcela (
    codigo int identity(1,1) primary key,
    codcontrato int,
    nparcela int,
    descrparcela varchar(100),
    dtvencimento date,
    valor decimal(10,2),
    liberamulta bit,
    liberajuros bit,
    codstatus int,
    protesto int,
    valorprotesto decimal(10,2),
    dtpagamento date,
    vlpago decimal(10,2),
    hrpagamento time,
    vljuros decimal(10,2),
    codlojapagto int,
    descricaoprotesto varchar(100),
    codigo_parcela int,
    codloja int,
    codigo_contrato int,
    marcar bit
)
GO

create table cred_planos (
    codigo int identity(1,1) primary key,
    descricao varchar(100)
)
GO

create table cred_planosacordo (
    codigo int identity(1,1) primary key,
    descricao varchar(100)
)
GO

create table cred_status (
    codigo int identity(1,1) primary key,
    descricao varchar(30)
)
GO

create table cred_statusparcela (
    codigo int identity(1,1) primary key,
    descricao varchar(30)
)
GO

create table defeito (
    codigo int identity(1,1) primary key,
    codcliente int,
    cod_lojasaida int,
    cod_status int,
    cod_statuscontato int,
    dtemissao date,
    usuario_emissao int,
    cod_origem int,
    usuario_saida int,
    dtsaida date,
    analisecliente int,
    motivo varchar(100),
    valorcredito decimal(10,2),
    cod_statuspagamento int,
    cod_statusanalise int,
    cod_lojauso int
)
GO

create table defeito_item (
    codigo int identity(1,1) primary key,
    qtde int,
    cod_produto int,
    cod_defeito int,
    cod_status int
)
GO

create table defeito_status (
    codigo int identity(1,1) primary key,
    descricao varchar(30)
)
GO

create table defeito_statusanalise (
    codigo int identity(1,1) primary key,
    descricao varchar(30)
)
GO

create table defeito_statuscontato (
    codigo int identity(1,1) primary key,
    descricao varchar(30)
)
GO

create table defeito_statuspagamento (
    codigo int identity(1,1) primary key,
    descricao varchar(30)
)
GO

create table defeito_texto (
    codigo int identity(1,1) primary key,
    texto varchar(max)
)
GO

create table desconto_aprovacao (
    codigo int identity(1,1) primary key,
    data date,
    solicitacao varchar(100),
    cod_loja int,
    cod_produto int,
    cod_tipo int,
    cod_status int,
    vloriginal decimal(10,2),
    vldesconto decimal(10,2),
    vlliquido decimal(10,2),
    pedidointeiro bit,
    aprovacao varchar(100) default ''
)
GO

create table desconto_itens (
    cod_cabec int,
    cod_produto int,
    qtde int,
    vlliquido decimal(10,2)
)
GO

create table digital_fotos (
    codigo int identity(1,1) primary key,
    cod_modelo int,
    cod_modelocor int,
    extensao varchar(10)
)
GO

create table digital_pagar (
    cod_nota int
)
GO

create table digital_parametros (
    codigo int identity(1,1) primary key,
    pastafotos varchar(200),
    flagfotos bit
)
GO

create table estoque (
    codigo int identity(1,1) primary key,
    cod_modelo int,
    cod_loja int,
    qtde int,
    cod_produto int
)
GO

create table estoquecc (
    dtmovimento smalldatetime,
    cod_loja int,
    cod_produto int,
    cod_modelo int,
    cod_tipo int,
    qtde int,
    cod_relacao int,
    atualizamp bit
)
GO

create table evolucaopreco (
    cod_tipo int,
    cod_modelocor int,
    cod_usuario int,
    dataaltera smalldatetime,
    precocusto decimal(10,2),
    precovenda decimal(10,2)
)
GO

create table formapagto (
    codigo int identity(1,1) primary key,
    descricao varchar(100)
)
GO

create table formapagto_dias (
    qtde int,
    cod_formapagto int
)
GO

create table fornecedor (
    codigo int identity(1,1) primary key,
    fantasia varchar(100),
    indefinido int,
    razao varchar(100),
    usarpedcompra bit
)
GO

create table fornecedor_endereco (
    chave int identity(1,1) primary key,
    cod_fornecedor int,
    razao varchar(100),
    cnpj varchar(20)
)
GO

create table func_cadastro (
    codigo int identity(1,1) primary key,
    nome varchar(100),
    optBloqueioVM bit,
    VMlimite decimal(10,2),
    cod_funcao int,
    cod_lojatrabalho int,
    cpf varchar(20),
    cod_status int
)
GO

create table func_funcao (
    codigo int identity(1,1) primary key,
    descricao varchar(100)
)
GO

create table func_pd (
    codigo int identity(1,1) primary key,
    descricao varchar(100),
    idPD varchar(100),
    cod_subgrupo int,
    cod_formapagto int,
    cod_local int,
    pd varchar(100),
    lojavisualiza int
)
GO

create table func_pdfuncionario (
    chave int identity(1,1) primary key,
    codfunc int,
    cod_pd int,
    cod_lojalanca int,
    emissao date,
    vencimento date,
    valor decimal(10,2),
    obs varchar(max),
    id_duplicidade int,
    grupovm int,
    codcancela varchar(100)
)
GO

create table genero (
    codigo int identity(1,1) primary key,
    descricao varchar(15)
)
GO

create table genero_atualiza (
    chave_atualiza int identity(1,1) primary key,
    cod_genero int,
    operacao varchar(1),
    loja int,
    deletar bit
)
GO

create table grupo (
    codigo int identity(1,1) primary key,
    descricao varchar(15)
)
GO

create table grupo_atualiza (
    chave_atualiza int identity(1,1) primary key,
    cod_grupo int,
    operacao varchar(1),
    loja int,
    deletar bit
)
GO

create table inventario (
    codigo int identity(1,1) primary key,
    data date,
    cod_loja int,
    cod_usuario int,
    inventario_inicial int
)
GO

create table inventario_dif (
    cod_inventario int,
    cod_produto int,
    qtde_diferenca int,
    hora varchar(8)
)
GO

create table inventario_mod (
    cod_inventario int,
    cod_modelo int
)
GO

create table licenca (
    licenca varchar(100),
    serie varchar(50),
    cod_loja int
)
GO

create table log_velmerex (
    descricao varchar(100)
)
GO

create table logs (
    cod_tipo int,
    cod_origem int,
    cod_loja int,
    cod_usuario int,
    data date,
    hora varchar(8),
    ndocumento varchar(100),
    chave int,
    obs varchar(max)
)
GO

create table logs_tipo (
    codigo int identity(1,1) primary key,
    ativo bit
)
GO

create table loja (
    codigo int identity(1,1) primary key,
    fantasia varchar(12),
    ativo bit,
    cod_wa int,
    dias_alteracao int,
    dias_corrigirdata int,
    dias_transferircaixa int,
    dias_cancelamento int,
    permitetrocadinheiro bit,
    exibircasaloja bit,
    periodorelatorioloja int,
    siglaloja varchar(5),
    razaonfe varchar(60),
    cnpj varchar(18),
    ie varchar(20),
    cep varchar(9),
    tipologradouro varchar(10),
    logradouro varchar(60),
    numero varchar(10),
    complemento varchar(20),
    bairro varchar(40),
    cidade varchar(40),
    estado varchar(2),
    fone varchar(20),
    usaestoquemp bit default 0,
    serie int,
    ultimanota int,
    cod_regime int,
    homologacao bit,
    dias_excluirnota int,
    comunica int,
    dtvenda smalldatetime,
    razao varchar(60),
    nomeetiqueta varchar(10),
    desconto decimal(10,2) default 0,
    titulo_pedido varchar(20),
    subtitulo_pedido varchar(20),
    vias_pedido int,
    banca_autorizacao varchar(15),
    bloqueiavenda varchar(1),
    descontovm decimal(10,2),
    prefixo_parcelamento varchar(8),
    descontosupervisor decimal(10,2),
    logo image,
    tamanhomotivo int,
    ClienteTroca int,
    DescontoValeAutomatico decimal(10,2),
    OrdemImpressaoCupom int,
    AlteraPrecoTroca int,
    ObsPedidoVenda varchar(200),
    ObsSacolaCliente varchar(200),
    UsarCodigoEAN int,
    tamanhomotivovendaex int,
    DescontoValeAutomaticoPromo int,
    deposito bit,
    ImpressaoGerencial bit,
    QtdDiasRelatorio int,
    AlteracaoPrecoFechaCaixa int,
    atacado_usar bit,
    atacado_vlminimo decimal(10,2),
    atacado_qtdminimo int,
    atacado_desconto bit,
    diretorio_raiz int,
    letra_raiz varchar(1),
    exibirfotopdv bit,
    qtddiasmovimentocaixa int,
    atacado_combo bit,
    atacado_multiplos bit,
    NFCeDetalhada bit,
    cod_tipomsg int,
    versaoloja varchar(100),
    dtcomunica smalldatetime,
    fonesmsdesconto1 varchar(20),
    fonesmsdesconto2 varchar(20),
    codigocliente int,
    regime_tributario varchar(100),
    icms_cst varchar(20),
    icms_aliquota decimal(10,2),
    pis_cst varchar(20),
    pis_aliquota decimal(10,2),
    cofins_cst varchar(20),
    cofins_aliquota decimal(10,2),
    cfop varchar(20),
    icms_cstst varchar(20),
    icms_aliquotast decimal(10,2),
    pis_cstst varchar(20),
    pis_aliquotast decimal(10,2),
    cofins_cstst varchar(20),
    cofins_aliquotast decimal(10,2),
    cfopst varchar(20),
    obssat varchar(max),
    chave int,
    NFCeOffLine bit,
    NFCeOffLineInicio smalldatetime,
    NFCeHomologacao bit
)
GO

create table loja_atualiza (
    chave_atualiza int identity(1,1) primary key,
    cod_loja int,
    loja int,
    operacao varchar(1),
    deletar bit
)
GO

create table loja_bloqueio_transferencia (
    cod_destino int,
    cod_origem int
)
GO

create table loja_configcomissao (
    cod_loja int,
    calc_base int
)
GO

create table marca (
    codigo int identity(1,1) primary key,
    descricao varchar(15),
    cnpj varchar(18)
)
GO

create table marca_atualiza (
    chave_atualiza int identity(1,1) primary key,
    loja int,
    cod_marca int,
    operacao varchar(1),
    deletar bit
)
GO

create table metas_loja (
    mes int,
    ano int,
    cod_loja int,
    meta_loja varchar(100),
    segundameta varchar(100),
    terceirameta varchar(100),
    meta_vendedor varchar(100)
)
GO

create table metas_loja_vendedor (
    mes int,
    ano int,
    cod_loja int,
    cod_vendedor int,
    meta_vendedor varchar(100)
)
GO

create table modelo (
    codigo int identity(1,1) primary key,
    descricao varchar(50),
    cod_marca int,
    cod_genero int,
    cod_categoria int,
    cod_grupo int,
    ncm varchar(8),
    picmscompra decimal(10,2),
    grade_vitrine varchar(8),
    tributos_aproximados decimal(10,2),
    ifederal decimal(6,2),
    iestadual decimal(6,2),
    ativo int,
    cod_subcategoria int,
    cod_colecao int,
    cod_unidade int,
    cod_regimeentrada int
)
GO

create table modelo_atualiza (
    chave_atualiza int identity(1,1) primary key,
    loja int,
    cod_modelo int,
    operacao varchar(1),
    deletar bit
)
GO

create table modelo_cor (
    codigo int identity(1,1) primary key,
    cor_aux varchar(20),
    cod_modelo int,
    precovenda decimal(10,2),
    precocusto decimal(10,2),
    dtrecebeult date,
    precovendainicial decimal(10,2),
    precoparcelado decimal(10,2),
    cod_cor int,
    pontos int,
    dtrecebepri date,
    precoatacado decimal(10,2),
    cod_modelocor int,
    precoanterior decimal(10,2),
    ultima_atualizacao date,
    conferido varchar(1)
)
GO

create table modelo_cor_atualiza (
    chave_atualiza int identity(1,1) primary key,
    loja int,
    cod_modelo_cor int,
    operacao varchar(1),
    deletar bit
)
GO

create table modelo_cor_fotos (
    codigo int identity(1,1) primary key,
    cod_modelocor int,
    linkimg01 varchar(750),
    linkimg02 varchar(750),
    linkimg03 varchar(750),
    linkimg04 varchar(750),
    linkimg05 varchar(750),
    linkimg06 varchar(750),
    linkimg07 varchar(750),
    linkimg08 varchar(750),
    linkimg09 varchar(750),
    linkimg10 varchar(750)
)
GO

create table modelo_cor_fotos_atualiza (
    cod_modelo_cor int,
    deletar bit,
    loja int,
    operacao varchar(1)
)
GO

create table mp_autorecusa (
    cod_pedido int,
    cod_loja int
)
GO

create table mp_canal (
    codigo int identity(1,1) primary key,
    descricao varchar(50)
)
GO

create table mp_fretepedidointerno (
    faixainicio decimal(10,2),
    faixafinal decimal(10,2),
    valorfrete decimal(10,2)
)
GO

create table mp_modelo_cor (
    codigo int identity(1,1) primary key,
    cod_modelocor int
)
GO

create table mp_parametros (
    codigo int identity(1,1) primary key,
    cod_lojavirtual int,
    PedidosEntreLojas bit,
    MargemPadraoLojas int,
    MargemDiferenciadaLojas int,
    CanalLojas int,
    lojarecusatransferencia bit,
    motivorecusa bit
)
GO

create table mp_pedido (
    codigo int identity(1,1) primary key,
    pedidoentrelojas int,
    idplugg varchar(100),
    original_id varchar(100),
    dtcompra date,
    dtintegracao date,
    cod_canal int,
    conta_canal varchar(100),
    cod_status int,
    vlsubtotal decimal(10,2),
    vlfrete decimal(10,2),
    vldesconto decimal(10,2),
    vloutras decimal(10,2),
    vltotal decimal(10,2),
    fcpf varchar(20),
    fnome varchar(100),
    fendereco varchar(100),
    fnumero varchar(20),
    fcomplemento varchar(100),
    fbairro varchar(100),
    fcidade varchar(100),
    festado varchar(2),
    fcep varchar(9),
    fddd varchar(100),
    ffone varchar(20),
    enome varchar(100),
    eendereco varchar(100),
    enumero varchar(20),
    ecomplemento varchar(100),
    ebairro varchar(100),
    ecidade varchar(100),
    eestado varchar(2),
    ecep varchar(9),
    eddd varchar(100),
    efone varchar(20),
    cnpj varchar(20),
    ie varchar(20),
    descrtipoentrega varchar(100),
    cod_loja int,
    cod_lojaacao int,
    cod_venda int
)
GO

create table mp_pedidoitem (
    cod_pedido int,
    cod_produto int,
    cod_modelo int,
    sku varchar(100),
    descricao varchar(100),
    qtd int,
    preco decimal(10,2),
    cornet varchar(100),
    tamanhonet varchar(100)
)
GO

create table mp_statuspedidohistorico (
    cod_pedido int,
    cod_usuario int,
    cod_statusde int,
    cod_statuspara int,
    dtmovimento smalldatetime,
    obs varchar(max)
)
GO

create table nfce_atualiza (
    chave_atualiza int identity(1,1) primary key,
    cod_loja int
)
GO

create table nfce_emissor (
    codigo int identity(1,1) primary key,
    cod_loja int,
    caixaestacao varchar(5),
    cod_regime int,
    razaonfe varchar(60),
    cnpj varchar(18),
    ie varchar(20),
    cep varchar(9),
    tipologradouro varchar(10),
    logradouro varchar(60),
    numero varchar(10),
    complemento varchar(20),
    bairro varchar(40),
    cidade varchar(40),
    estado varchar(2),
    cidadeibge int,
    idcsc varchar(10),
    csc varchar(50),
    linkqrcode varchar(200),
    ibgeUF int,
    dadosPFX varchar(max),
    senhaPFX varchar(50),
    validadePFX smalldatetime,
    icms_cst varchar(3),
    icms_aliquota decimal(10,2),
    pis_cst varchar(3),
    pis_aliquota decimal(10,2),
    cofins_cst varchar(3),
    cofins_aliquota decimal(10,2),
    cfop varchar(4),
    icms_cstST varchar(3),
    icms_aliquotaST decimal(10,2),
    pis_cstST varchar(3),
    pis_aliquotaST decimal(10,2),
    cofins_cstST varchar(3),
    cofins_aliquotaST decimal(10,2),
    cfopST varchar(4),
    obsSAT varchar(500),
    arquivoINI varchar(max)
)
GO

create table nfe_cabec (
    codigo int identity(1,1) primary key,
    cod_emissor int,
    serie int,
    nota int,
    dtemissao date,
    cod_transportadora int,
    cod_cfop int,
    cod_frete int,
    cod_status int,
    transp_indefinido bit,
    natop varchar(100),
    d_codpessoa int,
    d_razaonfe varchar(100),
    d_cnpj varchar(20),
    d_ie varchar(20),
    d_cpf varchar(20),
    d_rg varchar(20),
    d_cep varchar(9),
    d_tipologradouro varchar(100),
    d_logradouro varchar(100),
    d_numero varchar(20),
    d_complemento varchar(100),
    d_bairro varchar(100),
    d_cidade varchar(100),
    d_estado varchar(2),
    d_email varchar(100),
    d_cidadeibge int,
    qtdvolumes int,
    infCpl varchar(100),
    tot_frete decimal(10,2),
    tot_desconto decimal(10,2),
    tot_produtos decimal(10,2),
    tot_icms decimal(10,2),
    tot_ipi decimal(10,2),
    tot_pis decimal(10,2),
    tot_cofins decimal(10,2),
    tot_nota decimal(10,2),
    especie varchar(20),
    pesol decimal(10,2),
    pesob decimal(10,2),
    tot_bc decimal(10,2),
    voutras decimal(10,2),
    tot_ibpt decimal(10,2),
    geradaemloja bit
)
GO

create table nfe_cfop (
    codigo int identity(1,1) primary key,
    N_ipi_cstreducao varchar(3),
    S_pis_aliquota decimal(10,2),
    S_pis_cst varchar(3),
    optICMSTabelaSub int,
    N_ipi_aliquota decimal(10,2),
    Sub_pis_aliquota decimal(10,2),
    S_icms_aliquota decimal(10,2),
    S_ipi_cst varchar(3),
    Sub_cofins_cst varchar(3),
    N_pis_cst varchar(3),
    N_cofins_cst varchar(3),
    Sub_icms_cst varchar(3),
    natureza varchar(60),
    Sub_ipi_aliquota decimal(10,2),
    devolucao bit,
    N_cofins_aliquota decimal(10,2),
    N_pis_aliquota decimal(10,2),
    optICMSTabelaNormal int,
    Sub_icms_aliquota decimal(10,2),
    N_ipi_cst varchar(3),
    Sub_ipi_cst varchar(3),
    S_cofins_aliquota decimal(10,2),
    S_ipi_aliquota decimal(10,2),
    S_cofins_cst varchar(3),
    Sub_cofins_aliquota decimal(10,2),
    optICMSTabelaSimples int,
    N_icms_aliquota decimal(10,2),
    Sub_pis_cst varchar(3),
    Sub_ipi_cstreducao varchar(3),
    S_icms_cst varchar(3),
    N_icms_cst varchar(3)
)
GO

create table nfe_estados (
    codigo int identity(1,1) primary key,
    sigla varchar(2),
    icms decimal(10,2),
    icmsdevolucao decimal(10,2)
)
GO

create table nfe_itens (
    cod_cabec int,
    codigoproduto varchar(100),
    descricaoproduto varchar(100),
    ncm varchar(20),
    unidadeproduto varchar(100),
    qtd int,
    precobruto decimal(10,2),
    desconto decimal(10,2),
    precoliquido decimal(10,2),
    totalproduto decimal(10,2),
    totalprodutobruto decimal(10,2),
    P_icms_aliquota decimal(10,2),
    P_icms_cst varchar(20),
    P_icms_valor decimal(10,2),
    P_ipi_aliquota decimal(10,2),
    P_ipi_cst varchar(20),
    P_ipi_valor decimal(10,2),
    P_pis_aliquota decimal(10,2),
    P_pis_cst varchar(20),
    P_pis_valor decimal(10,2),
    P_cofins_aliquota decimal(10,2),
    P_cofins_cst varchar(20),
    P_cofins_valor decimal(10,2),
    baseicmsunitario decimal(10,2),
    reducaobase decimal(10,2),
    baseicmstotal decimal(10,2),
    voutras decimal(10,2),
    vl_ibpt decimal(10,2),
    origemproduto int,
    tot_desconto_item decimal(10,2)
)
GO

create table nfe_ref (
    cod_cabec int,
    referencia varchar(100)
)
GO

create table parametros (
    codigo int identity(1,1) primary key,
    estoque_geral bit,
    diavale int,
    maxparcelasvale int,
    extensaovale int,
    ImpComprovanteFunc int,
    margem_recebimento int,
    customediaponderada decimal(10,2),
    nomerede varchar(50),
    oportunidade_markup decimal(10,2),
    tiporecebimentocompra int,
    LancaPagarConciliacao varchar(1),
    sacoladias int,
    controle_pontos bit,
    sms_api bit,
    versaoloja varchar(10),
    link_atualizacao varchar(100),
    stringcodigostef varchar(1000),
    recebimentocompleto char(1),
    tipoentradaCD int,
    restricao_consulta_loja bit,
    BuscaClienteNome varchar(1),
    tipofotoproduto int,
    diascupomtroca int,
    TransfCaixaMesmoDia varchar(1),
    margem_modelocor int
)
GO

create table pedcompra (
    codigo int identity(1,1) primary key,
    cod_fornecedor int,
    cod_formapagto int,
    codigopedido varchar(100),
    dtemissao smalldatetime,
    dtentrega date,
    cod_status int,
    cod_statusrecebe int,
    dtminimo date,
    dtmaximo date,
    qtde int,
    recebido int,
    saldo int,
    oportunidade bit,
    oportunidade_ok bit
)
GO

create table pedcompra_aviso (
    codigo int identity(1,1) primary key,
    obs varchar(max),
    cod_pedcompra int
)
GO

create table pedcompra_avisoloja (
    codigo int identity(1,1) primary key,
    obs varchar(max),
    cod_pedcompra int,
    cod_loja int
)
GO

create table pedcompra_item (
    codigo int identity(1,1) primary key,
    cod_modelo int,
    qtde int,
    recebido int,
    cod_produto int,
    precocusto decimal(10,2),
    precovenda decimal(10,2),
    precocompraparcelado decimal(10,2),
    cod_modelocor int,
    cod_loja int,
    precocustobruto decimal(10,2),
    cod_pedcompra int,
    saldo int
)
GO

create table pedcompra_recebecabec (
    codigo int identity(1,1) primary key,
    chaveacessonfe varchar(44),
    chavecnpjfornecedor int,
    cod_pedcompra int,
    data date,
    numeronf int,
    valornf decimal(10,2),
    emissaonf date,
    lancado bit default 0,
    cod_loja int,
    usuario int,
    serienf varchar(20),
    cod_lojaestoque int,
    vicmsnota decimal(10,2),
    vicmspedido decimal(10,2)
)
GO

create table pedcompra_recebeitens (
    cod_recebecabec int,
    cod_produto int,
    recebido int,
    precocusto decimal(10,2),
    precovenda decimal(10,2)
)
GO

create table pedido_cabec (
    codigo int identity(1,1) primary key,
    codigopedloja int,
    cod_loja int,
    data date,
    horapedido varchar(5),
    cliente varchar(20),
    cod_vendedor int,
    cod_status int,
    cod_vendatipo int,
    vltotalbruto decimal(10,2),
    vldesconto decimal(10,2),
    vltotal decimal(10,2),
    valemercadoria bit,
    motivocancela varchar(50),
    datacancela smalldatetime,
    usuariocancela int,
    tipoautorizatroca int,
    valemercadoriaefetivado bit,
    vale_nome varchar(60),
    vale_qtdparcelas int,
    vale_vlparcelas decimal(10,2),
    vale_vencimento date,
    trocaconferida bit,
    codpessoa int,
    cpf varchar(14),
    cnpj varchar(18),
    codigocliente int,
    nome varchar(60),
    cod_sacolagerou int,
    cod_sacolaefetivou int,
    cod_usuario int,
    cod_usuariodesconto int,
    cod_respositorisattroca int,
    sat_chaveacesstroca varchar(44),
    usouatacado bit,
    cod_pedidomp int,
    nfe_entradaemitida bit,
    nfe_codigonota int,
    nfce_numeroerro int,
    nfce_serieerro int,
    nfce_emissorerro varchar(18),
    cod_usuariotroca int
)
GO

create table pedido_item (
    codigo int identity(1,1) primary key,
    cod_pedido int,
    cod_produto int,
    qtde int,
    precopadrao decimal(10,2),
    desconto_v decimal(10,2),
    precoliquido decimal(10,2),
    precototal decimal(10,2),
    operacao varchar(1),
    codigo_digitado varchar(15),
    chavebanca int,
    brinde bit,
    usouatacado bit,
    IDCombo int,
    prefixo varchar(12)
)
GO

create table pr_cabec (
    codigo int identity(1,1) primary key,
    dtinicio smalldatetime,
    dtfinal smalldatetime,
    cod_status int,
    descricao varchar(30),
    dtcriacao smalldatetime,
    cod_usuario int,
    cod_tipo int
)
GO

create table pr_cabec_atualiza (
    chave_atualiza int identity(1,1) primary key,
    cod_pr_cabec int,
    loja int,
    deletar bit
)
GO

create table pr_cabecbrinde (
    codigo int identity(1,1) primary key,
    cod_status int,
    descricao varchar(30),
    dtcriacao smalldatetime,
    cod_usuario int,
    dtinicio smalldatetime,
    dtfinal smalldatetime,
    vlminimo decimal(10,2),
    cod_marca int,
    cod_categoria int
)
GO

create table pr_cabecbrinde_atualiza (
    chave_atualiza int identity(1,1) primary key,
    cod_pr_cabecbrinde int,
    loja int,
    deletar bit
)
GO

create table pr_combocabec (
    codigo int identity(1,1) primary key,
    cod_status int,
    descricao varchar(50),
    cod_tipo int,
    qtd int,
    valortotal decimal(10,2)
)
GO

create table pr_combocabec_atualiza (
    chave_atualiza int identity(1,1) primary key,
    cod_pr_cabec int,
    loja int,
    deletar bit
)
GO

create table pr_combolista (
    codigo int identity(1,1) primary key,
    cod_cabec int,
    descricao varchar(15),
    valorlista decimal(10,2)
)
GO

create table pr_combolista_atualiza (
    chave_atualiza int identity(1,1) primary key,
    cod_pr_lista int,
    loja int,
    deletar bit
)
GO

create table pr_combomodelos (
    codigo int identity(1,1) primary key,
    cod_cabec int,
    cod_lista int,
    cod_modelo int
)
GO

create table pr_combomodelos_atualiza (
    chave_atualiza int identity(1,1) primary key,
    cod_pr_modelos int,
    loja int,
    deletar bit
)
GO

create table pr_itens (
    codigo int identity(1,1) primary key,
    cod_cabec int,
    cod_marca int,
    cod_categoria int,
    desconto decimal(6,2),
    ordem int
)
GO

create table pr_itens_atualiza (
    chave_atualiza int identity(1,1) primary key,
    cod_pr_itens int,
    loja int,
    deletar bit
)
GO

create table pr_lojas (
    cod_cabec int,
    cod_loja int
)
GO

create table pr_lojasbrinde (
    cod_cabec int,
    cod_loja int
)
GO

create table pr_modelos (
    codigo int identity(1,1) primary key,
    precopadrao decimal(10,2),
    precoliquido decimal(10,2),
    cod_cabec int,
    cod_modelo int,
    desconto_v decimal(10,2)
)
GO

create table pr_modelos_atualiza (
    chave_atualiza int identity(1,1) primary key,
    cod_pr_modelos int,
    loja int,
    deletar bit
)
GO

create table pr_modelosbrinde (
    codigo int identity(1,1) primary key,
    cod_cabec int,
    cod_modelo int,
    precopadrao decimal(10,2),
    desconto_v decimal(10,2),
    precoliquido decimal(10,2)
)
GO

create table pr_modelosbrinde_atualiza (
    chave_atualiza int identity(1,1) primary key,
    cod_pr_modelosbrinde int,
    loja int,
    deletar bit
)
GO

create table preco_loja (
    precoloja decimal(10,2),
    cod_modelocor int,
    cod_loja int
)
GO

create table produto (
    codigo int identity(1,1) primary key,
    codbarras varchar(13),
    cod_modelocor int,
    cod_tamanho int,
    codproprio varchar(13),
    codEAN varchar(13),
    atribuido bit
)
GO

create table produto_atualiza (
    chave_atualiza int identity(1,1) primary key,
    cod_produto int,
    deletar bit,
    loja int,
    operacao varchar(1)
)
GO

create table repositorio_nfe (
    codigo int identity(1,1) primary key,
    cod_chavefornecedorendereco int,
    chaveacessonfe varchar(44),
    numeronf int,
    serienf varchar(3),
    valornf decimal(10,2),
    emissaonf date,
    cnpj varchar(20),
    valoricms decimal(10,2),
    xped varchar(100),
    vDesc decimal(10,2),
    cod_status int,
    cod_lojaconcilia int,
    razao varchar(100)
)
GO

create table repositorio_nfe_dup (
    codigo int identity(1,1) primary key,
    cod_cabec int,
    nDup varchar(20),
    vDup decimal(10,2),
    dVenc date
)
GO

create table repositorio_nfe_prod (
    codigo int identity(1,1) primary key,
    cod_pedcompraitem int,
    qCom int,
    cod_cabec int,
    xPed varchar(100),
    valoricmsitem decimal(10,2),
    xProd varchar(100),
    cean varchar(100),
    ncm varchar(20),
    vUnCom decimal(10,2),
    id varchar(100),
    controle varchar(100),
    cod_modelo int,
    uCom varchar(6),
    qtde int,
    precovenda decimal(10,2),
    cod_pedcompra int,
    vDesc decimal(10,2),
    cod_produto int,
    cProd varchar(60),
    precocusto decimal(10,2)
)
GO

create table repositoriosat (
    codigo int identity(1,1) primary key,
    cod_loja int,
    cod_venda int,
    dtemissao smalldatetime,
    valortotal decimal(10,2),
    tipo varchar(100),
    sat_chaveacesso varchar(44),
    sat_chaveacessocancela varchar(44),
    valorcupomsat decimal(10,2),
    cnpjemissor varchar(20),
    nfcenumero int,
    nfceserie int
)
GO

create table repositoriosatxml (
    cod_cabec int,
    xmlsat varchar(max)
)
GO

create table rpe_parametros (
    codigo int identity(1,1) primary key,
    dns varchar(100),
    rpe_b varchar(100),
    rpe_p varchar(100),
    rpe_u varchar(100)
)
GO

create table rpe_parcelamento (
    cod_loja int,
    qtdparcelas int,
    cod_rpe int
)
GO

create table sacola_cabec (
    codigo int identity(1,1) primary key,
    cod_status int,
    cod_loja int,
    cod_usuarios int,
    cod_vendedor int,
    pedidogerou int,
    dtsaida date,
    dtprevisao date,
    valorsaida decimal(10,2),
    qtdsaida int,
    codcliente int,
    cod_usuarioe int,
    dtretorno date,
    valorretorno decimal(10,2),
    qtdretorno int,
    pedidoefetivou int,
    cod_venda int
)
GO

create table sacola_item (
    cod_sacola int,
    cod_produto int,
    qtde int,
    precopadrao decimal(10,2),
    desconto_v decimal(10,2),
    precoliquido decimal(10,2)
)
GO

create table script_atualiza (
    chave_atualiza int identity(1,1) primary key,
    deletar bit,
    loja int,
    script varchar(max)
)
GO

create table sp_cabec (
    codigo int identity(1,1) primary key,
    cod_loja int,
    cod_lojafeito int,
    cod_usuario int,
    cod_status int,
    datarecebe date,
    qtdtotal int,
    dtdocumento date,
    vldocumento decimal(10,2),
    nrdocumento varchar(100),
    obsmarca varchar(max)
)
GO

create table sp_itens (
    codigo int identity(1,1) primary key,
    cod_cabec int,
    cod_produto int,
    qtd int
)
GO

create table sp_status (
    codigo int identity(1,1) primary key,
    descricao varchar(30)
)
GO

create table status_geral (
    codigo int identity(1,1) primary key,
    descricao varchar(30),
    sim_nao varchar(10)
)
GO

create table subcategoria (
    codigo int identity(1,1) primary key,
    descricao varchar(15)
)
GO

create table subcategoria_atualiza (
    chave_atualiza int identity(1,1) primary key,
    cod_subcategoria int,
    operacao varchar(1),
    loja int,
    deletar bit
)
GO

create table tamanho (
    codigo int identity(1,1) primary key,
    descricao varchar(5),
    ordem int
)
GO

create table tamanho_atualiza (
    chave_atualiza int identity(1,1) primary key,
    cod_tamanho int,
    deletar bit,
    loja int,
    operacao varchar(1)
)
GO

create table transferencia (
    codigo int identity(1,1) primary key,
    cod_lojaentrada int,
    cod_lojasaida int,
    cod_status int,
    cod_pedidomp int,
    dtemissao date,
    usuario_emissao int,
    cod_origem int,
    usuario_saida int,
    dtsaida date,
    qtde_total int,
    mpgrupo int default 0,
    dtentrada date,
    usuario_entrada int,
    cod_motorista int
)
GO

create table transferencia_item (
    codigo int identity(1,1) primary key,
    qtde_original int,
    cod_transferencia int,
    cod_produto int,
    qtde int
)
GO

create table transferencia_motorista (
    codigo int identity(1,1) primary key,
    descricao varchar(100),
    ativo int
)
GO

create table transferencia_origem (
    codigo int identity(1,1) primary key,
    descricao varchar(30)
)
GO

create table transferencia_status (
    codigo int identity(1,1) primary key,
    descricao varchar(30)
)
GO

create table unidade (
    codigo int identity(1,1) primary key,
    descricao varchar(3),
    fracionado bit
)
GO

create table unidade_atualiza (
    chave_atualiza int identity(1,1) primary key,
    cod_unidade int,
    deletar bit,
    loja int,
    operacao varchar(1)
)
GO

create table usuario (
    codigo int identity(1,1) primary key,
    descricao varchar(15),
    senha varchar(50),
    cod_tipo int,
    cod_loja int,
    ativo int,
    ativoloja int,
    provisorio int
)
GO

create table usuario_atualiza (
    chave_atualiza int identity(1,1) primary key,
    cod_usuario int,
    deletar bit,
    loja int,
    operacao varchar(1)
)
GO

create table valepresente (
    codigo int identity(1,1) primary key,
    numero varchar(20),
    cod_loja int,
    dtemissao date,
    valorinicial decimal(10,2),
    valorsaldo decimal(10,2),
    dtvalidade date,
    liberaimp int,
    liberacomp int
)
GO

create table valepresentehistorico (
    codigo int identity(1,1) primary key,
    cod_vale int,
    cod_operacao int,
    data date,
    cod_loja int,
    cod_usuario int,
    valor decimal(10,2),
    codcancela varchar(100)
)
GO

create table valepresenteoperacao (
    codigo int identity(1,1) primary key,
    descricao varchar(100)
)
GO

create table valepresenteparametros (
    tipoperiodo int,
    periodo int
)
GO

create table valetroca (
    codigo int identity(1,1) primary key,
    numero int,
    cod_loja int,
    cod_usuario int,
    cod_status int,
    dtemissao date,
    valor decimal(10,2),
    valorusado decimal(10,2),
    dtvalidade date,
    nomecliente varchar(100),
    cpfcliente varchar(20),
    liberaimp int,
    liberacomp int,
    pedido int,
    dtutiliza date,
    cod_lojauso int
)
GO

create table valetrocaparametros (
    tipoperiodo int,
    periodo int
)
GO

create table valetrocastatus (
    codigo int identity(1,1) primary key,
    descricao varchar(100)
)
GO

create table venda_cabec (
    codigo int identity(1,1) primary key,
    pedido int,
    dtvenda date,
    cod_loja int,
    codcliente int,
    tiposn bit,
    bccomissao decimal(10,2),
    cod_vendedor int,
    cod_tipo int,
    vlliquido decimal(10,2),
    cod_usuario int,
    cod_usuariodesconto int,
    cod_usuariotroca int,
    cod_caixa int,
    estacao varchar(5),
    hrvenda time,
    vldesconto decimal(10,2),
    comissao decimal(10,2),
    cpfcnpj varchar(20),
    valemercadoria bit,
    cod_funcionario int,
    pagocashback int,
    cod_respositorisattroca int,
    usouatacado bit,
    pontos int,
    usadocashback bit,
    cod_vendatipo int,
    cod_vendamovimento int,
    cod_pedido int,
    cod_caixaloja int,
    cod_estacao varchar(5),
    cliente varchar(20),
    data date,
    hora varchar(8),
    obs varchar(150),
    cod_status int,
    chaveretaguarda int,
    chaveauxiliar int,
    descontoforma bit,
    sat_chaveacesso varchar(44),
    sat_chaveacessocancela varchar(44),
    sat_extrato varchar(10),
    sat_extratocancela varchar(10),
    sat_nserie varchar(12),
    sat_nseriecancela varchar(12),
    xmlsat varchar(max),
    xmlsatcancela varchar(max),
    dtcancela date,
    hrcancela varchar(8),
    motivocancela varchar(50),
    cod_pedidomp int,
    codigocashgerado int,
    primeirode2pedidos int,
    nfe_cuponadaemitida bit,
    cnpjemissor varchar(18),
    nfcenumero int,
    nfceserie int
)
GO

create table venda_cabecex (
    codigo int primary key,
    cod_tipo int,
    cod_loja int,
    cod_usuario int,
    cod_vendedor int,
    cod_caixa int,
    pedido int,
    estacao varchar(5),
    dtvenda date,
    hrvenda time,
    vldesconto decimal(10,2),
    vlliquido decimal(10,2),
    tiposn bit,
    comissao decimal(10,2),
    bccomissao decimal(10,2),
    cpfcnpj varchar(20),
    dtcancela date,
    hrcancela time,
    motivocancela varchar(100),
    valemercadoria bit,
    cod_funcionario int
)
GO

create table venda_caixa (
    codigo int identity(1,1) primary key,
    cod_loja int,
    cod_usuario int,
    cod_status int,
    estacao varchar(5),
    dtabre date,
    hrabre varchar(5),
    dtfecha date,
    hrfecha varchar(5),
    chaveretaguarda int
)
GO

create table venda_financeiro (
    codigo int identity(1,1) primary key,
    cod_origem int,
    cod_pagto int,
    valor decimal(10,2),
    parcelas int,
    cod_tipo int,
    cod_movimento int,
    data date,
    cod_loja int,
    NSU varchar(20),
    cod_chavevenda int,
    cod_chaveoperacao int,
    TEF bit,
    codbandeira varchar(10),
    mediarecebimento decimal(10,2),
    cod_statusconcilia int,
    cod_venda int,
    cod_vendapagto int
)
GO

create table venda_financeiroex (
    codigo int primary key,
    cod_origem int,
    cod_pagto int,
    valor decimal(10,2),
    parcelas int,
    cod_tipo int,
    cod_movimento int,
    data date,
    cod_loja int,
    NSU varchar(100),
    TEF bit,
    codbandeira varchar(100)
)
GO

create table venda_item (
    codigo int identity(1,1) primary key,
    qtde int,
    precoliquido decimal(10,2),
    cod_venda int,
    cod_produto int,
    precocusto decimal(10,2),
    cod_operacao int,
    precopadrao decimal(10,2),
    desconto_v decimal(10,2),
    usouatacado bit,
    precototal decimal(10,2),
    operacao varchar(1),
    retornobanca int
)
GO

create table venda_itemex (
    codigo int primary key,
    cod_venda int,
    cod_produto int,
    cod_operacao int,
    qtde int,
    precopadrao decimal(10,2),
    desconto_v decimal(10,2),
    precoliquido decimal(10,2),
    precocusto decimal(10,2)
)
GO

create table venda_movimento (
    codigo int identity(1,1) primary key,
    descricao varchar(20),
    cod_tipo int,
    ativo int,
    IDmovimento varchar(2),
    cod_subgrupo int,
    cod_formapagto int,
    cod_local int
)
GO

create table venda_movimento_atualiza (
    chave_atualiza int identity(1,1) primary key,
    cod_venda_movimento int,
    deletar bit,
    loja int,
    operacao varchar(1)
)
GO

create table venda_pagto (
    codigo int identity(1,1) primary key,
    cod_grupo int,
    IDpagto varchar(2),
    descricao varchar(20),
    descricao_cupom varchar(30),
    ativo int,
    pagacomissao varchar(1),
    descontoforma decimal(6,2),
    descontoacumulado bit,
    cod_tef varchar(5),
    solicitaNSU bit,
    cod_adm int,
    cod_sistematef int,
    cashback decimal(10,2)
)
GO

create table venda_pagto_atualiza (
    chave_atualiza int identity(1,1) primary key,
    cod_venda_pagto int,
    deletar bit,
    loja int,
    operacao varchar(1)
)
GO

create table venda_pagtoparcelas (
    cod_vendapagto int,
    periodicidade int,
    controleativo bit,
    taxa decimal(10,2),
    tabeladiferenciada int,
    antecipar bit,
    qtdparcelas int
)
GO

create table venda_pagtoparcelasloja (
    cod_vendapagto int,
    cod_loja int,
    periodicidade int,
    controleativo bit,
    taxa decimal(10,2),
    tabeladiferenciada int,
    antecipar bit,
    qtdparcelas int
)
GO

create table venda_parcelas (
    cod_tipooperacao int,
    cod_venda int,
    cod_operacao int,
    cod_financeiro int,
    cod_conta int,
    nparcela int,
    qtdparcelas int,
    vencimento smalldatetime,
    valorbruto decimal(10,2),
    taxa decimal(10,2),
    valorliquido decimal(10,2),
    NSU varchar(100)
)
GO

create table venda_tipo (
    codigo int identity(1,1) primary key,
    descricao varchar(15),
    tipovenda int,
    tipoes int
)
GO

create table vendedor (
    codigo int identity(1,1) primary key,
    cod_tipo int,
    descricao varchar(15),
    cod_loja int,
    comissao decimal(10,2),
    ativo int
)
GO

create table vendedor_atualiza (
    chave_atualiza int identity(1,1) primary key,
    cod_vendedor int,
    deletar bit,
    loja int,
    operacao varchar(1)
)
GO

insert into parametros (estoque_geral,diavale,maxparcelasvale,extensaovale,ImpComprovanteFunc,margem_recebimento,customediaponderada,nomerede,oportunidade_markup,tiporecebimentocompra,LancaPagarConciliacao,sacoladias,controle_pontos,sms_api,versaoloja,link_atualizacao,stringcodigostef,recebimentocompleto,tipoentradaCD,restricao_consulta_loja,BuscaClienteNome,tipofotoproduto,diascupomtroca,TransfCaixaMesmoDia,margem_modelocor) values (0,0,0,0,0,0,0,'',0,0,'N',0,0,0,'','','','N',0,0,'N',0,0,'N',0)
GO

insert into cb_parametros (permiteparcial,UtilizacaoMultipla,diasvencidoreativa,liberausomesmodia,usuario,senha,enviosmslocal,percentualminreativado,canalpadrao,validadediasreativado,considerarvendadesconto,percentualmin,permitirparafuncionario,validadedias,vlcashmin,vlvendamin) values (0,0,0,0,'','',0,0,0,0,'',0,0,0,0,0)
GO

insert into cred_parametros (vlmulta,imppagtolojaseparado,vliniciocontagem,vldiasmulta) values (0,0,0,0)
GO

insert into mp_parametros (cod_lojavirtual,PedidosEntreLojas,MargemPadraoLojas,MargemDiferenciadaLojas,CanalLojas,lojarecusatransferencia,motivorecusa) values (0,0,0,0,0,0,0)
GO
