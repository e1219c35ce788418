' Passes every operation of the ServiceNVSoap contract to a WCF channel without changing it.
' ServiceNVSoapClient inherits ClientBase(Of ServiceNVSoap), and its constructors choose the
' endpoint and binding. Each method hands its arguments, in declared order, to MyBase.Channel and
' returns whatever the channel returns. No method adds validation, conversion, retry or caching,
' so the remote service alone decides how arguments are checked, how faults are raised and what
' shape a result has. The one piece of state all methods share is the channel owned by the
' ClientBase instance, which is created on first use. Every operation takes wn_registro as its
' first argument and exchanges Integers, Singles, Booleans, Strings, Dates, DataTables and
' DataSets.
Option Strict On
Option Explicit On


Namespace DalreNix.webLordaNor
    
    ''' <summary>
    ''' One instance owns one channel for its whole life. ClientBase implements IDisposable, and
    ''' disposing calls Close, which throws if the channel has faulted, so a faulted instance has to
    ''' be aborted rather than closed. DebuggerStepThrough makes a debugger step past these methods
    ''' rather than into them when a caller steps into one of them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ServiceNVSoapClient
        Inherits System.ServiceModel.ClientBase(Of DalreNix.webLordaNor.ServiceNVSoap)
        Implements DalreNix.webLordaNor.ServiceNVSoap
        
        ''' <summary>
        ''' Reads the client endpoint for this contract from the application configuration. If there
        ''' is no such endpoint, or more than one, ClientBase throws InvalidOperationException
        ''' instead of picking one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the configuration endpoint whose name attribute equals endpointConfigurationName.
        ''' That entry must declare this same contract, or construction fails.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviours of the named configuration endpoint but replaces its
        ''' address with this string. The string must parse as an absolute URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the String overload, but the EndpointAddress object can also carry identity and
        ''' headers that a bare string cannot.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Reads nothing from configuration. The binding passed in supplies every transport
        ''' setting, including message size limits, so large DataTable payloads depend on what the
        ''' caller configured on it.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Both Integer arguments sit side by side, so swapping them compiles and sends the wrong
        ''' keys. The Integer reply is passed back with no interpretation in the proxy.
        ''' </summary>
        Public Function dsPagar_verifica_titulos_pagos(ByVal wn_registro As Integer, ByVal wn_codnota As Integer) As Integer Implements DalreNix.webLordaNor.ServiceNVSoap.dsPagar_verifica_titulos_pagos
            ' Reading MyBase.Channel creates and opens the channel on first use. Once it has
            ' faulted, this call and every later one on the instance throw, and the only way to
            ' continue is to create a new client.
            Return MyBase.Channel.dsPagar_verifica_titulos_pagos(wn_registro, wn_codnota)
        End Function
        
        ''' <summary>
        ''' A False reply and a failed call are different outcomes. A transport or service fault
        ''' arrives as an exception, never as False.
        ''' </summary>
        Public Function frmNotas_Excluir(ByVal wn_registro As Integer, ByVal wn_codnota As Integer) As Boolean Implements DalreNix.webLordaNor.ServiceNVSoap.frmNotas_Excluir
            Return MyBase.Channel.frmNotas_Excluir(wn_registro, wn_codnota)
        End Function
        
        ''' <summary>
        ''' Takes wn_cod_loja in the second position, where the neighbouring dsPagar operations take
        ''' wn_codnota. Both are Integer, so calling the wrong method with the same numbers still
        ''' compiles.
        ''' </summary>
        Public Function dsPagar_CorrigirCabecalho(ByVal wn_registro As Integer, ByVal wn_cod_loja As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.dsPagar_CorrigirCabecalho
            Return MyBase.Channel.dsPagar_CorrigirCabecalho(wn_registro, wn_cod_loja)
        End Function
        
        ''' <summary>
        ''' wn_valornf is Single, so a Decimal or Double amount is narrowed to Single before it is
        ''' sent. wd_emissaonf goes out as whatever Date the caller built.
        ''' </summary>
        Public Function frmCorrigirNotaRecebimento_Corrigir(ByVal wn_registro As Integer, ByVal wn_codnota As Integer, ByVal wn_numeronf As Integer, ByVal wn_valornf As Single, ByVal wd_emissaonf As Date) As Boolean Implements DalreNix.webLordaNor.ServiceNVSoap.frmCorrigirNotaRecebimento_Corrigir
            Return MyBase.Channel.frmCorrigirNotaRecebimento_Corrigir(wn_registro, wn_codnota, wn_numeronf, wn_valornf, wd_emissaonf)
        End Function
        
        ''' <summary>
        ''' Three Integer keys run in a row: registro, codfornecedor, codnota. The contract fixes
        ''' their order, and the compiler cannot catch a swap among them.
        ''' </summary>
        Public Function dsPagar_VerificarNotaLancada(ByVal wn_registro As Integer, ByVal wn_codfornecedor As Integer, ByVal wn_codnota As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.dsPagar_VerificarNotaLancada
            Return MyBase.Channel.dsPagar_VerificarNotaLancada(wn_registro, wn_codfornecedor, wn_codnota)
        End Function
        
        ''' <summary>
        ''' Looks a record up by the String wc_chaveacesso instead of the two Integer keys of
        ''' dsPagar_VerificarNotaLancada. The string is sent exactly as given, with no trimming or
        ''' length check.
        ''' </summary>
        Public Function dsPagar_VerificarNotaLancadaPelaChaveAcesso(ByVal wn_registro As Integer, ByVal wc_chaveacesso As String) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.dsPagar_VerificarNotaLancadaPelaChaveAcesso
            Return MyBase.Channel.dsPagar_VerificarNotaLancadaPelaChaveAcesso(wn_registro, wc_chaveacesso)
        End Function
        
        ''' <summary>
        ''' The reply is a DataSet that can hold several tables. Callers find them by the names or
        ''' order the service uses, because the proxy does not reshape the set.
        ''' </summary>
        Public Function dsPagar_TabelasGeraisIntegrado(ByVal wn_registro As Integer, ByVal wn_cod_loja As Integer, ByVal wn_codpedido As Integer) As System.Data.DataSet Implements DalreNix.webLordaNor.ServiceNVSoap.dsPagar_TabelasGeraisIntegrado
            Return MyBase.Channel.dsPagar_TabelasGeraisIntegrado(wn_registro, wn_cod_loja, wn_codpedido)
        End Function
        
        ''' <summary>
        ''' Four DataTables go out serialized in the request, so edits the service makes to them
        ''' never show up in the caller's objects; only the returned DataTable brings data back.
        ''' frmParcelamentoNota_Salvar has the same signature but is a separate operation.
        ''' </summary>
        Public Function frmParcelamentoNota_SalvarNovo(ByVal wn_registro As Integer, ByVal wn_cod_loja As Integer, ByVal wn_codusuario As Integer, ByVal tbCabecalho As System.Data.DataTable, ByVal tbTituloIncluir As System.Data.DataTable, ByVal tbPedido As System.Data.DataTable, ByVal tbRecebeCabec As System.Data.DataTable, ByVal wl_logforma As Boolean) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.frmParcelamentoNota_SalvarNovo
            Return MyBase.Channel.frmParcelamentoNota_SalvarNovo(wn_registro, wn_cod_loja, wn_codusuario, tbCabecalho, tbTituloIncluir, tbPedido, tbRecebeCabec, wl_logforma)
        End Function
        
        ''' <summary>
        ''' Only wn_registro is sent. The String reply reaches the caller exactly as it arrives,
        ''' with no default put in for empty text.
        ''' </summary>
        Public Function verificar_margem_recebimento(ByVal wn_registro As Integer) As String Implements DalreNix.webLordaNor.ServiceNVSoap.verificar_margem_recebimento
            Return MyBase.Channel.verificar_margem_recebimento(wn_registro)
        End Function
        
        ''' <summary>
        ''' The key here is the String wc_codigopedido, while recebimento_pedido takes an Integer
        ''' wn_codigopedido, so a numeric key has to be turned into text first.
        ''' </summary>
        Public Function pedidos_filtro_numero(ByVal wn_registro As Integer, ByVal wc_codigopedido As String) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.pedidos_filtro_numero
            Return MyBase.Channel.pedidos_filtro_numero(wn_registro, wc_codigopedido)
        End Function
        
        ''' <summary>
        ''' The keys travel as rows of tbNumeros. Its columns must match what the service reads,
        ''' because the proxy checks neither columns nor row count.
        ''' </summary>
        Public Function pedidos_filtro_numero_varios(ByVal wn_registro As Integer, ByVal tbNumeros As System.Data.DataTable) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.pedidos_filtro_numero_varios
            Return MyBase.Channel.pedidos_filtro_numero_varios(wn_registro, tbNumeros)
        End Function
        
        ''' <summary>
        ''' The pairs wn_codfor1/wn_codfor2 and wd_dtentrega1/wd_dtentrega2 are each adjacent and
        ''' share a type. Reversing either pair compiles and changes the request that is sent.
        ''' </summary>
        Public Function pedidos_filtro_geral(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_tipobusca As Integer, ByVal wn_codfor1 As Integer, ByVal wn_codfor2 As Integer, ByVal wd_dtentrega1 As Date, ByVal wd_dtentrega2 As Date, ByVal wc_descricaomodelo As String) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.pedidos_filtro_geral
            Return MyBase.Channel.pedidos_filtro_geral(wn_registro, wn_codigoloja, wn_tipobusca, wn_codfor1, wn_codfor2, wd_dtentrega1, wd_dtentrega2, wc_descricaomodelo)
        End Function
        
        ''' <summary>
        ''' An empty or Nothing wc_nome is forwarded as it is. How such a search behaves is left to
        ''' the service.
        ''' </summary>
        Public Function buscar_fornecedor(ByVal wn_registro As Integer, ByVal wc_nome As String) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.buscar_fornecedor
            Return MyBase.Channel.buscar_fornecedor(wn_registro, wc_nome)
        End Function
        
        ''' <summary>
        ''' Argument order is registro, codigoloja, pedido, codfornecedor. The DataSet reply is read
        ''' by the table names the service gives it.
        ''' </summary>
        Public Function carregar_pedido_receber(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_pedido As Integer, ByVal wn_codfornecedor As Integer) As System.Data.DataSet Implements DalreNix.webLordaNor.ServiceNVSoap.carregar_pedido_receber
            Return MyBase.Channel.carregar_pedido_receber(wn_registro, wn_codigoloja, wn_pedido, wn_codfornecedor)
        End Function
        
        ''' <summary>
        ''' With 21 arguments and five DataTables this is the widest call here, and several
        ''' neighbours share a type. wn_vicmsnota and wn_vicmspedido are both Single and come last,
        ''' so passing 10.5 and 12.0 the wrong way round sends 12.0 as wn_vicmsnota with no compile
        ''' error.
        ''' </summary>
        Public Function recebimento_pedido(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigopedido As Integer, ByVal wn_codigousuario As Integer, ByVal wc_ndocumento As String, ByVal wn_numeronf As Integer, ByVal wn_valornf As Single, ByVal wd_emissaonf As Date, ByVal tbModelos As System.Data.DataTable, ByVal tbProdutos As System.Data.DataTable, ByVal tbNCM As System.Data.DataTable, ByVal wl_logqtdok As Boolean, ByVal wl_outradata As Boolean, ByVal wd_outradata As Date, ByVal tbMarcas As System.Data.DataTable, ByVal wc_chaveacesso As String, ByVal wn_chavefornecedor As Integer, ByVal wc_serienf As String, ByVal wn_codigolojaentradaestoque As Integer, ByVal wn_vicmsnota As Single, ByVal wn_vicmspedido As Single) As Boolean Implements DalreNix.webLordaNor.ServiceNVSoap.recebimento_pedido
            ' The argument list is split across continuation lines only for layout. Its order must
            ' match the Implements target exactly, because the call binds by position.
            Return MyBase.Channel.recebimento_pedido(wn_registro, wn_codigoloja, wn_codigopedido, wn_codigousuario, wc_ndocumento, wn_numeronf, wn_valornf, _
                    wd_emissaonf, tbModelos, tbProdutos, tbNCM, wl_logqtdok, wl_outradata, wd_outradata, tbMarcas, wc_chaveacesso, wn_chavefornecedor, _
                    wc_serienf, wn_codigolojaentradaestoque, wn_vicmsnota, wn_vicmspedido)
        End Function
        
        ''' <summary>
        ''' Takes the first three inputs of carregar_pedido_receber, without wn_codfornecedor. It
        ''' returns one DataTable instead of a DataSet, so code moving between the two must change
        ''' how it reads the result.
        ''' </summary>
        Public Function carregar_pedido_receber_consistencia(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_pedido As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.carregar_pedido_receber_consistencia
            Return MyBase.Channel.carregar_pedido_receber_consistencia(wn_registro, wn_codigoloja, wn_pedido)
        End Function
        
        ''' <summary>
        ''' Same signature as carregar_pedido_receber_consistencia. Only the operation name on the
        ''' contract tells the two requests apart.
        ''' </summary>
        Public Function carregar_pedido_receber_etiquetas(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_pedido As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.carregar_pedido_receber_etiquetas
            Return MyBase.Channel.carregar_pedido_receber_etiquetas(wn_registro, wn_codigoloja, wn_pedido)
        End Function
        
        ''' <summary>
        ''' The second argument is called wn_loja here, where most siblings say wn_codigoloja. Only
        ''' position and type matter in a call to this client.
        ''' </summary>
        Public Function carrega_pedido_compra_impressao(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wn_codpedido As Integer) As System.Data.DataSet Implements DalreNix.webLordaNor.ServiceNVSoap.carrega_pedido_compra_impressao
            Return MyBase.Channel.carrega_pedido_compra_impressao(wn_registro, wn_loja, wn_codpedido)
        End Function
        
        ''' <summary>
        ''' Three Integer keys in the order registro, codigoloja, codigopedido. Swapping the last
        ''' two compiles and queries with the wrong keys.
        ''' </summary>
        Public Function historico_recebimento_pedido_cabec(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigopedido As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.historico_recebimento_pedido_cabec
            Return MyBase.Channel.historico_recebimento_pedido_cabec(wn_registro, wn_codigoloja, wn_codigopedido)
        End Function
        
        ''' <summary>
        ''' One key, wn_codigorecebecabec, follows wn_registro. Unlike
        ''' historico_recebimento_pedido_cabec, no codigoloja is sent.
        ''' </summary>
        Public Function historico_recebimento_pedido_itens(ByVal wn_registro As Integer, ByVal wn_codigorecebecabec As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.historico_recebimento_pedido_itens
            Return MyBase.Channel.historico_recebimento_pedido_itens(wn_registro, wn_codigorecebecabec)
        End Function
        
        ''' <summary>
        ''' Keyed by the String wc_chaveacesso and returns a DataSet.
        ''' dsPagar_VerificarNotaLancadaPelaChaveAcesso and recebimento_conciliado_select_tabelas
        ''' take the same kind of key but each return their own shape.
        ''' </summary>
        Public Function buscar_chaveacesso_repositorio(ByVal wn_registro As Integer, ByVal wc_chaveacesso As String) As System.Data.DataSet Implements DalreNix.webLordaNor.ServiceNVSoap.buscar_chaveacesso_repositorio
            Return MyBase.Channel.buscar_chaveacesso_repositorio(wn_registro, wc_chaveacesso)
        End Function
        
        ''' <summary>
        ''' Seven DataTables travel in a single message, so message size grows with their row
        ''' counts. The call fails with a communication error if the serialized tables exceed the
        ''' receiving side's size limit.
        ''' </summary>
        Public Function recebimento_pedido_integradoNovo(ByVal wn_registro As Integer, ByVal tbRecebe As System.Data.DataTable, ByVal tbModelos As System.Data.DataTable, ByVal tbProdutos As System.Data.DataTable, ByVal tbNCM As System.Data.DataTable, ByVal tbMarcas As System.Data.DataTable, ByVal tbCabecalho As System.Data.DataTable, ByVal tbTituloIncluir As System.Data.DataTable) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.recebimento_pedido_integradoNovo
            Return MyBase.Channel.recebimento_pedido_integradoNovo(wn_registro, tbRecebe, tbModelos, tbProdutos, tbNCM, tbMarcas, tbCabecalho, tbTituloIncluir)
        End Function
        
        ''' <summary>
        ''' An empty tbListaModelo is still serialized and sent. What an empty list returns is up to
        ''' the service.
        ''' </summary>
        Public Function CarregarCoresModelo_Dibs(ByVal wn_registro As Integer, ByVal tbListaModelo As System.Data.DataTable) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.CarregarCoresModelo_Dibs
            Return MyBase.Channel.CarregarCoresModelo_Dibs(wn_registro, tbListaModelo)
        End Function
        
        ''' <summary>
        ''' The Integer is produced by the service from wn_registro alone. Code that branches on it
        ''' depends on the service's numbering, which the proxy does not restrict.
        ''' </summary>
        Public Function retorna_tipo_recebimento_pedido(ByVal wn_registro As Integer) As Integer Implements DalreNix.webLordaNor.ServiceNVSoap.retorna_tipo_recebimento_pedido
            Return MyBase.Channel.retorna_tipo_recebimento_pedido(wn_registro)
        End Function
        
        ''' <summary>
        ''' Three tables go out and a String comes back. Any outcome has to be read from that text
        ''' in whatever format the service uses.
        ''' </summary>
        Public Function recebimento_sem_pedido(ByVal wn_registro As Integer, ByVal tbCabec As System.Data.DataTable, ByVal tbItens As System.Data.DataTable, ByVal tbModeloCor As System.Data.DataTable) As String Implements DalreNix.webLordaNor.ServiceNVSoap.recebimento_sem_pedido
            Return MyBase.Channel.recebimento_sem_pedido(wn_registro, tbCabec, tbItens, tbModeloCor)
        End Function
        
        ''' <summary>
        ''' Only wn_registro and wc_chaveacesso are sent. The DataSet comes back without the proxy
        ''' checking that any particular table is present.
        ''' </summary>
        Public Function recebimento_conciliado_select_tabelas(ByVal wn_registro As Integer, ByVal wc_chaveacesso As String) As System.Data.DataSet Implements DalreNix.webLordaNor.ServiceNVSoap.recebimento_conciliado_select_tabelas
            Return MyBase.Channel.recebimento_conciliado_select_tabelas(wn_registro, wc_chaveacesso)
        End Function
        
        ''' <summary>
        ''' Same tables as recebimento_pedido_integradoNovo, in the same order, except that
        ''' tbListaPedidos is inserted as the second argument. Code moving between the two must add
        ''' that table first.
        ''' </summary>
        Public Function recebimento_pedido_IntegradoConciliado(ByVal wn_registro As Integer, ByVal tbListaPedidos As System.Data.DataTable, ByVal tbRecebe As System.Data.DataTable, ByVal tbModelos As System.Data.DataTable, ByVal tbProdutos As System.Data.DataTable, ByVal tbNCM As System.Data.DataTable, ByVal tbMarcas As System.Data.DataTable, ByVal tbCabecalho As System.Data.DataTable, ByVal tbTituloIncluir As System.Data.DataTable) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.recebimento_pedido_IntegradoConciliado
            Return MyBase.Channel.recebimento_pedido_IntegradoConciliado(wn_registro, tbListaPedidos, tbRecebe, tbModelos, tbProdutos, tbNCM, tbMarcas, _
                    tbCabecalho, tbTituloIncluir)
        End Function
        
        ''' <summary>
        ''' Keyed by wn_codigorepositorio, while carregar_pedido_receber_etiquetas takes codigoloja
        ''' and pedido. Both return a DataTable but are separate operations.
        ''' </summary>
        Public Function carregar_pedido_conciliado_etiquetas(ByVal wn_registro As Integer, ByVal wn_codigorepositorio As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.carregar_pedido_conciliado_etiquetas
            Return MyBase.Channel.carregar_pedido_conciliado_etiquetas(wn_registro, wn_codigorepositorio)
        End Function
        
        ''' <summary>
        ''' tbCabec and tbItens are carried in the same single message. If transport fails, neither
        ''' reaches the service.
        ''' </summary>
        Public Function Sacola_Enviar(ByVal wn_registro As Integer, ByVal tbCabec As System.Data.DataTable, ByVal tbItens As System.Data.DataTable) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.Sacola_Enviar
            Return MyBase.Channel.Sacola_Enviar(wn_registro, tbCabec, tbItens)
        End Function
        
        ''' <summary>
        ''' Two Integer arguments in the order registro, codloja. An empty reply table and a thrown
        ''' fault are distinct outcomes.
        ''' </summary>
        Public Function Sacola_Pendentes_Retorno(ByVal wn_registro As Integer, ByVal wn_codloja As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.Sacola_Pendentes_Retorno
            Return MyBase.Channel.Sacola_Pendentes_Retorno(wn_registro, wn_codloja)
        End Function
        
        ''' <summary>
        ''' wn_codigosacola, wn_status, wn_qtdretorno and wn_codusuario are Integer, and
        ''' wn_valorretorno is the only Single. wn_status and wn_qtdretorno sit on either side of it
        ''' and can be exchanged without a compile error.
        ''' </summary>
        Public Function Sacola_MudarStatus_VoltaEstoque(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_codigosacola As Integer, ByVal wn_status As Integer, ByVal wn_valorretorno As Single, ByVal wn_qtdretorno As Integer, ByVal wn_codusuario As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.Sacola_MudarStatus_VoltaEstoque
            Return MyBase.Channel.Sacola_MudarStatus_VoltaEstoque(wn_registro, wn_codloja, wn_codigosacola, wn_status, wn_valorretorno, wn_qtdretorno, _
                    wn_codusuario)
        End Function
        
        ''' <summary>
        ''' The key is named wn_codsacola here and wn_codigosacola in
        ''' Sacola_MudarStatus_VoltaEstoque. When calling this client, only position and type count.
        ''' </summary>
        Public Function Sacola_CarregarItens(ByVal wn_registro As Integer, ByVal wn_codsacola As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.Sacola_CarregarItens
            Return MyBase.Channel.Sacola_CarregarItens(wn_registro, wn_codsacola)
        End Function
        
        ''' <summary>
        ''' Sends only wn_registro and gets back a DataSet whose tables are read by the names the
        ''' service supplies.
        ''' </summary>
        Public Function carregar_tabelas_basicas_transferencias_servidor(ByVal wn_registro As Integer) As System.Data.DataSet Implements DalreNix.webLordaNor.ServiceNVSoap.carregar_tabelas_basicas_transferencias_servidor
            Return MyBase.Channel.carregar_tabelas_basicas_transferencias_servidor(wn_registro)
        End Function
        
        ''' <summary>
        ''' wn_tipobusca and wn_codigo are both Integer. The proxy does not limit wn_tipobusca to
        ''' any set of values, so any Integer goes out.
        ''' </summary>
        Public Function carregar_transferencias_servidor(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_tipobusca As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.carregar_transferencias_servidor
            Return MyBase.Channel.carregar_transferencias_servidor(wn_registro, wn_codigoloja, wn_tipobusca, wn_codigo)
        End Function
        
        ''' <summary>
        ''' Same two arguments as carregar_transferencias_pentrada_servidor; the two differ only in
        ''' which contract operation runs.
        ''' </summary>
        Public Function carregar_transferencias_psaida_servidor(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.carregar_transferencias_psaida_servidor
            Return MyBase.Channel.carregar_transferencias_psaida_servidor(wn_registro, wn_codigoloja)
        End Function
        
        ''' <summary>
        ''' Sends registro then codigoloja, with nothing else to narrow the request.
        ''' </summary>
        Public Function carregar_transferencias_pentrada_servidor(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.carregar_transferencias_pentrada_servidor
            Return MyBase.Channel.carregar_transferencias_pentrada_servidor(wn_registro, wn_codigoloja)
        End Function
        
        ''' <summary>
        ''' A value of 0 for wn_codtransferencia is sent like any other; there is no guard here.
        ''' </summary>
        Public Function carregar_itens_transferencia_servidor(ByVal wn_registro As Integer, ByVal wn_codtransferencia As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.carregar_itens_transferencia_servidor
            Return MyBase.Channel.carregar_itens_transferencia_servidor(wn_registro, wn_codtransferencia)
        End Function
        
        ''' <summary>
        ''' wc_operacao is free text with no client-side list of allowed values. wn_lojaorigem and
        ''' wn_lojadestino are adjacent Integers, so reversing them compiles, and the Integer reply
        ''' comes back as is.
        ''' </summary>
        Public Function efetivar_transferencia_servidor(ByVal wn_registro As Integer, ByVal wc_operacao As String, ByVal wn_codigotransferencia As Integer, ByVal wn_codigousuario As Integer, ByVal wn_lojaorigem As Integer, ByVal wn_lojadestino As Integer, ByVal tb As System.Data.DataTable) As Integer Implements DalreNix.webLordaNor.ServiceNVSoap.efetivar_transferencia_servidor
            Return MyBase.Channel.efetivar_transferencia_servidor(wn_registro, wc_operacao, wn_codigotransferencia, wn_codigousuario, wn_lojaorigem, wn_lojadestino, _
                    tb)
        End Function
        
        ''' <summary>
        ''' Only the two keys are sent. Everything that follows from the request is decided by the
        ''' service, and its Boolean reply is returned as received.
        ''' </summary>
        Public Function excluir_transferencia_servidor(ByVal wn_registro As Integer, ByVal wn_codigotransferencia As Integer) As Boolean Implements DalreNix.webLordaNor.ServiceNVSoap.excluir_transferencia_servidor
            Return MyBase.Channel.excluir_transferencia_servidor(wn_registro, wn_codigotransferencia)
        End Function
        
        ''' <summary>
        ''' The DataTable for wn_codlojaorigem is returned without client-side sorting or filtering.
        ''' </summary>
        Public Function carregar_lojas_transferencia(ByVal wn_registro As Integer, ByVal wn_codlojaorigem As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.carregar_lojas_transferencia
            Return MyBase.Channel.carregar_lojas_transferencia(wn_registro, wn_codlojaorigem)
        End Function
        
        ''' <summary>
        ''' No filter except wn_registro, so every call with the same wn_registro sends an identical
        ''' request.
        ''' </summary>
        Public Function carregar_motoristas_servidor(ByVal wn_registro As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.carregar_motoristas_servidor
            Return MyBase.Channel.carregar_motoristas_servidor(wn_registro)
        End Function
        
        ''' <summary>
        ''' wn_codpedidomp and wn_lojadestino come after the table here. In
        ''' efetivar_transferencia_servidor the loja pair comes before it, so argument lists cannot
        ''' be copied between the two.
        ''' </summary>
        Public Function efetivar_saida_transferencia_servidor(ByVal wn_registro As Integer, ByVal wn_codigotransferencia As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal wl_completa As Boolean, ByVal tb As System.Data.DataTable, ByVal wn_codpedidomp As Integer, ByVal wn_lojadestino As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.efetivar_saida_transferencia_servidor
            Return MyBase.Channel.efetivar_saida_transferencia_servidor(wn_registro, wn_codigotransferencia, wn_codigoloja, wn_codigousuario, wl_completa, tb, _
                    wn_codpedidomp, wn_lojadestino)
        End Function
        
        ''' <summary>
        ''' Eleven arguments; wn_lojaorigem, wn_lojadestino and wn_procedencia form a run of
        ''' Integers. Passing origem 3 and destino 8 the wrong way round sends 8 as wn_lojaorigem
        ''' without any compile-time warning.
        ''' </summary>
        Public Function efetivar_entrada_transferencia_servidor(ByVal wn_registro As Integer, ByVal wn_codigotransferencia As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal wn_motorista As Integer, ByVal wn_lojaorigem As Integer, ByVal wn_lojadestino As Integer, ByVal wn_procedencia As Integer, ByVal tb As System.Data.DataTable, ByVal wn_LojaMovEstoque As Integer, ByVal wn_codpedidomp As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.efetivar_entrada_transferencia_servidor
            Return MyBase.Channel.efetivar_entrada_transferencia_servidor(wn_registro, wn_codigotransferencia, wn_codigoloja, wn_codigousuario, wn_motorista, _
                    wn_lojaorigem, wn_lojadestino, wn_procedencia, tb, wn_LojaMovEstoque, wn_codpedidomp)
        End Function
        
        ''' <summary>
        ''' wn_lojadestino comes before wn_codigousuario here. In
        ''' efetivar_saida_transferencia_servidor usuario comes first and lojadestino last.
        ''' </summary>
        Public Function aceitar_reserva_marketplace_servidor(ByVal wn_registro As Integer, ByVal wn_codigotransferencia As Integer, ByVal wn_codigoloja As Integer, ByVal wn_lojadestino As Integer, ByVal wn_codigousuario As Integer, ByVal wn_codpedidomp As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.aceitar_reserva_marketplace_servidor
            Return MyBase.Channel.aceitar_reserva_marketplace_servidor(wn_registro, wn_codigotransferencia, wn_codigoloja, wn_lojadestino, wn_codigousuario, _
                    wn_codpedidomp)
        End Function
        
        ''' <summary>
        ''' wc_obs sits between two Integers, and wn_codloja is last rather than second as in most
        ''' operations.
        ''' </summary>
        Public Function recusar_saida_transferencia_servidor(ByVal wn_registro As Integer, ByVal wn_codigotransferencia As Integer, ByVal wn_codigousuario As Integer, ByVal wn_codpedidomp As Integer, ByVal wc_obs As String, ByVal wn_codloja As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.recusar_saida_transferencia_servidor
            Return MyBase.Channel.recusar_saida_transferencia_servidor(wn_registro, wn_codigotransferencia, wn_codigousuario, wn_codpedidomp, wc_obs, _
                    wn_codloja)
        End Function
        
        ''' <summary>
        ''' Identified by the String wc_numero, while frmValePresente_recarregar, _usar and
        ''' _cancelar take an Integer wn_codigo instead.
        ''' </summary>
        Public Function frmValePresente_vender(ByVal wn_registro As Integer, ByVal wc_numero As String, ByVal wn_loja As Integer, ByVal wn_usuario As Integer, ByVal wn_valor As Single) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.frmValePresente_vender
            Return MyBase.Channel.frmValePresente_vender(wn_registro, wc_numero, wn_loja, wn_usuario, wn_valor)
        End Function
        
        ''' <summary>
        ''' Same argument list as frmValePresente_usar, with wn_valor as Single and wd_datadia as a
        ''' Date; only the operation differs.
        ''' </summary>
        Public Function frmValePresente_recarregar(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_loja As Integer, ByVal wn_usuario As Integer, ByVal wn_valor As Single, ByVal wd_datadia As Date) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.frmValePresente_recarregar
            Return MyBase.Channel.frmValePresente_recarregar(wn_registro, wn_codigo, wn_loja, wn_usuario, wn_valor, wd_datadia)
        End Function
        
        ''' <summary>
        ''' Returns a DataSet for wc_numero, whereas consultar_um_vale_presente returns a single
        ''' DataTable for the same inputs.
        ''' </summary>
        Public Function consultar_vale_presente_historico_saldo(ByVal wn_registro As Integer, ByVal wc_numero As String) As System.Data.DataSet Implements DalreNix.webLordaNor.ServiceNVSoap.consultar_vale_presente_historico_saldo
            Return MyBase.Channel.consultar_vale_presente_historico_saldo(wn_registro, wc_numero)
        End Function
        
        ''' <summary>
        ''' Keyed by the String wc_numero. The reply table is passed back without checking whether
        ''' it has rows.
        ''' </summary>
        Public Function consultar_um_vale_presente(ByVal wn_registro As Integer, ByVal wc_numero As String) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.consultar_um_vale_presente
            Return MyBase.Channel.consultar_um_vale_presente(wn_registro, wc_numero)
        End Function
        
        ''' <summary>
        ''' wd_datadia comes from the caller, not from the local clock, so the service sees exactly
        ''' the date passed in.
        ''' </summary>
        Public Function frmValePresente_usar(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_loja As Integer, ByVal wn_usuario As Integer, ByVal wn_valor As Single, ByVal wd_datadia As Date) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.frmValePresente_usar
            Return MyBase.Channel.frmValePresente_usar(wn_registro, wn_codigo, wn_loja, wn_usuario, wn_valor, wd_datadia)
        End Function
        
        ''' <summary>
        ''' Unlike frmValePresente_usar and _recarregar, no wd_datadia is sent. The other five
        ''' arguments keep the same order.
        ''' </summary>
        Public Function frmValePresente_cancelar(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_loja As Integer, ByVal wn_usuario As Integer, ByVal wn_valor As Single) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.frmValePresente_cancelar
            Return MyBase.Channel.frmValePresente_cancelar(wn_registro, wn_codigo, wn_loja, wn_usuario, wn_valor)
        End Function
        
        ''' <summary>
        ''' Keyed by the Integer wn_codigo, while consultar_vale_presente_historico_saldo takes the
        ''' String wc_numero.
        ''' </summary>
        Public Function consultar_um_vale_presente_historico(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.consultar_um_vale_presente_historico
            Return MyBase.Channel.consultar_um_vale_presente_historico(wn_registro, wn_codigo)
        End Function
        
        ''' <summary>
        ''' wc_tipo is sent as free text. Nothing is printed in this class; only the service's
        ''' Boolean comes back.
        ''' </summary>
        Public Function frmValePresente_impressao(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_tipo As String) As Boolean Implements DalreNix.webLordaNor.ServiceNVSoap.frmValePresente_impressao
            Return MyBase.Channel.frmValePresente_impressao(wn_registro, wn_codigo, wc_tipo)
        End Function
        
        ''' <summary>
        ''' wc_cliente and wc_cpf are adjacent Strings, so reversing them compiles. wn_codstatus,
        ''' wn_LojaMovEstoque and wn_pedido follow the table as three Integers.
        ''' </summary>
        Public Function frmValeTrocaEmitir_salvar(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wn_usuario As Integer, ByVal wn_valor As Single, ByVal wc_cliente As String, ByVal wc_cpf As String, ByVal tb As System.Data.DataTable, ByVal wn_codstatus As Integer, ByVal wn_LojaMovEstoque As Integer, ByVal wn_pedido As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.frmValeTrocaEmitir_salvar
            Return MyBase.Channel.frmValeTrocaEmitir_salvar(wn_registro, wn_loja, wn_usuario, wn_valor, wc_cliente, wc_cpf, tb, _
                    wn_codstatus, wn_LojaMovEstoque, wn_pedido)
        End Function
        
        ''' <summary>
        ''' Keyed by the Integer wn_numero, while consultar_um_vale_presente takes a String
        ''' wc_numero.
        ''' </summary>
        Public Function consultar_um_vale_troca(ByVal wn_registro As Integer, ByVal wn_numero As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.consultar_um_vale_troca
            Return MyBase.Channel.consultar_um_vale_troca(wn_registro, wn_numero)
        End Function
        
        ''' <summary>
        ''' Two Single amounts, wn_valor and wn_valorusado, are separated by two Strings. A value
        ''' put in the wrong slot, such as 50 as wn_valorusado and 20 as wn_valor, is sent as is.
        ''' </summary>
        Public Function frmValeTroca_Usar(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wn_usuario As Integer, ByVal wn_valor As Single, ByVal wc_cliente As String, ByVal wc_cpf As String, ByVal wn_valorusado As Single, ByVal wn_codigovaleusado As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.frmValeTroca_Usar
            Return MyBase.Channel.frmValeTroca_Usar(wn_registro, wn_loja, wn_usuario, wn_valor, wc_cliente, wc_cpf, wn_valorusado, wn_codigovaleusado)
        End Function
        
        ''' <summary>
        ''' Both wn_numero and wc_cpf go out. Neither has to be filled in, so a blank wc_cpf is
        ''' transmitted unchanged.
        ''' </summary>
        Public Function carregar_vale_troca(ByVal wn_registro As Integer, ByVal wn_numero As Integer, ByVal wc_cpf As String) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.carregar_vale_troca
            Return MyBase.Channel.carregar_vale_troca(wn_registro, wn_numero, wc_cpf)
        End Function
        
        ''' <summary>
        ''' Same shape as frmValePresente_impressao (an Integer key, a String wc_tipo and a Boolean
        ''' reply) but a separate operation.
        ''' </summary>
        Public Function frmValeTroca_impressao(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_tipo As String) As Boolean Implements DalreNix.webLordaNor.ServiceNVSoap.frmValeTroca_impressao
            Return MyBase.Channel.frmValeTroca_impressao(wn_registro, wn_codigo, wc_tipo)
        End Function
        
        ''' <summary>
        ''' wn_vloriginal, wn_vldesconto and wn_vlliquido are sent independently as Singles. The
        ''' proxy does no arithmetic between them, so the service receives exactly the three values
        ''' passed.
        ''' </summary>
        Public Function solicita_aprovacao_desconto(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wc_solicitacao As String, ByVal wn_produto As Integer, ByVal wn_vloriginal As Single, ByVal wn_vldesconto As Single, ByVal wn_vlliquido As Single, ByVal wn_codtipo As Integer, ByVal wl_pedidointeiro As Boolean, ByVal tbProdutosPedido As System.Data.DataTable) As String Implements DalreNix.webLordaNor.ServiceNVSoap.solicita_aprovacao_desconto
            Return MyBase.Channel.solicita_aprovacao_desconto(wn_registro, wn_codigoloja, wc_solicitacao, wn_produto, wn_vloriginal, wn_vldesconto, wn_vlliquido, _
                    wn_codtipo, wl_pedidointeiro, tbProdutosPedido)
        End Function
        
        ''' <summary>
        ''' Shares only the String wc_solicitacao with solicita_aprovacao_desconto; that text is
        ''' forwarded without any change.
        ''' </summary>
        Public Function retorna_codigo_autorizacao_desconto(ByVal wn_registro As Integer, ByVal wc_solicitacao As String) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.retorna_codigo_autorizacao_desconto
            Return MyBase.Channel.retorna_codigo_autorizacao_desconto(wn_registro, wc_solicitacao)
        End Function
        
        ''' <summary>
        ''' Sends only wn_registro and returns the service's table unchanged.
        ''' </summary>
        Public Function carregar_modelo_cor_fotos(ByVal wn_registro As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.carregar_modelo_cor_fotos
            Return MyBase.Channel.carregar_modelo_cor_fotos(wn_registro)
        End Function
        
        ''' <summary>
        ''' If the endpoint cannot be reached, this throws a communication exception instead of
        ''' returning False. A caller that wants a plain yes or no has to catch it.
        ''' </summary>
        Public Function testar_conexao(ByVal wn_registro As Integer) As Boolean Implements DalreNix.webLordaNor.ServiceNVSoap.testar_conexao
            Return MyBase.Channel.testar_conexao(wn_registro)
        End Function
        
        ''' <summary>
        ''' The reply is a DataTable, not a Date, so the value has to be read from its rows and
        ''' columns.
        ''' </summary>
        Public Function web_pegar_data_servidor(ByVal wn_registro As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.web_pegar_data_servidor
            Return MyBase.Channel.web_pegar_data_servidor(wn_registro)
        End Function
        
        ''' <summary>
        ''' tbTabelas goes out as a request table. The DataSet reply holds as many tables as the
        ''' service puts in it.
        ''' </summary>
        Public Function web_carrega_lista_tabelas_web(ByVal wn_registro As Integer, ByVal tbTabelas As System.Data.DataTable) As System.Data.DataSet Implements DalreNix.webLordaNor.ServiceNVSoap.web_carrega_lista_tabelas_web
            Return MyBase.Channel.web_carrega_lista_tabelas_web(wn_registro, tbTabelas)
        End Function
        
        ''' <summary>
        ''' wc_nometabela, wc_ordem and wc_campo are Strings passed on without change, so whatever
        ''' text the caller puts in them reaches the service.
        ''' </summary>
        Public Function web_carrega_cadastro_padrao_int(ByVal wn_registro As Integer, ByVal wc_nometabela As String, ByVal wc_ordem As String, ByVal wc_campo As String, ByVal wn_valor As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.web_carrega_cadastro_padrao_int
            Return MyBase.Channel.web_carrega_cadastro_padrao_int(wn_registro, wc_nometabela, wc_ordem, wc_campo, wn_valor)
        End Function
        
        ''' <summary>
        ''' Day, month and year go as three separate Integers in that order. The Integer result is
        ''' defined by the service.
        ''' </summary>
        Public Function data_igual_servidor(ByVal wn_registro As Integer, ByVal wn_dia2 As Integer, ByVal wn_mes2 As Integer, ByVal wn_ano2 As Integer) As Integer Implements DalreNix.webLordaNor.ServiceNVSoap.data_igual_servidor
            Return MyBase.Channel.data_igual_servidor(wn_registro, wn_dia2, wn_mes2, wn_ano2)
        End Function
        
        ''' <summary>
        ''' Only wn_registro is sent, so the size of the reply is set entirely by the service.
        ''' </summary>
        Public Function carregar_todos_precos(ByVal wn_registro As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.carregar_todos_precos
            Return MyBase.Channel.carregar_todos_precos(wn_registro)
        End Function
        
        ''' <summary>
        ''' Sends wc_campos, then wc_ordem1, then wc_ordem2, all as Strings forwarded untouched.
        ''' </summary>
        Public Function web_carrega_cadastro_padrao_campos(ByVal wn_registro As Integer, ByVal wc_nometabela As String, ByVal wc_campos As String, ByVal wc_ordem1 As String, ByVal wc_ordem2 As String) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.web_carrega_cadastro_padrao_campos
            Return MyBase.Channel.web_carrega_cadastro_padrao_campos(wn_registro, wc_nometabela, wc_campos, wc_ordem1, wc_ordem2)
        End Function
        
        ''' <summary>
        ''' Order is nometabela, campos, ordem, ordem2, campo, valor. Compared with
        ''' web_carrega_cadastro_padrao_int, wc_campos and wc_ordem2 are inserted.
        ''' </summary>
        Public Function carrega_cadastro_padrao_int_2order(ByVal wn_registro As Integer, ByVal wc_nometabela As String, ByVal wc_campos As String, ByVal wc_ordem As String, ByVal wc_ordem2 As String, ByVal wc_campo As String, ByVal wn_valor As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.carrega_cadastro_padrao_int_2order
            Return MyBase.Channel.carrega_cadastro_padrao_int_2order(wn_registro, wc_nometabela, wc_campos, wc_ordem, wc_ordem2, wc_campo, wn_valor)
        End Function
        
        ''' <summary>
        ''' wn_voltarchave is an Integer, not a Boolean, so any Integer is accepted. wc_tabelacodigo
        ''' and wc_campocodigo follow the two tables.
        ''' </summary>
        Public Function atualizar_tabelas_padrao(ByVal wn_registro As Integer, ByVal tbTabelas As System.Data.DataTable, ByVal tbCampos As System.Data.DataTable, ByVal wc_tabelacodigo As String, ByVal wc_campocodigo As String, ByVal wn_voltarchave As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.atualizar_tabelas_padrao
            Return MyBase.Channel.atualizar_tabelas_padrao(wn_registro, tbTabelas, tbCampos, wc_tabelacodigo, wc_campocodigo, wn_voltarchave)
        End Function
        
        ''' <summary>
        ''' Six DataTables describe the request. An empty tbWhere or tbJoin is still serialized and
        ''' sent, and the service decides what it means.
        ''' </summary>
        Public Function select_tabelas_padrao(ByVal wn_registro As Integer, ByVal tbTabelas As System.Data.DataTable, ByVal tbCampos As System.Data.DataTable, ByVal tbWhere As System.Data.DataTable, ByVal tbJoin As System.Data.DataTable, ByVal tbOrder As System.Data.DataTable, ByVal tbGroup As System.Data.DataTable) As System.Data.DataSet Implements DalreNix.webLordaNor.ServiceNVSoap.select_tabelas_padrao
            Return MyBase.Channel.select_tabelas_padrao(wn_registro, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
        End Function
        
        ''' <summary>
        ''' Same inputs as select_tabelas_padrao, but the reply is one DataTable rather than a
        ''' DataSet.
        ''' </summary>
        Public Function select_tabelas_padrao_unica(ByVal wn_registro As Integer, ByVal tbTabelas As System.Data.DataTable, ByVal tbCampos As System.Data.DataTable, ByVal tbWhere As System.Data.DataTable, ByVal tbJoin As System.Data.DataTable, ByVal tbOrder As System.Data.DataTable, ByVal tbGroup As System.Data.DataTable) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.select_tabelas_padrao_unica
            Return MyBase.Channel.select_tabelas_padrao_unica(wn_registro, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
        End Function
        
        ''' <summary>
        ''' A Boolean comes back for the wn_codigo key. An unreachable service raises an exception
        ''' rather than returning False.
        ''' </summary>
        Public Function verificar_usuario_existe(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As Boolean Implements DalreNix.webLordaNor.ServiceNVSoap.verificar_usuario_existe
            Return MyBase.Channel.verificar_usuario_existe(wn_registro, wn_codigo)
        End Function
        
        ''' <summary>
        ''' wc_senhacripto comes before wn_codigo, and the proxy forwards the String without
        ''' transforming it.
        ''' </summary>
        Public Function alterar_senha_usuario(ByVal wn_registro As Integer, ByVal wc_senhacripto As String, ByVal wn_codigo As Integer) As Boolean Implements DalreNix.webLordaNor.ServiceNVSoap.alterar_senha_usuario
            Return MyBase.Channel.alterar_senha_usuario(wn_registro, wc_senhacripto, wn_codigo)
        End Function
        
        ''' <summary>
        ''' wd_dtabre is a Date while wc_hrabre and wc_datastring are Strings. They are sent
        ''' separately, and nothing here keeps the three consistent.
        ''' </summary>
        Public Function venda_fila_abrecaixa(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal wc_estacao As String, ByVal wd_dtabre As Date, ByVal wc_hrabre As String, ByVal wc_datastring As String) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.venda_fila_abrecaixa
            Return MyBase.Channel.venda_fila_abrecaixa(wn_registro, wn_codigoloja, wn_codigousuario, wc_estacao, wd_dtabre, wc_hrabre, wc_datastring)
        End Function
        
        ''' <summary>
        ''' Uses the same Date-plus-two-Strings pattern as venda_fila_abrecaixa, but is keyed by
        ''' wn_codigocaixa and sends no usuario or estacao.
        ''' </summary>
        Public Function venda_fila_fechacaixa(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigocaixa As Integer, ByVal wd_dtfecha As Date, ByVal wc_hrfecha As String, ByVal wc_datastring As String) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.venda_fila_fechacaixa
            Return MyBase.Channel.venda_fila_fechacaixa(wn_registro, wn_codigoloja, wn_codigocaixa, wd_dtfecha, wc_hrfecha, wc_datastring)
        End Function
        
        ''' <summary>
        ''' dsRegistro3 goes whole, with all its tables, followed by a Date and two Integers.
        ''' </summary>
        Public Function venda_fila_registro3(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal dsRegistro3 As System.Data.DataSet, ByVal wd_datapedido As Date, ByVal wn_LojaMovEstoque As Integer, ByVal wn_codigosacola As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.venda_fila_registro3
            Return MyBase.Channel.venda_fila_registro3(wn_registro, wn_codigoloja, dsRegistro3, wd_datapedido, wn_LojaMovEstoque, wn_codigosacola)
        End Function
        
        ''' <summary>
        ''' Nineteen arguments. wc_chaveacesso and wc_chaveacessocancela are adjacent Strings, and
        ''' wn_nfcenumero and wn_nfceserie are adjacent Integers, so a swap within either pair goes
        ''' undetected at compile time.
        ''' </summary>
        Public Function venda_fila_cancelamento(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal wn_chaveretaguarda As Integer, ByVal wn_codvendatipo As Integer, ByVal wn_codvendamovimento As Integer, ByVal wn_valoroperacao As Single, ByVal wc_chaveacesso As String, ByVal wc_chaveacessocancela As String, ByVal wd_datavenda As Date, ByVal wc_xmlsat As String, ByVal wd_dtcancela As Date, ByVal wc_hrcancela As String, ByVal wc_motivocancela As String, ByVal wn_LojaMovEstoque As Integer, ByVal wn_codigosacola As Integer, ByVal wc_cnpjemissor As String, ByVal wn_nfcenumero As Integer, ByVal wn_nfceserie As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.venda_fila_cancelamento
            Return MyBase.Channel.venda_fila_cancelamento(wn_registro, wn_codigoloja, wn_codigousuario, wn_chaveretaguarda, wn_codvendatipo, wn_codvendamovimento, _
                    wn_valoroperacao, wc_chaveacesso, wc_chaveacessocancela, wd_datavenda, wc_xmlsat, wd_dtcancela, wc_hrcancela, wc_motivocancela, wn_LojaMovEstoque, _
                    wn_codigosacola, wc_cnpjemissor, wn_nfcenumero, wn_nfceserie)
        End Function
        
        ''' <summary>
        ''' Ends with the same trio as venda_fila_cancelamento, in the same order: wc_cnpjemissor,
        ''' wn_nfcenumero, wn_nfceserie.
        ''' </summary>
        Public Function venda_fila_atualizacabecalho(ByVal wn_registro As Integer, ByVal wn_chaveretaguarda As Integer, ByVal wc_cpfcnpj As String, ByVal wn_codloja As Integer, ByVal wd_emissao As Date, ByVal wn_valor As Single, ByVal wc_chaveacesso As String, ByVal wc_xml As String, ByVal wc_cnpjemissor As String, ByVal wn_nfcenumero As Integer, ByVal wn_nfceserie As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.venda_fila_atualizacabecalho
            Return MyBase.Channel.venda_fila_atualizacabecalho(wn_registro, wn_chaveretaguarda, wc_cpfcnpj, wn_codloja, wd_emissao, wn_valor, wc_chaveacesso, _
                    wc_xml, wc_cnpjemissor, wn_nfcenumero, wn_nfceserie)
        End Function
        
        ''' <summary>
        ''' Sends a DataSet dsPedido, whereas venda_fila_pedidocancelado sends a single DataTable
        ''' tbPedido.
        ''' </summary>
        Public Function venda_fila_sobepedido(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal dsPedido As System.Data.DataSet) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.venda_fila_sobepedido
            Return MyBase.Channel.venda_fila_sobepedido(wn_registro, wn_codigoloja, dsPedido)
        End Function
        
        ''' <summary>
        ''' tbPedido is serialized into the request, so changes made by the service are not
        ''' reflected in it; results come only from the return value.
        ''' </summary>
        Public Function venda_fila_pedidocancelado(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal tbPedido As System.Data.DataTable) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.venda_fila_pedidocancelado
            Return MyBase.Channel.venda_fila_pedidocancelado(wn_registro, wn_codigoloja, tbPedido)
        End Function
        
        ''' <summary>
        ''' Same four arguments as venda_fila_statuspedidovtemitido; only the operation invoked
        ''' differs.
        ''' </summary>
        Public Function venda_fila_apagapedidovtemitido(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigopedloja As Integer, ByVal wd_datapedido As Date) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.venda_fila_apagapedidovtemitido
            Return MyBase.Channel.venda_fila_apagapedidovtemitido(wn_registro, wn_codigoloja, wn_codigopedloja, wd_datapedido)
        End Function
        
        ''' <summary>
        ''' wn_codigopedloja is followed by a caller-supplied Date and forwarded unchanged.
        ''' </summary>
        Public Function venda_fila_statuspedidovtemitido(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigopedloja As Integer, ByVal wd_datapedido As Date) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.venda_fila_statuspedidovtemitido
            Return MyBase.Channel.venda_fila_statuspedidovtemitido(wn_registro, wn_codigoloja, wn_codigopedloja, wd_datapedido)
        End Function
        
        ''' <summary>
        ''' dsNFCe is sent whole as a DataSet, and the reply is a single DataTable.
        ''' </summary>
        Public Function venda_fila_sobe_nfce_canceladainulitilizada(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal dsNFCe As System.Data.DataSet) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.venda_fila_sobe_nfce_canceladainulitilizada
            Return MyBase.Channel.venda_fila_sobe_nfce_canceladainulitilizada(wn_registro, wn_codigoloja, dsNFCe)
        End Function
        
        ''' <summary>
        ''' wc_versaoloja is the only version text the service receives; the proxy adds none of its
        ''' own. wl_cargatoral is forwarded as given.
        ''' </summary>
        Public Function carregar_tabelas_Servidor(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wl_cargatoral As Boolean, ByVal wc_versaoloja As String) As System.Data.DataSet Implements DalreNix.webLordaNor.ServiceNVSoap.carregar_tabelas_Servidor
            Return MyBase.Channel.carregar_tabelas_Servidor(wn_registro, wn_codigoloja, wl_cargatoral, wc_versaoloja)
        End Function
        
        ''' <summary>
        ''' Two Integer arguments and a Boolean reply, the same shape as deletar_nfce_atualiza.
        ''' Nothing here asks for confirmation before sending.
        ''' </summary>
        Public Function deletar_tabelas_servidor(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer) As Boolean Implements DalreNix.webLordaNor.ServiceNVSoap.deletar_tabelas_servidor
            Return MyBase.Channel.deletar_tabelas_servidor(wn_registro, wn_codigoloja)
        End Function
        
        ''' <summary>
        ''' Same argument list as deletar_tabelas_servidor; only the operation name differs.
        ''' </summary>
        Public Function deletar_nfce_atualiza(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer) As Boolean Implements DalreNix.webLordaNor.ServiceNVSoap.deletar_nfce_atualiza
            Return MyBase.Channel.deletar_nfce_atualiza(wn_registro, wn_codigoloja)
        End Function
        
        ''' <summary>
        ''' wn_qtde and tbItem are independent arguments, and the proxy does not compare the count
        ''' with the table's rows.
        ''' </summary>
        Public Function banca_grava_solicitacao(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal wc_descricao As String, ByVal wn_qtde As Integer, ByVal tbItem As System.Data.DataTable) As Integer Implements DalreNix.webLordaNor.ServiceNVSoap.banca_grava_solicitacao
            Return MyBase.Channel.banca_grava_solicitacao(wn_registro, wn_codigoloja, wn_codigousuario, wc_descricao, wn_qtde, tbItem)
        End Function
        
        ''' <summary>
        ''' Takes only wn_chaveretaguarda after wn_registro and returns an Integer, the same type
        ''' banca_grava_solicitacao returns.
        ''' </summary>
        Public Function banca_receber_aprovacao(ByVal wn_registro As Integer, ByVal wn_chaveretaguarda As Integer) As Integer Implements DalreNix.webLordaNor.ServiceNVSoap.banca_receber_aprovacao
            Return MyBase.Channel.banca_receber_aprovacao(wn_registro, wn_chaveretaguarda)
        End Function
        
        ''' <summary>
        ''' Sends registro then wn_cod_loja and returns the table untouched.
        ''' </summary>
        Public Function buscar_produtos_promocao(ByVal wn_registro As Integer, ByVal wn_cod_loja As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.buscar_produtos_promocao
            Return MyBase.Channel.buscar_produtos_promocao(wn_registro, wn_cod_loja)
        End Function
        
        ''' <summary>
        ''' No filter beyond wn_registro.
        ''' </summary>
        Public Function carregar_lojas_resumo_servidor(ByVal wn_registro As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.carregar_lojas_resumo_servidor
            Return MyBase.Channel.carregar_lojas_resumo_servidor(wn_registro)
        End Function
        
        ''' <summary>
        ''' wc_descricao is sent as typed, with no trimming or minimum length enforced here.
        ''' </summary>
        Public Function dsProduto_modelo_partedescricao(ByVal wn_registro As Integer, ByVal wc_descricao As String) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.dsProduto_modelo_partedescricao
            Return MyBase.Channel.dsProduto_modelo_partedescricao(wn_registro, wc_descricao)
        End Function
        
        ''' <summary>
        ''' Keyed by wn_codmodelo and returns a DataSet whose tables are read by name.
        ''' </summary>
        Public Function dsProduto_modelo_completo_correcao(ByVal wn_registro As Integer, ByVal wn_codmodelo As Integer) As System.Data.DataSet Implements DalreNix.webLordaNor.ServiceNVSoap.dsProduto_modelo_completo_correcao
            Return MyBase.Channel.dsProduto_modelo_completo_correcao(wn_registro, wn_codmodelo)
        End Function
        
        ''' <summary>
        ''' Same signature as liberar_corrigirdata, liberar_transferircaixa and
        ''' liberar_cancelamento: registro, codigoloja, a Date and a Boolean reply. They differ only
        ''' in the operation called.
        ''' </summary>
        Public Function liberar_alteracao(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wd_datavenda As Date) As Boolean Implements DalreNix.webLordaNor.ServiceNVSoap.liberar_alteracao
            Return MyBase.Channel.liberar_alteracao(wn_registro, wn_codigoloja, wd_datavenda)
        End Function
        
        ''' <summary>
        ''' wl_existeformasemcomissao and the Single wn_bccomissao follow tbFormas and are sent as
        ''' given.
        ''' </summary>
        Public Function corrigir_pagamento_venda(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal wn_chaveretaguarda As Integer, ByVal wn_codvendatipo As Integer, ByVal wd_datafinanceiro As Date, ByVal tbFormas As System.Data.DataTable, ByVal wl_existeformasemcomissao As Boolean, ByVal wn_bccomissao As Single) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.corrigir_pagamento_venda
            Return MyBase.Channel.corrigir_pagamento_venda(wn_registro, wn_codigoloja, wn_codigousuario, wn_chaveretaguarda, wn_codvendatipo, wd_datafinanceiro, _
                    tbFormas, wl_existeformasemcomissao, wn_bccomissao)
        End Function
        
        ''' <summary>
        ''' Matches corrigir_pagamento_venda up to wn_codvendatipo. It then inserts
        ''' wn_codvendamovimento before wd_datafinanceiro and returns Boolean instead of a
        ''' DataTable.
        ''' </summary>
        Public Function corrigir_pagamento_outras(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal wn_chaveretaguarda As Integer, ByVal wn_codvendatipo As Integer, ByVal wn_codvendamovimento As Integer, ByVal wd_datafinanceiro As Date, ByVal tbFormas As System.Data.DataTable) As Boolean Implements DalreNix.webLordaNor.ServiceNVSoap.corrigir_pagamento_outras
            Return MyBase.Channel.corrigir_pagamento_outras(wn_registro, wn_codigoloja, wn_codigousuario, wn_chaveretaguarda, wn_codvendatipo, wn_codvendamovimento, _
                    wd_datafinanceiro, tbFormas)
        End Function
        
        ''' <summary>
        ''' wn_chaveretaguarda and wn_codvendedor are adjacent Integers, so a swap compiles.
        ''' </summary>
        Public Function corrigir_vendedor(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal wn_chaveretaguarda As Integer, ByVal wn_codvendedor As Integer) As Boolean Implements DalreNix.webLordaNor.ServiceNVSoap.corrigir_vendedor
            Return MyBase.Channel.corrigir_vendedor(wn_registro, wn_codigoloja, wn_codigousuario, wn_chaveretaguarda, wn_codvendedor)
        End Function
        
        ''' <summary>
        ''' The Date is the caller's value; the proxy does not compare it with the server date.
        ''' </summary>
        Public Function liberar_corrigirdata(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wd_datavenda As Date) As Boolean Implements DalreNix.webLordaNor.ServiceNVSoap.liberar_corrigirdata
            Return MyBase.Channel.liberar_corrigirdata(wn_registro, wn_codigoloja, wd_datavenda)
        End Function
        
        ''' <summary>
        ''' wd_datanova is applied to whatever rows tbCorrigirData carries. The proxy forwards the
        ''' table without reading it.
        ''' </summary>
        Public Function corrigir_data_multiplos(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal wd_datanova As Date, ByVal tbCorrigirData As System.Data.DataTable) As Boolean Implements DalreNix.webLordaNor.ServiceNVSoap.corrigir_data_multiplos
            Return MyBase.Channel.corrigir_data_multiplos(wn_registro, wn_codigoloja, wn_codigousuario, wd_datanova, tbCorrigirData)
        End Function
        
        ''' <summary>
        ''' Same shape as the other liberar_ operations.
        ''' </summary>
        Public Function liberar_transferircaixa(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wd_datavenda As Date) As Boolean Implements DalreNix.webLordaNor.ServiceNVSoap.liberar_transferircaixa
            Return MyBase.Channel.liberar_transferircaixa(wn_registro, wn_codigoloja, wd_datavenda)
        End Function
        
        ''' <summary>
        ''' wn_chavecaixa and the String wc_estacao precede tbTransferirCaixa in the request.
        ''' </summary>
        Public Function transferir_caixa_multiplos(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal wn_chavecaixa As Integer, ByVal wc_estacao As String, ByVal tbTransferirCaixa As System.Data.DataTable) As Boolean Implements DalreNix.webLordaNor.ServiceNVSoap.transferir_caixa_multiplos
            Return MyBase.Channel.transferir_caixa_multiplos(wn_registro, wn_codigoloja, wn_codigousuario, wn_chavecaixa, wc_estacao, tbTransferirCaixa)
        End Function
        
        ''' <summary>
        ''' Same signature as liberar_alteracao; only the operation differs.
        ''' </summary>
        Public Function liberar_cancelamento(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wd_datavenda As Date) As Boolean Implements DalreNix.webLordaNor.ServiceNVSoap.liberar_cancelamento
            Return MyBase.Channel.liberar_cancelamento(wn_registro, wn_codigoloja, wd_datavenda)
        End Function
        
        ''' <summary>
        ''' Returns a DataTable where the other liberar_ operations return Boolean, and adds
        ''' wn_codorigem and wn_codtipo after the Date.
        ''' </summary>
        Public Function liberar_alteracao_restricao_dinheiro(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wd_datavenda As Date, ByVal wn_codorigem As Integer, ByVal wn_codtipo As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.liberar_alteracao_restricao_dinheiro
            Return MyBase.Channel.liberar_alteracao_restricao_dinheiro(wn_registro, wn_codigoloja, wd_datavenda, wn_codorigem, wn_codtipo)
        End Function
        
        ''' <summary>
        ''' The Single wn_vldescontoefetivocupom follows tbCodigos and is not checked for sign or
        ''' range.
        ''' </summary>
        Public Function frmCB_ValidarCashBack(ByVal wn_registro As Integer, ByVal tbCodigos As System.Data.DataTable, ByVal wn_vldescontoefetivocupom As Single) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.frmCB_ValidarCashBack
            Return MyBase.Channel.frmCB_ValidarCashBack(wn_registro, tbCodigos, wn_vldescontoefetivocupom)
        End Function
        
        ''' <summary>
        ''' Sends only tbCodigos after wn_registro, without the Single amount that
        ''' frmCB_ValidarCashBack carries.
        ''' </summary>
        Public Function frmCB_EstornoValidacao(ByVal wn_registro As Integer, ByVal tbCodigos As System.Data.DataTable) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.frmCB_EstornoValidacao
            Return MyBase.Channel.frmCB_EstornoValidacao(wn_registro, tbCodigos)
        End Function
        
        ''' <summary>
        ''' wn_codcliente is the only filter.
        ''' </summary>
        Public Function buscar_cashback_cliente(ByVal wn_registro As Integer, ByVal wn_codcliente As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.buscar_cashback_cliente
            Return MyBase.Channel.buscar_cashback_cliente(wn_registro, wn_codcliente)
        End Function
        
        ''' <summary>
        ''' wc_celular is sent without any formatting. wn_tipomsg is an Integer whose values the
        ''' proxy does not limit.
        ''' </summary>
        Public Function CB_RegistrarNovaMensagem(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_celular As String, ByVal wn_tipomsg As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.CB_RegistrarNovaMensagem
            Return MyBase.Channel.CB_RegistrarNovaMensagem(wn_registro, wn_codigo, wc_celular, wn_tipomsg)
        End Function
        
        ''' <summary>
        ''' wn_diasvencidoreativa is a plain Integer, and zero or negative values are forwarded
        ''' unchanged.
        ''' </summary>
        Public Function buscar_cashback_vencido(ByVal wn_registro As Integer, ByVal wn_codcliente As Integer, ByVal wn_diasvencidoreativa As Integer) As System.Data.DataSet Implements DalreNix.webLordaNor.ServiceNVSoap.buscar_cashback_vencido
            Return MyBase.Channel.buscar_cashback_vencido(wn_registro, wn_codcliente, wn_diasvencidoreativa)
        End Function
        
        ''' <summary>
        ''' wn_percentualminreativado is Single and goes out exactly as the caller scales it, so 10
        ''' and 0.1 are different values on the wire.
        ''' </summary>
        Public Function CB_RenegociarCashback(ByVal wn_registro As Integer, ByVal wn_codigocashback As Integer, ByVal wn_validadediasreativado As Integer, ByVal wn_percentualminreativado As Single) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.CB_RenegociarCashback
            Return MyBase.Channel.CB_RenegociarCashback(wn_registro, wn_codigocashback, wn_validadediasreativado, wn_percentualminreativado)
        End Function
        
        ''' <summary>
        ''' tbCliente is serialized into the request, and only the returned DataTable brings results
        ''' back.
        ''' </summary>
        Public Function frmClientes_SalvarCadastro(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codusuario As Integer, ByVal tbCliente As System.Data.DataTable) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.frmClientes_SalvarCadastro
            Return MyBase.Channel.frmClientes_SalvarCadastro(wn_registro, wn_codigoloja, wn_codusuario, tbCliente)
        End Function
        
        ''' <summary>
        ''' wc_partenome is sent as is; an empty string is not blocked here.
        ''' </summary>
        Public Function buscar_cliente_nome(ByVal wn_registro As Integer, ByVal wc_partenome As String) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.buscar_cliente_nome
            Return MyBase.Channel.buscar_cliente_nome(wn_registro, wc_partenome)
        End Function
        
        ''' <summary>
        ''' wn_top is a plain Integer, and zero or negative values are sent unchanged for the
        ''' service to handle.
        ''' </summary>
        Public Function buscar_compras_cliente(ByVal wn_registro As Integer, ByVal wn_codcliente As Integer, ByVal wn_top As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.buscar_compras_cliente
            Return MyBase.Channel.buscar_compras_cliente(wn_registro, wn_codcliente, wn_top)
        End Function
        
        ''' <summary>
        ''' Takes only wn_codcli after wn_registro.
        ''' </summary>
        Public Function cliente_bloqueio_exclusao_LGPD(ByVal wn_registro As Integer, ByVal wn_codcli As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.cliente_bloqueio_exclusao_LGPD
            Return MyBase.Channel.cliente_bloqueio_exclusao_LGPD(wn_registro, wn_codcli)
        End Function
        
        ''' <summary>
        ''' Adds the String wc_chavenome to the wn_codcli that cliente_bloqueio_exclusao_LGPD takes,
        ''' and that String is the only difference in input.
        ''' </summary>
        Public Function excluir_cliente_LGPD(ByVal wn_registro As Integer, ByVal wn_codcli As Integer, ByVal wc_chavenome As String) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.excluir_cliente_LGPD
            Return MyBase.Channel.excluir_cliente_LGPD(wn_registro, wn_codcli, wc_chavenome)
        End Function
        
        ''' <summary>
        ''' Order here is mes, ano, codloja, while dsVenda_metas_loja_mes_ano takes codloja, mes,
        ''' ano. For mes 3 and codloja 7, this call needs (r, 3, ano, 7) and that one needs (r, 7,
        ''' 3, ano); all are Integer, so a mix-up compiles.
        ''' </summary>
        Public Function dsCR_metas_loja(ByVal wn_registro As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal wn_codloja As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.dsCR_metas_loja
            Return MyBase.Channel.dsCR_metas_loja(wn_registro, wn_mes, wn_ano, wn_codloja)
        End Function
        
        ''' <summary>
        ''' wd_inicio and wd_final are adjacent Dates, so reversing them compiles and sends an
        ''' inverted range.
        ''' </summary>
        Public Function dsComissoesPremios(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codloja As Integer) As System.Data.DataSet Implements DalreNix.webLordaNor.ServiceNVSoap.dsComissoesPremios
            Return MyBase.Channel.dsComissoesPremios(wn_registro, wd_inicio, wd_final, wn_codloja)
        End Function
        
        ''' <summary>
        ''' Same four arguments as dsComissoesPremios but returns a DataTable.
        ''' </summary>
        Public Function dsCR_vendas_vendedor_maiorvenda(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codloja As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.dsCR_vendas_vendedor_maiorvenda
            Return MyBase.Channel.dsCR_vendas_vendedor_maiorvenda(wn_registro, wd_inicio, wd_final, wn_codloja)
        End Function
        
        ''' <summary>
        ''' The codloja key comes before mes and ano.
        ''' </summary>
        Public Function dsVenda_metas_loja_mes_ano(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.dsVenda_metas_loja_mes_ano
            Return MyBase.Channel.dsVenda_metas_loja_mes_ano(wn_registro, wn_codloja, wn_mes, wn_ano)
        End Function
        
        ''' <summary>
        ''' Same order as dsVenda_metas_loja_mes_ano, with the key named wn_loja.
        ''' </summary>
        Public Function dsVenda_metas_vendedor_loja_mes_ano(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.dsVenda_metas_vendedor_loja_mes_ano
            Return MyBase.Channel.dsVenda_metas_vendedor_loja_mes_ano(wn_registro, wn_loja, wn_mes, wn_ano)
        End Function
        
        ''' <summary>
        ''' Same seven arguments as the AgruparCor, DetalharCorRede and AgruparCorRede variants.
        ''' wn_tipoordem and wl_restricao are forwarded untouched.
        ''' </summary>
        Public Function dsCR_melhores_modelos_DetalharCor(ByVal wn_registro As Integer, ByVal wn_cod_marca As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_loja As Integer, ByVal wn_tipoordem As Integer, ByVal wl_restricao As Boolean) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.dsCR_melhores_modelos_DetalharCor
            Return MyBase.Channel.dsCR_melhores_modelos_DetalharCor(wn_registro, wn_cod_marca, wd_inicio, wd_final, wn_loja, wn_tipoordem, wl_restricao)
        End Function
        
        ''' <summary>
        ''' Identical signature to dsCR_melhores_modelos_DetalharCor.
        ''' </summary>
        Public Function dsCR_melhores_modelos_AgruparCor(ByVal wn_registro As Integer, ByVal wn_cod_marca As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_loja As Integer, ByVal wn_tipoordem As Integer, ByVal wl_restricao As Boolean) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.dsCR_melhores_modelos_AgruparCor
            Return MyBase.Channel.dsCR_melhores_modelos_AgruparCor(wn_registro, wn_cod_marca, wd_inicio, wd_final, wn_loja, wn_tipoordem, wl_restricao)
        End Function
        
        ''' <summary>
        ''' Identical signature to dsCR_melhores_modelos_DetalharCor.
        ''' </summary>
        Public Function dsCR_melhores_modelos_DetalharCorRede(ByVal wn_registro As Integer, ByVal wn_cod_marca As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_loja As Integer, ByVal wn_tipoordem As Integer, ByVal wl_restricao As Boolean) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.dsCR_melhores_modelos_DetalharCorRede
            Return MyBase.Channel.dsCR_melhores_modelos_DetalharCorRede(wn_registro, wn_cod_marca, wd_inicio, wd_final, wn_loja, wn_tipoordem, wl_restricao)
        End Function
        
        ''' <summary>
        ''' Identical signature to dsCR_melhores_modelos_DetalharCor.
        ''' </summary>
        Public Function dsCR_melhores_modelos_AgruparCorRede(ByVal wn_registro As Integer, ByVal wn_cod_marca As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_loja As Integer, ByVal wn_tipoordem As Integer, ByVal wl_restricao As Boolean) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.dsCR_melhores_modelos_AgruparCorRede
            Return MyBase.Channel.dsCR_melhores_modelos_AgruparCorRede(wn_registro, wn_cod_marca, wd_inicio, wd_final, wn_loja, wn_tipoordem, wl_restricao)
        End Function
        
        ''' <summary>
        ''' Keeps the first four arguments of dsCR_metas_loja and adds wl_restricao and
        ''' wn_QtdDiasRelatorio.
        ''' </summary>
        Public Function dsCR_metas_lojaSN(ByVal wn_registro As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal wn_codloja As Integer, ByVal wl_restricao As Boolean, ByVal wn_QtdDiasRelatorio As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.dsCR_metas_lojaSN
            Return MyBase.Channel.dsCR_metas_lojaSN(wn_registro, wn_mes, wn_ano, wn_codloja, wl_restricao, wn_QtdDiasRelatorio)
        End Function
        
        ''' <summary>
        ''' dsComissoesPremios with wl_restricao appended.
        ''' </summary>
        Public Function dsComissoesPremiosSN(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codloja As Integer, ByVal wl_restricao As Boolean) As System.Data.DataSet Implements DalreNix.webLordaNor.ServiceNVSoap.dsComissoesPremiosSN
            Return MyBase.Channel.dsComissoesPremiosSN(wn_registro, wd_inicio, wd_final, wn_codloja, wl_restricao)
        End Function
        
        ''' <summary>
        ''' Adds wn_codgrupo after wl_restricao.
        ''' </summary>
        Public Function dsComissoesPremiosSN_Grupo(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codloja As Integer, ByVal wl_restricao As Boolean, ByVal wn_codgrupo As Integer) As System.Data.DataSet Implements DalreNix.webLordaNor.ServiceNVSoap.dsComissoesPremiosSN_Grupo
            Return MyBase.Channel.dsComissoesPremiosSN_Grupo(wn_registro, wd_inicio, wd_final, wn_codloja, wl_restricao, wn_codgrupo)
        End Function
        
        ''' <summary>
        ''' dsCR_vendas_vendedor_maiorvenda with wl_restricao appended.
        ''' </summary>
        Public Function dsCR_vendas_vendedor_maiorvendaSN(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codloja As Integer, ByVal wl_restricao As Boolean) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.dsCR_vendas_vendedor_maiorvendaSN
            Return MyBase.Channel.dsCR_vendas_vendedor_maiorvendaSN(wn_registro, wd_inicio, wd_final, wn_codloja, wl_restricao)
        End Function
        
        ''' <summary>
        ''' The String wc_ncontrato is the key; frmCredBuscarCodigoCliente takes it as well,
        ''' together with wc_cpf.
        ''' </summary>
        Public Function frmCredCarregaContratoCrediario(ByVal wn_registro As Integer, ByVal wc_ncontrato As String) As System.Data.DataSet Implements DalreNix.webLordaNor.ServiceNVSoap.frmCredCarregaContratoCrediario
            Return MyBase.Channel.frmCredCarregaContratoCrediario(wn_registro, wc_ncontrato)
        End Function
        
        ''' <summary>
        ''' wc_cpf is forwarded unformatted.
        ''' </summary>
        Public Function frmCredCarregaContratoCPF(ByVal wn_registro As Integer, ByVal wc_cpf As String) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.frmCredCarregaContratoCPF
            Return MyBase.Channel.frmCredCarregaContratoCPF(wn_registro, wc_cpf)
        End Function
        
        ''' <summary>
        ''' wn_status is an Integer the proxy does not restrict. frmCredStatusContrato_novo adds a
        ''' loja argument to the same three.
        ''' </summary>
        Public Function frmCredStatusContrato(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_status As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.frmCredStatusContrato
            Return MyBase.Channel.frmCredStatusContrato(wn_registro, wn_codigo, wn_status)
        End Function
        
        ''' <summary>
        ''' wn_tipofiltro is not acted on by the client; it goes straight to the service along with
        ''' wc_stringfiltro.
        ''' </summary>
        Public Function frmClientesCadastro_Filtrar(ByVal wn_registro As Integer, ByVal wn_tipofiltro As Integer, ByVal wc_stringfiltro As String) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.frmClientesCadastro_Filtrar
            Return MyBase.Channel.frmClientesCadastro_Filtrar(wn_registro, wn_tipofiltro, wc_stringfiltro)
        End Function
        
        ''' <summary>
        ''' Keyed by wn_codcli and returns a DataSet.
        ''' </summary>
        Public Function frmCredCarregaContratosCliente(ByVal wn_registro As Integer, ByVal wn_codcli As Integer) As System.Data.DataSet Implements DalreNix.webLordaNor.ServiceNVSoap.frmCredCarregaContratosCliente
            Return MyBase.Channel.frmCredCarregaContratosCliente(wn_registro, wn_codcli)
        End Function
        
        ''' <summary>
        ''' Sends only wn_codigo after wn_registro.
        ''' </summary>
        Public Function frmCredContratosDoAcordo(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.frmCredContratosDoAcordo
            Return MyBase.Channel.frmCredContratosDoAcordo(wn_registro, wn_codigo)
        End Function
        
        ''' <summary>
        ''' wn_codcli precedes wn_codigoloja, and both are Integer.
        ''' </summary>
        Public Function frmCredCarregaParcelasAbertoCliente(ByVal wn_registro As Integer, ByVal wn_codcli As Integer, ByVal wn_codigoloja As Integer) As System.Data.DataSet Implements DalreNix.webLordaNor.ServiceNVSoap.frmCredCarregaParcelasAbertoCliente
            Return MyBase.Channel.frmCredCarregaParcelasAbertoCliente(wn_registro, wn_codcli, wn_codigoloja)
        End Function
        
        ''' <summary>
        ''' wl_acordo follows two Strings, and both Strings are sent even when one is empty.
        ''' </summary>
        Public Function frmCredBuscarCodigoCliente(ByVal wn_registro As Integer, ByVal wc_ncontrato As String, ByVal wc_cpf As String, ByVal wl_acordo As Boolean) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.frmCredBuscarCodigoCliente
            Return MyBase.Channel.frmCredBuscarCodigoCliente(wn_registro, wc_ncontrato, wc_cpf, wl_acordo)
        End Function
        
        ''' <summary>
        ''' tbParcela then tbContrato, the same order that frmCredEstornarParcelasBaixadas uses.
        ''' Both are DataTables, so a swap compiles.
        ''' </summary>
        Public Function frmCredBaixarParcela(ByVal wn_registro As Integer, ByVal tbParcela As System.Data.DataTable, ByVal tbContrato As System.Data.DataTable) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.frmCredBaixarParcela
            Return MyBase.Channel.frmCredBaixarParcela(wn_registro, tbParcela, tbContrato)
        End Function
        
        ''' <summary>
        ''' Keyed by wn_codcli and returns a DataSet.
        ''' </summary>
        Public Function frmCredAcordosParaEfetivar(ByVal wn_registro As Integer, ByVal wn_codcli As Integer) As System.Data.DataSet Implements DalreNix.webLordaNor.ServiceNVSoap.frmCredAcordosParaEfetivar
            Return MyBase.Channel.frmCredAcordosParaEfetivar(wn_registro, wn_codcli)
        End Function
        
        ''' <summary>
        ''' Sends only wn_codigocontrato after wn_registro.
        ''' </summary>
        Public Function frmCredEfetivarAcordoCaixa(ByVal wn_registro As Integer, ByVal wn_codigocontrato As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.frmCredEfetivarAcordoCaixa
            Return MyBase.Channel.frmCredEfetivarAcordoCaixa(wn_registro, wn_codigocontrato)
        End Function
        
        ''' <summary>
        ''' frmCredStatusContrato with wn_codloja appended at the end.
        ''' </summary>
        Public Function frmCredStatusContrato_novo(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_status As Integer, ByVal wn_codloja As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.frmCredStatusContrato_novo
            Return MyBase.Channel.frmCredStatusContrato_novo(wn_registro, wn_codigo, wn_status, wn_codloja)
        End Function
        
        ''' <summary>
        ''' tbListaParcelas is forwarded without checking its rows.
        ''' </summary>
        Public Function frmCredCarregaParcelasBaixadas(ByVal wn_registro As Integer, ByVal tbListaParcelas As System.Data.DataTable) As System.Data.DataSet Implements DalreNix.webLordaNor.ServiceNVSoap.frmCredCarregaParcelasBaixadas
            Return MyBase.Channel.frmCredCarregaParcelasBaixadas(wn_registro, tbListaParcelas)
        End Function
        
        ''' <summary>
        ''' Same two tables, in the same order, as frmCredBaixarParcela.
        ''' </summary>
        Public Function frmCredEstornarParcelasBaixadas(ByVal wn_registro As Integer, ByVal tbParcela As System.Data.DataTable, ByVal tbContrato As System.Data.DataTable) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.frmCredEstornarParcelasBaixadas
            Return MyBase.Channel.frmCredEstornarParcelasBaixadas(wn_registro, tbParcela, tbContrato)
        End Function
        
        ''' <summary>
        ''' Sends only wn_registro and returns a DataSet.
        ''' </summary>
        Public Function carregar_tabelas_basicas_defeitos_servidor(ByVal wn_registro As Integer) As System.Data.DataSet Implements DalreNix.webLordaNor.ServiceNVSoap.carregar_tabelas_basicas_defeitos_servidor
            Return MyBase.Channel.carregar_tabelas_basicas_defeitos_servidor(wn_registro)
        End Function
        
        ''' <summary>
        ''' Same argument shape as carregar_transferencias_servidor, and wn_tipobusca is likewise
        ''' unchecked here.
        ''' </summary>
        Public Function carregar_defeitos_servidor(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_tipobusca As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.carregar_defeitos_servidor
            Return MyBase.Channel.carregar_defeitos_servidor(wn_registro, wn_codigoloja, wn_tipobusca, wn_codigo)
        End Function
        
        ''' <summary>
        ''' A single Integer key follows wn_registro.
        ''' </summary>
        Public Function carregar_itens_defeito_servidor(ByVal wn_registro As Integer, ByVal wn_coddefeito As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.carregar_itens_defeito_servidor
            Return MyBase.Channel.carregar_itens_defeito_servidor(wn_registro, wn_coddefeito)
        End Function
        
        ''' <summary>
        ''' Takes a String wc_operacao like efetivar_transferencia_servidor. It returns a DataTable
        ''' instead of an Integer and has wc_motivo where that method has wn_lojadestino.
        ''' </summary>
        Public Function efetivar_defeito_servidor(ByVal wn_registro As Integer, ByVal wc_operacao As String, ByVal wn_codigodefeito As Integer, ByVal wn_codigousuario As Integer, ByVal wn_lojaorigem As Integer, ByVal wc_motivo As String, ByVal tb As System.Data.DataTable) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.efetivar_defeito_servidor
            Return MyBase.Channel.efetivar_defeito_servidor(wn_registro, wc_operacao, wn_codigodefeito, wn_codigousuario, wn_lojaorigem, wc_motivo, _
                    tb)
        End Function
        
        ''' <summary>
        ''' wl_completa and wl_feitonaloja are adjacent Booleans, so swapping them compiles and
        ''' flips both flags sent.
        ''' </summary>
        Public Function efetivar_saida_defeito_servidor(ByVal wn_registro As Integer, ByVal wn_codigodefeito As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal wl_completa As Boolean, ByVal wl_feitonaloja As Boolean, ByVal tb As System.Data.DataTable, ByVal wn_LojaMovEstoque As Integer) As Boolean Implements DalreNix.webLordaNor.ServiceNVSoap.efetivar_saida_defeito_servidor
            Return MyBase.Channel.efetivar_saida_defeito_servidor(wn_registro, wn_codigodefeito, wn_codigoloja, wn_codigousuario, wl_completa, wl_feitonaloja, _
                    tb, wn_LojaMovEstoque)
        End Function
        
        ''' <summary>
        ''' Sends only wn_codigodefeito and returns the service's Boolean.
        ''' </summary>
        Public Function excluir_defeito_servidor(ByVal wn_registro As Integer, ByVal wn_codigodefeito As Integer) As Boolean Implements DalreNix.webLordaNor.ServiceNVSoap.excluir_defeito_servidor
            Return MyBase.Channel.excluir_defeito_servidor(wn_registro, wn_codigodefeito)
        End Function
        
        ''' <summary>
        ''' wn_valorcredito is a Single in the last position, and wc_motivo comes just before it.
        ''' </summary>
        Public Function efetivar_defeito_cliente(ByVal wn_registro As Integer, ByVal wn_codigodefeito As Integer, ByVal wn_codcliente As Integer, ByVal wc_motivo As String, ByVal wn_valorcredito As Single) As Boolean Implements DalreNix.webLordaNor.ServiceNVSoap.efetivar_defeito_cliente
            Return MyBase.Channel.efetivar_defeito_cliente(wn_registro, wn_codigodefeito, wn_codcliente, wc_motivo, wn_valorcredito)
        End Function
        
        ''' <summary>
        ''' wn_codigo and wn_contato are adjacent Integers.
        ''' </summary>
        Public Function frmDefeitosLoja_StatusAnalise(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_contato As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.frmDefeitosLoja_StatusAnalise
            Return MyBase.Channel.frmDefeitosLoja_StatusAnalise(wn_registro, wn_codigo, wn_contato)
        End Function
        
        ''' <summary>
        ''' Keyed by wn_codigodefeito.
        ''' </summary>
        Public Function buscar_buscar_credito_analise(ByVal wn_registro As Integer, ByVal wn_codigodefeito As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.buscar_buscar_credito_analise
            Return MyBase.Channel.buscar_buscar_credito_analise(wn_registro, wn_codigodefeito)
        End Function
        
        ''' <summary>
        ''' wn_codlojauso is appended after wn_status.
        ''' </summary>
        Public Function frmDefeitosLoja_StatusPagamento(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_status As Integer, ByVal wn_codlojauso As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.frmDefeitosLoja_StatusPagamento
            Return MyBase.Channel.frmDefeitosLoja_StatusPagamento(wn_registro, wn_codigo, wn_status, wn_codlojauso)
        End Function
        
        ''' <summary>
        ''' Keyed by wn_codmodelo and returns a DataSet.
        ''' </summary>
        Public Function dsDigital_digital_fotos_codmodelo(ByVal wn_registro As Integer, ByVal wn_codmodelo As Integer) As System.Data.DataSet Implements DalreNix.webLordaNor.ServiceNVSoap.dsDigital_digital_fotos_codmodelo
            Return MyBase.Channel.dsDigital_digital_fotos_codmodelo(wn_registro, wn_codmodelo)
        End Function
        
        ''' <summary>
        ''' Returns a bare Integer, and the proxy gives no special treatment to any value of it.
        ''' </summary>
        Public Function consultar_estoque_produto_loja(ByVal wn_registro As Integer, ByVal wn_codproduto As Integer, ByVal wn_codloja As Integer) As Integer Implements DalreNix.webLordaNor.ServiceNVSoap.consultar_estoque_produto_loja
            Return MyBase.Channel.consultar_estoque_produto_loja(wn_registro, wn_codproduto, wn_codloja)
        End Function
        
        ''' <summary>
        ''' Keyed by wn_codigomodelo; consultar_estoque_transferencias takes the same key and also
        ''' returns a DataSet.
        ''' </summary>
        Public Function consultar_estoque(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer) As System.Data.DataSet Implements DalreNix.webLordaNor.ServiceNVSoap.consultar_estoque
            Return MyBase.Channel.consultar_estoque(wn_registro, wn_codigomodelo)
        End Function
        
        ''' <summary>
        ''' Same input as consultar_estoque.
        ''' </summary>
        Public Function consultar_estoque_transferencias(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer) As System.Data.DataSet Implements DalreNix.webLordaNor.ServiceNVSoap.consultar_estoque_transferencias
            Return MyBase.Channel.consultar_estoque_transferencias(wn_registro, wn_codigomodelo)
        End Function
        
        ''' <summary>
        ''' tbModeloCor is serialized and sent, and the reply DataTable is returned as received.
        ''' </summary>
        Public Function carregar_estoque_modelocor(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal tbModeloCor As System.Data.DataTable) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.carregar_estoque_modelocor
            Return MyBase.Channel.carregar_estoque_modelocor(wn_registro, wn_codigoloja, tbModeloCor)
        End Function
        
        ''' <summary>
        ''' Sends tbModeloCor with no loja argument.
        ''' </summary>
        Public Function carregar_data_ultimo_recebimento(ByVal wn_registro As Integer, ByVal tbModeloCor As System.Data.DataTable) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.carregar_data_ultimo_recebimento
            Return MyBase.Channel.carregar_data_ultimo_recebimento(wn_registro, tbModeloCor)
        End Function
        
        ''' <summary>
        ''' Same inputs as carregar_estoque_modelocor; the two differ only in the operation invoked.
        ''' </summary>
        Public Function carregar_estoque_modelocor_agrupado(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal tbModeloCor As System.Data.DataTable) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.carregar_estoque_modelocor_agrupado
            Return MyBase.Channel.carregar_estoque_modelocor_agrupado(wn_registro, wn_codigoloja, tbModeloCor)
        End Function
        
        ''' <summary>
        ''' wn_cod_marca precedes wn_cod_loja.
        ''' </summary>
        Public Function dsCR_estoque_por_marca_loja(ByVal wn_registro As Integer, ByVal wn_cod_marca As Integer, ByVal wn_cod_loja As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.dsCR_estoque_por_marca_loja
            Return MyBase.Channel.dsCR_estoque_por_marca_loja(wn_registro, wn_cod_marca, wn_cod_loja)
        End Function
        
        ''' <summary>
        ''' tbProdutos follows wn_codloja.
        ''' </summary>
        Public Function carregar_precoporloja_etiquetas(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal tbProdutos As System.Data.DataTable) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.carregar_precoporloja_etiquetas
            Return MyBase.Channel.carregar_precoporloja_etiquetas(wn_registro, wn_codloja, tbProdutos)
        End Function
        
        ''' <summary>
        ''' wd_emissao and wd_vencimento are adjacent Dates. wn_idduplicidade comes last and also
        ''' appears in frmPDFuncionarioExcluirDuplicidade and
        ''' frmPDFuncionarioIncluir_VM_ContasPagar.
        ''' </summary>
        Public Function frmPDFuncionarioIncluir(ByVal wn_registro As Integer, ByVal wn_codfunc As Integer, ByVal wn_codpd As Integer, ByVal wn_lojalanca As Integer, ByVal wd_emissao As Date, ByVal wd_vencimento As Date, ByVal wn_valor As Single, ByVal wc_obs As String, ByVal wn_codusuario As Integer, ByVal wn_idduplicidade As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.frmPDFuncionarioIncluir
            Return MyBase.Channel.frmPDFuncionarioIncluir(wn_registro, wn_codfunc, wn_codpd, wn_lojalanca, wd_emissao, wd_vencimento, wn_valor, _
                    wc_obs, wn_codusuario, wn_idduplicidade)
        End Function
        
        ''' <summary>
        ''' wc_nome is sent as given.
        ''' </summary>
        Public Function buscar_funcionario(ByVal wn_registro As Integer, ByVal wc_nome As String) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.buscar_funcionario
            Return MyBase.Channel.buscar_funcionario(wn_registro, wc_nome)
        End Function
        
        ''' <summary>
        ''' wc_idPD is a String, while other operations here take the Integer wn_codpd.
        ''' </summary>
        Public Function dsFuncionario_Verba(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wc_idPD As String) As System.Data.DataSet Implements DalreNix.webLordaNor.ServiceNVSoap.dsFuncionario_Verba
            Return MyBase.Channel.dsFuncionario_Verba(wn_registro, wn_codigoloja, wc_idPD)
        End Function
        
        ''' <summary>
        ''' No amounts are split on the client. wd_vencimento1, wn_valor1 and wn_qtdparcelas all go
        ''' to the service exactly as given.
        ''' </summary>
        Public Function frmPDFuncionarioIncluir_VM(ByVal wn_registro As Integer, ByVal wn_codfunc As Integer, ByVal wn_codpd As Integer, ByVal wn_lojalanca As Integer, ByVal wd_emissao As Date, ByVal wd_vencimento1 As Date, ByVal wn_valor1 As Single, ByVal wn_qtdparcelas As Integer, ByVal wc_obs As String) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.frmPDFuncionarioIncluir_VM
            Return MyBase.Channel.frmPDFuncionarioIncluir_VM(wn_registro, wn_codfunc, wn_codpd, wn_lojalanca, wd_emissao, wd_vencimento1, wn_valor1, _
                    wn_qtdparcelas, wc_obs)
        End Function
        
        ''' <summary>
        ''' Returns a String. frmFuncionaroPD_cancelar and frmPD_GerarCancelamento both take a
        ''' String wc_codcancela.
        ''' </summary>
        Public Function pegar_codigo_cancelamento(ByVal wn_registro As Integer, ByVal wn_chave As Integer) As String Implements DalreNix.webLordaNor.ServiceNVSoap.pegar_codigo_cancelamento
            Return MyBase.Channel.pegar_codigo_cancelamento(wn_registro, wn_chave)
        End Function
        
        ''' <summary>
        ''' wc_codcancela comes before the Integer key.
        ''' </summary>
        Public Function frmFuncionaroPD_cancelar(ByVal wn_registro As Integer, ByVal wc_codcancela As String, ByVal wn_chavefundpdfuncionario As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.frmFuncionaroPD_cancelar
            Return MyBase.Channel.frmFuncionaroPD_cancelar(wn_registro, wc_codcancela, wn_chavefundpdfuncionario)
        End Function
        
        ''' <summary>
        ''' Sends only wn_codigoloja after wn_registro.
        ''' </summary>
        Public Function frmDespesasFuncionarioDia(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.frmDespesasFuncionarioDia
            Return MyBase.Channel.frmDespesasFuncionarioDia(wn_registro, wn_codigoloja)
        End Function
        
        ''' <summary>
        ''' wn_chave and wc_codcancela precede wn_grupovm.
        ''' </summary>
        Public Function frmPD_GerarCancelamento(ByVal wn_registro As Integer, ByVal wn_chave As Integer, ByVal wc_codcancela As String, ByVal wn_grupovm As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.frmPD_GerarCancelamento
            Return MyBase.Channel.frmPD_GerarCancelamento(wn_registro, wn_chave, wc_codcancela, wn_grupovm)
        End Function
        
        ''' <summary>
        ''' Only wn_registro is sent, and the Boolean reply is the service's.
        ''' </summary>
        Public Function frmVerificarLiberacaoImpFuncionario(ByVal wn_registro As Integer) As Boolean Implements DalreNix.webLordaNor.ServiceNVSoap.frmVerificarLiberacaoImpFuncionario
            Return MyBase.Channel.frmVerificarLiberacaoImpFuncionario(wn_registro)
        End Function
        
        ''' <summary>
        ''' wn_tipodata follows the two Dates as an Integer whose values the proxy does not
        ''' restrict.
        ''' </summary>
        Public Function frmCarregaPDFuncionario(ByVal wn_registro As Integer, ByVal wn_codfunc As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_tipodata As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.frmCarregaPDFuncionario
            Return MyBase.Channel.frmCarregaPDFuncionario(wn_registro, wn_codfunc, wd_inicio, wd_final, wn_tipodata)
        End Function
        
        ''' <summary>
        ''' wn_codpd precedes the two Dates.
        ''' </summary>
        Public Function frmLimitesVale(ByVal wn_registro As Integer, ByVal wn_codfunc As Integer, ByVal wn_codpd As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.frmLimitesVale
            Return MyBase.Channel.frmLimitesVale(wn_registro, wn_codfunc, wn_codpd, wd_inicio, wd_final)
        End Function
        
        ''' <summary>
        ''' Sends only wn_grupovm after wn_registro.
        ''' </summary>
        Public Function frmFuncionaroPD_cancelarVelmerex(ByVal wn_registro As Integer, ByVal wn_grupovm As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.frmFuncionaroPD_cancelarVelmerex
            Return MyBase.Channel.frmFuncionaroPD_cancelarVelmerex(wn_registro, wn_grupovm)
        End Function
        
        ''' <summary>
        ''' frmPDFuncionarioIncluir_VM with wn_codusuario, wn_valortotal and wn_idduplicidade added
        ''' at the end. wn_valor1 and wn_valortotal are both Single, and no relation between them is
        ''' checked.
        ''' </summary>
        Public Function frmPDFuncionarioIncluir_VM_ContasPagar(ByVal wn_registro As Integer, ByVal wn_codfunc As Integer, ByVal wn_codpd As Integer, ByVal wn_lojalanca As Integer, ByVal wd_emissao As Date, ByVal wd_vencimento1 As Date, ByVal wn_valor1 As Single, ByVal wn_qtdparcelas As Integer, ByVal wc_obs As String, ByVal wn_codusuario As Integer, ByVal wn_valortotal As Single, ByVal wn_idduplicidade As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.frmPDFuncionarioIncluir_VM_ContasPagar
            Return MyBase.Channel.frmPDFuncionarioIncluir_VM_ContasPagar(wn_registro, wn_codfunc, wn_codpd, wn_lojalanca, wd_emissao, wd_vencimento1, wn_valor1, _
                    wn_qtdparcelas, wc_obs, wn_codusuario, wn_valortotal, wn_idduplicidade)
        End Function
        
        ''' <summary>
        ''' wn_lojalanca, wd_emissao and wn_idduplicidade are sent in that order.
        ''' </summary>
        Public Function frmPDFuncionarioExcluirDuplicidade(ByVal wn_registro As Integer, ByVal wn_lojalanca As Integer, ByVal wd_emissao As Date, ByVal wn_idduplicidade As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.frmPDFuncionarioExcluirDuplicidade
            Return MyBase.Channel.frmPDFuncionarioExcluirDuplicidade(wn_registro, wn_lojalanca, wd_emissao, wn_idduplicidade)
        End Function
        
        ''' <summary>
        ''' tbDiferencas comes before tbModelos. Both are DataTables, so reversing them compiles.
        ''' </summary>
        Public Function frmInventario_efetivar_inventario_UmModelo_Servidor(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal tbDiferencas As System.Data.DataTable, ByVal tbModelos As System.Data.DataTable, ByVal wn_LojaMovEstoque As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.frmInventario_efetivar_inventario_UmModelo_Servidor
            Return MyBase.Channel.frmInventario_efetivar_inventario_UmModelo_Servidor(wn_registro, wn_codigoloja, wn_codigousuario, tbDiferencas, tbModelos, _
                    wn_LojaMovEstoque)
        End Function
        
        ''' <summary>
        ''' tbProdutos follows wn_cod_loja.
        ''' </summary>
        Public Function frmMarketplace_PedidosLojas_Verificar(ByVal wn_registro As Integer, ByVal wn_cod_loja As Integer, ByVal tbProdutos As System.Data.DataTable) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.frmMarketplace_PedidosLojas_Verificar
            Return MyBase.Channel.frmMarketplace_PedidosLojas_Verificar(wn_registro, wn_cod_loja, tbProdutos)
        End Function
        
        ''' <summary>
        ''' tbPai then tbFilho; both are DataTables, so a swap compiles.
        ''' </summary>
        Public Function frmMP_GravarPedido(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_usuario As Integer, ByVal wn_codigocliente As Integer, ByVal tbPai As System.Data.DataTable, ByVal tbFilho As System.Data.DataTable) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.frmMP_GravarPedido
            Return MyBase.Channel.frmMP_GravarPedido(wn_registro, wn_codigoloja, wn_usuario, wn_codigocliente, tbPai, tbFilho)
        End Function
        
        ''' <summary>
        ''' Besides wn_registro, only the Single wn_valorpedido is sent.
        ''' </summary>
        Public Function frmMarketplace_PedidosLojas_VerificarFrete(ByVal wn_registro As Integer, ByVal wn_valorpedido As Single) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.frmMarketplace_PedidosLojas_VerificarFrete
            Return MyBase.Channel.frmMarketplace_PedidosLojas_VerificarFrete(wn_registro, wn_valorpedido)
        End Function
        
        ''' <summary>
        ''' wn_codpedido precedes wn_codusuario.
        ''' </summary>
        Public Function frmMP_CancelarPedido(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer, ByVal wn_codusuario As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.frmMP_CancelarPedido
            Return MyBase.Channel.frmMP_CancelarPedido(wn_registro, wn_codpedido, wn_codusuario)
        End Function
        
        ''' <summary>
        ''' Returns a DataSet keyed by wn_codigoloja.
        ''' </summary>
        Public Function frmCarregarEmissaoNFE(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer) As System.Data.DataSet Implements DalreNix.webLordaNor.ServiceNVSoap.frmCarregarEmissaoNFE
            Return MyBase.Channel.frmCarregarEmissaoNFE(wn_registro, wn_codigoloja)
        End Function
        
        ''' <summary>
        ''' A DataTable tbCliente and a DataSet dsNota travel together in one request.
        ''' </summary>
        Public Function frmNFE_Cliente(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codusuario As Integer, ByVal tbCliente As System.Data.DataTable, ByVal dsNota As System.Data.DataSet) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.frmNFE_Cliente
            Return MyBase.Channel.frmNFE_Cliente(wn_registro, wn_codigoloja, wn_codusuario, tbCliente, dsNota)
        End Function
        
        ''' <summary>
        ''' wn_nota comes before wn_cod_loja, the reverse of dsPagar_CorrigirCabecalho, where
        ''' wn_cod_loja follows wn_registro directly. Both are Integer, so a swap compiles.
        ''' </summary>
        Public Function dsPagar_InformaNotaFiscal(ByVal wn_registro As Integer, ByVal wn_nota As Integer, ByVal wn_cod_loja As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.dsPagar_InformaNotaFiscal
            Return MyBase.Channel.dsPagar_InformaNotaFiscal(wn_registro, wn_nota, wn_cod_loja)
        End Function
        
        ''' <summary>
        ''' Seven arguments: loja, fornecedor, nota, a Single wn_valor, a Date and the String
        ''' wc_chaveacesso. The result is a DataSet.
        ''' </summary>
        Public Function dsPagar_TabelasGerais(ByVal wn_registro As Integer, ByVal wn_cod_loja As Integer, ByVal wn_cod_fornecedor As Integer, ByVal wn_nota As Integer, ByVal wn_valor As Single, ByVal wd_data As Date, ByVal wc_chaveacesso As String) As System.Data.DataSet Implements DalreNix.webLordaNor.ServiceNVSoap.dsPagar_TabelasGerais
            Return MyBase.Channel.dsPagar_TabelasGerais(wn_registro, wn_cod_loja, wn_cod_fornecedor, wn_nota, wn_valor, wd_data, wc_chaveacesso)
        End Function
        
        ''' <summary>
        ''' Same argument list as frmParcelamentoNota_SalvarNovo. Which operation runs depends only
        ''' on the method called.
        ''' </summary>
        Public Function frmParcelamentoNota_Salvar(ByVal wn_registro As Integer, ByVal wn_cod_loja As Integer, ByVal wn_codusuario As Integer, ByVal tbCabecalho As System.Data.DataTable, ByVal tbTituloIncluir As System.Data.DataTable, ByVal tbPedido As System.Data.DataTable, ByVal tbRecebeCabec As System.Data.DataTable, ByVal wl_logforma As Boolean) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.frmParcelamentoNota_Salvar
            Return MyBase.Channel.frmParcelamentoNota_Salvar(wn_registro, wn_cod_loja, wn_codusuario, tbCabecalho, tbTituloIncluir, tbPedido, tbRecebeCabec, _
                    wl_logforma)
        End Function
        
        ''' <summary>
        ''' The wd_dtinicio–wd_dtfinal range comes before wn_cod_loja, while many calls here put the
        ''' loja key second.
        ''' </summary>
        Public Function frmNotasLancadas_filtro(ByVal wn_registro As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_cod_loja As Integer) As System.Data.DataSet Implements DalreNix.webLordaNor.ServiceNVSoap.frmNotasLancadas_filtro
            Return MyBase.Channel.frmNotasLancadas_filtro(wn_registro, wd_dtinicio, wd_dtfinal, wn_cod_loja)
        End Function
        
        ''' <summary>
        ''' Takes the same wn_registro and wn_codnota pair as dsPagar_verifica_titulos_pagos, but
        ''' returns a DataTable instead of an Integer.
        ''' </summary>
        Public Function dsPagar_Titulos(ByVal wn_registro As Integer, ByVal wn_codnota As Integer) As System.Data.DataTable Implements DalreNix.webLordaNor.ServiceNVSoap.dsPagar_Titulos
            Return MyBase.Channel.dsPagar_Titulos(wn_registro, wn_codnota)
        End Function
    End Class
End Namespace
