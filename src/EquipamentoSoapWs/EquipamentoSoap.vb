' Declares a client-side SOAP service contract of three operations, each taking one request
' wrapper object and returning one response wrapper that callers must build and unpack themselves.
Option Strict Off
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace EquipamentoSoapWs
    
    ''' <summary>
    ''' ConfigurationName must match the contract named by a client endpoint in the application
    ''' configuration, or endpoint lookup by name fails.
    ''' </summary>
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", ConfigurationName:="EquipamentoSoapWs.EquipamentoSoap"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Interface EquipamentoSoap
        
        ''' <summary>
        ''' An empty Action and a ReplyAction of "*" mean requests go out with an empty action and
        ''' any reply action is accepted; the reply part is named "return".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.EquipamentoSoapWs.appED))>  _
        Function consulta(ByVal request As ALTAFEN.EquipamentoSoapWs.consulta) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ALTAFEN.EquipamentoSoapWs.consultaResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.EquipamentoSoapWs.appED))>  _
        Function cadastra(ByVal request As ALTAFEN.EquipamentoSoapWs.cadastra) As ALTAFEN.EquipamentoSoapWs.cadastraResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.EquipamentoSoapWs.appED))>  _
        Function desativa(ByVal request As ALTAFEN.EquipamentoSoapWs.desativa) As ALTAFEN.EquipamentoSoapWs.desativaResponse
    End Interface
End Namespace
