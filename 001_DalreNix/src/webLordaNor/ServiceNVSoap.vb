' Declares one WCF SOAP service contract and nothing else. Callers reach these operations only
' through a channel or proxy typed to this interface. Each call serializes its arguments with the
' XmlSerializer into a single request and blocks until the reply is turned back into an Integer,
' Boolean, String, Single-free scalar, DataTable or DataSet. Bulk data moves both ways as ADO.NET
' tables and sets, while keys, amounts and dates travel as plain scalars. Every operation takes
' wn_registro as its first argument, so that value is the one piece of context shared across all
' calls. The contract imposes no call order; any sequencing between operations lives in the
' callers and on the server.
Namespace DalreNix.webLordaNor
    
    ''' <summary>
    ''' ConfigurationName is the value a client endpoint's contract setting has to name to bind to
    ''' this interface, so renaming it without updating configuration leaves the endpoint
    ''' unresolved. The parameter prefixes line up with types throughout: wn_ is Integer or Single,
    ''' wc_ is String, wd_ is Date, wl_ is Boolean, tb is DataTable and ds is DataSet. Keep that
    ''' pattern when adding members so callers can read types from names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="webLordaNor.ServiceNVSoap")>  _
    Public Interface ServiceNVSoap
        
        ''' <summary>
        ''' The Action string is what the server dispatches on, so editing it makes the server
        ''' answer with a fault instead of running the operation. The asterisk ReplyAction means the
        ''' reply's action is not checked against a fixed value. SupportFaults lets fault details be
        ''' read with the XmlSerializer. This operation takes the same two inputs as
        ''' frmNotas_Excluir but returns an Integer rather than a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/dsPagar_verifica_titulos_pagos", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function dsPagar_verifica_titulos_pagos(ByVal wn_registro As Integer, ByVal wn_codnota As Integer) As Integer
        
        ''' <summary>
        ''' Takes the same pair of integers as dsPagar_verifica_titulos_pagos. Because both have
        ''' matching signatures, the compiler cannot catch a call that reaches the wrong one. A
        ''' False result and a thrown FaultException are different outcomes, and callers have to
        ''' handle both.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmNotas_Excluir", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmNotas_Excluir(ByVal wn_registro As Integer, ByVal wn_codnota As Integer) As Boolean
        
        ''' <summary>
        ''' Returns a DataTable rather than a scalar, so callers read the outcome from its rows and
        ''' columns. An empty table is a valid reply that callers have to tolerate. Parameter names
        ''' are the XML element names on the wire, so renaming wn_cod_loja here changes the message
        ''' and the server would see that element as missing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/dsPagar_CorrigirCabecalho", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function dsPagar_CorrigirCabecalho(ByVal wn_registro As Integer, ByVal wn_cod_loja As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' wn_valornf is a Single, which keeps about seven significant digits. For example,
        ''' 1234567.89 becomes the nearest float, 1234567.875, and arrives as 1234567.88, one cent
        ''' off. wd_emissaonf is sent as an xs:dateTime, so any time-of-day part goes with it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmCorrigirNotaRecebimento_Corrigir", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmCorrigirNotaRecebimento_Corrigir(ByVal wn_registro As Integer, ByVal wn_codnota As Integer, ByVal wn_numeronf As Integer, ByVal wn_valornf As Single, ByVal wd_emissaonf As Date) As Boolean
        
        ''' <summary>
        ''' Looks up by supplier and note codes together, while the next operation looks up by a
        ''' single access-key string. The reply is a DataTable, so "not found" shows up as a table
        ''' with no rows rather than as Nothing, unless the server chooses otherwise.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/dsPagar_VerificarNotaLancada", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function dsPagar_VerificarNotaLancada(ByVal wn_registro As Integer, ByVal wn_codfornecedor As Integer, ByVal wn_codnota As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' wc_chaveacesso is a free String with no length or format enforced by the contract, so
        ''' any validation has to happen in the caller or on the server. Passing Nothing sends the
        ''' element as absent or nil rather than as an empty string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/dsPagar_VerificarNotaLancadaPelaChaveAcesso", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function dsPagar_VerificarNotaLancadaPelaChaveAcesso(ByVal wn_registro As Integer, ByVal wc_chaveacesso As String) As System.Data.DataTable
        
        ''' <summary>
        ''' Returns a DataSet, so several related tables come back in one round trip and callers
        ''' pick them out by name or index. Adding or reordering tables on the server changes what
        ''' those indexes point to.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/dsPagar_TabelasGeraisIntegrado", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function dsPagar_TabelasGeraisIntegrado(ByVal wn_registro As Integer, ByVal wn_cod_loja As Integer, ByVal wn_codpedido As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes four DataTables plus scalars in one request, so the whole batch travels and is
        ''' processed together from the client's point of view. It has exactly the same parameter
        ''' list and return type as frmParcelamentoNota_Salvar further down. Any change to one that
        ''' is meant to apply to both has to be made twice. Each DataTable sent needs a TableName,
        ''' since DataTable XML serialization throws when the name is empty.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmParcelamentoNota_SalvarNovo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmParcelamentoNota_SalvarNovo(ByVal wn_registro As Integer, ByVal wn_cod_loja As Integer, ByVal wn_codusuario As Integer, ByVal tbCabecalho As System.Data.DataTable, ByVal tbTituloIncluir As System.Data.DataTable, ByVal tbPedido As System.Data.DataTable, ByVal tbRecebeCabec As System.Data.DataTable, ByVal wl_logforma As Boolean) As System.Data.DataTable
        
        ''' <summary>
        ''' Takes only the shared first argument and returns a String, so any structure in the reply
        ''' has to be parsed by the caller. The contract says nothing about its format.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/verificar_margem_recebimento", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function verificar_margem_recebimento(ByVal wn_registro As Integer) As String
        
        ''' <summary>
        ''' The order number is a String here, while other operations use Integer order codes.
        ''' Callers therefore have to convert, and leading zeros or spaces survive only in this
        ''' form.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/pedidos_filtro_numero", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function pedidos_filtro_numero(ByVal wn_registro As Integer, ByVal wc_codigopedido As String) As System.Data.DataTable
        
        ''' <summary>
        ''' The multi-value variant of the previous lookup. The numbers arrive as rows of a
        ''' DataTable instead of a String, so the caller builds a one-column table rather than a
        ''' delimited list. An empty table is still a legal request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/pedidos_filtro_numero_varios", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function pedidos_filtro_numero_varios(ByVal wn_registro As Integer, ByVal tbNumeros As System.Data.DataTable) As System.Data.DataTable
        
        ''' <summary>
        ''' Has two supplier codes and two delivery dates, which look like lower and upper bounds,
        ''' plus a search-type integer. Date is a value type, so Nothing passed for a date arrives
        ''' as DateTime.MinValue, not as "no filter". Adjacent same-typed pairs such as wn_codfor1
        ''' and wn_codfor2 can be swapped by mistake without any compile error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/pedidos_filtro_geral", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function pedidos_filtro_geral(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_tipobusca As Integer, ByVal wn_codfor1 As Integer, ByVal wn_codfor2 As Integer, ByVal wd_dtentrega1 As Date, ByVal wd_dtentrega2 As Date, ByVal wc_descricaomodelo As String) As System.Data.DataTable
        
        ''' <summary>
        ''' A name search that returns a DataTable. Whether the server matches the whole name or
        ''' only part of it is not stated by the contract, so callers should not depend on either
        ''' behaviour from here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/buscar_fornecedor", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function buscar_fornecedor(ByVal wn_registro As Integer, ByVal wc_nome As String) As System.Data.DataTable
        
        ''' <summary>
        ''' Identifies the order by store, order code and supplier code, and returns a DataSet, so
        ''' header and detail data can come back together in one reply. The three integer keys sit
        ''' next to each other, so named arguments help prevent swaps.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/carregar_pedido_receber", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function carregar_pedido_receber(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_pedido As Integer, ByVal wn_codfornecedor As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' The widest receiving call, with twenty-one parameters that mix scalars and four
        ''' DataTables. wl_outradata pairs with wd_outradata, but the Date is always sent, even when
        ''' the flag is False, because Date cannot be Nothing. The three Single values, wn_valornf,
        ''' wn_vicmsnota and wn_vicmspedido, carry float rounding. Positional calls are fragile
        ''' here; adding a parameter in the middle shifts every later argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/recebimento_pedido", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function recebimento_pedido(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigopedido As Integer, ByVal wn_codigousuario As Integer, ByVal wc_ndocumento As String, ByVal wn_numeronf As Integer, ByVal wn_valornf As Single, ByVal wd_emissaonf As Date, ByVal tbModelos As System.Data.DataTable, ByVal tbProdutos As System.Data.DataTable, ByVal tbNCM As System.Data.DataTable, ByVal wl_logqtdok As Boolean, ByVal wl_outradata As Boolean, ByVal wd_outradata As Date, ByVal tbMarcas As System.Data.DataTable, ByVal wc_chaveacesso As String, ByVal wn_chavefornecedor As Integer, ByVal wc_serienf As String, ByVal wn_codigolojaentradaestoque As Integer, ByVal wn_vicmsnota As Single, ByVal wn_vicmspedido As Single) As Boolean
        
        ''' <summary>
        ''' Has the same signature as carregar_pedido_receber_etiquetas below. The two differ only
        ''' in Action, so each call has to name its operation explicitly and cannot be routed by
        ''' argument shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/carregar_pedido_receber_consistencia", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function carregar_pedido_receber_consistencia(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_pedido As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Takes store and order like the consistency query and returns a single DataTable. No
        ''' DataSet is involved, so callers get one flat result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/carregar_pedido_receber_etiquetas", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function carregar_pedido_receber_etiquetas(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_pedido As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' The store parameter here is wn_loja, while its neighbours use wn_codigoloja. Element
        ''' names come from parameter names, so these must keep matching the server even though they
        ''' are inconsistent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/carrega_pedido_compra_impressao", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function carrega_pedido_compra_impressao(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wn_codpedido As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' Keyed by store and order. Its companion, historico_recebimento_pedido_itens, is keyed
        ''' instead by a single integer, so the link between the two results is a value the caller
        ''' reads from this table's rows.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/historico_recebimento_pedido_cabec", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function historico_recebimento_pedido_cabec(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigopedido As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Takes only wn_codigorecebecabec after the shared argument. Callers need a valid value
        ''' for it before calling, and the contract gives no lookup other than the header query
        ''' above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/historico_recebimento_pedido_itens", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function historico_recebimento_pedido_itens(ByVal wn_registro As Integer, ByVal wn_codigorecebecabec As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Returns a DataSet for one access-key string. It has the same input shape as
        ''' recebimento_conciliado_select_tabelas, which also returns a DataSet, so only the Action
        ''' tells the two apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/buscar_chaveacesso_repositorio", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function buscar_chaveacesso_repositorio(ByVal wn_registro As Integer, ByVal wc_chaveacesso As String) As System.Data.DataSet
        
        ''' <summary>
        ''' All inputs are DataTables after the shared argument, so every scalar for the receipt has
        ''' to be carried inside tbRecebe or tbCabecalho rows. It has the same table list as
        ''' recebimento_pedido_IntegradoConciliado, minus that one's leading tbListaPedidos.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/recebimento_pedido_integradoNovo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function recebimento_pedido_integradoNovo(ByVal wn_registro As Integer, ByVal tbRecebe As System.Data.DataTable, ByVal tbModelos As System.Data.DataTable, ByVal tbProdutos As System.Data.DataTable, ByVal tbNCM As System.Data.DataTable, ByVal tbMarcas As System.Data.DataTable, ByVal tbCabecalho As System.Data.DataTable, ByVal tbTituloIncluir As System.Data.DataTable) As System.Data.DataTable
        
        ''' <summary>
        ''' Sends a list of model keys as a DataTable and gets a DataTable back. The request size
        ''' grows with the number of rows, and a very large list may exceed the binding's configured
        ''' message size limits.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CarregarCoresModelo_Dibs", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CarregarCoresModelo_Dibs(ByVal wn_registro As Integer, ByVal tbListaModelo As System.Data.DataTable) As System.Data.DataTable
        
        ''' <summary>
        ''' Returns an Integer mode value with no enumeration declared in the contract. Callers
        ''' compare it against numbers agreed with the server, so a new value appearing there needs
        ''' a matching client change.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/retorna_tipo_recebimento_pedido", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function retorna_tipo_recebimento_pedido(ByVal wn_registro As Integer) As Integer
        
        ''' <summary>
        ''' Three DataTables in, a String out. Unlike the order-based receiving calls, no order or
        ''' store scalar is passed, so those keys, if needed, have to sit inside tbCabec.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/recebimento_sem_pedido", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function recebimento_sem_pedido(ByVal wn_registro As Integer, ByVal tbCabec As System.Data.DataTable, ByVal tbItens As System.Data.DataTable, ByVal tbModeloCor As System.Data.DataTable) As String
        
        ''' <summary>
        ''' Has the same input shape and return type as buscar_chaveacesso_repositorio. The two
        ''' cannot be told apart by argument types, only by Action and name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/recebimento_conciliado_select_tabelas", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function recebimento_conciliado_select_tabelas(ByVal wn_registro As Integer, ByVal wc_chaveacesso As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Adds tbListaPedidos ahead of the tables that recebimento_pedido_integradoNovo takes, so
        ''' one request can cover several orders. Keeping the remaining table order identical
        ''' between the two calls makes shared calling code easier to maintain.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/recebimento_pedido_IntegradoConciliado", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function recebimento_pedido_IntegradoConciliado(ByVal wn_registro As Integer, ByVal tbListaPedidos As System.Data.DataTable, ByVal tbRecebe As System.Data.DataTable, ByVal tbModelos As System.Data.DataTable, ByVal tbProdutos As System.Data.DataTable, ByVal tbNCM As System.Data.DataTable, ByVal tbMarcas As System.Data.DataTable, ByVal tbCabecalho As System.Data.DataTable, ByVal tbTituloIncluir As System.Data.DataTable) As System.Data.DataTable
        
        ''' <summary>
        ''' Keyed by wn_codigorepositorio rather than by store and order, as
        ''' carregar_pedido_receber_etiquetas is. Label data for this flow is therefore reached
        ''' through a different key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/carregar_pedido_conciliado_etiquetas", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function carregar_pedido_conciliado_etiquetas(ByVal wn_registro As Integer, ByVal wn_codigorepositorio As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Sends a header table and an items table and returns a DataTable. Any server-side
        ''' identifier for the new record can only come back inside that result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Sacola_Enviar", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Sacola_Enviar(ByVal wn_registro As Integer, ByVal tbCabec As System.Data.DataTable, ByVal tbItens As System.Data.DataTable) As System.Data.DataTable
        
        ''' <summary>
        ''' Takes a store code only and returns pending rows as a DataTable. An empty table means
        ''' nothing pending, as far as the contract shows.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Sacola_Pendentes_Retorno", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Sacola_Pendentes_Retorno(ByVal wn_registro As Integer, ByVal wn_codloja As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' wn_status is a bare Integer, with the allowed values agreed outside this contract.
        ''' wn_valorretorno is a Single, so returned amounts above about seven significant digits
        ''' lose cents. For example, 1234567.89 travels as 1234567.875.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Sacola_MudarStatus_VoltaEstoque", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Sacola_MudarStatus_VoltaEstoque(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_codigosacola As Integer, ByVal wn_status As Integer, ByVal wn_valorretorno As Single, ByVal wn_qtdretorno As Integer, ByVal wn_codusuario As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Single-key item lookup that returns one DataTable. It is the natural follow-up to the
        ''' header rows from Sacola_Pendentes_Retorno, but nothing in the contract enforces that
        ''' order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Sacola_CarregarItens", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Sacola_CarregarItens(ByVal wn_registro As Integer, ByVal wn_codsacola As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Takes only the shared argument and returns a DataSet of several tables. It has the same
        ''' signature as carregar_tabelas_basicas_defeitos_servidor, which differs only in Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/carregar_tabelas_basicas_transferencias_servidor", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function carregar_tabelas_basicas_transferencias_servidor(ByVal wn_registro As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' Has the same signature as carregar_defeitos_servidor: store, search type and a code.
        ''' wn_tipobusca selects how wn_codigo is read, so the same number can mean different things
        ''' depending on the mode sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/carregar_transferencias_servidor", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function carregar_transferencias_servidor(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_tipobusca As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Has the same signature as carregar_transferencias_pentrada_servidor. Swapping the two
        ''' compiles fine but returns the other direction's data.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/carregar_transferencias_psaida_servidor", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function carregar_transferencias_psaida_servidor(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' The counterpart of the previous operation, with identical inputs. Only the operation
        ''' name decides which list comes back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/carregar_transferencias_pentrada_servidor", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function carregar_transferencias_pentrada_servidor(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' One-key item lookup for a single transfer. It returns a DataTable whose rows the caller
        ''' edits and may send back as tb to the efetivar operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/carregar_itens_transferencia_servidor", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function carregar_itens_transferencia_servidor(ByVal wn_registro As Integer, ByVal wn_codtransferencia As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' wc_operacao is a free-form String that selects the action, so a misspelt value is not
        ''' caught at compile time. Origin and destination stores are adjacent Integers that are
        ''' easy to swap. This returns an Integer, whereas the defect equivalent returns a
        ''' DataTable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/efetivar_transferencia_servidor", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function efetivar_transferencia_servidor(ByVal wn_registro As Integer, ByVal wc_operacao As String, ByVal wn_codigotransferencia As Integer, ByVal wn_codigousuario As Integer, ByVal wn_lojaorigem As Integer, ByVal wn_lojadestino As Integer, ByVal tb As System.Data.DataTable) As Integer
        
        ''' <summary>
        ''' Has the same signature as excluir_defeito_servidor. A Boolean result cannot carry a
        ''' reason, so any detail about a refusal would have to arrive as a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/excluir_transferencia_servidor", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function excluir_transferencia_servidor(ByVal wn_registro As Integer, ByVal wn_codigotransferencia As Integer) As Boolean
        
        ''' <summary>
        ''' Filters stores by an origin code and returns a DataTable. The origin itself may or may
        ''' not appear in the result; the contract does not say.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/carregar_lojas_transferencia", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function carregar_lojas_transferencia(ByVal wn_registro As Integer, ByVal wn_codlojaorigem As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' A parameterless lookup apart from the shared argument. Its rows supply the values passed
        ''' as wn_motorista to efetivar_entrada_transferencia_servidor.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/carregar_motoristas_servidor", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function carregar_motoristas_servidor(ByVal wn_registro As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' wl_completa selects between full and partial processing of the rows in tb.
        ''' wn_codpedidomp and wn_lojadestino come last here, but the entry operation puts
        ''' wn_codpedidomp after wn_LojaMovEstoque. Copying an argument list from one call to the
        ''' other silently misplaces values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/efetivar_saida_transferencia_servidor", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function efetivar_saida_transferencia_servidor(ByVal wn_registro As Integer, ByVal wn_codigotransferencia As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal wl_completa As Boolean, ByVal tb As System.Data.DataTable, ByVal wn_codpedidomp As Integer, ByVal wn_lojadestino As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Eleven parameters, nine of them Integers, in a row of store codes: wn_codigoloja,
        ''' wn_lojaorigem, wn_lojadestino and wn_LojaMovEstoque. Named arguments are the only guard
        ''' against mixing them up, because every order type-checks.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/efetivar_entrada_transferencia_servidor", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function efetivar_entrada_transferencia_servidor(ByVal wn_registro As Integer, ByVal wn_codigotransferencia As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal wn_motorista As Integer, ByVal wn_lojaorigem As Integer, ByVal wn_lojadestino As Integer, ByVal wn_procedencia As Integer, ByVal tb As System.Data.DataTable, ByVal wn_LojaMovEstoque As Integer, ByVal wn_codpedidomp As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Shares transfer, store, destination, user and marketplace-order keys with the exit call,
        ''' but takes no row table. It acts on the whole transfer by key alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/aceitar_reserva_marketplace_servidor", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function aceitar_reserva_marketplace_servidor(ByVal wn_registro As Integer, ByVal wn_codigotransferencia As Integer, ByVal wn_codigoloja As Integer, ByVal wn_lojadestino As Integer, ByVal wn_codigousuario As Integer, ByVal wn_codpedidomp As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Ends with wc_obs and wn_codloja, in a different order from the other exit calls. wc_obs
        ''' can be Nothing, which is sent as an absent or nil element rather than as empty text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/recusar_saida_transferencia_servidor", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function recusar_saida_transferencia_servidor(ByVal wn_registro As Integer, ByVal wn_codigotransferencia As Integer, ByVal wn_codigousuario As Integer, ByVal wn_codpedidomp As Integer, ByVal wc_obs As String, ByVal wn_codloja As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Identifies the voucher by the String wc_numero, while recharge, use and cancel use the
        ''' Integer wn_codigo. A caller has to obtain that code, for example from
        ''' consultar_um_vale_presente, before it can call those three.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmValePresente_vender", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmValePresente_vender(ByVal wn_registro As Integer, ByVal wc_numero As String, ByVal wn_loja As Integer, ByVal wn_usuario As Integer, ByVal wn_valor As Single) As System.Data.DataTable
        
        ''' <summary>
        ''' Has the same signature as frmValePresente_usar. Only the Action separates adding to a
        ''' balance from spending it, so a call sent to the wrong one moves money in the opposite
        ''' direction without any type error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmValePresente_recarregar", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmValePresente_recarregar(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_loja As Integer, ByVal wn_usuario As Integer, ByVal wn_valor As Single, ByVal wd_datadia As Date) As System.Data.DataTable
        
        ''' <summary>
        ''' Keyed by the voucher number string and returns a DataSet, so history and balance can
        ''' arrive as separate tables in a single reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/consultar_vale_presente_historico_saldo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function consultar_vale_presente_historico_saldo(ByVal wn_registro As Integer, ByVal wc_numero As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Looks up one voucher by its number string. The Integer code needed by recharge, use and
        ''' cancel is reachable only through results like this one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/consultar_um_vale_presente", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function consultar_um_vale_presente(ByVal wn_registro As Integer, ByVal wc_numero As String) As System.Data.DataTable
        
        ''' <summary>
        ''' wn_valor is a Single. For example, 1234567.89 arrives as 1234567.875, so high-value
        ''' operations can drift by a cent. wd_datadia is supplied by the caller rather than by the
        ''' server, so the business date is whatever the client sends.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmValePresente_usar", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmValePresente_usar(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_loja As Integer, ByVal wn_usuario As Integer, ByVal wn_valor As Single, ByVal wd_datadia As Date) As System.Data.DataTable
        
        ''' <summary>
        ''' Same leading parameters as recharge and use, but without wd_datadia, so whatever date
        ''' applies is decided on the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmValePresente_cancelar", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmValePresente_cancelar(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_loja As Integer, ByVal wn_usuario As Integer, ByVal wn_valor As Single) As System.Data.DataTable
        
        ''' <summary>
        ''' History lookup keyed by the Integer code, unlike
        ''' consultar_vale_presente_historico_saldo, which uses the number string. Callers have to
        ''' hold the right identifier for each.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/consultar_um_vale_presente_historico", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function consultar_um_vale_presente_historico(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Has the same signature as frmValeTroca_impressao. wc_tipo is an uncontrolled String that
        ''' selects a print variant, so its allowed values are agreed with the server, not declared
        ''' here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmValePresente_impressao", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmValePresente_impressao(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_tipo As String) As Boolean
        
        ''' <summary>
        ''' Ten parameters, mixing customer strings, a table of items in tb and several Integers.
        ''' wn_codstatus, wn_LojaMovEstoque and wn_pedido follow each other and all type-check
        ''' against each other, so named arguments help. wc_cpf is a String, so formatting
        ''' characters are passed through exactly as typed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmValeTrocaEmitir_salvar", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmValeTrocaEmitir_salvar(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wn_usuario As Integer, ByVal wn_valor As Single, ByVal wc_cliente As String, ByVal wc_cpf As String, ByVal tb As System.Data.DataTable, ByVal wn_codstatus As Integer, ByVal wn_LojaMovEstoque As Integer, ByVal wn_pedido As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' The voucher number is an Integer here, while the gift-voucher lookups use a String
        ''' number. Code that converts between the two families needs explicit parsing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/consultar_um_vale_troca", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function consultar_um_vale_troca(ByVal wn_registro As Integer, ByVal wn_numero As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Carries both wn_valor and wn_valorusado as Single, along with the code of the voucher
        ''' consumed. Both amounts are subject to float rounding; for example, 1234567.89 arrives as
        ''' 1234567.875.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmValeTroca_Usar", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmValeTroca_Usar(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wn_usuario As Integer, ByVal wn_valor As Single, ByVal wc_cliente As String, ByVal wc_cpf As String, ByVal wn_valorusado As Single, ByVal wn_codigovaleusado As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Combines an Integer number with a wc_cpf String, so the same number can be matched
        ''' against different document strings. How a mismatch is answered is up to the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/carregar_vale_troca", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function carregar_vale_troca(ByVal wn_registro As Integer, ByVal wn_numero As Integer, ByVal wc_cpf As String) As System.Data.DataTable
        
        ''' <summary>
        ''' Has the same signature as frmValePresente_impressao. It prints through a different
        ''' Action and key space, so passing a gift-voucher code here refers to a different record.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmValeTroca_impressao", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmValeTroca_impressao(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_tipo As String) As Boolean
        
        ''' <summary>
        ''' Three Single amounts, original, discount and net, are sent separately. The server
        ''' receives whatever the caller computed, and float rounding applies to each independently.
        ''' wl_pedidointeiro pairs with tbProdutosPedido, which is serialized even when the flag is
        ''' False, so the table still needs a TableName.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/solicita_aprovacao_desconto", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function solicita_aprovacao_desconto(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wc_solicitacao As String, ByVal wn_produto As Integer, ByVal wn_vloriginal As Single, ByVal wn_vldesconto As Single, ByVal wn_vlliquido As Single, ByVal wn_codtipo As Integer, ByVal wl_pedidointeiro As Boolean, ByVal tbProdutosPedido As System.Data.DataTable) As String
        
        ''' <summary>
        ''' Takes the same wc_solicitacao String type that the request call sends. The reply comes
        ''' as a DataTable, not a bare code, so callers read the code from a row.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/retorna_codigo_autorizacao_desconto", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function retorna_codigo_autorizacao_desconto(ByVal wn_registro As Integer, ByVal wc_solicitacao As String) As System.Data.DataTable
        
        ''' <summary>
        ''' Takes only the shared argument and returns every row the server chooses in a single
        ''' DataTable. A large result can exceed the binding's configured size limits.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/carregar_modelo_cor_fotos", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function carregar_modelo_cor_fotos(ByVal wn_registro As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' If the endpoint cannot be reached, the WCF call throws a communication exception instead
        ''' of returning False. Callers that only test the Boolean miss the failure case that
        ''' matters most.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/testar_conexao", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function testar_conexao(ByVal wn_registro As Integer) As Boolean
        
        ''' <summary>
        ''' The server time comes back inside a DataTable, not as a Date. Callers read and convert a
        ''' cell, and should expect an empty table or DBNull.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/web_pegar_data_servidor", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function web_pegar_data_servidor(ByVal wn_registro As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' The table list goes in as a DataTable and comes back as a DataSet. The number of tables
        ''' returned follows the rows requested, and callers should match them by name rather than
        ''' by position.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/web_carrega_lista_tabelas_web", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function web_carrega_lista_tabelas_web(ByVal wn_registro As Integer, ByVal tbTabelas As System.Data.DataTable) As System.Data.DataSet
        
        ''' <summary>
        ''' Table name, ordering and filter column are all plain Strings. The compiler cannot check
        ''' them, and an unknown name shows up only as a fault or an empty result. The filter value
        ''' is limited to Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/web_carrega_cadastro_padrao_int", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function web_carrega_cadastro_padrao_int(ByVal wn_registro As Integer, ByVal wc_nometabela As String, ByVal wc_ordem As String, ByVal wc_campo As String, ByVal wn_valor As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' The day, month and year go as three separate Integers rather than a Date. No calendar
        ''' validation happens on the client before sending, and an impossible combination reaches
        ''' the server as-is. The Integer result's meaning is agreed outside this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/data_igual_servidor", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function data_igual_servidor(ByVal wn_registro As Integer, ByVal wn_dia2 As Integer, ByVal wn_mes2 As Integer, ByVal wn_ano2 As Integer) As Integer
        
        ''' <summary>
        ''' Returns the full price list in one DataTable. Like other whole-table reads, its size is
        ''' bounded only by the binding's message limits.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/carregar_todos_precos", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function carregar_todos_precos(ByVal wn_registro As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Field list and two order expressions are Strings, so a column list such as several names
        ''' joined together is passed exactly as written. Its syntax is not checked before it
        ''' reaches the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/web_carrega_cadastro_padrao_campos", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function web_carrega_cadastro_padrao_campos(ByVal wn_registro As Integer, ByVal wc_nometabela As String, ByVal wc_campos As String, ByVal wc_ordem1 As String, ByVal wc_ordem2 As String) As System.Data.DataTable
        
        ''' <summary>
        ''' Like the previous operation but with an Integer filter on wc_campo. wc_ordem and
        ''' wc_ordem2 are separate Strings, so leaving the second empty or Nothing is a distinct
        ''' case the server has to handle.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/carrega_cadastro_padrao_int_2order", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function carrega_cadastro_padrao_int_2order(ByVal wn_registro As Integer, ByVal wc_nometabela As String, ByVal wc_campos As String, ByVal wc_ordem As String, ByVal wc_ordem2 As String, ByVal wc_campo As String, ByVal wn_valor As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Tables and fields to update arrive as DataTables, with the code table and column named
        ''' by Strings. wn_voltarchave is an Integer switch whose values are not declared here. The
        ''' reply is a DataTable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/atualizar_tabelas_padrao", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function atualizar_tabelas_padrao(ByVal wn_registro As Integer, ByVal tbTabelas As System.Data.DataTable, ByVal tbCampos As System.Data.DataTable, ByVal wc_tabelacodigo As String, ByVal wc_campocodigo As String, ByVal wn_voltarchave As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Describes a whole query as six DataTables: tables, fields, where, join, order and group.
        ''' Each one must be serializable and have a TableName even when it has no rows. It has the
        ''' same inputs as select_tabelas_padrao_unica, but returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/select_tabelas_padrao", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function select_tabelas_padrao(ByVal wn_registro As Integer, ByVal tbTabelas As System.Data.DataTable, ByVal tbCampos As System.Data.DataTable, ByVal tbWhere As System.Data.DataTable, ByVal tbJoin As System.Data.DataTable, ByVal tbOrder As System.Data.DataTable, ByVal tbGroup As System.Data.DataTable) As System.Data.DataSet
        
        ''' <summary>
        ''' Has the same inputs as select_tabelas_padrao but returns a single DataTable. If the
        ''' server's result spans several tables, this variant can only deliver one of them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/select_tabelas_padrao_unica", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function select_tabelas_padrao_unica(ByVal wn_registro As Integer, ByVal tbTabelas As System.Data.DataTable, ByVal tbCampos As System.Data.DataTable, ByVal tbWhere As System.Data.DataTable, ByVal tbJoin As System.Data.DataTable, ByVal tbOrder As System.Data.DataTable, ByVal tbGroup As System.Data.DataTable) As System.Data.DataTable
        
        ''' <summary>
        ''' Existence check by code that answers with a Boolean. Communication errors still throw
        ''' rather than producing False.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/verificar_usuario_existe", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function verificar_usuario_existe(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As Boolean
        
        ''' <summary>
        ''' The String comes before the user code here, the reverse of most lookups. Positional
        ''' calls have to respect that order. The String is sent as given; the contract adds no
        ''' transformation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/alterar_senha_usuario", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function alterar_senha_usuario(ByVal wn_registro As Integer, ByVal wc_senhacripto As String, ByVal wn_codigo As Integer) As Boolean
        
        ''' <summary>
        ''' The opening date travels as wd_dtabre, while the time and a separate date text travel as
        ''' Strings. The server receives three representations that it may reconcile in any way, and
        ''' their formats are agreed outside this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/venda_fila_abrecaixa", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function venda_fila_abrecaixa(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal wc_estacao As String, ByVal wd_dtabre As Date, ByVal wc_hrabre As String, ByVal wc_datastring As String) As System.Data.DataTable
        
        ''' <summary>
        ''' Mirrors the opening call with a Date, a time String and a date String. It is keyed by
        ''' wn_codigocaixa, which has to come from an earlier open.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/venda_fila_fechacaixa", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function venda_fila_fechacaixa(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigocaixa As Integer, ByVal wd_dtfecha As Date, ByVal wc_hrfecha As String, ByVal wc_datastring As String) As System.Data.DataTable
        
        ''' <summary>
        ''' Sends a whole DataSet, so every table in dsRegistro3 and its schema go in one request.
        ''' wn_codigosacola and wn_LojaMovEstoque are Integers that callers may leave at zero. The
        ''' contract gives zero no special meaning.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/venda_fila_registro3", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function venda_fila_registro3(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal dsRegistro3 As System.Data.DataSet, ByVal wd_datapedido As Date, ByVal wn_LojaMovEstoque As Integer, ByVal wn_codigosacola As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Nineteen parameters. They include two access-key Strings, the sale date and a
        ''' cancellation date, a separate time String, an XML payload String, and a number and
        ''' series as Integers. The embedded XML is sent as escaped text inside the SOAP body, so
        ''' its size counts toward message limits.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/venda_fila_cancelamento", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function venda_fila_cancelamento(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal wn_chaveretaguarda As Integer, ByVal wn_codvendatipo As Integer, ByVal wn_codvendamovimento As Integer, ByVal wn_valoroperacao As Single, ByVal wc_chaveacesso As String, ByVal wc_chaveacessocancela As String, ByVal wd_datavenda As Date, ByVal wc_xmlsat As String, ByVal wd_dtcancela As Date, ByVal wc_hrcancela As String, ByVal wc_motivocancela As String, ByVal wn_LojaMovEstoque As Integer, ByVal wn_codigosacola As Integer, ByVal wc_cnpjemissor As String, ByVal wn_nfcenumero As Integer, ByVal wn_nfceserie As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Carries a full XML document String next to the access key and amount. wn_valor is a
        ''' Single, so, for example, 1234567.89 arrives as 1234567.875. The emission date is a Date
        ''' and brings its time of day with it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/venda_fila_atualizacabecalho", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function venda_fila_atualizacabecalho(ByVal wn_registro As Integer, ByVal wn_chaveretaguarda As Integer, ByVal wc_cpfcnpj As String, ByVal wn_codloja As Integer, ByVal wd_emissao As Date, ByVal wn_valor As Single, ByVal wc_chaveacesso As String, ByVal wc_xml As String, ByVal wc_cnpjemissor As String, ByVal wn_nfcenumero As Integer, ByVal wn_nfceserie As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Sends a DataSet of order data keyed only by store, and returns a DataTable result, so
        ''' the caller reads any new identifiers or status from its rows.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/venda_fila_sobepedido", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function venda_fila_sobepedido(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal dsPedido As System.Data.DataSet) As System.Data.DataTable
        
        ''' <summary>
        ''' Sends cancelled order rows as one DataTable. Its column layout has to match what the
        ''' server expects, because the contract carries no schema beyond the table's own.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/venda_fila_pedidocancelado", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function venda_fila_pedidocancelado(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal tbPedido As System.Data.DataTable) As System.Data.DataTable
        
        ''' <summary>
        ''' Has the same signature as venda_fila_statuspedidovtemitido. One deletes and the other
        ''' reports, so a misrouted call changes data instead of reading it, without any type error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/venda_fila_apagapedidovtemitido", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function venda_fila_apagapedidovtemitido(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigopedloja As Integer, ByVal wd_datapedido As Date) As System.Data.DataTable
        
        ''' <summary>
        ''' Identical inputs to the deletion call above. Keep call sites distinct and named.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/venda_fila_statuspedidovtemitido", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function venda_fila_statuspedidovtemitido(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigopedloja As Integer, ByVal wd_datapedido As Date) As System.Data.DataTable
        
        ''' <summary>
        ''' Uploads a DataSet of cancelled or voided fiscal documents for one store and receives a
        ''' DataTable acknowledgement.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/venda_fila_sobe_nfce_canceladainulitilizada", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function venda_fila_sobe_nfce_canceladainulitilizada(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal dsNFCe As System.Data.DataSet) As System.Data.DataTable
        
        ''' <summary>
        ''' wl_cargatoral chooses between full and partial loads, so the DataSet size can vary
        ''' greatly between calls. wc_versaoloja is a String that the caller reports about itself.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/carregar_tabelas_Servidor", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function carregar_tabelas_Servidor(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wl_cargatoral As Boolean, ByVal wc_versaoloja As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes only store and shared argument and returns a Boolean. It has the same signature as
        ''' deletar_nfce_atualiza, so only the Action separates which data is removed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/deletar_tabelas_servidor", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function deletar_tabelas_servidor(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer) As Boolean
        
        ''' <summary>
        ''' Identical shape to deletar_tabelas_servidor; the two cannot be distinguished by
        ''' arguments.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/deletar_nfce_atualiza", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function deletar_nfce_atualiza(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer) As Boolean
        
        ''' <summary>
        ''' wn_qtde is passed alongside tbItem, so the count and the table's row count can disagree.
        ''' Nothing in the contract ties them together. The Integer result's meaning is agreed with
        ''' the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/banca_grava_solicitacao", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function banca_grava_solicitacao(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal wc_descricao As String, ByVal wn_qtde As Integer, ByVal tbItem As System.Data.DataTable) As Integer
        
        ''' <summary>
        ''' Takes an Integer key and returns an Integer status. No enumeration is declared, so
        ''' callers compare against agreed numbers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/banca_receber_aprovacao", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function banca_receber_aprovacao(ByVal wn_registro As Integer, ByVal wn_chaveretaguarda As Integer) As Integer
        
        ''' <summary>
        ''' Per-store lookup that returns one DataTable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/buscar_produtos_promocao", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function buscar_produtos_promocao(ByVal wn_registro As Integer, ByVal wn_cod_loja As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Takes no filter beyond the shared argument and returns a single DataTable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/carregar_lojas_resumo_servidor", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function carregar_lojas_resumo_servidor(ByVal wn_registro As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Searches by a description fragment String. An empty or very short fragment may return
        ''' very large tables, bounded only by the binding's limits.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/dsProduto_modelo_partedescricao", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function dsProduto_modelo_partedescricao(ByVal wn_registro As Integer, ByVal wc_descricao As String) As System.Data.DataTable
        
        ''' <summary>
        ''' Returns a DataSet for one model code, so related tables arrive together. Callers should
        ''' address them by table name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/dsProduto_modelo_completo_correcao", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function dsProduto_modelo_completo_correcao(ByVal wn_registro As Integer, ByVal wn_codmodelo As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' Has the same signature and result type as liberar_corrigirdata, liberar_transferircaixa
        ''' and liberar_cancelamento. All four take store and sale date and return a Boolean, so
        ''' confusing them compiles cleanly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/liberar_alteracao", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function liberar_alteracao(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wd_datavenda As Date) As Boolean
        
        ''' <summary>
        ''' tbFormas carries the payment lines, while wl_existeformasemcomissao and the Single
        ''' wn_bccomissao travel beside them. The server gets the flag and base as the caller
        ''' computed them rather than deriving them from the table.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/corrigir_pagamento_venda", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function corrigir_pagamento_venda(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal wn_chaveretaguarda As Integer, ByVal wn_codvendatipo As Integer, ByVal wd_datafinanceiro As Date, ByVal tbFormas As System.Data.DataTable, ByVal wl_existeformasemcomissao As Boolean, ByVal wn_bccomissao As Single) As System.Data.DataTable
        
        ''' <summary>
        ''' Takes the payment table plus keys like corrigir_pagamento_venda, with
        ''' wn_codvendamovimento added and the commission fields dropped. It answers with a Boolean
        ''' instead of a DataTable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/corrigir_pagamento_outras", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function corrigir_pagamento_outras(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal wn_chaveretaguarda As Integer, ByVal wn_codvendatipo As Integer, ByVal wn_codvendamovimento As Integer, ByVal wd_datafinanceiro As Date, ByVal tbFormas As System.Data.DataTable) As Boolean
        
        ''' <summary>
        ''' Five Integers in a row, namely store, user, record key and seller, all interchangeable
        ''' to the compiler. Named arguments avoid silent swaps.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/corrigir_vendedor", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function corrigir_vendedor(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal wn_chaveretaguarda As Integer, ByVal wn_codvendedor As Integer) As Boolean
        
        ''' <summary>
        ''' One of four permission checks with identical signatures. The sale date goes as a Date,
        ''' so its time-of-day part goes too.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/liberar_corrigirdata", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function liberar_corrigirdata(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wd_datavenda As Date) As Boolean
        
        ''' <summary>
        ''' The new date applies to every row in tbCorrigirData in one request. A Boolean reply
        ''' cannot say which rows failed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/corrigir_data_multiplos", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function corrigir_data_multiplos(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal wd_datanova As Date, ByVal tbCorrigirData As System.Data.DataTable) As Boolean
        
        ''' <summary>
        ''' Another of the four identical permission checks. It pairs by name with
        ''' transferir_caixa_multiplos but does not carry that call's keys.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/liberar_transferircaixa", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function liberar_transferircaixa(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wd_datavenda As Date) As Boolean
        
        ''' <summary>
        ''' Moves every row in tbTransferirCaixa to the register given by wn_chavecaixa and the
        ''' wc_estacao String in one call. The single Boolean reply covers the whole batch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/transferir_caixa_multiplos", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function transferir_caixa_multiplos(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal wn_chavecaixa As Integer, ByVal wc_estacao As String, ByVal tbTransferirCaixa As System.Data.DataTable) As Boolean
        
        ''' <summary>
        ''' The last of the four permission checks that share store, sale date and a Boolean result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/liberar_cancelamento", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function liberar_cancelamento(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wd_datavenda As Date) As Boolean
        
        ''' <summary>
        ''' Adds origin and type codes to the permission inputs and returns a DataTable rather than
        ''' a Boolean, so the answer can carry more than yes or no.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/liberar_alteracao_restricao_dinheiro", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function liberar_alteracao_restricao_dinheiro(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wd_datavenda As Date, ByVal wn_codorigem As Integer, ByVal wn_codtipo As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' tbCodigos lists the codes to validate, and the Single amount applies to the whole coupon
        ''' rather than to each row.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmCB_ValidarCashBack", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmCB_ValidarCashBack(ByVal wn_registro As Integer, ByVal tbCodigos As System.Data.DataTable, ByVal wn_vldescontoefetivocupom As Single) As System.Data.DataTable
        
        ''' <summary>
        ''' Takes the same tbCodigos shape as the validation call. The same table built for
        ''' validation can be reused to reverse it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmCB_EstornoValidacao", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmCB_EstornoValidacao(ByVal wn_registro As Integer, ByVal tbCodigos As System.Data.DataTable) As System.Data.DataTable
        
        ''' <summary>
        ''' Per-customer lookup that returns one DataTable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/buscar_cashback_cliente", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function buscar_cashback_cliente(ByVal wn_registro As Integer, ByVal wn_codcliente As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' The phone number is a String sent as typed, and wn_tipomsg is an Integer whose values
        ''' are agreed outside this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CB_RegistrarNovaMensagem", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CB_RegistrarNovaMensagem(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_celular As String, ByVal wn_tipomsg As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' The day threshold is an Integer from the caller. The server applies whatever value is
        ''' sent, and the result is a DataSet of possibly several tables.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/buscar_cashback_vencido", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function buscar_cashback_vencido(ByVal wn_registro As Integer, ByVal wn_codcliente As Integer, ByVal wn_diasvencidoreativa As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' Sends a new validity in days as an Integer and a minimum percentage as a Single. Whether
        ''' 10 means ten percent or ten times is agreed outside this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CB_RenegociarCashback", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CB_RenegociarCashback(ByVal wn_registro As Integer, ByVal wn_codigocashback As Integer, ByVal wn_validadediasreativado As Integer, ByVal wn_percentualminreativado As Single) As System.Data.DataTable
        
        ''' <summary>
        ''' Customer data travels as one DataTable, so new and changed columns must match the
        ''' server's expectations. The reply is a DataTable from which callers read the result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmClientes_SalvarCadastro", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmClientes_SalvarCadastro(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codusuario As Integer, ByVal tbCliente As System.Data.DataTable) As System.Data.DataTable
        
        ''' <summary>
        ''' Part-name search String. Very short inputs can return large tables.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/buscar_cliente_nome", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function buscar_cliente_nome(ByVal wn_registro As Integer, ByVal wc_partenome As String) As System.Data.DataTable
        
        ''' <summary>
        ''' wn_top is an Integer that the caller chooses. The contract does not bound it, so large
        ''' values return large tables.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/buscar_compras_cliente", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function buscar_compras_cliente(ByVal wn_registro As Integer, ByVal wn_codcliente As Integer, ByVal wn_top As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Single customer key in, DataTable out. It has the same input shape as
        ''' excluir_cliente_LGPD apart from that call's extra String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/cliente_bloqueio_exclusao_LGPD", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function cliente_bloqueio_exclusao_LGPD(ByVal wn_registro As Integer, ByVal wn_codcli As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Pairs the customer key with a String, wc_chavenome. The server can use the two together
        ''' to confirm the target record before acting; the contract itself only transports them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/excluir_cliente_LGPD", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function excluir_cliente_LGPD(ByVal wn_registro As Integer, ByVal wn_codcli As Integer, ByVal wc_chavenome As String) As System.Data.DataTable
        
        ''' <summary>
        ''' Argument order is month, year, store. dsVenda_metas_loja_mes_ano takes the same three
        ''' Integers as store, month, year, so copying arguments between them positionally swaps the
        ''' store code with the month.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/dsCR_metas_loja", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function dsCR_metas_loja(ByVal wn_registro As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal wn_codloja As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Date range plus store, returning a DataSet. The SN and SN_Grupo variants below add a
        ''' Boolean and a group code on the end.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/dsComissoesPremios", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function dsComissoesPremios(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codloja As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' Date range plus store, returning one DataTable. Its SN variant adds wl_restricao.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/dsCR_vendas_vendedor_maiorvenda", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function dsCR_vendas_vendedor_maiorvenda(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codloja As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Order is store, month, year, unlike dsCR_metas_loja, which takes month, year, store. For
        ''' example, store 12 and month 3 passed in the wrong order would ask for store 3 in month
        ''' 12.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/dsVenda_metas_loja_mes_ano", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function dsVenda_metas_loja_mes_ano(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Same store, month, year order as the previous operation, with the store parameter named
        ''' wn_loja rather than wn_codloja. Both names must stay as the server expects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/dsVenda_metas_vendedor_loja_mes_ano", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function dsVenda_metas_vendedor_loja_mes_ano(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' One of four operations with identical parameters and return type. Only the Action
        ''' separates detailed from grouped, and per-store from network-wide.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/dsCR_melhores_modelos_DetalharCor", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function dsCR_melhores_modelos_DetalharCor(ByVal wn_registro As Integer, ByVal wn_cod_marca As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_loja As Integer, ByVal wn_tipoordem As Integer, ByVal wl_restricao As Boolean) As System.Data.DataTable
        
        ''' <summary>
        ''' Identical signature to the detailed variant; only the Action differs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/dsCR_melhores_modelos_AgruparCor", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function dsCR_melhores_modelos_AgruparCor(ByVal wn_registro As Integer, ByVal wn_cod_marca As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_loja As Integer, ByVal wn_tipoordem As Integer, ByVal wl_restricao As Boolean) As System.Data.DataTable
        
        ''' <summary>
        ''' Identical signature to the other three ranking operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/dsCR_melhores_modelos_DetalharCorRede", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function dsCR_melhores_modelos_DetalharCorRede(ByVal wn_registro As Integer, ByVal wn_cod_marca As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_loja As Integer, ByVal wn_tipoordem As Integer, ByVal wl_restricao As Boolean) As System.Data.DataTable
        
        ''' <summary>
        ''' The fourth identical ranking signature. Any parameter change has to be mirrored across
        ''' all four.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/dsCR_melhores_modelos_AgruparCorRede", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function dsCR_melhores_modelos_AgruparCorRede(ByVal wn_registro As Integer, ByVal wn_cod_marca As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_loja As Integer, ByVal wn_tipoordem As Integer, ByVal wl_restricao As Boolean) As System.Data.DataTable
        
        ''' <summary>
        ''' Extends dsCR_metas_loja's month, year, store order with wl_restricao and an Integer day
        ''' count. The first three still keep that order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/dsCR_metas_lojaSN", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function dsCR_metas_lojaSN(ByVal wn_registro As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal wn_codloja As Integer, ByVal wl_restricao As Boolean, ByVal wn_QtdDiasRelatorio As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' dsComissoesPremios plus wl_restricao, still returning a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/dsComissoesPremiosSN", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function dsComissoesPremiosSN(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codloja As Integer, ByVal wl_restricao As Boolean) As System.Data.DataSet
        
        ''' <summary>
        ''' Adds wn_codgrupo after the restriction flag of the SN variant, so existing positional
        ''' calls to that variant do not fit here unchanged.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/dsComissoesPremiosSN_Grupo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function dsComissoesPremiosSN_Grupo(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codloja As Integer, ByVal wl_restricao As Boolean, ByVal wn_codgrupo As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' dsCR_vendas_vendedor_maiorvenda with wl_restricao appended.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/dsCR_vendas_vendedor_maiorvendaSN", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function dsCR_vendas_vendedor_maiorvendaSN(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codloja As Integer, ByVal wl_restricao As Boolean) As System.Data.DataTable
        
        ''' <summary>
        ''' Contract number as a String, returning a DataSet. Leading zeros and formatting are
        ''' preserved exactly as the caller sends them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmCredCarregaContratoCrediario", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmCredCarregaContratoCrediario(ByVal wn_registro As Integer, ByVal wc_ncontrato As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Looks up by a document String and returns a single DataTable, where the contract-number
        ''' lookup returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmCredCarregaContratoCPF", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmCredCarregaContratoCPF(ByVal wn_registro As Integer, ByVal wc_cpf As String) As System.Data.DataTable
        
        ''' <summary>
        ''' Status is a bare Integer. frmCredStatusContrato_novo takes the same inputs plus a store
        ''' code, so old callers do not pass a store.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmCredStatusContrato", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmCredStatusContrato(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_status As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' wn_tipofiltro selects how wc_stringfiltro is read, so the same String can match
        ''' different fields depending on the mode.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmClientesCadastro_Filtrar", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmClientesCadastro_Filtrar(ByVal wn_registro As Integer, ByVal wn_tipofiltro As Integer, ByVal wc_stringfiltro As String) As System.Data.DataTable
        
        ''' <summary>
        ''' Customer key in, DataSet out, so contracts and their related rows can come back as
        ''' separate tables.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmCredCarregaContratosCliente", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmCredCarregaContratosCliente(ByVal wn_registro As Integer, ByVal wn_codcli As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' Single key in, DataTable out. The key is the Integer wn_codigo rather than a
        ''' contract-number String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmCredContratosDoAcordo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmCredContratosDoAcordo(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Customer plus store, returning a DataSet of open items.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmCredCarregaParcelasAbertoCliente", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmCredCarregaParcelasAbertoCliente(ByVal wn_registro As Integer, ByVal wn_codcli As Integer, ByVal wn_codigoloja As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes both contract number and document Strings plus wl_acordo. The caller may fill only
        ''' one String, and the other then travels as Nothing or empty.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmCredBuscarCodigoCliente", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmCredBuscarCodigoCliente(ByVal wn_registro As Integer, ByVal wc_ncontrato As String, ByVal wc_cpf As String, ByVal wl_acordo As Boolean) As System.Data.DataTable
        
        ''' <summary>
        ''' Has the same signature as frmCredEstornarParcelasBaixadas. Settling and reversing take
        ''' identical tables, so the Action alone decides the direction.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmCredBaixarParcela", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmCredBaixarParcela(ByVal wn_registro As Integer, ByVal tbParcela As System.Data.DataTable, ByVal tbContrato As System.Data.DataTable) As System.Data.DataTable
        
        ''' <summary>
        ''' Customer key in, DataSet out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmCredAcordosParaEfetivar", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmCredAcordosParaEfetivar(ByVal wn_registro As Integer, ByVal wn_codcli As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' One contract key, DataTable result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmCredEfetivarAcordoCaixa", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmCredEfetivarAcordoCaixa(ByVal wn_registro As Integer, ByVal wn_codigocontrato As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' frmCredStatusContrato with wn_codloja appended. Both remain on the contract, so callers
        ''' choose which one the server sees.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmCredStatusContrato_novo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmCredStatusContrato_novo(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_status As Integer, ByVal wn_codloja As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Takes a list of installments as a DataTable and returns a DataSet. An empty list is a
        ''' legal request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmCredCarregaParcelasBaixadas", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmCredCarregaParcelasBaixadas(ByVal wn_registro As Integer, ByVal tbListaParcelas As System.Data.DataTable) As System.Data.DataSet
        
        ''' <summary>
        ''' Identical inputs to frmCredBaixarParcela. Treat the two call sites carefully, since a
        ''' swap reverses the financial effect without a compile error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmCredEstornarParcelasBaixadas", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmCredEstornarParcelasBaixadas(ByVal wn_registro As Integer, ByVal tbParcela As System.Data.DataTable, ByVal tbContrato As System.Data.DataTable) As System.Data.DataTable
        
        ''' <summary>
        ''' Same signature as the transfer reference-data call; only the Action differs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/carregar_tabelas_basicas_defeitos_servidor", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function carregar_tabelas_basicas_defeitos_servidor(ByVal wn_registro As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' Same signature as carregar_transferencias_servidor: store, search mode and code. Code
        ''' shared between the two flows has to switch the operation, not the arguments.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/carregar_defeitos_servidor", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function carregar_defeitos_servidor(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_tipobusca As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' One-key lookup of defect items. It is the counterpart of
        ''' carregar_itens_transferencia_servidor.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/carregar_itens_defeito_servidor", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function carregar_itens_defeito_servidor(ByVal wn_registro As Integer, ByVal wn_coddefeito As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Like efetivar_transferencia_servidor, but it takes a single origin store and a wc_motivo
        ''' String, and returns a DataTable instead of an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/efetivar_defeito_servidor", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function efetivar_defeito_servidor(ByVal wn_registro As Integer, ByVal wc_operacao As String, ByVal wn_codigodefeito As Integer, ByVal wn_codigousuario As Integer, ByVal wn_lojaorigem As Integer, ByVal wc_motivo As String, ByVal tb As System.Data.DataTable) As System.Data.DataTable
        
        ''' <summary>
        ''' Two Booleans, wl_completa and wl_feitonaloja, sit next to each other and can be swapped
        ''' silently. tb is serialized regardless of the flags.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/efetivar_saida_defeito_servidor", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function efetivar_saida_defeito_servidor(ByVal wn_registro As Integer, ByVal wn_codigodefeito As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal wl_completa As Boolean, ByVal wl_feitonaloja As Boolean, ByVal tb As System.Data.DataTable, ByVal wn_LojaMovEstoque As Integer) As Boolean
        
        ''' <summary>
        ''' Same signature as excluir_transferencia_servidor.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/excluir_defeito_servidor", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function excluir_defeito_servidor(ByVal wn_registro As Integer, ByVal wn_codigodefeito As Integer) As Boolean
        
        ''' <summary>
        ''' The credit amount is a Single. For example, 1234567.89 arrives as 1234567.875. The
        ''' reason is a String that may be Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/efetivar_defeito_cliente", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function efetivar_defeito_cliente(ByVal wn_registro As Integer, ByVal wn_codigodefeito As Integer, ByVal wn_codcliente As Integer, ByVal wc_motivo As String, ByVal wn_valorcredito As Single) As Boolean
        
        ''' <summary>
        ''' Takes a record key and an Integer contact value and returns a DataTable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmDefeitosLoja_StatusAnalise", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmDefeitosLoja_StatusAnalise(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_contato As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Keyed by wn_codigodefeito, the same key used by the defect efetivar and excluir calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/buscar_buscar_credito_analise", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function buscar_buscar_credito_analise(ByVal wn_registro As Integer, ByVal wn_codigodefeito As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Adds wn_codlojauso next to an Integer status, two adjacent Integers that the compiler
        ''' will not tell apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmDefeitosLoja_StatusPagamento", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmDefeitosLoja_StatusPagamento(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_status As Integer, ByVal wn_codlojauso As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Model key in, DataSet out, which can hold several tables of related rows.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/dsDigital_digital_fotos_codmodelo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function dsDigital_digital_fotos_codmodelo(ByVal wn_registro As Integer, ByVal wn_codmodelo As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' Returns a bare Integer quantity for one product in one store. Whether a negative or
        ''' sentinel value is possible is not stated here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/consultar_estoque_produto_loja", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function consultar_estoque_produto_loja(ByVal wn_registro As Integer, ByVal wn_codproduto As Integer, ByVal wn_codloja As Integer) As Integer
        
        ''' <summary>
        ''' Has the same signature as consultar_estoque_transferencias; only the Action separates
        ''' them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/consultar_estoque", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function consultar_estoque(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' Identical inputs and return type to consultar_estoque.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/consultar_estoque_transferencias", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function consultar_estoque_transferencias(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' Sends a model and colour list for one store. It has the same signature as
        ''' carregar_estoque_modelocor_agrupado, which differs only in Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/carregar_estoque_modelocor", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function carregar_estoque_modelocor(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal tbModeloCor As System.Data.DataTable) As System.Data.DataTable
        
        ''' <summary>
        ''' Takes the same tbModeloCor table type as the two stock calls, but without a store. One
        ''' table built by the caller can feed all three.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/carregar_data_ultimo_recebimento", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function carregar_data_ultimo_recebimento(ByVal wn_registro As Integer, ByVal tbModeloCor As System.Data.DataTable) As System.Data.DataTable
        
        ''' <summary>
        ''' Identical signature to carregar_estoque_modelocor.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/carregar_estoque_modelocor_agrupado", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function carregar_estoque_modelocor_agrupado(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal tbModeloCor As System.Data.DataTable) As System.Data.DataTable
        
        ''' <summary>
        ''' Brand and store codes, two adjacent Integers that the compiler cannot tell apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/dsCR_estoque_por_marca_loja", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function dsCR_estoque_por_marca_loja(ByVal wn_registro As Integer, ByVal wn_cod_marca As Integer, ByVal wn_cod_loja As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Store code plus a product list table, returning a DataTable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/carregar_precoporloja_etiquetas", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function carregar_precoporloja_etiquetas(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal tbProdutos As System.Data.DataTable) As System.Data.DataTable
        
        ''' <summary>
        ''' Ten parameters, including issue and due dates and a Single amount. wn_idduplicidade is
        ''' an Integer supplied by the caller, and frmPDFuncionarioExcluirDuplicidade takes it
        ''' together with wn_lojalanca and wd_emissao.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmPDFuncionarioIncluir", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmPDFuncionarioIncluir(ByVal wn_registro As Integer, ByVal wn_codfunc As Integer, ByVal wn_codpd As Integer, ByVal wn_lojalanca As Integer, ByVal wd_emissao As Date, ByVal wd_vencimento As Date, ByVal wn_valor As Single, ByVal wc_obs As String, ByVal wn_codusuario As Integer, ByVal wn_idduplicidade As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Name search String, returning a DataTable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/buscar_funcionario", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function buscar_funcionario(ByVal wn_registro As Integer, ByVal wc_nome As String) As System.Data.DataTable
        
        ''' <summary>
        ''' wc_idPD is a String here, while the inclusion calls take the related code as the Integer
        ''' wn_codpd. Converting between them is the caller's job.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/dsFuncionario_Verba", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function dsFuncionario_Verba(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wc_idPD As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Nine parameters. Only the first amount and due date are sent, with wn_qtdparcelas as a
        ''' count, so any later instalment values are produced on the server. The amount is a
        ''' Single.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmPDFuncionarioIncluir_VM", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmPDFuncionarioIncluir_VM(ByVal wn_registro As Integer, ByVal wn_codfunc As Integer, ByVal wn_codpd As Integer, ByVal wn_lojalanca As Integer, ByVal wd_emissao As Date, ByVal wd_vencimento1 As Date, ByVal wn_valor1 As Single, ByVal wn_qtdparcelas As Integer, ByVal wc_obs As String) As System.Data.DataTable
        
        ''' <summary>
        ''' Returns a String from an Integer key. That String type matches the wc_codcancela
        ''' parameter taken by frmFuncionaroPD_cancelar and frmPD_GerarCancelamento.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/pegar_codigo_cancelamento", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function pegar_codigo_cancelamento(ByVal wn_registro As Integer, ByVal wn_chave As Integer) As String
        
        ''' <summary>
        ''' The String code comes before the Integer key here. frmPD_GerarCancelamento puts the key
        ''' first, so argument lists cannot be copied between them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmFuncionaroPD_cancelar", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmFuncionaroPD_cancelar(ByVal wn_registro As Integer, ByVal wc_codcancela As String, ByVal wn_chavefundpdfuncionario As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Store key only, returning the day's rows as a DataTable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmDespesasFuncionarioDia", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmDespesasFuncionarioDia(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Key, cancel code String and wn_grupovm. The same wn_grupovm also drives the other cancel
        ''' operation, which takes it alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmPD_GerarCancelamento", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmPD_GerarCancelamento(ByVal wn_registro As Integer, ByVal wn_chave As Integer, ByVal wc_codcancela As String, ByVal wn_grupovm As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' A Boolean with only the shared argument. A communication failure throws rather than
        ''' returning False.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmVerificarLiberacaoImpFuncionario", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmVerificarLiberacaoImpFuncionario(ByVal wn_registro As Integer) As Boolean
        
        ''' <summary>
        ''' wn_tipodata selects which date the range applies to, so the same two dates filter
        ''' different fields depending on that value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmCarregaPDFuncionario", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmCarregaPDFuncionario(ByVal wn_registro As Integer, ByVal wn_codfunc As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_tipodata As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Employee, entry code and date range, returning a DataTable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmLimitesVale", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmLimitesVale(ByVal wn_registro As Integer, ByVal wn_codfunc As Integer, ByVal wn_codpd As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date) As System.Data.DataTable
        
        ''' <summary>
        ''' Takes wn_grupovm alone, so every entry sharing that group value is in scope of one call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmFuncionaroPD_cancelarVelmerex", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmFuncionaroPD_cancelarVelmerex(ByVal wn_registro As Integer, ByVal wn_grupovm As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Twelve parameters. It adds the user, a Single total and wn_idduplicidade to the _VM
        ''' inputs. Both wn_valor1 and wn_valortotal are sent, so the server receives the caller's
        ''' total rather than computing it. Each amount is subject to float rounding.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmPDFuncionarioIncluir_VM_ContasPagar", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmPDFuncionarioIncluir_VM_ContasPagar(ByVal wn_registro As Integer, ByVal wn_codfunc As Integer, ByVal wn_codpd As Integer, ByVal wn_lojalanca As Integer, ByVal wd_emissao As Date, ByVal wd_vencimento1 As Date, ByVal wn_valor1 As Single, ByVal wn_qtdparcelas As Integer, ByVal wc_obs As String, ByVal wn_codusuario As Integer, ByVal wn_valortotal As Single, ByVal wn_idduplicidade As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Uses the same store, issue date and wn_idduplicidade values passed to the include calls.
        ''' Those three together identify what is removed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmPDFuncionarioExcluirDuplicidade", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmPDFuncionarioExcluirDuplicidade(ByVal wn_registro As Integer, ByVal wn_lojalanca As Integer, ByVal wd_emissao As Date, ByVal wn_idduplicidade As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Sends difference rows and model rows as two DataTables and returns a DataTable.
        ''' wn_LojaMovEstoque can differ from wn_codigoloja.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmInventario_efetivar_inventario_UmModelo_Servidor", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmInventario_efetivar_inventario_UmModelo_Servidor(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal tbDiferencas As System.Data.DataTable, ByVal tbModelos As System.Data.DataTable, ByVal wn_LojaMovEstoque As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Store plus product table, returning a DataTable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmMarketplace_PedidosLojas_Verificar", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmMarketplace_PedidosLojas_Verificar(ByVal wn_registro As Integer, ByVal wn_cod_loja As Integer, ByVal tbProdutos As System.Data.DataTable) As System.Data.DataTable
        
        ''' <summary>
        ''' tbPai and tbFilho carry header and child rows. The link between them exists only in
        ''' their column values, since two separate DataTables carry no DataRelation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmMP_GravarPedido", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmMP_GravarPedido(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_usuario As Integer, ByVal wn_codigocliente As Integer, ByVal tbPai As System.Data.DataTable, ByVal tbFilho As System.Data.DataTable) As System.Data.DataTable
        
        ''' <summary>
        ''' Takes only a Single order value, so, for example, 1234567.89 is checked as 1234567.875.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmMarketplace_PedidosLojas_VerificarFrete", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmMarketplace_PedidosLojas_VerificarFrete(ByVal wn_registro As Integer, ByVal wn_valorpedido As Single) As System.Data.DataTable
        
        ''' <summary>
        ''' Order and user keys, two adjacent Integers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmMP_CancelarPedido", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmMP_CancelarPedido(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer, ByVal wn_codusuario As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Store key in, DataSet out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmCarregarEmissaoNFE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmCarregarEmissaoNFE(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' Mixes a DataTable of customer data with a DataSet for the note. Both are serialized with
        ''' their schemas, which adds to the message size.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmNFE_Cliente", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmNFE_Cliente(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codusuario As Integer, ByVal tbCliente As System.Data.DataTable, ByVal dsNota As System.Data.DataSet) As System.Data.DataTable
        
        ''' <summary>
        ''' The note number comes before the store code, while dsPagar_TabelasGerais puts the store
        ''' first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/dsPagar_InformaNotaFiscal", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function dsPagar_InformaNotaFiscal(ByVal wn_registro As Integer, ByVal wn_nota As Integer, ByVal wn_cod_loja As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Seven parameters. The store and supplier come first, then the note number, a Single
        ''' amount, a Date and the access-key String. This amount is also subject to float rounding.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/dsPagar_TabelasGerais", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function dsPagar_TabelasGerais(ByVal wn_registro As Integer, ByVal wn_cod_loja As Integer, ByVal wn_cod_fornecedor As Integer, ByVal wn_nota As Integer, ByVal wn_valor As Single, ByVal wd_data As Date, ByVal wc_chaveacesso As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Has exactly the same parameters and return type as frmParcelamentoNota_SalvarNovo. Only
        ''' the Action decides which server path runs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmParcelamentoNota_Salvar", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmParcelamentoNota_Salvar(ByVal wn_registro As Integer, ByVal wn_cod_loja As Integer, ByVal wn_codusuario As Integer, ByVal tbCabecalho As System.Data.DataTable, ByVal tbTituloIncluir As System.Data.DataTable, ByVal tbPedido As System.Data.DataTable, ByVal tbRecebeCabec As System.Data.DataTable, ByVal wl_logforma As Boolean) As System.Data.DataTable
        
        ''' <summary>
        ''' The date range goes first and the store last, and it returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/frmNotasLancadas_filtro", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function frmNotasLancadas_filtro(ByVal wn_registro As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_cod_loja As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' Note-key lookup that returns a DataTable. It shares the wn_codnota input with
        ''' dsPagar_verifica_titulos_pagos and frmNotas_Excluir.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/dsPagar_Titulos", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function dsPagar_Titulos(ByVal wn_registro As Integer, ByVal wn_codnota As Integer) As System.Data.DataTable
        
    End Interface
    
End Namespace
