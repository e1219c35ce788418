Option Strict On
Option Explicit On


Namespace DalreNix.webAdmLordaNor
    
    ''' <summary>
    ''' Generated SOAP contract. ConfigurationName must match the contract attribute of the client
    ''' endpoint in the config file, or the channel cannot be built. Each Action is this Namespace
    ''' plus the operation name. Editing either breaks matching with the service. Regenerate from
    ''' the service description rather than hand-editing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://tempuriNV.org/", ConfigurationName:="webAdmLordaNor.AdmServiceNVSoap")>  _
    Public Interface AdmServiceNVSoap
        
        ''' <summary>
        ''' ReplyAction "*" accepts a reply with any action, so the reply action is never checked.
        ''' Only the request Action has to match the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/webvelmerex_criar_grupo_licencas", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webvelmerex_criar_grupo_licencas(ByVal wn_codigocliente As Integer, ByVal wn_qtd As Integer, ByVal wn_adm As Integer, ByVal wn_caixa As Integer, ByVal wn_pdv As Integer) As String
        
        ''' <summary>
        ''' Takes no arguments and returns a Boolean. If the endpoint cannot be reached, the WCF
        ''' channel raises a communication exception rather than returning False, so callers testing
        ''' connectivity must catch exceptions as well as check the result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/testar_conexao", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function testar_conexao() As Boolean
        
        ''' <summary>
        ''' With XmlSerializerFormat, each parameter name becomes the element name in the request
        ''' body. Renaming wc_licenca here, or any parameter below, changes the message the service
        ''' receives, even though callers still compile.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/webvelmerex_verifica_licenca_disponivel_loja", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webvelmerex_verifica_licenca_disponivel_loja(ByVal wc_licenca As String) As System.Data.DataTable
        
        ''' <summary>
        ''' All three parameters are String, so passing wc_estacao, wc_nlicenca and wc_maquina in
        ''' the wrong order still compiles. The service then receives the values under the wrong
        ''' elements.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/webvelmerex_confirma_licenca_loja", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webvelmerex_confirma_licenca_loja(ByVal wc_estacao As String, ByVal wc_nlicenca As String, ByVal wc_maquina As String) As Boolean
        
        ''' <summary>
        ''' Has the same String-in, DataTable-out signature as the _loja variant above. Only the
        ''' Action tells the two apart, so calling the wrong one fails silently at compile time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/webvelmerex_verifica_licenca_disponivel", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webvelmerex_verifica_licenca_disponivel(ByVal wc_licenca As String) As System.Data.DataTable
        
        ''' <summary>
        ''' Same signature and Action prefix as the _loja variant above. The two differ only by
        ''' Action, so swapping them still compiles and calls the other operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/webvelmerex_confirma_licenca", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webvelmerex_confirma_licenca(ByVal wc_estacao As String, ByVal wc_nlicenca As String, ByVal wc_maquina As String) As Boolean
        
        ''' <summary>
        ''' Third operation with the same three-String signature as the two confirma operations.
        ''' Argument order is the same trap, and only the Action selects which service operation
        ''' runs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/webvelmerex_atualiza_licenca", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webvelmerex_atualiza_licenca(ByVal wc_estacao As String, ByVal wc_nlicenca As String, ByVal wc_maquina As String) As Boolean
        
        ''' <summary>
        ''' The argument is an Integer value type, so it is never Nothing. A zero is sent as a
        ''' literal 0, not omitted.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/webvelmerex_validacao_cliente", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webvelmerex_validacao_cliente(ByVal wn_codigocliente As Integer) As Boolean
        
        ''' <summary>
        ''' Mixes an Integer and a String. The String goes into the wc_nlicenca element, matching
        ''' the parameter name used by the licence operations above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/webvelmerex_ativacao_retaguarda", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webvelmerex_ativacao_retaguarda(ByVal wn_codigocliente As Integer, ByVal wc_nlicenca As String) As Boolean
        
        ''' <summary>
        ''' Takes two Integers and then two Strings, so swapping within a pair still compiles. The
        ''' reply DataTable is rebuilt on the client by XmlSerializer through DataTable's own XML
        ''' support.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/webvelmerex_ativacao_loja", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webvelmerex_ativacao_loja(ByVal wn_codigocliente As Integer, ByVal wn_codigoloja As Integer, ByVal wc_nlicenca As String, ByVal wc_fantasia As String) As System.Data.DataTable
        
        ''' <summary>
        ''' The (Integer, Integer) pair wn_codigocliente, wn_codigoloja is shared with fechar_loja
        ''' and licencas_liberar_todas below. Only this one returns a DataTable rather than a
        ''' Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/webvelmerex_licencas_da_loja", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webvelmerex_licencas_da_loja(ByVal wn_codigocliente As Integer, ByVal wn_codigoloja As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Same parameters as licencas_da_loja and licencas_liberar_todas. A Boolean result only
        ''' reports what the service returned; a SOAP fault from the service surfaces as a
        ''' FaultException instead of False.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/webvelmerex_fechar_loja", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webvelmerex_fechar_loja(ByVal wn_codigocliente As Integer, ByVal wn_codigoloja As Integer) As Boolean
        
        ''' <summary>
        ''' Has the same Integer-to-Boolean signature as aprovar_licenca below. The two are
        ''' interchangeable to the compiler and differ only by Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/webvelmerex_cancelar_licenca", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webvelmerex_cancelar_licenca(ByVal wn_codigolicenca As Integer) As Boolean
        
        ''' <summary>
        ''' Its parameter name wn_codigolicenca matches cancelar_licenca, so both send the same
        ''' request element name under different Actions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/webvelmerex_aprovar_licenca", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webvelmerex_aprovar_licenca(ByVal wn_codigolicenca As Integer) As Boolean
        
        ''' <summary>
        ''' Same (Integer, Integer) parameters as fechar_loja. The Boolean reply is the only result
        ''' the client gets back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/webvelmerex_licencas_liberar_todas", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webvelmerex_licencas_liberar_todas(ByVal wn_codigocliente As Integer, ByVal wn_codigoloja As Integer) As Boolean
        
        ''' <summary>
        ''' Both arguments are Integer, so swapping wn_registro and wn_auxsenha compiles. This and
        ''' webvelmerex_criar_grupo_licencas are the only operations returning a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/webvelmerex_auxiliarsenha", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webvelmerex_auxiliarsenha(ByVal wn_registro As Integer, ByVal wn_auxsenha As Integer) As String
        
        ''' <summary>
        ''' Takes the same single wc_ncm String as verifica_ncm_tributos below but returns only a
        ''' Boolean. The tributos variant returns a DataTable for the same input.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/webvelmerex_verifica_ncm", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webvelmerex_verifica_ncm(ByVal wc_ncm As String) As Boolean
        
        ''' <summary>
        ''' Single-value counterpart of verifica_lista_ncm. It sends one String instead of a whole
        ''' table, so no TableName requirement applies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/webvelmerex_verifica_ncm_tributos", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webvelmerex_verifica_ncm_tributos(ByVal wc_ncm As String) As System.Data.DataTable
        
        ''' <summary>
        ''' The table is written with XmlSerializer, so it needs a TableName. An unnamed DataTable
        ''' throws during serialization, before any request is sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/webvelmerex_verifica_lista_ncm", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webvelmerex_verifica_lista_ncm(ByVal tbNCM As System.Data.DataTable) As System.Data.DataTable
        
        ''' <summary>
        ''' Returns a DataSet rather than a DataTable, so the reply can carry several tables. Read
        ''' tables by name, not by assuming a single one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/webvelmerex_verifica_lista_ncm_impostos", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webvelmerex_verifica_lista_ncm_impostos(ByVal tbNCM As System.Data.DataTable) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes no arguments. The request body is an empty wrapper element, and all data comes
        ''' back in the returned DataTable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/webvelmerex_etiquetasclientes", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webvelmerex_etiquetasclientes() As System.Data.DataTable
        
        ''' <summary>
        ''' The Action has no webvelmerex_ prefix, like testar_conexao. Because each Action is the
        ''' namespace plus the exact operation name, adding the prefix would target a different
        ''' operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/verificar_sigla_ok", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function verificar_sigla_ok(ByVal wn_registro As Integer, ByVal wc_sigla As String) As System.Data.DataTable
        
        ''' <summary>
        ''' The client-specific form of testar_conexao. A channel failure still raises an exception
        ''' rather than returning False, and wn_registro is sent under the same element name as in
        ''' auxiliarsenha and verificar_sigla_ok.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/testar_conexao_cliente", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function testar_conexao_cliente(ByVal wn_registro As Integer) As Boolean
        
    End Interface
    
End Namespace
