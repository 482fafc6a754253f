' ProvasServidor: a stand-in for the "provas" SOAP services and the SCA equipment service, which
' can't be had here. This file is the generic record store: records are seeded from dados.xml
' (beside the program) and kept in memory while it runs; nothing is written back to disk.
'
' A record is an XElement whose children are its fields, unqualified, as they travel on the wire.
' Each table knows its fields in wire order (base-class fields first, then the derived class's,
' each by its Order), so whatever order a record was built in, it goes out in the order the
' client's XmlSerializer expects, and only with the fields that have a value.

Imports System.Xml.Linq

''' <summary>One kind of record (normaED, faltaED...): its wire fields, its key and its records.</summary>
Public Class Tabela
    Public ReadOnly Nome As String
    Public ReadOnly Chave As String
    Public ReadOnly Campos As List(Of String)
    Public ReadOnly Registros As New List(Of XElement)

    Public Sub New(nome As String, chave As String, campos As List(Of String))
        Me.Nome = nome
        Me.Chave = chave
        Me.Campos = campos
    End Sub

    ''' <summary>A copy of origem holding only the listed fields that have a value, in wire order.</summary>
    Public Function Normaliza(origem As XElement, Optional nomeElemento As String = Nothing) As XElement
        Dim r As New XElement(If(nomeElemento, Nome))
        For Each campo In Campos
            For Each e In origem.Elements().Where(Function(x) x.Name.LocalName = campo)
                If TemValor(e) Then r.Add(SemNamespace(e))
            Next
        Next
        Return r
    End Function

    ''' <summary>The record as a response's return element.</summary>
    Public Function Retorno(registro As XElement) As XElement
        Return Normaliza(registro, "return")
    End Function

    Public Function Busca(valorChave As String) As XElement
        If valorChave Is Nothing Then Return Nothing
        Return Registros.FirstOrDefault(Function(r) Igual(Valor(r, Chave), valorChave))
    End Function

    ''' <summary>Like Busca, but a missing record is the caller's error.</summary>
    Public Function BuscaExigida(valorChave As String) As XElement
        Dim r = Busca(valorChave)
        If r Is Nothing Then Throw New FalhaSoap($"{Nome} com {Chave} = '{valorChave}' não encontrado")
        Return r
    End Function

    Public Function ProximaChave() As Long
        Dim maior As Long = 0
        For Each r In Registros
            Dim n As Long
            If Long.TryParse(Valor(r, Chave), n) AndAlso n > maior Then maior = n
        Next
        Return maior + 1
    End Function

    ''' <summary>Stores the record, replacing the one with the same key if there is one.</summary>
    Public Sub Grava(registro As XElement)
        Dim novo = Normaliza(registro)
        Dim valorChave = Valor(novo, Chave)
        If valorChave Is Nothing Then Throw New FalhaSoap($"{Nome} sem o campo chave {Chave}")
        Dim antigo = Busca(valorChave)
        If antigo Is Nothing Then
            Registros.Add(novo)
        Else
            Registros(Registros.IndexOf(antigo)) = novo
        End If
    End Sub
End Class

''' <summary>One service (last path segment of the URL): its SOAP namespace and its tables.</summary>
Public Class Servico
    Public ReadOnly Nome As String
    Public ReadOnly Ns As String
    Public ReadOnly Tabelas As New Dictionary(Of String, Tabela)(StringComparer.OrdinalIgnoreCase)

    Public Sub New(nome As String, ns As String)
        Me.Nome = nome
        Me.Ns = ns
    End Sub

    Public Function TabelaDe(nome As String) As Tabela
        Dim t As Tabela = Nothing
        If Not Tabelas.TryGetValue(nome, t) Then Throw New FalhaSoap($"{Me.Nome} não tem registros {nome} em dados.xml")
        Return t
    End Function
End Class

''' <summary>A request the stand-in refuses: answered as a SOAP Client fault, never a crash.</summary>
Public Class FalhaSoap
    Inherits Exception

    Public Sub New(mensagem As String)
        MyBase.New(mensagem)
    End Sub
End Class

Public Module Armazem

    ''' <summary>
    ''' Reads the data file: &lt;servico nome ns&gt; holding &lt;tabela registro chave&gt;, each with
    ''' one or more &lt;campos&gt; (field names in wire order, joined in document order) and then the
    ''' seed records, written as the record element with its fields as children.
    ''' </summary>
    Public Function Carrega(arquivo As String) As Dictionary(Of String, Servico)
        Dim servicos As New Dictionary(Of String, Servico)(StringComparer.OrdinalIgnoreCase)
        Dim doc = XDocument.Load(arquivo)
        For Each s In doc.Root.Elements("servico")
            Dim sv As New Servico(CStr(s.Attribute("nome")), CStr(s.Attribute("ns")))
            For Each t In s.Elements("tabela")
                Dim nome = CStr(t.Attribute("registro"))
                Dim campos = t.Elements("campos") _
                    .SelectMany(Function(c) c.Value.Split({" "c, ControlChars.Tab, ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)) _
                    .ToList()
                Dim tb As New Tabela(nome, CStr(t.Attribute("chave")), campos)
                For Each r In t.Elements(nome)
                    tb.Grava(r)
                Next
                sv.Tabelas(nome) = tb
            Next
            servicos(sv.Nome) = sv
        Next
        Return servicos
    End Function

    ''' <summary>Text of the first child named campo (any namespace), or Nothing if absent/empty.</summary>
    Public Function Valor(registro As XElement, campo As String) As String
        Dim e = Filho(registro, campo)
        If e Is Nothing OrElse Not TemValor(e) Then Return Nothing
        Return e.Value.Trim()
    End Function

    ''' <summary>Sets (or, with Nothing, removes) an unqualified field; order is fixed on output.</summary>
    Public Sub Define(registro As XElement, campo As String, valor As Object)
        Dim e = Filho(registro, campo)
        If e IsNot Nothing Then e.Remove()
        If valor IsNot Nothing Then registro.Add(New XElement(campo, valor))
    End Sub

    ''' <summary>First child whose local name is nome (case-insensitive), or Nothing.</summary>
    Public Function Filho(pai As XElement, nome As String) As XElement
        Return Filhos(pai, nome).FirstOrDefault()
    End Function

    Public Function Filhos(pai As XElement, nome As String) As IEnumerable(Of XElement)
        If pai Is Nothing Then Return Enumerable.Empty(Of XElement)()
        Return pai.Elements().Where(Function(x) String.Equals(x.Name.LocalName, nome, StringComparison.OrdinalIgnoreCase))
    End Function

    ''' <summary>Keys compare as numbers when both are numbers ("7" = "07"), else as text.</summary>
    Public Function Igual(a As String, b As String) As Boolean
        If a Is Nothing OrElse b Is Nothing Then Return False
        Dim na, nb As Decimal
        If Decimal.TryParse(a, Globalization.NumberStyles.Number, Globalization.CultureInfo.InvariantCulture, na) AndAlso
           Decimal.TryParse(b, Globalization.NumberStyles.Number, Globalization.CultureInfo.InvariantCulture, nb) Then
            Return na = nb
        End If
        Return a = b
    End Function

    Private ReadOnly XsiNil As XName = XName.Get("nil", "http://www.w3.org/2001/XMLSchema-instance")

    Public Function TemValor(e As XElement) As Boolean
        If CStr(e.Attribute(XsiNil)) = "true" Then Return False
        Return e.HasElements OrElse e.Value.Trim() <> ""
    End Function

    ''' <summary>Deep copy with every name unqualified and no attributes (xmlns, xsi:type...).</summary>
    Public Function SemNamespace(e As XElement) As XElement
        If e.HasElements Then
            Return New XElement(e.Name.LocalName, e.Elements().Where(AddressOf TemValor).Select(AddressOf SemNamespace))
        End If
        Return New XElement(e.Name.LocalName, e.Value)
    End Function

    ''' <summary>Now as xs:dateTime without offset, e.g. 2026-12-15T10:20:30.</summary>
    Public Function Agora() As String
        Return DateTime.Now.ToString("yyyy-MM-dd'T'HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
    End Function
End Module
