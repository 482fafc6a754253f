' ProvasServidor: a stand-in for the "provas" SOAP services and the SCA equipment service, which
' can't be had here. This file dispatches an operation (the local name of the SOAP body's first
' element) to the work it does on the in-memory records. Each operation returns the elements
' that go inside its <OPResponse>: one <return> per record found, a single one for a single
' value, none when nothing was found or the operation is void.

Imports System.Xml.Linq

Public Module Operacoes

    Public Function Executa(sv As Servico, operacao As String, pedido As XElement) As List(Of XElement)
        Dim r As List(Of XElement) = Nothing
        Select Case sv.Nome
            Case "NormaSoap"
                r = Cadastro(sv.TabelaDe("normaED"), operacao, pedido)
            Case "FaltaSoap"
                r = Cadastro(sv.TabelaDe("faltaED"), operacao, pedido)
            Case "ItemInfraestruturaSoap"
                r = Cadastro(sv.TabelaDe("itemInfraestruturaED"), operacao, pedido)
            Case "EquipamentoSoap"
                r = Equipamento(sv.TabelaDe("equipamentoED"), operacao, pedido)
            Case "AvaliacaoSoap"
                r = Avaliacao(sv.TabelaDe("avaliacaoED"), sv.TabelaDe("historicoED"), operacao, pedido)
            Case "ScaEquiptoSoap"
                r = Sca(sv.TabelaDe("equiptoED"), operacao, pedido)
        End Select
        If r Is Nothing Then Throw New FalhaSoap($"Operação desconhecida: '{operacao}' não existe em {sv.Nome}")
        Return r
    End Function

    ''' <summary>Norma, Falta and ItemInfraestrutura: the same register of records with tpSituacao
    ''' (0 active, 9 deleted). The request part is named after the record (any letter case).</summary>
    Private Function Cadastro(t As Tabela, op As String, pedido As XElement) As List(Of XElement)
        Dim ed = Filho(pedido, t.Nome)
        Select Case op
            Case "lista"
                Return t.Registros.Select(AddressOf t.Retorno).ToList()
            Case "consulta", "consultaSimples"
                Return Achado(t, t.Busca(Valor(ed, t.Chave)))
            Case "inclui"
                Return Inclui(t, ed, "tpSituacao")
            Case "altera"
                Altera(t, ed)
                Return Nada()
            Case "exclui"
                Define(t.BuscaExigida(Valor(Exige(ed, t.Nome), t.Chave)), "tpSituacao", 9)
                Return Nada()
        End Select
        Return Nothing
    End Function

    ''' <summary>The PPE side of an equipment: looked up and stored (insert or replace) by key.</summary>
    Private Function Equipamento(t As Tabela, op As String, pedido As XElement) As List(Of XElement)
        Dim ed = Filho(pedido, t.Nome)
        Select Case op
            Case "consulta"
                Return Achado(t, t.Busca(Valor(ed, t.Chave)))
            Case "cadastra"
                t.Grava(Exige(ed, t.Nome))
                Return Nada()
        End Select
        Return Nothing
    End Function

    ''' <summary>Exams (avaliacaoED) of an inscription and their history (historicoED, which names
    ''' its exam through a nested avaliacaoED/nroIntAvaliacao).</summary>
    Private Function Avaliacao(exames As Tabela, historico As Tabela, op As String, pedido As XElement) As List(Of XElement)
        Select Case op
            Case "listaDetalhe"
                Dim inscricao = Valor(Filho(pedido, "avaliacaoED"), "nroIntInscricao")
                Return DaInscricao(exames, inscricao).Select(AddressOf exames.Retorno).ToList()
            Case "listaHistoricoPorAvaliacao"
                Dim exame = Valor(Filho(Filho(pedido, "historicoED"), "avaliacaoED"), "nroIntAvaliacao")
                Return historico.Registros _
                    .Where(Function(h) Igual(Valor(Filho(h, "avaliacaoED"), "nroIntAvaliacao"), exame)) _
                    .Select(AddressOf historico.Retorno).ToList()
            Case "cancelaTodasOcorrencias", "trataProcessamentoOcorrencia"
                Registra(exames, historico, Filhos(pedido, "avaliacaoED").Concat(Filhos(pedido, "lista")))
                Return Nada()
        End Select
        Return Nothing
    End Function

    Private Function DaInscricao(exames As Tabela, inscricao As String) As IEnumerable(Of XElement)
        Return exames.Registros.Where(Function(e) Igual(Valor(e, "nroIntInscricao"), inscricao))
    End Function

    ''' <summary>For each exam sent: its new tpSitProcess and txtAvalOcorrencia go on the stored exam
    ''' with the same nroIntAvaliacao, dthSitProcess becomes now, and a history entry is added.</summary>
    Private Sub Registra(exames As Tabela, historico As Tabela, enviados As IEnumerable(Of XElement))
        ' Every exam is found before any is changed, so an unknown one changes nothing.
        Dim pares = enviados _
            .Where(Function(e) Valor(e, "nroIntAvaliacao") IsNot Nothing) _
            .Select(Function(e) Tuple.Create(e, exames.BuscaExigida(Valor(e, "nroIntAvaliacao")))) _
            .ToList()
        Dim quando = Agora()
        For Each par In pares
            Dim enviado = par.Item1
            Dim exame = par.Item2
            Dim situacao = Valor(enviado, "tpSitProcess")
            Dim texto = Valor(enviado, "txtAvalOcorrencia")
            If situacao IsNot Nothing Then Define(exame, "tpSitProcess", situacao)
            If texto IsNot Nothing Then Define(exame, "txtAvalOcorrencia", texto)
            Define(exame, "dthSitProcess", quando)

            Dim h As New XElement(historico.Nome,
                                  New XElement("avaliacaoED", New XElement("nroIntAvaliacao", Valor(exame, "nroIntAvaliacao"))))
            Define(h, historico.Chave, historico.ProximaChave())
            Define(h, "dthEvento", quando)
            Define(h, "nroIntInscricao", Valor(exame, "nroIntInscricao"))
            Define(h, "tpEventoHist", Valor(exame, "tpSitProcess"))
            Define(h, "txtDescrHistorico", texto)
            historico.Grava(h)
        Next
    End Sub

    ''' <summary>SCA equipment: lista filters by the criteria record; the rest work by nroIntEquip.</summary>
    Private Function Sca(t As Tabela, op As String, pedido As XElement) As List(Of XElement)
        Dim ed = Filho(pedido, t.Nome)
        Select Case op
            Case "lista"
                Return t.Registros.Where(Function(r) Atende(r, ed)).Select(AddressOf t.Retorno).ToList()
            Case "consulta"
                Return Achado(t, t.Busca(Valor(ed, t.Chave)))
            Case "inclui"
                Return Inclui(t, ed, Nothing)
            Case "altera"
                Altera(t, ed)
                Return Nada()
        End Select
        Return Nothing
    End Function

    ''' <summary>A set imei/descricao/cliente in the criteria must be contained in the record's
    ''' (ignoring case); an inactive record is listed only when the criteria ask for inativo.</summary>
    Private Function Atende(registro As XElement, criterio As XElement) As Boolean
        For Each campo In {"imei", "descricao", "cliente"}
            Dim procurado = Valor(criterio, campo)
            If procurado IsNot Nothing AndAlso
               If(Valor(registro, campo), "").IndexOf(procurado, StringComparison.OrdinalIgnoreCase) < 0 Then Return False
        Next
        Return Not Verdade(Valor(registro, "inativo")) OrElse Verdade(Valor(criterio, "inativo"))
    End Function

    ''' <summary>Stores the record sent under the next key (and, when given, the situation field
    ''' set to 0), answering the stored record.</summary>
    Private Function Inclui(t As Tabela, ed As XElement, campoSituacao As String) As List(Of XElement)
        Dim novo = t.Normaliza(Exige(ed, t.Nome))
        Define(novo, t.Chave, t.ProximaChave())
        If campoSituacao IsNot Nothing Then Define(novo, campoSituacao, 0)
        t.Grava(novo)
        Return Achado(t, t.Busca(Valor(novo, t.Chave)))
    End Function

    ''' <summary>Replaces the stored record with the same key by the one sent.</summary>
    Private Sub Altera(t As Tabela, ed As XElement)
        t.BuscaExigida(Valor(Exige(ed, t.Nome), t.Chave))
        t.Grava(ed)
    End Sub

    Private Function Exige(ed As XElement, nome As String) As XElement
        If ed Is Nothing Then Throw New FalhaSoap($"Falta o elemento <{nome}> no pedido")
        Return ed
    End Function

    Private Function Verdade(texto As String) As Boolean
        Return texto = "true" OrElse texto = "1"
    End Function

    Private Function Achado(t As Tabela, registro As XElement) As List(Of XElement)
        If registro Is Nothing Then Return Nada()
        Return Um(t.Retorno(registro))
    End Function

    Private Function Um(e As XElement) As List(Of XElement)
        Return New List(Of XElement) From {e}
    End Function

    Private Function Nada() As List(Of XElement)
        Return New List(Of XElement)()
    End Function
End Module
