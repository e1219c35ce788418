Namespace DalreNix.webSMS

    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class smsEnvioRequest
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="smsEnvio", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As DalreNix.webSMS.smsEnvioRequestBody
    End Class

    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class smsEnvioResponse
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="smsEnvioResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As DalreNix.webSMS.smsEnvioResponseBody
    End Class

    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class smsEnvioResponseBody
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public smsEnvioResult As String
    End Class

    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class smsEnvioNovoRequest
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="smsEnvioNovo", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As DalreNix.webSMS.smsEnvioNovoRequestBody
    End Class

    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class smsEnvioNovoResponse
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="smsEnvioNovoResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As DalreNix.webSMS.smsEnvioNovoResponseBody
    End Class

    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class smsEnvioNovoResponseBody
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public smsEnvioNovoResult As String
    End Class

    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class enviar_sms_zenvia_apiRequest
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="enviar_sms_zenvia_api", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As DalreNix.webSMS.enviar_sms_zenvia_apiRequestBody
    End Class

    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class enviar_sms_zenvia_apiResponse
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="enviar_sms_zenvia_apiResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As DalreNix.webSMS.enviar_sms_zenvia_apiResponseBody
    End Class

    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class enviar_sms_zenvia_apiResponseBody
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public enviar_sms_zenvia_apiResult As String
    End Class

End Namespace
