' Declares a WCF service contract for a SOAP service with three operations. Each operation takes
' one request message object and returns a matching response message object.
Option Strict On
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.Xml.Serialization


Namespace DalreNix.webSMS
    
    ''' <summary>
    ''' ConfigurationName is the name that an endpoint's contract setting in configuration must
    ''' match, so renaming the interface alone does not break that lookup.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="webSMS.ServiceSoap")>  _
    Public Interface ServiceSoap
        
        ''' <summary>
        ''' Action sets the SOAP action sent with this call, and ReplyAction "*" accepts a reply
        ''' with any action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/smsEnvio", ReplyAction:="*")>  _
        Function smsEnvio(ByVal request As DalreNix.webSMS.smsEnvioRequest) As DalreNix.webSMS.smsEnvioResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/smsEnvioNovo", ReplyAction:="*")>  _
        Function smsEnvioNovo(ByVal request As DalreNix.webSMS.smsEnvioNovoRequest) As DalreNix.webSMS.smsEnvioNovoResponse
        
        ''' <summary>
        ''' The arguments travel inside the request object rather than as separate parameters, which
        ''' is the same pattern as the other two operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/enviar_sms_zenvia_api", ReplyAction:="*")>  _
        Function enviar_sms_zenvia_api(ByVal request As DalreNix.webSMS.enviar_sms_zenvia_apiRequest) As DalreNix.webSMS.enviar_sms_zenvia_apiResponse
    End Interface
    
End Namespace
