' Client proxy for the ServiceSoap service on WCF's ClientBase, exposing a single lookup
' operation. The constructors offer the usual ClientBase choices between configured and explicit
' binding and address, and consulta_cep forwards its three Integers through MyBase.Channel,
' returning the service's DataSet unchanged.
Namespace DalreNix.webdne

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ServiceSoapClient
        Inherits System.ServiceModel.ClientBase(Of DalreNix.webdne.ServiceSoap)
        Implements DalreNix.webdne.ServiceSoap

        ''' <summary>
        ''' Requires exactly one client endpoint configured for the ServiceSoap contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Because wn_cep is an Integer, any leading zeros in a typed code are gone before the
        ''' call; wn_sistema and wn_origem are passed positionally beside it.
        ''' </summary>
        Public Function consulta_cep(ByVal wn_sistema As Integer, ByVal wn_origem As Integer, ByVal wn_cep As Integer) As System.Data.DataSet Implements DalreNix.webdne.ServiceSoap.consulta_cep
            Return MyBase.Channel.consulta_cep(wn_sistema, wn_origem, wn_cep)
        End Function
    End Class
End Namespace
