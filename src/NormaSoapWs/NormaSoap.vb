Option Strict Off
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace NormaSoapWs
    
    ''' <summary>
    ''' Implemented by NormaSoapClient through Implements clauses. Renaming or removing an operation
    ''' here breaks those clauses. ConfigurationName must match the contract named in the client
    ''' endpoint configuration.
    ''' </summary>
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", ConfigurationName:="NormaSoapWs.NormaSoap"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Interface NormaSoap
        
        ''' <summary>
        ''' Action "" makes the server route by body element, and ReplyAction "*" accepts any reply
        ''' action. XmlSerializerFormat makes XmlSerializer handle the messages. appED may appear
        ''' where another type is declared.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.NormaSoapWs.appED))>  _
        Function conta(ByVal request As ALTAFEN.NormaSoapWs.conta) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ALTAFEN.NormaSoapWs.contaResponse
        
        ''' <summary>
        ''' Each of the eight operations registers appED alone as a known type, so adding another
        ''' substitutable type means adding its ServiceKnownType line to every operation that can
        ''' carry it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.NormaSoapWs.appED))>  _
        Function consulta(ByVal request As ALTAFEN.NormaSoapWs.consulta) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ALTAFEN.NormaSoapWs.consultaResponse
        
        ''' <summary>
        ''' Like conta, consulta, inclui and consultaSimples, lista tags its response with the part
        ''' name "return"; the attribute sits on the return type, so the request parameter keeps its
        ''' default name request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.NormaSoapWs.appED))>  _
        Function lista(ByVal request As ALTAFEN.NormaSoapWs.lista) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ALTAFEN.NormaSoapWs.listaResponse
        
        ''' <summary>
        ''' Name no "return" part. NormaSoapClient's excluiLista, exclui and altera wrappers return
        ''' nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.NormaSoapWs.appED))>  _
        Function excluiLista(ByVal request As ALTAFEN.NormaSoapWs.excluiLista) As ALTAFEN.NormaSoapWs.excluiListaResponse
        
        ''' <summary>
        ''' No OperationContract Name is given, so the operation name in the contract is the method
        ''' name itself; renaming the method changes the operation description, not just the Visual
        ''' Basic identifier.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.NormaSoapWs.appED))>  _
        Function inclui(ByVal request As ALTAFEN.NormaSoapWs.inclui) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ALTAFEN.NormaSoapWs.incluiResponse
        
        ''' <summary>
        ''' IsOneWay is not set, so although no part is named "return", the call still waits for the
        ''' reply and hands back an excluiResponse object; ReplyAction "*" lets that reply carry any
        ''' action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.NormaSoapWs.appED))>  _
        Function exclui(ByVal request As ALTAFEN.NormaSoapWs.exclui) As ALTAFEN.NormaSoapWs.excluiResponse
        
        ''' <summary>
        ''' Action and ReplyAction match the other seven operations, so only the request body
        ''' element distinguishes altera from exclui on the server, and altera's request type must
        ''' keep its own element name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.NormaSoapWs.appED))>  _
        Function altera(ByVal request As ALTAFEN.NormaSoapWs.altera) As ALTAFEN.NormaSoapWs.alteraResponse
        
        ''' <summary>
        ''' Last of the eight operations; its request and response types, like the others, are named
        ''' by full ALTAFEN.NormaSoapWs paths, with the response type adding Response to the
        ''' operation name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.NormaSoapWs.appED))>  _
        Function consultaSimples(ByVal request As ALTAFEN.NormaSoapWs.consultaSimples) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ALTAFEN.NormaSoapWs.consultaSimplesResponse
    End Interface
End Namespace
