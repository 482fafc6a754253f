' ProvasServidor: a stand-in for the "provas" SOAP services and the SCA equipment service, which
' can't be had here. Run as `mono ProvasServidor.exe PORT`: it listens on
' http://127.0.0.1:PORT/, serves SOAP 1.1 requests one at a time until killed, and answers from
' records seeded from dados.xml and kept in memory.
'
' The service is the last segment of the URL path (e.g. /provas/NormaSoap -> NormaSoap), the
' operation is the local name of the SOAP body's first element (SOAPAction is ""). The answer is
' <ns:OPResponse xmlns:ns="SERVICE-NAMESPACE"> with unqualified <return> children; a request the
' stand-in can't answer gets a SOAP Fault (HTTP 500) whose faultstring says why.

Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Xml
Imports System.Xml.Linq

Public Module Programa

    Private ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Servicos As Dictionary(Of String, Servico)

    Public Function Main(args As String()) As Integer
        Dim porta As Integer
        If args.Length <> 1 OrElse Not Integer.TryParse(args(0), porta) OrElse porta < 1 OrElse porta > 65535 Then
            Console.Error.WriteLine("uso: mono ProvasServidor.exe PORTA")
            Return 2
        End If

        Dim arquivo = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "dados.xml")
        Try
            Servicos = Armazem.Carrega(arquivo)
        Catch ex As Exception
            Console.Error.WriteLine($"ProvasServidor: não foi possível ler {arquivo}: {ex.Message}")
            Return 1
        End Try

        Dim endereco = $"http://127.0.0.1:{porta}/"
        Dim ouvinte As New HttpListener()
        ouvinte.Prefixes.Add(endereco)
        Try
            ouvinte.Start()
        Catch ex As Exception
            Console.Error.WriteLine($"ProvasServidor: não foi possível ouvir em {endereco}: {ex.Message}")
            Return 1
        End Try
        Console.WriteLine($"ProvasServidor ouvindo em {endereco}")
        Console.Out.Flush()

        Do
            Dim contexto As HttpListenerContext
            Try
                contexto = ouvinte.GetContext()
            Catch ex As Exception
                Console.Error.WriteLine($"ProvasServidor: {ex.Message}")
                Continue Do
            End Try
            Try
                Atende(contexto)
            Catch ex As Exception
                ' The client went away mid-answer, or the like: log it and go on serving.
                Console.Error.WriteLine($"ProvasServidor: {ex.Message}")
            Finally
                Try
                    contexto.Response.Close()
                Catch
                End Try
            End Try
        Loop
    End Function

    Private Sub Atende(contexto As HttpListenerContext)
        Dim pedido = contexto.Request
        Dim nomeServico = pedido.Url.AbsolutePath.Split({"/"c}, StringSplitOptions.RemoveEmptyEntries).LastOrDefault()
        Dim operacao As String = "?"
        Dim status = 200
        Dim resposta As XElement
        Try
            Dim sv As Servico = Nothing
            If nomeServico Is Nothing OrElse Not Servicos.TryGetValue(nomeServico, sv) Then
                Throw New FalhaSoap($"Serviço desconhecido: '{pedido.Url.AbsolutePath}' (serviços: {String.Join(", ", Servicos.Keys)})")
            End If
            If pedido.HttpMethod <> "POST" Then Throw New FalhaSoap($"{sv.Nome} só atende POST de envelopes SOAP 1.1")

            Dim envelope As XElement
            Try
                ' The XML reader takes the encoding from the body itself (UTF-8 unless declared).
                envelope = XElement.Load(pedido.InputStream)
            Catch ex As XmlException
                Throw New FalhaSoap($"O pedido não é XML: {ex.Message}")
            End Try
            Dim corpo = Filho(envelope, "Body")
            Dim elementoOperacao = If(corpo Is Nothing, Nothing, corpo.Elements().FirstOrDefault())
            If elementoOperacao Is Nothing Then Throw New FalhaSoap("O pedido não é um envelope SOAP com a operação no Body")
            operacao = elementoOperacao.Name.LocalName

            Dim retornos = Operacoes.Executa(sv, operacao, elementoOperacao)
            Dim ns As XNamespace = sv.Ns
            resposta = New XElement(ns + (operacao & "Response"),
                                    New XAttribute(XNamespace.Xmlns + "ns", sv.Ns),
                                    retornos)
            Console.Error.WriteLine($"{sv.Nome}.{operacao}: {retornos.Count} return")
        Catch ex As Exception
            ' FalhaSoap is the client's mistake; anything else is a fault of this stand-in.
            ' A SOAP 1.1 fault travels with HTTP 500.
            status = 500
            Dim codigo = If(TypeOf ex Is FalhaSoap, "s:Client", "s:Server")
            resposta = New XElement(Soap + "Fault",
                                    New XElement("faultcode", codigo),
                                    New XElement("faultstring", ex.Message))
            Console.Error.WriteLine($"{nomeServico}.{operacao}: falha: {ex.Message}")
        End Try

        Dim documento As New XElement(Soap + "Envelope",
                                      New XAttribute(XNamespace.Xmlns + "s", Soap.NamespaceName),
                                      New XElement(Soap + "Body", resposta))
        Dim bytes = Codifica(documento)
        contexto.Response.StatusCode = status
        ' One request a connection: Mono's listener can leave a kept-alive client waiting.
        contexto.Response.KeepAlive = False
        contexto.Response.ContentType = "text/xml; charset=utf-8"
        contexto.Response.ContentLength64 = bytes.Length
        contexto.Response.OutputStream.Write(bytes, 0, bytes.Length)
    End Sub

    Private Function Codifica(documento As XElement) As Byte()
        Dim configuracao As New XmlWriterSettings With {
            .Encoding = New UTF8Encoding(False),
            .OmitXmlDeclaration = True
        }
        Using memoria As New MemoryStream()
            Using escritor = XmlWriter.Create(memoria, configuracao)
                documento.WriteTo(escritor)
            End Using
            Return memoria.ToArray()
        End Using
    End Function
End Module
