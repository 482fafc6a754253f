Option Strict Off
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace AvaliacaoSoapWs
    
    ''' <summary>
    ''' WCF service contract that a client proxy for this SOAP service is built on; Namespace sets
    ''' the contract's XML namespace, and ConfigurationName is the contract value a client endpoint
    ''' entry in configuration must carry to select it. Each of the six operations takes one request
    ''' object named after the operation and returns one object whose type name adds Response. None
    ''' sets IsOneWay, so every call waits for a reply.
    ''' </summary>
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", ConfigurationName:="AvaliacaoSoapWs.AvaliacaoSoap"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Interface AvaliacaoSoap
        
        ''' <summary>
        ''' Action "" sends an empty SOAP action, so the server routes by body element, and
        ''' ReplyAction "*" accepts a reply with any action. XmlSerializerFormat makes XmlSerializer
        ''' read and write the message classes. The known types are the three abstract bases; their
        ''' XmlInclude lists bring in the record types derived from them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.AvaliacaoSoapWs.appIncED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.AvaliacaoSoapWs.appKgidED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.AvaliacaoSoapWs.appED))>  _
        Function trataProcessamentoOcorrencia(ByVal request As ALTAFEN.AvaliacaoSoapWs.trataProcessamentoOcorrencia) As ALTAFEN.AvaliacaoSoapWs.trataProcessamentoOcorrenciaResponse
        
        ''' <summary>
        ''' The result travels in a response part named "return".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.AvaliacaoSoapWs.appIncED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.AvaliacaoSoapWs.appKgidED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.AvaliacaoSoapWs.appED))>  _
        Function quantidadeOcorrencias(ByVal request As ALTAFEN.AvaliacaoSoapWs.quantidadeOcorrencias) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ALTAFEN.AvaliacaoSoapWs.quantidadeOcorrenciasResponse
        
        ''' <summary>
        ''' Every operation lists the same three known types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.AvaliacaoSoapWs.appIncED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.AvaliacaoSoapWs.appKgidED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.AvaliacaoSoapWs.appED))>  _
        Function cancelaTodasOcorrencias(ByVal request As ALTAFEN.AvaliacaoSoapWs.cancelaTodasOcorrencias) As ALTAFEN.AvaliacaoSoapWs.cancelaTodasOcorrenciasResponse
        
        ''' <summary>
        ''' This operation, quantidadeOcorrencias and the two below tag the response with the part
        ''' name "return"; trataProcessamentoOcorrencia and cancelaTodasOcorrencias do not. The
        ''' attribute sits on the return type, so it names the reply's result part, not the request
        ''' parameter, which keeps its default name request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.AvaliacaoSoapWs.appIncED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.AvaliacaoSoapWs.appKgidED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.AvaliacaoSoapWs.appED))>  _
        Function listaDetalhe(ByVal request As ALTAFEN.AvaliacaoSoapWs.listaDetalhe) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ALTAFEN.AvaliacaoSoapWs.listaDetalheResponse
        
        ''' <summary>
        ''' OperationContract gives no Name, so the method name becomes the operation name in the
        ''' contract description. Because Action is empty for all six operations, the action header
        ''' cannot tell calls apart and the server relies on the request body element, so each
        ''' request type must serialize to an element distinct from the other five.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.AvaliacaoSoapWs.appIncED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.AvaliacaoSoapWs.appKgidED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.AvaliacaoSoapWs.appED))>  _
        Function listaHistoricoPorAvaliacao(ByVal request As ALTAFEN.AvaliacaoSoapWs.listaHistoricoPorAvaliacao) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ALTAFEN.AvaliacaoSoapWs.listaHistoricoPorAvaliacaoResponse
        
        ''' <summary>
        ''' The known types are registered per operation, not on the interface, so a new operation
        ''' added here that can carry appIncED, appKgidED or appED values needs the same three
        ''' ServiceKnownType lines; without them XmlSerializer is not told of those types for that
        ''' operation's messages.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute,  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.AvaliacaoSoapWs.appIncED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.AvaliacaoSoapWs.appKgidED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ALTAFEN.AvaliacaoSoapWs.appED))>  _
        Function listaAvaliacaoPorTpSitProcessoEIntervaloDtCorte(ByVal request As ALTAFEN.AvaliacaoSoapWs.listaAvaliacaoPorTpSitProcessoEIntervaloDtCorte) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ALTAFEN.AvaliacaoSoapWs.listaAvaliacaoPorTpSitProcessoEIntervaloDtCorteResponse
    End Interface
End Namespace
