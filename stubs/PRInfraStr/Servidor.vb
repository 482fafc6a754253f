' Stand-in for the maker's framework PRInfraStr, which can't be had: the web service factory, the
' settings it reads, the permission check and the client of the SCA equipment service.
Imports System.ServiceModel

Namespace PRInfraStr.Servidor

    Public Module FunServ

        ''' <summary>
        ''' Builds the WCF client of the type given on the URL that the setting named by the system
        ''' holds, followed by the service's name (the client type's name without "Client").
        ''' </summary>
        Public Function CreateObjWebService(ByVal tipoCliente As Type, ByVal sSistema As String) As Object
            Dim sUrl As String = Configuracao(sSistema)
            If String.IsNullOrEmpty(sUrl) Then Throw New Exception("Endereço do sistema """ & sSistema & """ não configurado.")
            System.Net.ServicePointManager.Expect100Continue = False
            System.Net.ServicePointManager.DefaultConnectionLimit = 1000
            Dim binding As New BasicHttpBinding With {.MaxReceivedMessageSize = 16777216}
            Dim endereco As New EndpointAddress(sUrl & tipoCliente.Name.Replace("Client", ""))
            Return Activator.CreateInstance(tipoCliente, binding, endereco)
        End Function

        Public Function getMTM() As MTM
            Return New MTM With {.TeltalixLogado = CBool(Configuracao("TeltalixLogado"))}
        End Function

        ' Read from the configuration file at each call, so that a changed setting holds at once.
        Private Function Configuracao(ByVal sChave As String) As String
            Dim mapa As New System.Configuration.ExeConfigurationFileMap With {.ExeConfigFilename = AppDomain.CurrentDomain.SetupInformation.ConfigurationFile}
            Dim oElemento = System.Configuration.ConfigurationManager.OpenMappedExeConfiguration(mapa, System.Configuration.ConfigurationUserLevel.None).AppSettings.Settings(sChave)
            Return If(oElemento Is Nothing, Nothing, oElemento.Value)
        End Function

    End Module

    ''' <summary>The user's session, from the settings.</summary>
    Public Class MTM
        Public Property TeltalixLogado As Boolean
    End Class

End Namespace

Namespace PRInfraStr.Servidor.Permissoes

    ''' <summary>A transaction of a system; this stand-in of the sign-in service grants every one.</summary>
    Public Class Transacao
        Public Sub New(ByVal sSistema As String, ByVal sTransacao As String, ByVal sOperacao As String)
        End Sub

        Public ReadOnly Property Permitida As Boolean
            Get
                Return True
            End Get
        End Property
    End Class

End Namespace

Namespace PRInfraStr.Servidor.Webservices.ScaEquiptoWS

    ''' <summary>Equipment of the SCA system.</summary>
    <System.Xml.Serialization.XmlType([Namespace]:="urn:sca-equipto")>
    Public Class equiptoED
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> Public Property nroIntEquip As Integer
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> Public Property cliente As String
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> Public Property descricao As String
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> Public Property imei As String
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> Public Property modelo As String
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> Public Property tipoEquip As Integer
        <System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> Public Property inativo As Boolean
    End Class

    <ServiceContract([Namespace]:="urn:sca-equipto")>
    Public Interface ScaEquiptoSoap
        <OperationContract(Action:="", ReplyAction:="*"), XmlSerializerFormat>
        Function lista(ByVal request As lista) As listaResponse
        <OperationContract(Action:="", ReplyAction:="*"), XmlSerializerFormat>
        Function consulta(ByVal request As consulta) As consultaResponse
        <OperationContract(Action:="", ReplyAction:="*"), XmlSerializerFormat>
        Function inclui(ByVal request As inclui) As incluiResponse
        <OperationContract(Action:="", ReplyAction:="*"), XmlSerializerFormat>
        Function altera(ByVal request As altera) As alteraResponse
    End Interface

    <MessageContract(WrapperName:="lista", WrapperNamespace:="urn:sca-equipto", IsWrapped:=True)>
    Public Class lista
        <MessageBodyMember([Namespace]:="urn:sca-equipto", Order:=0), System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public equiptoED As equiptoED
    End Class

    <MessageContract(WrapperName:="consulta", WrapperNamespace:="urn:sca-equipto", IsWrapped:=True)>
    Public Class consulta
        <MessageBodyMember([Namespace]:="urn:sca-equipto", Order:=0), System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public equiptoED As equiptoED
    End Class

    <MessageContract(WrapperName:="inclui", WrapperNamespace:="urn:sca-equipto", IsWrapped:=True)>
    Public Class inclui
        <MessageBodyMember([Namespace]:="urn:sca-equipto", Order:=0), System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public equiptoED As equiptoED
    End Class

    <MessageContract(WrapperName:="altera", WrapperNamespace:="urn:sca-equipto", IsWrapped:=True)>
    Public Class altera
        <MessageBodyMember([Namespace]:="urn:sca-equipto", Order:=0), System.Xml.Serialization.XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public equiptoED As equiptoED
    End Class

    <MessageContract(WrapperName:="listaResponse", WrapperNamespace:="urn:sca-equipto", IsWrapped:=True)>
    Public Class listaResponse
        <MessageBodyMember([Namespace]:="urn:sca-equipto", Order:=0), System.Xml.Serialization.XmlElement("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public [return]() As equiptoED
    End Class

    <MessageContract(WrapperName:="consultaResponse", WrapperNamespace:="urn:sca-equipto", IsWrapped:=True)>
    Public Class consultaResponse
        <MessageBodyMember([Namespace]:="urn:sca-equipto", Order:=0), System.Xml.Serialization.XmlElement("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public [return] As equiptoED
    End Class

    <MessageContract(WrapperName:="incluiResponse", WrapperNamespace:="urn:sca-equipto", IsWrapped:=True)>
    Public Class incluiResponse
        <MessageBodyMember([Namespace]:="urn:sca-equipto", Order:=0), System.Xml.Serialization.XmlElement("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public [return] As equiptoED
    End Class

    <MessageContract(WrapperName:="alteraResponse", WrapperNamespace:="urn:sca-equipto", IsWrapped:=True)>
    Public Class alteraResponse
    End Class

    Public Class ScaEquiptoSoapClient
        Inherits ClientBase(Of ScaEquiptoSoap)

        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        Public Function lista(ByVal criterios As equiptoED) As equiptoED()
            Return Channel.lista(New lista With {.equiptoED = criterios}).return
        End Function

        Public Function consulta(ByVal equipto As equiptoED) As equiptoED
            Return Channel.consulta(New consulta With {.equiptoED = equipto}).return
        End Function

        Public Function inclui(ByVal equipto As equiptoED) As equiptoED
            Return Channel.inclui(New inclui With {.equiptoED = equipto}).return
        End Function

        Public Sub altera(ByVal equipto As equiptoED)
            Channel.altera(New altera With {.equiptoED = equipto})
        End Sub
    End Class

End Namespace
