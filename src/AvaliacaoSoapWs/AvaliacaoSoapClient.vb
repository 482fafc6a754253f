Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics

Namespace AvaliacaoSoapWs
    
    ''' <summary>
    ''' Client for the AvaliacaoSoap contract, built like NormaSoapClient: a hidden interface member
    ''' per operation that passes the request wrapper to the channel and, for each operation the
    ''' forms call, a public method that builds the wrapper and, where the response has one,
    ''' returns its "return" part.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class AvaliacaoSoapClient
        Inherits System.ServiceModel.ClientBase(Of ALTAFEN.AvaliacaoSoapWs.AvaliacaoSoap)
        Implements ALTAFEN.AvaliacaoSoapWs.AvaliacaoSoap
        
        ''' <summary>
        ''' Takes the binding and endpoint address directly and hands them to ClientBase, so no
        ''' endpoint has to be named in the application configuration; the channel to that address
        ''' is what every interface member below calls.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Hidden from IntelliSense by the Advanced setting, this member and the others like it
        ''' satisfy the AvaliacaoSoap interface: each passes the request wrapper to the base class's
        ''' channel unchanged and returns the service's response wrapper, so any fault or
        ''' communication error surfaces here as an exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AvaliacaoSoapWs_AvaliacaoSoap_trataProcessamentoOcorrencia(ByVal request As ALTAFEN.AvaliacaoSoapWs.trataProcessamentoOcorrencia) As ALTAFEN.AvaliacaoSoapWs.trataProcessamentoOcorrenciaResponse Implements ALTAFEN.AvaliacaoSoapWs.AvaliacaoSoap.trataProcessamentoOcorrencia
            Return MyBase.Channel.trataProcessamentoOcorrencia(request)
        End Function
        
        ''' <summary>
        ''' Packs the evaluation and the list into one request wrapper and sends it; nothing is
        ''' returned to the caller, so success shows only as the absence of an exception.
        ''' </summary>
        Public Sub trataProcessamentoOcorrencia(ByVal avaliacaoED As ALTAFEN.AvaliacaoSoapWs.avaliacaoED, ByVal lista() As ALTAFEN.AvaliacaoSoapWs.avaliacaoED)
            Dim inValue As ALTAFEN.AvaliacaoSoapWs.trataProcessamentoOcorrencia = New ALTAFEN.AvaliacaoSoapWs.trataProcessamentoOcorrencia()
            inValue.avaliacaoED = avaliacaoED
            inValue.lista = lista
            ' The cast to the interface is needed because the implementing member has another
            ' name, so a plain Me.trataProcessamentoOcorrencia would resolve against this Sub,
            ' whose parameters differ.
            Dim retVal As ALTAFEN.AvaliacaoSoapWs.trataProcessamentoOcorrenciaResponse = CType(Me,ALTAFEN.AvaliacaoSoapWs.AvaliacaoSoap).trataProcessamentoOcorrencia(inValue)
        End Sub
        
        ''' <summary>
        ''' quantidadeOcorrencias has no friendly wrapper here: a caller builds the request object
        ''' itself, calls this member or goes through the interface, and reads what it needs from
        ''' the response wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AvaliacaoSoapWs_AvaliacaoSoap_quantidadeOcorrencias(ByVal request As ALTAFEN.AvaliacaoSoapWs.quantidadeOcorrencias) As ALTAFEN.AvaliacaoSoapWs.quantidadeOcorrenciasResponse Implements ALTAFEN.AvaliacaoSoapWs.AvaliacaoSoap.quantidadeOcorrencias
            Return MyBase.Channel.quantidadeOcorrencias(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AvaliacaoSoapWs_AvaliacaoSoap_cancelaTodasOcorrencias(ByVal request As ALTAFEN.AvaliacaoSoapWs.cancelaTodasOcorrencias) As ALTAFEN.AvaliacaoSoapWs.cancelaTodasOcorrenciasResponse Implements ALTAFEN.AvaliacaoSoapWs.AvaliacaoSoap.cancelaTodasOcorrencias
            Return MyBase.Channel.cancelaTodasOcorrencias(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole list in one request, as trataProcessamentoOcorrencia does; the response
        ''' is not passed back.
        ''' </summary>
        Public Sub cancelaTodasOcorrencias(ByVal lista() As ALTAFEN.AvaliacaoSoapWs.avaliacaoED)
            Dim inValue As ALTAFEN.AvaliacaoSoapWs.cancelaTodasOcorrencias = New ALTAFEN.AvaliacaoSoapWs.cancelaTodasOcorrencias()
            inValue.lista = lista
            Dim retVal As ALTAFEN.AvaliacaoSoapWs.cancelaTodasOcorrenciasResponse = CType(Me,ALTAFEN.AvaliacaoSoapWs.AvaliacaoSoap).cancelaTodasOcorrencias(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AvaliacaoSoapWs_AvaliacaoSoap_listaDetalhe(ByVal request As ALTAFEN.AvaliacaoSoapWs.listaDetalhe) As ALTAFEN.AvaliacaoSoapWs.listaDetalheResponse Implements ALTAFEN.AvaliacaoSoapWs.AvaliacaoSoap.listaDetalhe
            Return MyBase.Channel.listaDetalhe(request)
        End Function
        
        ''' <summary>
        ''' Sends one evaluation as the filter and unwraps the array from the response's return
        ''' part; the inscription lookup in FrmPrincipal treats both Nothing and an empty array as
        ''' no result, so callers should be ready for either.
        ''' </summary>
        Public Function listaDetalhe(ByVal avaliacaoED As ALTAFEN.AvaliacaoSoapWs.avaliacaoED) As ALTAFEN.AvaliacaoSoapWs.avaliacaoED()
            Dim inValue As ALTAFEN.AvaliacaoSoapWs.listaDetalhe = New ALTAFEN.AvaliacaoSoapWs.listaDetalhe()
            inValue.avaliacaoED = avaliacaoED
            Dim retVal As ALTAFEN.AvaliacaoSoapWs.listaDetalheResponse = CType(Me,ALTAFEN.AvaliacaoSoapWs.AvaliacaoSoap).listaDetalhe(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AvaliacaoSoapWs_AvaliacaoSoap_listaHistoricoPorAvaliacao(ByVal request As ALTAFEN.AvaliacaoSoapWs.listaHistoricoPorAvaliacao) As ALTAFEN.AvaliacaoSoapWs.listaHistoricoPorAvaliacaoResponse Implements ALTAFEN.AvaliacaoSoapWs.AvaliacaoSoap.listaHistoricoPorAvaliacao
            Return MyBase.Channel.listaHistoricoPorAvaliacao(request)
        End Function
        
        ''' <summary>
        ''' Same shape as listaDetalhe, with a historicoED as the filter and an array of historicoED
        ''' as the result.
        ''' </summary>
        Public Function listaHistoricoPorAvaliacao(ByVal historicoED As ALTAFEN.AvaliacaoSoapWs.historicoED) As ALTAFEN.AvaliacaoSoapWs.historicoED()
            Dim inValue As ALTAFEN.AvaliacaoSoapWs.listaHistoricoPorAvaliacao = New ALTAFEN.AvaliacaoSoapWs.listaHistoricoPorAvaliacao()
            inValue.historicoED = historicoED
            Dim retVal As ALTAFEN.AvaliacaoSoapWs.listaHistoricoPorAvaliacaoResponse = CType(Me,ALTAFEN.AvaliacaoSoapWs.AvaliacaoSoap).listaHistoricoPorAvaliacao(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Like quantidadeOcorrencias, this operation is reached only through its request and
        ''' response wrappers.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AvaliacaoSoapWs_AvaliacaoSoap_listaAvaliacaoPorTpSitProcessoEIntervaloDtCorte(ByVal request As ALTAFEN.AvaliacaoSoapWs.listaAvaliacaoPorTpSitProcessoEIntervaloDtCorte) As ALTAFEN.AvaliacaoSoapWs.listaAvaliacaoPorTpSitProcessoEIntervaloDtCorteResponse Implements ALTAFEN.AvaliacaoSoapWs.AvaliacaoSoap.listaAvaliacaoPorTpSitProcessoEIntervaloDtCorte
            Return MyBase.Channel.listaAvaliacaoPorTpSitProcessoEIntervaloDtCorte(request)
        End Function
    End Class
End Namespace
