' Stand-in for the maker's framework PRInfraStr, which can't be had: the data form base, the domain
' tables (read from dominios.txt beside this assembly) and the framework's entry object.
Namespace PRInfraStr.MDI.Forms

    ''' <summary>
    ''' A data form: a title band, pnlForm for the fields and pnlRodape for the buttons.
    ''' </summary>
    Public Class BaseDadosControle
        Inherits Form

        Protected Friend WithEvents pnlForm As New Panel With {.Dock = DockStyle.Fill, .Name = "pnlForm"}
        Protected Friend WithEvents pnlRodape As New Panel With {.Dock = DockStyle.Bottom, .Height = 29, .Name = "pnlRodape"}
        Private ReadOnly lblTitulo As New Label With {.Dock = DockStyle.Top, .Height = 61, .Font = New Font("Arial", 12, FontStyle.Bold), .TextAlign = ContentAlignment.MiddleLeft}
        Protected bCancela As Boolean

        Public Sub New()
            Controls.Add(pnlForm)
            Controls.Add(lblTitulo)
            Controls.Add(pnlRodape)
            StartPosition = FormStartPosition.CenterScreen
        End Sub

        ''' <summary>The record the form shows.</summary>
        Public Property DadosControle As Object

        ''' <summary>Makes every field of the container and of the containers in it read-only.</summary>
        Public Sub SetaReadOnlyForm(ByVal oContainer As Control)
            For Each oControle As Control In oContainer.Controls
                If TypeOf oControle Is PRInfraStr.Controls.prBaseText Then
                    CType(oControle, PRInfraStr.Controls.prBaseText).ReadOnly = True
                ElseIf TypeOf oControle Is PRInfraStr.Controls.Gerais.prCombo Then
                    CType(oControle, PRInfraStr.Controls.Gerais.prCombo).ReadOnly = True
                ElseIf Not TypeOf oControle Is PRInfraStr.Controls.Listas.prDataGrid Then
                    SetaReadOnlyForm(oControle)
                End If
            Next
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            lblTitulo.Text = "  " & Text
        End Sub
    End Class

End Namespace

Namespace PRInfraStr.MDI.GDD

    ''' <summary>The system's database, opened by ManutBD.AbrePRBanco.</summary>
    Public Class PRDataBase
    End Class

    ''' <summary>
    ''' The domain tables of a system: each line of dominios.txt is DOMAIN|code|description.
    ''' </summary>
    Public Class ManutBD

        Public Enum TiposDeOrdenacaoDosDominios
            Codigo
            Descricao
        End Enum

        ' Authentic keeps the order of the table; Crescente sorts ascending.
        Public Enum TiposDeClassificacaoDosDominios
            Authentic
            Crescente
        End Enum

        Private ReadOnly mDominios As New Dictionary(Of String, List(Of KeyValuePair(Of String, String)))(StringComparer.OrdinalIgnoreCase)

        Public Sub New(ByVal sSistema As String, ByVal iVersao As Integer, ByVal bCache As Boolean)
            Dim sArquivo As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "dominios.txt")
            For Each sLinha As String In IO.File.ReadAllLines(sArquivo)
                Dim partes() As String = sLinha.Split("|"c)
                If partes.Length < 3 Then Continue For
                If Not mDominios.ContainsKey(partes(0)) Then mDominios(partes(0)) = New List(Of KeyValuePair(Of String, String))
                mDominios(partes(0)).Add(New KeyValuePair(Of String, String)(partes(1), partes(2)))
            Next
        End Sub

        Public Function AbrePRBanco() As PRDataBase
            Return New PRDataBase
        End Function

        ''' <summary>The description of a code of the domain; "" when the code isn't there.</summary>
        Public Function DescrDominio(ByVal sDominio As String, ByVal oCodigo As Object) As String
            For Each item As KeyValuePair(Of String, String) In Itens(sDominio)
                If item.Key = CStr(oCodigo) Then Return item.Value
            Next
            Return ""
        End Function

        ''' <summary>
        ''' Fills the combo with the domain's items (text = description, value = code), in the
        ''' order asked; bItemBranco puts a blank item first, bLimpar empties the combo first.
        ''' </summary>
        Public Sub MontaComboDominio(ByVal oCombo As PRInfraStr.Controls.Gerais.prCombo, ByVal sDominio As String, ByVal bItemBranco As Boolean, ByVal bLimpar As Boolean, ByVal eOrdenacao As TiposDeOrdenacaoDosDominios, ByVal eClassificacao As TiposDeClassificacaoDosDominios)
            Dim lista As New List(Of KeyValuePair(Of String, String))(Itens(sDominio))
            If eClassificacao = TiposDeClassificacaoDosDominios.Crescente Then
                lista = lista.OrderBy(Function(i) If(eOrdenacao = TiposDeOrdenacaoDosDominios.Descricao, i.Value, i.Key)).ToList()
            End If
            If bLimpar Then oCombo.Clear()
            If bItemBranco Then oCombo.AdicionaItem("", Nothing)
            For Each item As KeyValuePair(Of String, String) In lista
                oCombo.AdicionaItem(item.Value, item.Key)
            Next
        End Sub

        Private Function Itens(ByVal sDominio As String) As List(Of KeyValuePair(Of String, String))
            If Not mDominios.ContainsKey(sDominio) Then Throw New Exception("Domínio não encontrado: " & sDominio)
            Return mDominios(sDominio)
        End Function

    End Class

End Namespace

Namespace PRInfraStr

    ''' <summary>The framework's entry object; getManutBD gives the domain tables of the PRV system.</summary>
    Public Class Geral
        Public Shared ReadOnly goGeral As New Geral
        Private mManutBD As MDI.GDD.ManutBD

        Public Function getManutBD() As MDI.GDD.ManutBD
            If mManutBD Is Nothing Then mManutBD = New MDI.GDD.ManutBD("PRV", 1, True)
            Return mManutBD
        End Function
    End Class

End Namespace
