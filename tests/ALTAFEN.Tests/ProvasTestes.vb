''' <summary>
''' Exercises the electronic practical-exam screen, which the menu opens only after a prompt titled
''' "Provas Práticas Eletrônicas" asks for an inscription number. Each test first queues Informa for
''' that prompt, then any Responde answers in the order their boxes appear, and only then calls
''' Executa, because the base applies queued steps first-in first-out as windows open. Rows are
''' marked through the grid's first cell. The cancel and reprocess buttons open panels whose OK
''' buttons validate the typed text before they change the rows' processing situation.
''' </summary>
Public Class ProvasTestes
    Inherits Tela

    ' Answers the inscription number that the menu asks; queue it before the other steps.
    Private Sub Informa(ByVal inscricao As String)
        QuandoTitulo("Provas Práticas Eletrônicas",
            Sub(f)
                ' The number goes into the first TextBox among the prompt's direct controls, and
                ' the prompt's AcceptButton submits it.
                f.Controls.OfType(Of TextBox).First().Text = inscricao
                f.AcceptButton.PerformClick()
            End Sub)
    End Sub

    Private Shared Function Abre() As ALTAFEN.ProvasPraticasEletronicas
        ' AbreDoMenu waits until a visible form of this type exists, so the prompt must already be
        ' answered by a queued Informa step.
        Return AbreDoMenu(Of ALTAFEN.ProvasPraticasEletronicas)("mnuProvasPraticasEletronicas")
    End Function

    Private Shared Sub Marca(ByVal f As ALTAFEN.ProvasPraticasEletronicas, ByVal ParamArray linhas() As Integer)
        For Each linha As Integer In linhas
            ' Column 0 of the underlying grid holds the mark, and setting its value marks the row
            ' without a click. Row numbers are zero-based.
            Grade(f.dtgPPEDetalhes).Rows(linha).Cells(0).Value = True
        Next
    End Sub

    <Fact>
    Public Sub DetalhesSeguemALinhaSelecionada()
        Informa("1001")
        Executa(
            Sub()
                Dim f = Abre()
                ' Inscription 1001 yields three evaluations, and the title carries 50001.
                Assert.Equal("Detalhes Prova Prática Eletrônica [50001]", f.Text)
                Assert.Equal(3, f.dtgPPEDetalhes.ContaItens)
                Assert.Equal("Reprovado", Celula(f.dtgPPEDetalhes, 1, "SituacaoAvaliacao"))
                ' Selecting a row refills the identification, situation and time fields from that
                ' row, so the values below follow the selection.
                f.dtgPPEDetalhes.SelecionarLinha(1)
                Assert.Equal("2R", f.txtIdentificacaoTipoProva.Text)
                Assert.Equal("Reprovado", f.txtIdentificacaoAvaliacao.Text)
                Assert.Equal("12", f.txtIdentificacaoPontos.Text)
                Assert.Equal("Não cancelado", f.txtIdentificacaoCancelamento.Text)
                Assert.Equal("3 - Ag. Atualização Sistema", f.txtSituacaoSituacao.Text)
                Assert.Equal("09:00:00", f.dhProvaHoraInicio.Text)
                f.dtgPPEDetalhes.SelecionarLinha(2)
                Assert.Equal("Sem Resultado", f.txtIdentificacaoAvaliacao.Text)
                Assert.Equal("Candidato não compareceu", f.txtIdentificacaoCancelamento.Text)
                ' Row 2 has no end time and shows empty text.
                Assert.Equal("", f.dhProvaHoraFim.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub InscricaoSemProvasAvisa()
        Informa("9999")
        ' The queue order matches the window order: first the prompt, then the box saying nothing
        ' was found.
        Responde()
        Executa(
            Sub()
                ' No form opens for this inscription, so ClicaMenu is used; Abre would wait for
                ' the form until it timed out.
                ClicaMenu("mnuProvasPraticasEletronicas")
                Assert.Equal("Nenhuma prova encontrada para a inscrição 9999.", Mensagens.Single())
            End Sub)
    End Sub

    <Fact>
    Public Sub CancelarEnviaAsMarcadasComoNoventaEOitoOuNoventaENove()
        Informa("1001")
        ' The single Yes answers the one box this flow raises; a second box would fail the test as
        ' unexpected.
        Responde(DialogResult.Yes)
        Executa(
            Sub()
                Dim f = Abre()
                ' Rows 0 and 2 are marked and row 1 is left out.
                Marca(f, 0, 2)
                f.btCancela.PerformClick()
                Assert.True(f.pnAvaliacaoOcorrenciaCancelamento.Visible)
                ' OK with empty text sets a validation error on the text box and keeps the panel
                ' open.
                f.btTextoAvalCanceladaOK.PerformClick()
                Assert.NotEqual("", f.prValidacao.GetError(f.txtAvalOcorrenciaCanc))
                f.txtAvalOcorrenciaCanc.Text = "Prova em duplicidade"
                f.btTextoAvalCanceladaOK.PerformClick()
                Assert.False(f.pnAvaliacaoOcorrenciaCancelamento.Visible)
                ' Row 0 becomes 98 and row 2 becomes 99, while unmarked row 1 keeps situation 3.
                ' Row 2 also stores the typed text.
                Assert.Equal("98 - Cancelado (Todos no Solicitante)", Celula(f.dtgPPEDetalhes, 0, "SituacaoProcessamento"))
                Assert.Equal("3 - Ag. Atualização Sistema", Celula(f.dtgPPEDetalhes, 1, "SituacaoProcessamento"))
                Assert.Equal("99 - Cancelado Outra Solicitante", Celula(f.dtgPPEDetalhes, 2, "SituacaoProcessamento"))
                Assert.Equal("Prova em duplicidade", Celula(f.dtgPPEDetalhes, 2, "TextoAvaliacao"))
            End Sub)
    End Sub

    <Fact>
    Public Sub CancelarEReprocessarRecusamSemMarcaOuComSituacaoTres()
        Informa("1001")
        ' Four OK answers are queued, one for each refusal asserted below.
        For i As Integer = 1 To 4
            Responde()
        Next
        Executa(
            Sub()
                Dim f = Abre()
                f.btCancela.PerformClick()
                f.btReprocessar.PerformClick()
                ' Row 1 is in situation 3, as the details test shows, so with it marked both
                ' actions refuse for that reason.
                Marca(f, 1)
                f.btCancela.PerformClick()
                f.btReprocessar.PerformClick()
                Assert.Equal({"Deve ser marcada ao menos uma avaliação para cancelar.",
                              "Deve ser marcada somente uma avaliação para reprocessar. As demais serão canceladas automaticamente.",
                              "Não é possível cancelar avaliação com situação 3-Ag.Atualização Sistema",
                              "Não é possível reprocessar avaliação com situação 3-Ag.Atualização Sistema"}, Mensagens.ToArray())
                ' No refusal leaves the cancellation panel open.
                Assert.False(f.pnAvaliacaoOcorrenciaCancelamento.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub ReprocessarDepoisDeDesistirDoCancelamentoReprocessaEUmaECancelaAsDemais()
        Informa("1002")
        ' The two Yes answers are consumed in order by the two confirmations this flow raises.
        Responde(DialogResult.Yes)
        Responde(DialogResult.Yes)
        Executa(
            Sub()
                Dim f = Abre()
                Marca(f, 0)
                f.btCancela.PerformClick()
                ' Giving up on the cancellation closes the panel without changing rows, so the
                ' reprocess starts with row 0 still marked.
                f.btTextoAvalCanceladaCancelar.PerformClick()
                f.btReprocessar.PerformClick()
                Assert.True(f.pnAvaliacaoOcorrenciaRep.Visible)
                f.btTextoAvalRepOK.PerformClick()
                Assert.NotEqual("", f.prValidacao.GetError(f.txtAvalOcorrenciaProc))
                f.txtAvalOcorrenciaProc.Text = "Equipamento corrigido"
                f.btTextoAvalRepOK.PerformClick()
                ' Once the reprocess text is accepted, the cancellation panel asks for the text of
                ' the rows cancelled automatically.
                f.txtAvalOcorrenciaCanc.Text = "Substituída pelo reprocessamento"
                f.btTextoAvalCanceladaOK.PerformClick()
                Assert.Equal("1 - Ag. Reprocessamento", Celula(f.dtgPPEDetalhes, 0, "SituacaoProcessamento"))
                Assert.Equal("Equipamento corrigido", Celula(f.dtgPPEDetalhes, 0, "TextoAvaliacao"))
                ' Row 0 goes to situation 1 with the reprocess text, and unmarked row 1 is
                ' cancelled as 98.
                Assert.Equal("98 - Cancelado (Todos no Solicitante)", Celula(f.dtgPPEDetalhes, 1, "SituacaoProcessamento"))
            End Sub)
    End Sub

    <Fact>
    Public Sub DesistirDepoisDoReprocessamentoNaoDeixaAMarcaNaLinha()
        Informa("1001")
        Responde(DialogResult.Yes)
        Responde(DialogResult.Yes)
        Executa(
            Sub()
                Dim f = Abre()
                Marca(f, 2)
                f.btReprocessar.PerformClick()
                f.txtAvalOcorrenciaProc.Text = "Equipamento corrigido"
                f.btTextoAvalRepOK.PerformClick()
                ' Giving up here abandons the reprocess of row 2. Row 2 is then marked again and
                ' cancelled on its own, and it must end as a plain 99 cancellation.
                f.btTextoAvalCanceladaCancelar.PerformClick()
                Marca(f, 2)
                f.btCancela.PerformClick()
                f.txtAvalOcorrenciaCanc.Text = "Prova em duplicidade"
                f.btTextoAvalCanceladaOK.PerformClick()
                Assert.Equal("99 - Cancelado Outra Solicitante", Celula(f.dtgPPEDetalhes, 2, "SituacaoProcessamento"))
            End Sub)
    End Sub

    <Fact>
    Public Sub HistoricoDaProvaSelecionadaEmJanelaPropria()
        Informa("1001")
        Executa(
            Sub()
                Dim f = Abre()
                f.dtgPPEDetalhes.SelecionarLinha(1)
                f.btHistorico.PerformClick()
                ' History opens as its own single window for the selected evaluation, and its
                ' first event matches row 1's situation 3.
                Dim historico = Application.OpenForms.OfType(Of ALTAFEN.ProvasPraticasEletronicasHistorico).Single()
                Assert.Equal("3 - Ag. Atualização Sistema", Celula(historico.dtgHistorico, 0, "Evento"))
                Assert.Equal("Aguardando atualização do sistema", Celula(historico.dtgHistorico, 0, "Historico"))
                ' The close button inside the history grid closes that window.
                Clica(historico.dtgHistorico, "btnFechar")
                Assert.False(Application.OpenForms.OfType(Of ALTAFEN.ProvasPraticasEletronicasHistorico).Any())
            End Sub)
    End Sub

    <Fact>
    Public Sub AjudaAvisaEFecharFecha()
        Informa("1002")
        Responde()
        Executa(
            Sub()
                Dim f = Abre()
                f.btAjuda.PerformClick()
                ' The help box quotes the window's title, which for inscription 1002 carries
                ' 50004.
                Assert.Equal("Ajuda não disponível para ""Detalhes Prova Prática Eletrônica [50004]"".", Mensagens.Single())
                f.btFechar.PerformClick()
                ' btFechar closes the exam window itself.
                Assert.False(Application.OpenForms.OfType(Of ALTAFEN.ProvasPraticasEletronicas).Any())
            End Sub)
    End Sub
End Class
