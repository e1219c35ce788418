' Client proxy for the AdmServiceNVSoap SOAP service, built on WCF's ClientBase. Each constructor
' chooses where the binding and endpoint address come from, and each operation forwards its
' arguments unchanged to MyBase.Channel and returns the service's reply as is. No state is kept
' here beyond what ClientBase holds, so the channel opens on the first call and a communication
' failure surfaces as an exception from that call rather than as a False or Nothing result. The
' operations cover license groups and license checks, store activation, NCM lookups and connection
' tests.
Namespace DalreNix.webAdmLordaNor

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class AdmServiceNVSoapClient
        Inherits System.ServiceModel.ClientBase(Of DalreNix.webAdmLordaNor.AdmServiceNVSoap)
        Implements DalreNix.webAdmLordaNor.AdmServiceNVSoap

        ''' <summary>
        ''' Uses the one client endpoint configured for AdmServiceNVSoap in the application
        ''' configuration; ClientBase throws if none or more than one endpoint matches the contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Takes both binding and address from the named endpoint element in configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Same named endpoint, but this string address replaces the configured one, so another
        ''' server can be reached without editing configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Bypasses configuration entirely; the caller builds the binding and address in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' The four Integers after the client code are positional, so swapping two of them still
        ''' compiles and is sent without complaint; the String reply comes back exactly as the
        ''' service wrote it.
        ''' </summary>
        Public Function webvelmerex_criar_grupo_licencas(ByVal wn_codigocliente As Integer, ByVal wn_qtd As Integer, ByVal wn_adm As Integer, ByVal wn_caixa As Integer, ByVal wn_pdv As Integer) As String Implements DalreNix.webAdmLordaNor.AdmServiceNVSoap.webvelmerex_criar_grupo_licencas
            Return MyBase.Channel.webvelmerex_criar_grupo_licencas(wn_codigocliente, wn_qtd, wn_adm, wn_caixa, wn_pdv)
        End Function

        ''' <summary>
        ''' True only shows that the call returned; an unreachable service makes Channel throw
        ''' instead of returning False, so callers need a Try block around this check.
        ''' </summary>
        Public Function testar_conexao() As Boolean Implements DalreNix.webAdmLordaNor.AdmServiceNVSoap.testar_conexao
            Return MyBase.Channel.testar_conexao
        End Function

        ''' <summary>
        ''' Store-level counterpart of webvelmerex_verifica_licenca_disponivel; the columns of the
        ''' returned table, and what an empty table means, are decided by the service.
        ''' </summary>
        Public Function webvelmerex_verifica_licenca_disponivel_loja(ByVal wc_licenca As String) As System.Data.DataTable Implements DalreNix.webAdmLordaNor.AdmServiceNVSoap.webvelmerex_verifica_licenca_disponivel_loja
            Return MyBase.Channel.webvelmerex_verifica_licenca_disponivel_loja(wc_licenca)
        End Function

        ''' <summary>
        ''' Argument order is station, license number, machine; all three are Strings, so the
        ''' compiler cannot catch a swap.
        ''' </summary>
        Public Function webvelmerex_confirma_licenca_loja(ByVal wc_estacao As String, ByVal wc_nlicenca As String, ByVal wc_maquina As String) As Boolean Implements DalreNix.webAdmLordaNor.AdmServiceNVSoap.webvelmerex_confirma_licenca_loja
            Return MyBase.Channel.webvelmerex_confirma_licenca_loja(wc_estacao, wc_nlicenca, wc_maquina)
        End Function

        Public Function webvelmerex_verifica_licenca_disponivel(ByVal wc_licenca As String) As System.Data.DataTable Implements DalreNix.webAdmLordaNor.AdmServiceNVSoap.webvelmerex_verifica_licenca_disponivel
            Return MyBase.Channel.webvelmerex_verifica_licenca_disponivel(wc_licenca)
        End Function

        Public Function webvelmerex_confirma_licenca(ByVal wc_estacao As String, ByVal wc_nlicenca As String, ByVal wc_maquina As String) As Boolean Implements DalreNix.webAdmLordaNor.AdmServiceNVSoap.webvelmerex_confirma_licenca
            Return MyBase.Channel.webvelmerex_confirma_licenca(wc_estacao, wc_nlicenca, wc_maquina)
        End Function

        ''' <summary>
        ''' Same argument order as webvelmerex_confirma_licenca, and a mix-up is equally
        ''' undetectable.
        ''' </summary>
        Public Function webvelmerex_atualiza_licenca(ByVal wc_estacao As String, ByVal wc_nlicenca As String, ByVal wc_maquina As String) As Boolean Implements DalreNix.webAdmLordaNor.AdmServiceNVSoap.webvelmerex_atualiza_licenca
            Return MyBase.Channel.webvelmerex_atualiza_licenca(wc_estacao, wc_nlicenca, wc_maquina)
        End Function

        Public Function webvelmerex_validacao_cliente(ByVal wn_codigocliente As Integer) As Boolean Implements DalreNix.webAdmLordaNor.AdmServiceNVSoap.webvelmerex_validacao_cliente
            Return MyBase.Channel.webvelmerex_validacao_cliente(wn_codigocliente)
        End Function

        ''' <summary>
        ''' Back-office activation answers with a Boolean, whereas store activation below returns a
        ''' DataTable.
        ''' </summary>
        Public Function webvelmerex_ativacao_retaguarda(ByVal wn_codigocliente As Integer, ByVal wc_nlicenca As String) As Boolean Implements DalreNix.webAdmLordaNor.AdmServiceNVSoap.webvelmerex_ativacao_retaguarda
            Return MyBase.Channel.webvelmerex_ativacao_retaguarda(wn_codigocliente, wc_nlicenca)
        End Function

        ''' <summary>
        ''' The license string and the display name are both Strings placed side by side, so their
        ''' order must match the service exactly.
        ''' </summary>
        Public Function webvelmerex_ativacao_loja(ByVal wn_codigocliente As Integer, ByVal wn_codigoloja As Integer, ByVal wc_nlicenca As String, ByVal wc_fantasia As String) As System.Data.DataTable Implements DalreNix.webAdmLordaNor.AdmServiceNVSoap.webvelmerex_ativacao_loja
            Return MyBase.Channel.webvelmerex_ativacao_loja(wn_codigocliente, wn_codigoloja, wc_nlicenca, wc_fantasia)
        End Function

        Public Function webvelmerex_licencas_da_loja(ByVal wn_codigocliente As Integer, ByVal wn_codigoloja As Integer) As System.Data.DataTable Implements DalreNix.webAdmLordaNor.AdmServiceNVSoap.webvelmerex_licencas_da_loja
            Return MyBase.Channel.webvelmerex_licencas_da_loja(wn_codigocliente, wn_codigoloja)
        End Function

        Public Function webvelmerex_fechar_loja(ByVal wn_codigocliente As Integer, ByVal wn_codigoloja As Integer) As Boolean Implements DalreNix.webAdmLordaNor.AdmServiceNVSoap.webvelmerex_fechar_loja
            Return MyBase.Channel.webvelmerex_fechar_loja(wn_codigocliente, wn_codigoloja)
        End Function

        ''' <summary>
        ''' Identified by the numeric license code, not by the license string that the confirm and
        ''' update calls take.
        ''' </summary>
        Public Function webvelmerex_cancelar_licenca(ByVal wn_codigolicenca As Integer) As Boolean Implements DalreNix.webAdmLordaNor.AdmServiceNVSoap.webvelmerex_cancelar_licenca
            Return MyBase.Channel.webvelmerex_cancelar_licenca(wn_codigolicenca)
        End Function

        Public Function webvelmerex_aprovar_licenca(ByVal wn_codigolicenca As Integer) As Boolean Implements DalreNix.webAdmLordaNor.AdmServiceNVSoap.webvelmerex_aprovar_licenca
            Return MyBase.Channel.webvelmerex_aprovar_licenca(wn_codigolicenca)
        End Function

        ''' <summary>
        ''' Scoped by both client and store codes; the Boolean is whatever the service reports.
        ''' </summary>
        Public Function webvelmerex_licencas_liberar_todas(ByVal wn_codigocliente As Integer, ByVal wn_codigoloja As Integer) As Boolean Implements DalreNix.webAdmLordaNor.AdmServiceNVSoap.webvelmerex_licencas_liberar_todas
            Return MyBase.Channel.webvelmerex_licencas_liberar_todas(wn_codigocliente, wn_codigoloja)
        End Function

        Public Function webvelmerex_auxiliarsenha(ByVal wn_registro As Integer, ByVal wn_auxsenha As Integer) As String Implements DalreNix.webAdmLordaNor.AdmServiceNVSoap.webvelmerex_auxiliarsenha
            Return MyBase.Channel.webvelmerex_auxiliarsenha(wn_registro, wn_auxsenha)
        End Function

        Public Function webvelmerex_verifica_ncm(ByVal wc_ncm As String) As Boolean Implements DalreNix.webAdmLordaNor.AdmServiceNVSoap.webvelmerex_verifica_ncm
            Return MyBase.Channel.webvelmerex_verifica_ncm(wc_ncm)
        End Function

        Public Function webvelmerex_verifica_ncm_tributos(ByVal wc_ncm As String) As System.Data.DataTable Implements DalreNix.webAdmLordaNor.AdmServiceNVSoap.webvelmerex_verifica_ncm_tributos
            Return MyBase.Channel.webvelmerex_verifica_ncm_tributos(wc_ncm)
        End Function

        ''' <summary>
        ''' The whole tbNCM table is serialized into the request and a table comes back, so very
        ''' long lists enlarge both messages and a large reply can exceed the binding's maximum
        ''' received message size.
        ''' </summary>
        Public Function webvelmerex_verifica_lista_ncm(ByVal tbNCM As System.Data.DataTable) As System.Data.DataTable Implements DalreNix.webAdmLordaNor.AdmServiceNVSoap.webvelmerex_verifica_lista_ncm
            Return MyBase.Channel.webvelmerex_verifica_lista_ncm(tbNCM)
        End Function

        ''' <summary>
        ''' Same input as webvelmerex_verifica_lista_ncm but returns a DataSet, so one reply can
        ''' carry several tables.
        ''' </summary>
        Public Function webvelmerex_verifica_lista_ncm_impostos(ByVal tbNCM As System.Data.DataTable) As System.Data.DataSet Implements DalreNix.webAdmLordaNor.AdmServiceNVSoap.webvelmerex_verifica_lista_ncm_impostos
            Return MyBase.Channel.webvelmerex_verifica_lista_ncm_impostos(tbNCM)
        End Function

        Public Function webvelmerex_etiquetasclientes() As System.Data.DataTable Implements DalreNix.webAdmLordaNor.AdmServiceNVSoap.webvelmerex_etiquetasclientes
            Return MyBase.Channel.webvelmerex_etiquetasclientes
        End Function

        ''' <summary>
        ''' Returns a DataTable, not a Boolean; callers must read its content to decide whether the
        ''' acronym is accepted.
        ''' </summary>
        Public Function verificar_sigla_ok(ByVal wn_registro As Integer, ByVal wc_sigla As String) As System.Data.DataTable Implements DalreNix.webAdmLordaNor.AdmServiceNVSoap.verificar_sigla_ok
            Return MyBase.Channel.verificar_sigla_ok(wn_registro, wc_sigla)
        End Function

        ''' <summary>
        ''' Per-client variant of testar_conexao keyed by wn_registro, with the same exception
        ''' behavior when the service cannot be reached.
        ''' </summary>
        Public Function testar_conexao_cliente(ByVal wn_registro As Integer) As Boolean Implements DalreNix.webAdmLordaNor.AdmServiceNVSoap.testar_conexao_cliente
            Return MyBase.Channel.testar_conexao_cliente(wn_registro)
        End Function
    End Class
End Namespace
