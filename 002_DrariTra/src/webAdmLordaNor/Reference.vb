Option Strict On
Option Explicit On

Namespace webAdmLordaNor
    
    ''' <summary>
    ''' Service contract for the remote SOAP administration endpoint. ConfigurationName is the
    ''' contract name the client endpoint entry in the application configuration must use. Every
    ''' operation uses XmlSerializer formatting, so DataTable arguments and results travel as XML
    ''' together with their schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://tempuriNV.org/", ConfigurationName:="webAdmLordaNor.AdmServiceNVSoap")>  _
    Public Interface AdmServiceNVSoap
        
        ''' <summary>
        ''' The Action string is sent as the SOAP action and must match the service operation
        ''' exactly. ReplyAction "*" accepts a reply carrying any action. SupportFaults makes
        ''' service-side faults arrive as FaultException rather than generic communication errors.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/testar_conexao", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function testar_conexao() As Boolean
        
        ''' <summary>
        ''' The returned DataTable is rebuilt from the schema the service sends, so its column names
        ''' and types are decided remotely; callers should look columns up by those names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/webvelmerex_verifica_licenca_disponivel_loja", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webvelmerex_verifica_licenca_disponivel_loja(ByVal wc_licenca As String) As System.Data.DataTable
        
        ''' <summary>
        ''' In the wrapped SOAP body the three strings are matched by parameter name, not position,
        ''' so renaming a parameter here changes the message the service receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/webvelmerex_confirma_licenca_loja", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webvelmerex_confirma_licenca_loja(ByVal wc_estacao As String, ByVal wc_nlicenca As String, ByVal wc_maquina As String) As Boolean
        
        ''' <summary>
        ''' The signature matches the store variant above, but the Action string differs, so the
        ''' service treats the two as separate operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/webvelmerex_verifica_licenca_disponivel", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webvelmerex_verifica_licenca_disponivel(ByVal wc_licenca As String) As System.Data.DataTable
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/webvelmerex_confirma_licenca", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webvelmerex_confirma_licenca(ByVal wc_estacao As String, ByVal wc_nlicenca As String, ByVal wc_maquina As String) As Boolean
        
        ''' <summary>
        ''' This shares the three-string shape of both confirm operations; only the Action string
        ''' decides which server operation runs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/webvelmerex_atualiza_licenca", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webvelmerex_atualiza_licenca(ByVal wc_estacao As String, ByVal wc_nlicenca As String, ByVal wc_maquina As String) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/webvelmerex_validacao_cliente", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webvelmerex_validacao_cliente(ByVal wn_codigocliente As Integer) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/webvelmerex_ativacao_retaguarda", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webvelmerex_ativacao_retaguarda(ByVal wn_codigocliente As Integer, ByVal wc_nlicenca As String) As Boolean
        
        ''' <summary>
        ''' Takes four arguments and returns a DataTable whose schema comes from the service, as
        ''' with the other table-returning operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/webvelmerex_ativacao_loja", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webvelmerex_ativacao_loja(ByVal wn_codigocliente As Integer, ByVal wn_codigoloja As Integer, ByVal wc_nlicenca As String, ByVal wc_fantasia As String) As System.Data.DataTable
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/webvelmerex_licencas_da_loja", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webvelmerex_licencas_da_loja(ByVal wn_codigocliente As Integer, ByVal wn_codigoloja As Integer) As System.Data.DataTable
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/webvelmerex_fechar_loja", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webvelmerex_fechar_loja(ByVal wn_codigocliente As Integer, ByVal wn_codigoloja As Integer) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/webvelmerex_cancelar_licenca", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webvelmerex_cancelar_licenca(ByVal wn_codigolicenca As Integer) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/webvelmerex_aprovar_licenca", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webvelmerex_aprovar_licenca(ByVal wn_codigolicenca As Integer) As Boolean
        
        ''' <summary>
        ''' This is the only operation here that returns a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/webvelmerex_auxiliarsenha", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webvelmerex_auxiliarsenha(ByVal wn_registro As Integer, ByVal wn_auxsenha As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/webvelmerex_verifica_ncm", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webvelmerex_verifica_ncm(ByVal wc_ncm As String) As Boolean
        
        ''' <summary>
        ''' The argument table is serialized with its schema before sending, and a DataTable with no
        ''' TableName set cannot be serialized; criar_tabela always names the tables it creates.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/webvelmerex_verifica_lista_ncm", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webvelmerex_verifica_lista_ncm(ByVal tbNCM As System.Data.DataTable) As System.Data.DataTable
        
        ''' <summary>
        ''' The reply table follows the same schema rule as the other table results.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/verificar_sigla_ok", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function verificar_sigla_ok(ByVal wn_registro As Integer, ByVal wc_sigla As String) As System.Data.DataTable
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuriNV.org/testar_conexao_cliente", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function testar_conexao_cliente(ByVal wn_registro As Integer) As Boolean
        
    End Interface
    
    ''' <summary>
    ''' Proxy built on ClientBase. Every call is a synchronous request that blocks until the reply
    ''' arrives or the binding timeout expires. Once the channel faults after an error, this
    ''' instance cannot make further calls and a new client must be created; Close or Abort releases
    ''' the channel.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class AdmServiceNVSoapClient
        Inherits System.ServiceModel.ClientBase(Of DrariTra.webAdmLordaNor.AdmServiceNVSoap)
        Implements DrariTra.webAdmLordaNor.AdmServiceNVSoap
        
        ''' <summary>
        ''' Uses the one endpoint configured for this contract. Construction throws if the
        ''' configuration has none or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the endpoint entry by its name, which is needed when several entries for this
        ''' contract exist in the configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Binding and behaviours come from the named entry, but the address is replaced; the
        ''' string must be an absolute URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The same as the previous constructor, but it takes an already built EndpointAddress.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client from code alone and ignores the configuration file. The binding's
        ''' timeouts and message limits are therefore whatever the caller sets, including the
        ''' default 65,536-byte cap on received messages, which large DataTable replies can exceed.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Each method forwards straight to the channel with no retry or catch. Network problems
        ''' surface in the caller as CommunicationException or TimeoutException, and service faults
        ''' surface as FaultException.
        ''' </summary>
        Public Function testar_conexao() As Boolean Implements DrariTra.webAdmLordaNor.AdmServiceNVSoap.testar_conexao
            Return MyBase.Channel.testar_conexao
        End Function
        
        ''' <summary>
        ''' The channel is created and opened on first access, so the first call of a new client
        ''' pays the connection setup and reports any failure to reach the service.
        ''' </summary>
        Public Function webvelmerex_verifica_licenca_disponivel_loja(ByVal wc_licenca As String) As System.Data.DataTable Implements DrariTra.webAdmLordaNor.AdmServiceNVSoap.webvelmerex_verifica_licenca_disponivel_loja
            Return MyBase.Channel.webvelmerex_verifica_licenca_disponivel_loja(wc_licenca)
        End Function
        
        ''' <summary>
        ''' The arguments are passed in the contract's order. The Boolean comes from the reply body,
        ''' and a transport failure raises an exception instead of returning False.
        ''' </summary>
        Public Function webvelmerex_confirma_licenca_loja(ByVal wc_estacao As String, ByVal wc_nlicenca As String, ByVal wc_maquina As String) As Boolean Implements DrariTra.webAdmLordaNor.AdmServiceNVSoap.webvelmerex_confirma_licenca_loja
            Return MyBase.Channel.webvelmerex_confirma_licenca_loja(wc_estacao, wc_nlicenca, wc_maquina)
        End Function
        
        Public Function webvelmerex_verifica_licenca_disponivel(ByVal wc_licenca As String) As System.Data.DataTable Implements DrariTra.webAdmLordaNor.AdmServiceNVSoap.webvelmerex_verifica_licenca_disponivel
            Return MyBase.Channel.webvelmerex_verifica_licenca_disponivel(wc_licenca)
        End Function
        
        Public Function webvelmerex_confirma_licenca(ByVal wc_estacao As String, ByVal wc_nlicenca As String, ByVal wc_maquina As String) As Boolean Implements DrariTra.webAdmLordaNor.AdmServiceNVSoap.webvelmerex_confirma_licenca
            Return MyBase.Channel.webvelmerex_confirma_licenca(wc_estacao, wc_nlicenca, wc_maquina)
        End Function
        
        Public Function webvelmerex_atualiza_licenca(ByVal wc_estacao As String, ByVal wc_nlicenca As String, ByVal wc_maquina As String) As Boolean Implements DrariTra.webAdmLordaNor.AdmServiceNVSoap.webvelmerex_atualiza_licenca
            Return MyBase.Channel.webvelmerex_atualiza_licenca(wc_estacao, wc_nlicenca, wc_maquina)
        End Function
        
        ''' <summary>
        ''' A False result is the service's answer; a failed call throws instead, so the two cases
        ''' never look alike to the caller.
        ''' </summary>
        Public Function webvelmerex_validacao_cliente(ByVal wn_codigocliente As Integer) As Boolean Implements DrariTra.webAdmLordaNor.AdmServiceNVSoap.webvelmerex_validacao_cliente
            Return MyBase.Channel.webvelmerex_validacao_cliente(wn_codigocliente)
        End Function
        
        Public Function webvelmerex_ativacao_retaguarda(ByVal wn_codigocliente As Integer, ByVal wc_nlicenca As String) As Boolean Implements DrariTra.webAdmLordaNor.AdmServiceNVSoap.webvelmerex_ativacao_retaguarda
            Return MyBase.Channel.webvelmerex_ativacao_retaguarda(wn_codigocliente, wc_nlicenca)
        End Function
        
        ''' <summary>
        ''' The DataTable is produced by deserializing the reply, so every call returns a new table
        ''' instance rather than a shared one.
        ''' </summary>
        Public Function webvelmerex_ativacao_loja(ByVal wn_codigocliente As Integer, ByVal wn_codigoloja As Integer, ByVal wc_nlicenca As String, ByVal wc_fantasia As String) As System.Data.DataTable Implements DrariTra.webAdmLordaNor.AdmServiceNVSoap.webvelmerex_ativacao_loja
            Return MyBase.Channel.webvelmerex_ativacao_loja(wn_codigocliente, wn_codigoloja, wc_nlicenca, wc_fantasia)
        End Function
        
        Public Function webvelmerex_licencas_da_loja(ByVal wn_codigocliente As Integer, ByVal wn_codigoloja As Integer) As System.Data.DataTable Implements DrariTra.webAdmLordaNor.AdmServiceNVSoap.webvelmerex_licencas_da_loja
            Return MyBase.Channel.webvelmerex_licencas_da_loja(wn_codigocliente, wn_codigoloja)
        End Function
        
        Public Function webvelmerex_fechar_loja(ByVal wn_codigocliente As Integer, ByVal wn_codigoloja As Integer) As Boolean Implements DrariTra.webAdmLordaNor.AdmServiceNVSoap.webvelmerex_fechar_loja
            Return MyBase.Channel.webvelmerex_fechar_loja(wn_codigocliente, wn_codigoloja)
        End Function
        
        Public Function webvelmerex_cancelar_licenca(ByVal wn_codigolicenca As Integer) As Boolean Implements DrariTra.webAdmLordaNor.AdmServiceNVSoap.webvelmerex_cancelar_licenca
            Return MyBase.Channel.webvelmerex_cancelar_licenca(wn_codigolicenca)
        End Function
        
        Public Function webvelmerex_aprovar_licenca(ByVal wn_codigolicenca As Integer) As Boolean Implements DrariTra.webAdmLordaNor.AdmServiceNVSoap.webvelmerex_aprovar_licenca
            Return MyBase.Channel.webvelmerex_aprovar_licenca(wn_codigolicenca)
        End Function
        
        ''' <summary>
        ''' The string comes back exactly as the service sent it; this method does no conversion.
        ''' </summary>
        Public Function webvelmerex_auxiliarsenha(ByVal wn_registro As Integer, ByVal wn_auxsenha As Integer) As String Implements DrariTra.webAdmLordaNor.AdmServiceNVSoap.webvelmerex_auxiliarsenha
            Return MyBase.Channel.webvelmerex_auxiliarsenha(wn_registro, wn_auxsenha)
        End Function
        
        Public Function webvelmerex_verifica_ncm(ByVal wc_ncm As String) As Boolean Implements DrariTra.webAdmLordaNor.AdmServiceNVSoap.webvelmerex_verifica_ncm
            Return MyBase.Channel.webvelmerex_verifica_ncm(wc_ncm)
        End Function
        
        ''' <summary>
        ''' tbNCM is serialized before anything is sent, so a table that cannot be serialized fails
        ''' here without reaching the network.
        ''' </summary>
        Public Function webvelmerex_verifica_lista_ncm(ByVal tbNCM As System.Data.DataTable) As System.Data.DataTable Implements DrariTra.webAdmLordaNor.AdmServiceNVSoap.webvelmerex_verifica_lista_ncm
            Return MyBase.Channel.webvelmerex_verifica_lista_ncm(tbNCM)
        End Function
        
        Public Function verificar_sigla_ok(ByVal wn_registro As Integer, ByVal wc_sigla As String) As System.Data.DataTable Implements DrariTra.webAdmLordaNor.AdmServiceNVSoap.verificar_sigla_ok
            Return MyBase.Channel.verificar_sigla_ok(wn_registro, wc_sigla)
        End Function
        
        ''' <summary>
        ''' Like every other method, this one opens the channel if needed and blocks until the reply
        ''' or the timeout.
        ''' </summary>
        Public Function testar_conexao_cliente(ByVal wn_registro As Integer) As Boolean Implements DrariTra.webAdmLordaNor.AdmServiceNVSoap.testar_conexao_cliente
            Return MyBase.Channel.testar_conexao_cliente(wn_registro)
        End Function
    End Class
End Namespace
