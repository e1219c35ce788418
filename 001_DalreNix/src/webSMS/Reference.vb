' Client-side SOAP proxy for an SMS web service, built on WCF. Three data-contract body classes
' carry the parameters of the three operations. ServiceSoapClient wraps a WCF channel and offers
' two overloads per operation. The message-level overload passes a request wrapper straight to the
' channel. The string-parameter overload builds that wrapper and its body, sends it through the
' message-level overload, and returns the single result string from the response body.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace DalreNix.webSMS
    
    ''' <summary>
    ''' Request body for smsEnvio. The Order values fix the element sequence in the serialized
    ''' message. EmitDefaultValue false means a field left as Nothing is left out of the message
    ''' instead of being sent as an empty element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class smsEnvioRequestBody
        
        ''' <summary>
        ''' Element positions run 0 to 4 across the five fields, so reordering or renumbering them
        ''' changes the message the service receives.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public wc_reg As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public wc_usuario As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public wc_senha As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public wc_fone As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public wc_msg As String
        
        ''' <summary>
        ''' All fields start as Nothing, so any field the caller never assigns is omitted from the
        ''' serialized body.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Positional constructor that copies each argument into the field of the same name; the Me
        ''' qualifier is needed because the parameters shadow the fields.
        ''' </summary>
        Public Sub New(ByVal wc_reg As String, ByVal wc_usuario As String, ByVal wc_senha As String, ByVal wc_fone As String, ByVal wc_msg As String)
            MyBase.New
            Me.wc_reg = wc_reg
            Me.wc_usuario = wc_usuario
            Me.wc_senha = wc_senha
            Me.wc_fone = wc_fone
            Me.wc_msg = wc_msg
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same five fields and order as smsEnvioRequestBody but is a separate type, so the
    ''' contract for smsEnvioNovo can change without affecting smsEnvio.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class smsEnvioNovoRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public wc_reg As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public wc_usuario As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public wc_senha As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public wc_fone As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public wc_msg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal wc_reg As String, ByVal wc_usuario As String, ByVal wc_senha As String, ByVal wc_fone As String, ByVal wc_msg As String)
            MyBase.New
            Me.wc_reg = wc_reg
            Me.wc_usuario = wc_usuario
            Me.wc_senha = wc_senha
            Me.wc_fone = wc_fone
            Me.wc_msg = wc_msg
        End Sub
    End Class
    
    ''' <summary>
    ''' Body for the third operation, which sends a phone, message, token and sender instead of the
    ''' reg, user and password fields of the other two.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class enviar_sms_zenvia_apiRequestBody
        
        ''' <summary>
        ''' This contract uses positions 0 to 3, with phone and message first, which differs from
        ''' the other two bodies.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public wc_fone As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public wc_msg As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public wc_token As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public wc_remetente As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal wc_fone As String, ByVal wc_msg As String, ByVal wc_token As String, ByVal wc_remetente As String)
            MyBase.New
            Me.wc_fone = wc_fone
            Me.wc_msg = wc_msg
            Me.wc_token = wc_token
            Me.wc_remetente = wc_remetente
        End Sub
    End Class
    
    ''' <summary>
    ''' The ClientBase base class creates and owns the channel; every operation here ends up calling
    ''' MyBase.Channel.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ServiceSoapClient
        Inherits System.ServiceModel.ClientBase(Of DalreNix.webSMS.ServiceSoap)
        Implements DalreNix.webSMS.ServiceSoap
        
        ''' <summary>
        ''' Takes endpoint, binding and address for the ServiceSoap contract from the application
        ''' configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named configuration entry but replaces its address with the given string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Binding and address are supplied in code, so no configuration entry is read.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Message-level smsEnvio that implements the interface member by forwarding the whole
        ''' request wrapper to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function smsEnvio(ByVal request As DalreNix.webSMS.smsEnvioRequest) As DalreNix.webSMS.smsEnvioResponse Implements DalreNix.webSMS.ServiceSoap.smsEnvio
            Return MyBase.Channel.smsEnvio(request)
        End Function
        
        ''' <summary>
        ''' Convenience overload: callers pass plain strings and get the service's result string
        ''' back, without handling wrapper types.
        ''' </summary>
        Public Function smsEnvio(ByVal wc_reg As String, ByVal wc_usuario As String, ByVal wc_senha As String, ByVal wc_fone As String, ByVal wc_msg As String) As String
            Dim inValue As DalreNix.webSMS.smsEnvioRequest = New DalreNix.webSMS.smsEnvioRequest()
            inValue.Body = New DalreNix.webSMS.smsEnvioRequestBody()
            inValue.Body.wc_reg = wc_reg
            inValue.Body.wc_usuario = wc_usuario
            inValue.Body.wc_senha = wc_senha
            inValue.Body.wc_fone = wc_fone
            inValue.Body.wc_msg = wc_msg
            ' The cast selects the interface implementation above, so the call goes through the
            ' channel like a direct message-level call.
            Dim retVal As DalreNix.webSMS.smsEnvioResponse = CType(Me,DalreNix.webSMS.ServiceSoap).smsEnvio(inValue)
            ' Only the result string is taken from the response body and returned.
            Return retVal.Body.smsEnvioResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function smsEnvioNovo(ByVal request As DalreNix.webSMS.smsEnvioNovoRequest) As DalreNix.webSMS.smsEnvioNovoResponse Implements DalreNix.webSMS.ServiceSoap.smsEnvioNovo
            Return MyBase.Channel.smsEnvioNovo(request)
        End Function
        
        ''' <summary>
        ''' Builds the smsEnvioNovo wrapper from five strings and follows the same send and unwrap
        ''' steps as smsEnvio.
        ''' </summary>
        Public Function smsEnvioNovo(ByVal wc_reg As String, ByVal wc_usuario As String, ByVal wc_senha As String, ByVal wc_fone As String, ByVal wc_msg As String) As String
            Dim inValue As DalreNix.webSMS.smsEnvioNovoRequest = New DalreNix.webSMS.smsEnvioNovoRequest()
            inValue.Body = New DalreNix.webSMS.smsEnvioNovoRequestBody()
            inValue.Body.wc_reg = wc_reg
            inValue.Body.wc_usuario = wc_usuario
            inValue.Body.wc_senha = wc_senha
            inValue.Body.wc_fone = wc_fone
            inValue.Body.wc_msg = wc_msg
            Dim retVal As DalreNix.webSMS.smsEnvioNovoResponse = CType(Me,DalreNix.webSMS.ServiceSoap).smsEnvioNovo(inValue)
            Return retVal.Body.smsEnvioNovoResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function enviar_sms_zenvia_api(ByVal request As DalreNix.webSMS.enviar_sms_zenvia_apiRequest) As DalreNix.webSMS.enviar_sms_zenvia_apiResponse Implements DalreNix.webSMS.ServiceSoap.enviar_sms_zenvia_api
            Return MyBase.Channel.enviar_sms_zenvia_api(request)
        End Function
        
        ''' <summary>
        ''' Convenience overload for the four-field operation. Arguments map one to one onto the
        ''' body fields, and a Nothing argument is omitted from the message.
        ''' </summary>
        Public Function enviar_sms_zenvia_api(ByVal wc_fone As String, ByVal wc_msg As String, ByVal wc_token As String, ByVal wc_remetente As String) As String
            Dim inValue As DalreNix.webSMS.enviar_sms_zenvia_apiRequest = New DalreNix.webSMS.enviar_sms_zenvia_apiRequest()
            inValue.Body = New DalreNix.webSMS.enviar_sms_zenvia_apiRequestBody()
            inValue.Body.wc_fone = wc_fone
            inValue.Body.wc_msg = wc_msg
            inValue.Body.wc_token = wc_token
            inValue.Body.wc_remetente = wc_remetente
            ' Goes through the interface the same way as the other two overloads, so all three
            ' operations share one channel path.
            Dim retVal As DalreNix.webSMS.enviar_sms_zenvia_apiResponse = CType(Me,DalreNix.webSMS.ServiceSoap).enviar_sms_zenvia_api(inValue)
            Return retVal.Body.enviar_sms_zenvia_apiResult
        End Function
    End Class
End Namespace
