' Declares a client-side SOAP service contract of eight operations in the same XML namespace as
' the other contracts here, each exchanging one request wrapper for one response wrapper. Five
' operations name their reply part "return", and that is the member a client wrapper reads to
' unwrap the result; excluiLista, exclui and altera declare their response wrapper without that
' name. Option Strict Off permits late binding and implicit narrowing conversions in this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace FaltaSoapWs
    
    ''' <summary>
    ''' The contract shares its XML namespace with the other SOAP contracts here, while
    ''' ConfigurationName is the key an endpoint's contract setting in configuration must use.
    ''' </summary>
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", ConfigurationName:="FaltaSoapWs.FaltaSoap"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Interface FaltaSoap
        
        ''' <summary>
        ''' XmlSerializerFormat makes the XmlSerializer, not the data contract serializer, produce
        ''' the message XML, so the attributes on the request and response classes govern element
        ''' names; ServiceKnownType registers appED so instances of it can be serialized in place of
        ''' a declared type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.FaltaSoapWs.appED))>  _
        Function conta(ByVal request As ALTAFEN.FaltaSoapWs.conta) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ALTAFEN.FaltaSoapWs.contaResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.FaltaSoapWs.appED))>  _
        Function consulta(ByVal request As ALTAFEN.FaltaSoapWs.consulta) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ALTAFEN.FaltaSoapWs.consultaResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.FaltaSoapWs.appED))>  _
        Function lista(ByVal request As ALTAFEN.FaltaSoapWs.lista) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ALTAFEN.FaltaSoapWs.listaResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.FaltaSoapWs.appED))>  _
        Function excluiLista(ByVal request As ALTAFEN.FaltaSoapWs.excluiLista) As ALTAFEN.FaltaSoapWs.excluiListaResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.FaltaSoapWs.appED))>  _
        Function inclui(ByVal request As ALTAFEN.FaltaSoapWs.inclui) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ALTAFEN.FaltaSoapWs.incluiResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.FaltaSoapWs.appED))>  _
        Function exclui(ByVal request As ALTAFEN.FaltaSoapWs.exclui) As ALTAFEN.FaltaSoapWs.excluiResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.FaltaSoapWs.appED))>  _
        Function altera(ByVal request As ALTAFEN.FaltaSoapWs.altera) As ALTAFEN.FaltaSoapWs.alteraResponse
        
        ''' <summary>
        ''' Because every operation here uses the same empty Action, the action header alone cannot
        ''' tell them apart; each call is identified by its request body.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.FaltaSoapWs.appED))>  _
        Function consultaSimples(ByVal request As ALTAFEN.FaltaSoapWs.consultaSimples) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ALTAFEN.FaltaSoapWs.consultaSimplesResponse
    End Interface
End Namespace
