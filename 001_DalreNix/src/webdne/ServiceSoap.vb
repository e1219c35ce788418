' Declares a WCF contract for a SOAP service with one operation, which takes three integers and
' returns its result as a DataSet.
Option Strict On
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.Data
Imports System.Xml.Serialization


Namespace DalreNix.webdne
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="webdne.ServiceSoap")>  _
    Public Interface ServiceSoap
        
        ''' <summary>
        ''' XmlSerializerFormat makes WCF serialize this operation with XmlSerializer instead of
        ''' DataContractSerializer. SupportFaults:=True lets SOAP faults be handled under that
        ''' format as well.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/consulta_cep", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function consulta_cep(ByVal wn_sistema As Integer, ByVal wn_origem As Integer, ByVal wn_cep As Integer) As System.Data.DataSet
    End Interface
    
End Namespace
