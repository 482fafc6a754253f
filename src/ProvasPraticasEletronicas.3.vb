Imports PRInfraStr.Util
Imports PRInfraStr.Controls.Listas
Imports PRInfraStr.Controls.Gerais
Imports PRInfraStr.MDI.GDD

Partial Public Class ProvasPraticasEletronicas
    Inherits PRInfraStr.MDI.Forms.BaseDadosControle

    '===============================================================

#Region " Trecho manuseio de GIDs reprocessar, cancelar (antigo Ocorrencias) "

    'Inserido em 24/06
    Private Sub btReprocessar_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btReprocessar.Click
        ' Reprocessing needs exactly one checked evaluation, and never one whose tpSitProcess is
        ' 3. Its justification is only collected here; the service is called later from
        ' btTextoAvalCanceladaOK_Click.
        Try
            ''Verifica se foram marcados itens no DataGrid
            Dim mLista As New List(Of Integer)
            ' CheckList(0) yields row indexes into ItemED; every later lookup indexes ItemED with
            ' them.
            mLista.AddRange(dtgPPEDetalhes.CheckList(0))
            '' Somente se uma avaliação - e - a primeira estiver marcada, permite preenchimento 
            If mLista.Count = 1 Then
                Dim bReproc As Boolean
                bReproc = False
                If dtgPPEDetalhes.ItemED(mLista(0)).tpSitProcess = 3 Then ' 3-Ag.Atualização Sistema
                    bReproc = True

                End If

                ' bReproc is True only for status 3, so reaching this branch means the evaluation
                ' may be reprocessed, after the user confirms.
                If bReproc = False Then
                    Dim mMens As String = "O reprocessamento não irá efetuar ajustes que deixaram Avaliação com Ocorrência. Antes, o DETRAN deve avaliar e corrigir as pendências existentes no GID HAB ou Provas."
                    Dim mCaption As String = "GID PRV (PPE)"
                    Dim mDialogResult As DialogResult
                    mDialogResult = MessageBox.Show(mMens, mCaption, MessageBoxButtons.YesNo)

                    If mDialogResult = DialogResult.Yes Then
                        Me.HabilitaTextoAvaliacaoReprocessamento()
                    End If

                Else
                    Aviso("Não é possível reprocessar avaliação com situação 3-Ag.Atualização Sistema")
                End If

            Else
                Aviso("Deve ser marcada somente uma avaliação para reprocessar. As demais serão canceladas automaticamente.")
            End If

        Catch oErro As Exception
            TrataErro(oErro)
        End Try
    End Sub

    ''' <summary>
    ''' Sends the cancellation justification. bCancela picks the path: True cancels only the checked
    ''' rows; False keeps the first checked row for processing and cancels every other row.
    ''' </summary>
    Private Sub btTextoAvalCanceladaOK_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btTextoAvalCanceladaOK.Click
        Try

            ' Only a truly empty field is rejected; the text is trimmed after this check.
            If txtAvalOcorrenciaCanc.Text = String.Empty Then
                Me.prValidacao.SetError(Me.txtAvalOcorrenciaCanc, "Campo 'Texto Avaliação da(s) Ocorrência(s) Cancelada(s)' obrigatório")
                Exit Sub
            Else

                ' The grid items below are changed in place before the service call. If the call
                ' throws, they stay changed in memory, because only the successful path reloads
                ' the list.
                Dim mMassaED As New List(Of AvaliacaoSoapWs.avaliacaoED)

                Dim mLista As New List(Of Integer)  ' receberá check-list no caso de cancelamento manual

                Dim ii As Integer
                If bCancela = True Then
                    '' Se consultar as que vão desmarcar, 
                    mLista.AddRange(dtgPPEDetalhes.CheckList(0))
                    For ii = 0 To mLista.Count - 1
                        ' Example: a row with status 4 becomes 98, and a row with status 9 or
                        ' higher becomes 99.
                        If dtgPPEDetalhes.ItemED(mLista(ii)).tpSitProcess < 9 Then
                            dtgPPEDetalhes.ItemED(mLista(ii)).tpSitProcess = 98 'Cancelados (Todos no Solicitante)
                        Else
                            dtgPPEDetalhes.ItemED(mLista(ii)).tpSitProcess = 99 'Cancelados Outra Solicitante
                        End If

                        dtgPPEDetalhes.ItemED(mLista(ii)).txtAvalOcorrencia = Me.txtAvalOcorrenciaCanc.Text.Trim

                        mMassaED.Add(dtgPPEDetalhes.ItemED(mLista(ii)))
                    Next

                    ' All checked rows go to the service in a single call.
                    mPPERN.cancelaTodasOcorrencias(mMassaED.ToArray)

                Else
                    ''    Cancelar será o gestor ... 
                    For ii = 0 To dtgPPEDetalhes.ItemED.Count - 1
                        ' This compares evaluation numbers, so the row with the same
                        ' nroIntAvaliacao as the first checked row is left out of the cancelled
                        ' set.
                        If Not (dtgPPEDetalhes.ItemED(dtgPPEDetalhes.CheckList(0)(0)).nroIntAvaliacao = dtgPPEDetalhes.ItemED(ii).nroIntAvaliacao) Then

                            dtgPPEDetalhes.ItemED(ii).txtAvalOcorrencia = Me.txtAvalOcorrenciaCanc.Text.Trim
                            dtgPPEDetalhes.ItemED(ii).tpSitProcess = 98
                            ' With the XmlSerializer "Specified" pattern, a False flag omits the
                            ' value from the request, so the new status would not be sent.
                            dtgPPEDetalhes.ItemED(ii).tpSitProcessSpecified = True
                            mMassaED.Add(dtgPPEDetalhes.ItemED(ii))
                        End If
                    Next
                    ' The first checked row carries the reprocess status and text set in
                    ' btTextoAvalRepOK_Click. It is sent together with the rows being cancelled.
                    mPPERN.trataProcessamentoOcorrencia(dtgPPEDetalhes.ItemED(dtgPPEDetalhes.CheckList(0)(0)), mMassaED.ToArray)
                End If

                ' Closing the panel and re-enabling the buttons only happen after the service call
                ' succeeds. On an error the panel stays open for another try.
                pnAvaliacaoOcorrenciaCancelamento.Visible = False
                pnAvaliacaoOcorrenciaCancelamento.Enabled = False
                txtAvalOcorrenciaCanc.ReadOnly = True

                pnLista.Visible = True

                Me.HabilitaBotoes(True)

                ' The details are reloaded by inscription number, taken from the selected row
                ' before MontaTela rebuilds the grid.
                Dim mAvaliacao As New AvaliacaoSoapWs.avaliacaoED
                ''  acrescentado na integração ... 
                mAvaliacao.nroIntInscricao = dtgPPEDetalhes.ItemEDSelecionado.nroIntInscricao
                ' This must be True, or nroIntInscricao is omitted from the request.
                mAvaliacao.nroIntInscricaoSpecified = True
                '' Agora busca pelos detalhes 
                mPPEDetalhesED = mPPERN.listaDetalhe(mAvaliacao)

                MontaTela()
            End If

        Catch oErro As Exception
            TrataErro(oErro)
        End Try
    End Sub

    ''' <summary>
    ''' Closes the panel without calling the service. Grid items already marked for reprocessing
    ''' keep their local changes.
    ''' </summary>
    Private Sub btTextoAvalCanceladaCancelar_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btTextoAvalCanceladaCancelar.Click
        Try
            pnAvaliacaoOcorrenciaCancelamento.Visible = False
            pnAvaliacaoOcorrenciaCancelamento.Enabled = False
            txtAvalOcorrenciaCanc.ReadOnly = True

            pnLista.Visible = True

            Me.HabilitaBotoes(True)

        Catch oErro As Exception
            TrataErro(oErro)
        End Try
    End Sub

#End Region

#Region " Trecho Reprocessamento - Dentro do grid "

    Private Sub btTextoAvalRepCancelar_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btTextoAvalRepCancelar.Click
        Try
            pnAvaliacaoOcorrenciaRep.Visible = False
            pnAvaliacaoOcorrenciaRep.Enabled = False
            txtAvalOcorrenciaCanc.ReadOnly = True

            pnLista.Visible = True

            Me.HabilitaBotoes(True)

        Catch oErro As Exception
            TrataErro(oErro)
        End Try
    End Sub

    ''' <summary>
    ''' Marks the single checked row for reprocessing with status 1 and the typed text, then opens
    ''' the cancellation step. Nothing reaches the service until that step is confirmed.
    ''' </summary>
    Private Sub btTextoAvalRepOK_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btTextoAvalRepOK.Click
        Try
            If txtAvalOcorrenciaProc.Text = String.Empty Then
                Me.prValidacao.SetError(Me.txtAvalOcorrenciaProc, "Campo 'Texto de Avaliação da Ocorrência Reprocessada' obrigatório")
                Exit Sub
            Else
                ' btReprocessar_Click only opens this step when exactly one row is checked, so
                ' CheckList(0)(0) is that row.
                With Me.dtgPPEDetalhes.ItemED(dtgPPEDetalhes.CheckList(0)(0))
                    .txtAvalOcorrencia = txtAvalOcorrenciaProc.Text.Trim
                    'Ativando reprocessamento 
                    .tpSitProcess = 1
                    ' Without this flag the status 1 set above is not serialized.
                    .tpSitProcessSpecified = True
                End With

                pnAvaliacaoOcorrenciaRep.Visible = False
                pnAvaliacaoOcorrenciaRep.Enabled = False
                txtAvalOcorrenciaProc.ReadOnly = True

                ' Caso estejam aguardando o OK p/ cancelar ... 
                Me.HabilitaTextoAvaliacaoCancelamento()

            End If
        Catch oErro As Exception
            TrataErro(oErro)
        End Try
    End Sub

#End Region

#Region " Histórico "

    Private Sub btHistorico_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btHistorico.Click
        Try

            Dim mED As New AvaliacaoSoapWs.historicoED
            mED.avaliacaoED = New AvaliacaoSoapWs.avaliacaoED
            mED.avaliacaoED.nroIntAvaliacao = CType(dtgPPEDetalhes.ItemEDSelecionado, AvaliacaoSoapWs.avaliacaoED).nroIntAvaliacao
            ' This must be True, or the evaluation number is omitted from the history query.
            mED.avaliacaoED.nroIntAvaliacaoSpecified = True

            Dim mColED As AvaliacaoSoapWs.historicoED()
            mColED = mPPERN.listaHistoricoPorAvaliacao(mED)

            Dim mForm As New ProvasPraticasEletronicasHistorico(mColED)
            ShowForm(mForm)

        Catch oErro As Exception
            TrataErro(oErro)
        End Try
    End Sub

#End Region

#Region " Lista de Resultados "

    ''' <summary>
    ''' Fills the detail fields from the selected row. Each optional value is shown only when its
    ''' Specified flag or non-Nothing check allows; otherwise the field is cleared.
    ''' </summary>
    Private Sub dtgProvasPraticasDetalhes_SelectionChanged(ByVal sender As Object, ByVal e As PRInfraStr.Controls.Listas.prDataGrid.SelectionChangedEventArgs) Handles dtgPPEDetalhes.SelectionChanged
        Try
            Dim moED As AvaliacaoSoapWs.avaliacaoED

            moED = dtgPPEDetalhes.ItemEDSelecionado

            'Identificação
            txtIdentificacaoRenach.Text = moED.renach

            ' Category "A" shows "2R" and any other non-empty category shows "4R". The "TipoProva"
            ' column in CellAddValue uses the same rule, so change both together.
            If Not moED.txtCategAgend Is Nothing Then
                If moED.txtCategAgend = "A" Then
                    txtIdentificacaoTipoProva.Text = "2R"
                Else
                    txtIdentificacaoTipoProva.Text = "4R"
                End If
            Else
                txtIdentificacaoTipoProva.Text = ""
            End If

            'Foi implementado um relacionamento, dessa maneira o dado sempre vai existir.
            If moED.nroIntExameSpecified Then
                txtIdentificacaoNExame.Text = moED.nroIntExame

            Else
                txtIdentificacaoNExame.Text = ""
            End If

            If Not moED.txtCategAgend Is Nothing Then
                txtIdentificacaoCategoria.Text = moED.txtCategAgend
            Else
                txtIdentificacaoCategoria.Text = ""
            End If

            If moED.dtCorteRotaSpecified Then
                dhIdentificacaoDataProva.Text = moED.dtCorteRota
            Else
                dhIdentificacaoDataProva.Text = ""
            End If

            If moED.ctrUsuPpeAtuSpecified Then
                txtIdentificacaoExaminador.Text = moED.ctrUsuPpeAtu
            Else
                txtIdentificacaoExaminador.Text = ""
            End If

            ' A result is shown only when sitAvaliacao is 2. indResultado 1 means approved and 2
            ' means failed; anything else shows no result and 0 points.
            If moED.sitAvaliacao = 2 Then
                If moED.indResultado = 1 Then
                    txtIdentificacaoAvaliacao.Text = "Aprovado"
                    txtIdentificacaoPontos.Text = CType(moED.qtdPontos, Integer)
                ElseIf moED.indResultado = 2 Then
                    txtIdentificacaoAvaliacao.Text = "Reprovado"
                    txtIdentificacaoPontos.Text = CType(moED.qtdPontos, Integer)
                Else
                    txtIdentificacaoAvaliacao.Text = "Sem Resultado"
                    txtIdentificacaoPontos.Text = "0"
                End If
            Else
                txtIdentificacaoAvaliacao.Text = "Sem Resultado"
                txtIdentificacaoPontos.Text = "0"
            End If

            ' Only sitAvaliacao 9 or 99 shows the cancellation reason.
            If moED.sitAvaliacao = 9 Or moED.sitAvaliacao = 99 Then
                txtIdentificacaoCancelamento.Text = moED.txtMotivo
            Else
                txtIdentificacaoCancelamento.Text = "Não cancelado"
            End If

            'Situação
            If moED.tpSitProcessSpecified Then
                ' The code is shown together with its domain description, e.g. "98 - " followed by
                ' the text stored for 98 under PPETPSITPROCESS.
                txtSituacaoSituacao.Text = moED.tpSitProcess & " - " & moTrataBD.DescrDominio("PPETPSITPROCESS", moED.tpSitProcess)
            Else
                txtSituacaoSituacao.Text = ""
            End If

            If moED.dthSitProcessSpecified Then
                dhSituacaoDataProcessamento.Text = moED.dthSitProcess
            Else
                dhSituacaoDataProcessamento.Text = ""
            End If

            If Not moED.txtOcorrencia Is Nothing Then
                txtSituacaoTexto.Text = moED.txtOcorrencia
            Else
                txtSituacaoTexto.Text = "Não especificado"
            End If

            If Not moED.txtAvalOcorrencia Is Nothing Then
                txtSituacaoTextoAvaliacao.Text = moED.txtAvalOcorrencia
            Else
                txtSituacaoTextoAvaliacao.Text = "Não especificado"
            End If

            'Provas
            If Not moED.txtPlacaAg Is Nothing Then
                txtProvaPlacaAgendada.Text = moED.txtPlacaAg.ToString
            Else
                txtProvaPlacaAgendada.Text = ""
            End If

            If Not moED.txtPlacaProva Is Nothing Then
                txtProvaPlacaProva.Text = moED.txtPlacaProva.ToString
            Else
                txtProvaPlacaProva.Text = ""
            End If

            If moED.dthInicProvaSpecified Then
                ' Only the time of day is shown, in 24-hour form (e.g. 14:05:09); the date part is
                ' dropped.
                dhProvaHoraInicio.Text = Format(moED.dthInicProva, "HH:mm:ss")
            Else
                dhProvaHoraInicio.Text = ""
            End If

            If moED.dthFimProvaSpecified Then
                dhProvaHoraFim.Text = Format(moED.dthFimProva, "HH:mm:ss")
            Else
                dhProvaHoraFim.Text = ""
            End If

            If Not moED.txtCronometro Is Nothing Then
                txtProvaCronometro.Text = moED.txtCronometro.ToString
            Else
                txtProvaCronometro.Text = ""
            End If

            If Not moED.txtCronometroBaliza Is Nothing Then
                txtProvaCronBaliza.Text = moED.txtCronometroBaliza.ToString
            Else
                txtProvaCronBaliza.Text = ""
            End If

            If Not moED.txtCronometroPercurso Is Nothing Then
                txtProvaCronPercurso.Text = moED.txtCronometroPercurso.ToString
            Else
                txtProvaCronPercurso.Text = ""
            End If

            If moED.dthInicPercursoSpecified Then
                dhProvaHoraInicioPercurso.Text = Format(moED.dthInicPercurso, "HH:mm:ss")
            Else
                dhProvaHoraInicioPercurso.Text = ""
            End If

            If moED.dthFimPercursoSpecified Then
                dhProvaHoraFimPercurso.Text = Format(moED.dthFimPercurso, "HH:mm:ss")
            Else
                dhProvaHoraFimPercurso.Text = ""
            End If

            moED = Nothing

        Catch oErro As Exception
            TrataErro(oErro)
        End Try

    End Sub

    ''' <summary>
    ''' Computes the display text of derived grid columns. It mirrors the rules in SelectionChanged
    ''' and must stay in sync with them.
    ''' </summary>
    Private Sub dtgProvasPraticasDetalhes_CellAddValue(ByVal sender As Object, ByVal e As PRInfraStr.Controls.Listas.prDataGrid.CellAddValueEventArgs) Handles dtgPPEDetalhes.CellAddValue
        Try
            Dim moED As AvaliacaoSoapWs.avaliacaoED

            Select Case e.ColunaED.Name
                Case "TipoProva"
                    moED = e.ObjetoED
                    If Not moED.txtCategAgend Is Nothing Then
                        If moED.txtCategAgend = "A" Then
                            e.ValorCelula = "2R"
                        Else
                            e.ValorCelula = "4R"
                        End If
                    Else
                        e.ValorCelula = ""
                    End If

                Case "SituacaoAvaliacao"
                    Dim moED2 As AvaliacaoSoapWs.avaliacaoED
                    moED2 = e.ObjetoED
                    If moED2.sitAvaliacao = 2 Then
                        If moED2.indResultado = 1 Then
                            e.ValorCelula = "Aprovado"
                        ElseIf moED2.indResultado = 2 Then
                            e.ValorCelula = "Reprovado"
                        Else
                            e.ValorCelula = "Sem Resultado"
                        End If
                    Else
                        e.ValorCelula = "Sem Resultado"
                    End If
            End Select

        Catch oErro As Exception
            ' Errors are rethrown to the grid rather than handled with TrataErro, keeping the
            ' original as the inner exception.
            Throw New Exception(oErro.Message, oErro)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Reprocess and cancel are enabled or disabled together, so neither can start while a
    ''' justification panel is open.
    ''' </summary>
    Private Sub HabilitaBotoes(ByVal bHab As Boolean)
        Try
            btCancela.Enabled = bHab
            btReprocessar.Enabled = bHab

        Catch oErro As Exception
            Throw New Exception(oErro.Message, oErro)
        End Try
    End Sub

End Class
