' Stand-in for the data centre's web server: hosts on 127.0.0.1 the SOAP services the store programs call,
' head office ServiceNV (each operation runs WebServiceLocal's function of the same name against the client's
' head-office database DB<registration>), the vendor's AdmServiceNV and the CEP look-up webdne.
' Usage: DataCenter.exe <port> <SQL Server, e.g. "127.0.0.1,14330;PWD=sa": its sa password follows the one the code names>
'        [tables.xml: rows of cep, ncm, etiquetasclientes]
Imports System.Reflection
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Description
Imports System.ServiceModel.Dispatcher

Module DataCenter
    Public Dados As New DataSet("dados")
    Public Retaguarda As Type = GetType(DalreNix.webLordaNor.ServiceNVSoap).Assembly.GetType("DalreNix.WebServiceLocal")

    ' Connection string of a client's head-office database; the programs send the registration plus 1357924.
    Function Cliente(wn_registro As Integer) As String
        Return Retaguarda.GetMethod("retorna_string_conexao").Invoke(Nothing, {wn_registro})
    End Function

    Function Main(args() As String) As Integer
        ' WebServiceLocal.retorna_string_conexao reads the SQL Server from the setting servidorRetaguarda, so the
        ' services run in a second application domain whose configuration holds the server given here.
        If AppDomain.CurrentDomain.IsDefaultAppDomain() Then
            Dim cfg = IO.Path.GetTempFileName()
            IO.File.WriteAllText(cfg, "<configuration><appSettings><add key=""servidorRetaguarda"" value=""" & System.Security.SecurityElement.Escape(args(1)) & """/></appSettings></configuration>")
            Return AppDomain.CreateDomain("DataCenter", Nothing, New AppDomainSetup With {.ApplicationBase = AppDomain.CurrentDomain.BaseDirectory, .ConfigurationFile = cfg}).ExecuteAssembly(GetType(DataCenter).Assembly.Location, args)
        End If
        Dim servidor = System.Configuration.ConfigurationManager.AppSettings("servidorRetaguarda")
        IO.File.Delete(AppDomain.CurrentDomain.SetupInformation.ConfigurationFile)
        With Dados.Tables.Add("cep")
            .Columns.Add("cep", GetType(Integer))
            For Each c In {"tipologradouro", "logradouro", "bairro", "cidade", "estado"} : .Columns.Add(c) : Next
            .Columns.Add("ibge", GetType(Integer))
        End With
        With Dados.Tables.Add("ncm")
            .Columns.Add("ncm") : .Columns.Add("ifederal", GetType(Single)) : .Columns.Add("iestadual", GetType(Single))
        End With
        With Dados.Tables.Add("etiquetasclientes")
            .Columns.Add("codigo", GetType(Integer)) : .Columns.Add("descricao")
        End With
        If args.Length > 2 Then Dados.ReadXml(args(2), XmlReadMode.IgnoreSchema)
        Dim raiz = "http://127.0.0.1:" & args(0)
        Hospedar(GetType(DalreNix.webLordaNor.ServiceNVSoap), raiz & "/LordaNor/ServiceNV.asmx", Retaguarda, GetType(ServiceNV))
        Hospedar(GetType(DalreNix.webAdmLordaNor.AdmServiceNVSoap), raiz & "/AdmLordaNor/AdmServiceNV.asmx", GetType(AdmServiceNV))
        Hospedar(GetType(DalreNix.webdne.ServiceSoap), raiz & "/dne/Service.asmx", GetType(Dne))
        Console.WriteLine("Data centre stand-in listening on " & raiz & ", head office databases on " & servidor)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
        Return 0
    End Function

    ' Each operation of the contract runs the Shared function of the same name and parameter types in the given modules.
    Sub Hospedar(contrato As Type, url As String, ParamArray modulos() As Type)
        Dim host As New ServiceHost(GetType(Servico), New Uri(url))
        Dim cd = ContractDescription.GetContract(contrato)
        For Each od In cd.Operations
            Dim ps = od.SyncMethod.GetParameters().Select(Function(p) p.ParameterType).ToArray()
            od.Behaviors.Add(New Operacao With {.Nome = od.Name, .Entradas = ps.Length,
                             .Alvo = modulos.Select(Function(t) t.GetMethod(od.SyncMethod.Name, ps)).FirstOrDefault(Function(m) m IsNot Nothing)})
        Next
        host.Description.Endpoints.Add(New ServiceEndpoint(cd, New BasicHttpBinding() With {.MaxReceivedMessageSize = Integer.MaxValue, .HostNameComparisonMode = HostNameComparisonMode.Exact}, New EndpointAddress(url)))
        host.Open()
    End Sub
End Module

' The head office's connection test, the one called ServiceNV operation WebServiceLocal has no function for.
Module ServiceNV
    Function testar_conexao(wn_registro As Integer) As Boolean
        Return AdmServiceNV.testar_conexao_cliente(wn_registro)
    End Function
End Module

Public Class Servico
End Class

' Runs one operation: calls its function (one call at a time), or faults when no module has it.
Class Operacao
    Implements IOperationBehavior, IOperationInvoker
    Public Nome As String, Entradas As Integer, Alvo As MethodInfo
    Shared ReadOnly Vez As New Object

    Sub ApplyDispatchBehavior(od As OperationDescription, d As DispatchOperation) Implements IOperationBehavior.ApplyDispatchBehavior
        d.Invoker = Me
    End Sub
    Sub AddBindingParameters(od As OperationDescription, p As BindingParameterCollection) Implements IOperationBehavior.AddBindingParameters
    End Sub
    Sub ApplyClientBehavior(od As OperationDescription, c As ClientOperation) Implements IOperationBehavior.ApplyClientBehavior
    End Sub
    Sub Validate(od As OperationDescription) Implements IOperationBehavior.Validate
    End Sub

    Function AllocateInputs() As Object() Implements IOperationInvoker.AllocateInputs
        Return New Object(Entradas - 1) {}
    End Function
    Function Invoke(instance As Object, inputs() As Object, ByRef outputs() As Object) As Object Implements IOperationInvoker.Invoke
        outputs = {}
        If Alvo Is Nothing Then Throw New NotSupportedException(Nome)
        SyncLock Vez
            Try
                Return Alvo.Invoke(Nothing, inputs)
            Catch ex As TargetInvocationException
                Console.Error.WriteLine(Nome & ": " & ex.InnerException.ToString())
                Throw ex.InnerException
            End Try
        End SyncLock
    End Function
    Function InvokeBegin(instance As Object, inputs() As Object, callback As AsyncCallback, state As Object) As IAsyncResult Implements IOperationInvoker.InvokeBegin
        Throw New NotSupportedException(Nome)
    End Function
    Function InvokeEnd(instance As Object, ByRef outputs() As Object, result As IAsyncResult) As Object Implements IOperationInvoker.InvokeEnd
        Throw New NotSupportedException(Nome)
    End Function
    ReadOnly Property IsSynchronous As Boolean Implements IOperationInvoker.IsSynchronous
        Get
            Return True
        End Get
    End Property
End Class
