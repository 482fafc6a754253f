' Wraps a SOAP channel for the NormaSoap contract in a client with two call styles per operation:
' a hidden method taking and returning wire-level request and response wrappers, and a plain
' method that takes or returns normaED values. Each plain method builds the request wrapper, calls
' the hidden method through the interface, which forwards to the channel ClientBase creates, and
' unwraps the reply's return member. The client owns its channel, so callers end it through
' ClientBase's Close, or Abort after a fault. Option Strict Off allows late binding and implicit
' narrowing conversions.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics

Namespace NormaSoapWs
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members instead of into them;
    ''' ClientBase supplies the Channel and the open and close logic.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class NormaSoapClient
        Inherits System.ServiceModel.ClientBase(Of ALTAFEN.NormaSoapWs.NormaSoap)
        Implements ALTAFEN.NormaSoapWs.NormaSoap
        
        ''' <summary>
        ''' Reads the endpoint for the NormaSoap contract from the application configuration; this
        ''' fails if the configuration does not define exactly one such endpoint.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint from configuration when several exist for this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding and behaviors from the named endpoint but overrides its address, for
        ''' example to aim the same settings at another server.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code, with no configuration read for the endpoint.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Hidden from the editor list so callers use the unwrapped overload below. Its name
        ''' differs from the interface member, so the wrappers below reach it through a NormaSoap cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function NormaSoapWs_NormaSoap_conta(ByVal request As ALTAFEN.NormaSoapWs.conta) As ALTAFEN.NormaSoapWs.contaResponse Implements ALTAFEN.NormaSoapWs.NormaSoap.conta
            ' ClientBase creates the Channel on first use; faults and communication errors from
            ' the call propagate to the caller unhandled.
            Return MyBase.Channel.conta(request)
        End Function
        
        ''' <summary>
        ''' Returns the Long held in the reply's return member; normaED is passed on without checks,
        ''' so a Nothing argument reaches the request unchanged.
        ''' </summary>
        Public Function conta(ByVal normaED As ALTAFEN.NormaSoapWs.normaED) As Long
            Dim inValue As ALTAFEN.NormaSoapWs.conta = New ALTAFEN.NormaSoapWs.conta()
            inValue.normaED = normaED
            ' The cast reaches the implementation above, whose name differs from conta. The same
            ' pattern is used in every wrapper below.
            Dim retVal As ALTAFEN.NormaSoapWs.contaResponse = CType(Me,ALTAFEN.NormaSoapWs.NormaSoap).conta(inValue)
            ' The brackets escape Return, a Visual Basic keyword, so it can name the reply member.
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function NormaSoapWs_NormaSoap_consulta(ByVal request As ALTAFEN.NormaSoapWs.consulta) As ALTAFEN.NormaSoapWs.consultaResponse Implements ALTAFEN.NormaSoapWs.NormaSoap.consulta
            Return MyBase.Channel.consulta(request)
        End Function
        
        ''' <summary>
        ''' The result comes from the reply's return member, not from the argument.
        ''' </summary>
        Public Function consulta(ByVal normaED As ALTAFEN.NormaSoapWs.normaED) As ALTAFEN.NormaSoapWs.normaED
            Dim inValue As ALTAFEN.NormaSoapWs.consulta = New ALTAFEN.NormaSoapWs.consulta()
            inValue.normaED = normaED
            Dim retVal As ALTAFEN.NormaSoapWs.consultaResponse = CType(Me,ALTAFEN.NormaSoapWs.NormaSoap).consulta(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function NormaSoapWs_NormaSoap_lista(ByVal request As ALTAFEN.NormaSoapWs.lista) As ALTAFEN.NormaSoapWs.listaResponse Implements ALTAFEN.NormaSoapWs.NormaSoap.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' Returns the reply's return member, an array of normaED, directly.
        ''' </summary>
        Public Function lista(ByVal normaED As ALTAFEN.NormaSoapWs.normaED) As ALTAFEN.NormaSoapWs.normaED()
            Dim inValue As ALTAFEN.NormaSoapWs.lista = New ALTAFEN.NormaSoapWs.lista()
            inValue.normaED = normaED
            Dim retVal As ALTAFEN.NormaSoapWs.listaResponse = CType(Me,ALTAFEN.NormaSoapWs.NormaSoap).lista(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function NormaSoapWs_NormaSoap_excluiLista(ByVal request As ALTAFEN.NormaSoapWs.excluiLista) As ALTAFEN.NormaSoapWs.excluiListaResponse Implements ALTAFEN.NormaSoapWs.NormaSoap.excluiLista
            Return MyBase.Channel.excluiLista(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole array in one request, with the array reference stored in the wrapper as
        ''' given.
        ''' </summary>
        Public Sub excluiLista(ByVal lista() As ALTAFEN.NormaSoapWs.normaED)
            Dim inValue As ALTAFEN.NormaSoapWs.excluiLista = New ALTAFEN.NormaSoapWs.excluiLista()
            inValue.lista = lista
            ' The call blocks until the reply arrives or fails, so an error surfaces here even
            ' though nothing is returned.
            Dim retVal As ALTAFEN.NormaSoapWs.excluiListaResponse = CType(Me,ALTAFEN.NormaSoapWs.NormaSoap).excluiLista(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function NormaSoapWs_NormaSoap_inclui(ByVal request As ALTAFEN.NormaSoapWs.inclui) As ALTAFEN.NormaSoapWs.incluiResponse Implements ALTAFEN.NormaSoapWs.NormaSoap.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        
        ''' <summary>
        ''' Returns the reply's normaED rather than the argument, so callers must use the returned
        ''' object to see any values the service set.
        ''' </summary>
        Public Function inclui(ByVal normaED As ALTAFEN.NormaSoapWs.normaED) As ALTAFEN.NormaSoapWs.normaED
            Dim inValue As ALTAFEN.NormaSoapWs.inclui = New ALTAFEN.NormaSoapWs.inclui()
            inValue.normaED = normaED
            Dim retVal As ALTAFEN.NormaSoapWs.incluiResponse = CType(Me,ALTAFEN.NormaSoapWs.NormaSoap).inclui(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function NormaSoapWs_NormaSoap_exclui(ByVal request As ALTAFEN.NormaSoapWs.exclui) As ALTAFEN.NormaSoapWs.excluiResponse Implements ALTAFEN.NormaSoapWs.NormaSoap.exclui
            Return MyBase.Channel.exclui(request)
        End Function
        
        ''' <summary>
        ''' Same pattern as excluiLista but for a single normaED; a failure raises an exception,
        ''' since there is no result to signal it.
        ''' </summary>
        Public Sub exclui(ByVal normaED As ALTAFEN.NormaSoapWs.normaED)
            Dim inValue As ALTAFEN.NormaSoapWs.exclui = New ALTAFEN.NormaSoapWs.exclui()
            inValue.normaED = normaED
            Dim retVal As ALTAFEN.NormaSoapWs.excluiResponse = CType(Me,ALTAFEN.NormaSoapWs.NormaSoap).exclui(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function NormaSoapWs_NormaSoap_altera(ByVal request As ALTAFEN.NormaSoapWs.altera) As ALTAFEN.NormaSoapWs.alteraResponse Implements ALTAFEN.NormaSoapWs.NormaSoap.altera
            Return MyBase.Channel.altera(request)
        End Function
        
        ''' <summary>
        ''' Like exclui, this completes without a value, so success is known only from the absence
        ''' of an exception.
        ''' </summary>
        Public Sub altera(ByVal normaED As ALTAFEN.NormaSoapWs.normaED)
            Dim inValue As ALTAFEN.NormaSoapWs.altera = New ALTAFEN.NormaSoapWs.altera()
            inValue.normaED = normaED
            Dim retVal As ALTAFEN.NormaSoapWs.alteraResponse = CType(Me,ALTAFEN.NormaSoapWs.NormaSoap).altera(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function NormaSoapWs_NormaSoap_consultaSimples(ByVal request As ALTAFEN.NormaSoapWs.consultaSimples) As ALTAFEN.NormaSoapWs.consultaSimplesResponse Implements ALTAFEN.NormaSoapWs.NormaSoap.consultaSimples
            Return MyBase.Channel.consultaSimples(request)
        End Function
        
        ''' <summary>
        ''' Follows the same wrap, call and unwrap steps as consulta, using its own consultaSimples
        ''' request and response types.
        ''' </summary>
        Public Function consultaSimples(ByVal normaED As ALTAFEN.NormaSoapWs.normaED) As ALTAFEN.NormaSoapWs.normaED
            Dim inValue As ALTAFEN.NormaSoapWs.consultaSimples = New ALTAFEN.NormaSoapWs.consultaSimples()
            inValue.normaED = normaED
            Dim retVal As ALTAFEN.NormaSoapWs.consultaSimplesResponse = CType(Me,ALTAFEN.NormaSoapWs.NormaSoap).consultaSimples(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
