' Declares a client-side SOAP service contract with the same eight operations and settings as
' FaltaSoap, but bound to its own request, response and appED types from this namespace, so the
' two contracts cannot share wrapper objects. Each call sends one request wrapper and gets back
' one response wrapper; conta, consulta, lista, inclui and consultaSimples name their reply part
' "return". Option Strict Off allows late binding and implicit narrowing conversions.
Option Strict Off
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace ItemInfraestruturaSoapWs
    
    ''' <summary>
    ''' Configuration refers to this contract by its ConfigurationName, so renaming the interface
    ''' keeps endpoint lookup working only while this string stays the same.
    ''' </summary>
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", ConfigurationName:="ItemInfraestruturaSoapWs.ItemInfraestruturaSoap"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Interface ItemInfraestruturaSoap
        
        ''' <summary>
        ''' These attributes repeat on every operation: ReplyAction "*" accepts a reply with any
        ''' action, XmlSerializerFormat hands message XML to the XmlSerializer, and ServiceKnownType
        ''' adds appED to the types the serializer will accept.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.ItemInfraestruturaSoapWs.appED))>  _
        Function conta(ByVal request As ALTAFEN.ItemInfraestruturaSoapWs.conta) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ALTAFEN.ItemInfraestruturaSoapWs.contaResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.ItemInfraestruturaSoapWs.appED))>  _
        Function consulta(ByVal request As ALTAFEN.ItemInfraestruturaSoapWs.consulta) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ALTAFEN.ItemInfraestruturaSoapWs.consultaResponse
        
        ''' <summary>
        ''' The reply part of lista is named "return"; a client wrapper reads that member to obtain
        ''' the result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.ItemInfraestruturaSoapWs.appED))>  _
        Function lista(ByVal request As ALTAFEN.ItemInfraestruturaSoapWs.lista) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ALTAFEN.ItemInfraestruturaSoapWs.listaResponse
        
        ''' <summary>
        ''' excluiLista has the same empty Action as its siblings, so its request body element is
        ''' what distinguishes it from exclui on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.ItemInfraestruturaSoapWs.appED))>  _
        Function excluiLista(ByVal request As ALTAFEN.ItemInfraestruturaSoapWs.excluiLista) As ALTAFEN.ItemInfraestruturaSoapWs.excluiListaResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.ItemInfraestruturaSoapWs.appED))>  _
        Function inclui(ByVal request As ALTAFEN.ItemInfraestruturaSoapWs.inclui) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ALTAFEN.ItemInfraestruturaSoapWs.incluiResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.ItemInfraestruturaSoapWs.appED))>  _
        Function exclui(ByVal request As ALTAFEN.ItemInfraestruturaSoapWs.exclui) As ALTAFEN.ItemInfraestruturaSoapWs.excluiResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.ItemInfraestruturaSoapWs.appED))>  _
        Function altera(ByVal request As ALTAFEN.ItemInfraestruturaSoapWs.altera) As ALTAFEN.ItemInfraestruturaSoapWs.alteraResponse
        
        ''' <summary>
        ''' Adding or renaming an operation here changes what the client sends, so the request and
        ''' response wrapper types must be kept in step with the name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.ItemInfraestruturaSoapWs.appED))>  _
        Function consultaSimples(ByVal request As ALTAFEN.ItemInfraestruturaSoapWs.consultaSimples) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ALTAFEN.ItemInfraestruturaSoapWs.consultaSimplesResponse
    End Interface
End Namespace
