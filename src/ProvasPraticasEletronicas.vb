' Shows the electronic practical exam evaluations passed in by the caller and lets the user cancel
' or reprocess them through the AvaliacaoSoapClient service. The constructor fills the grid
' through MontaTela. Selecting a row copies that evaluation into the read-only detail fields, and
' CellAddValue computes two of the grid's columns. Cancelling goes from btCancela_Click to the
' cancellation text panel and then btTextoAvalCanceladaOK_Click. Reprocessing goes through the
' reprocess text panel and then the same cancellation panel, so the bCancela flag tells the shared
' OK handler which service call to make. After either call the details are read again with
' listaDetalhe and the grid is rebuilt.
Imports System.ServiceModel
Imports PRInfraStr.MDI.Forms
Imports PRInfraStr.Controls.Wizards
Imports PRInfraStr.Util
Imports PRInfraStr.Servidor
Imports PRInfraStr.Controls.Gerais
Imports ALTAFEN.AvaliacaoSoapWs
Imports PRInfraStr.Controls.Listas
Imports PRInfraStr.MDI.GDD

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ProvasPraticasEletronicas
    Inherits PRInfraStr.MDI.Forms.BaseDadosControle

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on an explicit Dispose. The base class is
            ' disposed in Finally, so that step runs even if releasing them throws.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
    ''' <summary>
    ''' Container the designer uses for non-visual components; it stays Nothing when none were
    ''' added, hence the check in Dispose.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Grid of the evaluations. The positions returned by CheckList(0) are the rows marked for
    ''' cancelling or reprocessing, while the selected row (ItemEDSelecionado) drives the detail
    ''' fields, the history and the reload key.
    ''' </summary>
    Friend WithEvents dtgPPEDetalhes As PRInfraStr.Controls.Listas.prDataGrid
    ''' <summary>
    ''' Shows the required-field messages for the two justification text boxes.
    ''' </summary>
    Friend WithEvents prValidacao As PRInfraStr.Controls.Wizards.PRErrorProvider
    Friend WithEvents btReprocessar As PRInfraStr.Controls.Gerais.prButton
    Friend WithEvents btCancela As PRInfraStr.Controls.Gerais.prButton
    Friend WithEvents btFechar As PRInfraStr.Controls.Gerais.prButton
    Friend WithEvents btAjuda As PRInfraStr.Controls.Gerais.prButton
    Friend WithEvents gpbDadosSituacao As System.Windows.Forms.GroupBox
    Friend WithEvents gpbDadosIdentificacao As System.Windows.Forms.GroupBox
    Friend WithEvents txtIdentificacaoTipoProva As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtIdentificacaoRenach As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtIdentificacaoCancelamento As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtIdentificacaoPontos As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtIdentificacaoAvaliacao As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtIdentificacaoExaminador As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents dhIdentificacaoDataProva As PRInfraStr.Controls.Gerais.prDataHora
    Friend WithEvents txtIdentificacaoCategoria As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtSituacaoTextoAvaliacao As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtSituacaoTexto As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents dhSituacaoDataProcessamento As PRInfraStr.Controls.Gerais.prDataHora
    Friend WithEvents txtSituacaoSituacao As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents pnLista As System.Windows.Forms.Panel
    Friend WithEvents pnDados As System.Windows.Forms.Panel
    Friend WithEvents btHistorico As PRInfraStr.Controls.Gerais.prButton
    ''' <summary>
    ''' Panel holding the cancellation justification. It is opened by the cancel flow and also as
    ''' the second step of reprocessing.
    ''' </summary>
    Friend WithEvents pnAvaliacaoOcorrenciaCancelamento As System.Windows.Forms.Panel
    Friend WithEvents txtAvalOcorrenciaCanc As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents btTextoAvalCanceladaOK As PRInfraStr.Controls.Gerais.prButton
    Friend WithEvents btTextoAvalCanceladaCancelar As PRInfraStr.Controls.Gerais.prButton
    Friend WithEvents txtIdentificacaoNExame As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Panel holding the reprocess justification. While shown it sits where the list was, at
    ''' pnLista.Top.
    ''' </summary>
    Friend WithEvents pnAvaliacaoOcorrenciaRep As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btTextoAvalRepCancelar As PRInfraStr.Controls.Gerais.prButton
    Friend WithEvents btTextoAvalRepOK As PRInfraStr.Controls.Gerais.prButton
    Friend WithEvents txtAvalOcorrenciaProc As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents gbDadosProva As System.Windows.Forms.GroupBox
    Friend WithEvents dhProvaHoraFim As PRInfraStr.Controls.Gerais.prDataHora
    Friend WithEvents dhProvaHoraInicio As PRInfraStr.Controls.Gerais.prDataHora
    Friend WithEvents txtProvaCronPercurso As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtProvaCronBaliza As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtProvaCronometro As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtProvaPlacaProva As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtProvaPlacaAgendada As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents dhProvaHoraInicioPercurso As PRInfraStr.Controls.Gerais.prDataHora
    Friend WithEvents dhProvaHoraFimPercurso As PRInfraStr.Controls.Gerais.prDataHora

#Region "Declarações"

    ''' <summary>
    ''' Service client created in the constructor; every read and update of evaluations in this form
    ''' goes through it.
    ''' </summary>
    Private mPPERN As AvaliacaoSoapWs.AvaliacaoSoapClient
    ''' <summary>
    ''' The evaluations shown in the grid: set from the constructor argument and replaced by
    ''' listaDetalhe after a cancel or reprocess.
    ''' </summary>
    Private mPPEDetalhesED() As AvaliacaoSoapWs.avaliacaoED
    ''' <summary>
    ''' Domain lookup shared with the grid, and used to describe tpSitProcess codes in the situation
    ''' field.
    ''' </summary>
    Private moTrataBD As PRInfraStr.MDI.GDD.ManutBD
    ''' <summary>
    ''' Tells btTextoAvalCanceladaOK_Click and btTextoAvalCanceladaCancelar_Click which flow opened
    ''' the cancellation panel: True for a plain cancel, False when it follows a reprocess step.
    ''' Shadows hides any base member of the same name.
    ''' </summary>
    Private Shadows bCancela As Boolean


#End Region


    ''' <summary>
    ''' Builds the form for a non-empty array of evaluations; Ocorrencia decides whether the cancel
    ''' and reprocess buttons start enabled. Any failure is rethrown as a new exception wrapping the
    ''' original, so the caller must handle it.
    ''' </summary>
    Public Sub New(ByVal PPEDetalhesED() As ALTAFEN.AvaliacaoSoapWs.avaliacaoED, ByVal Ocorrencia As Boolean)
        MyBase.new()
        ' Created before the grid exists and handed to it below, so the grid has it before
        ' MontaTela adds rows.
        moTrataBD = New PRInfraStr.MDI.GDD.ManutBD("PRV", 1, True)
        Try
            ' InitializeComponent é necessária para o designer de componentes.
            InitializeComponent()

            ' The handlers use this client directly, so it is created before the form can be
            ' shown.
            mPPERN = CreateObjWebService(GetType(ALTAFEN.AvaliacaoSoapWs.AvaliacaoSoapClient), "provas")
            mPPEDetalhesED = PPEDetalhesED
            ' Shrinks the form by both panel heights so it opens without the two justification
            ' panels; they later take the list's place at pnLista.Top instead of growing the form.
            Me.Height = Me.Height - pnAvaliacaoOcorrenciaCancelamento.Height - pnAvaliacaoOcorrenciaRep.Height 'Esconde panel de cancelamento/reprocessamento
            ' Must come before MontaTela, which adds the rows.
            dtgPPEDetalhes.SetTrataBD(moTrataBD)
            'Monta a tela a partir dos dados
            MontaTela()
            bCancela = False
            ' Makes the form's fields read-only; each justification box is made editable only when
            ' its panel opens.
            SetaReadOnlyForm(Me)
            ' Runs after MontaTela, which enables both buttons, so Ocorrencia decides their final
            ' state at startup.
            HabilitaBotoes(Ocorrencia)

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub


    ''' <summary>
    ''' Rebuilds the screen from mPPEDetalhesED. It titles the form with the first evaluation's exam
    ''' number, enables the action buttons and reloads the grid. An empty array makes the title line
    ''' throw, and the error is rethrown to the caller.
    ''' </summary>
    Private Sub MontaTela()
        Try
            pnAvaliacaoOcorrenciaCancelamento.Visible = False
            pnAvaliacaoOcorrenciaCancelamento.Enabled = False
            Me.Text = String.Format("Detalhes Prova Prática Eletrônica [{0}]", mPPEDetalhesED(0).nroIntExame.ToString)

            btReprocessar.Enabled = True
            btReprocessar.Visible = True
            btCancela.Enabled = True
            btCancela.Visible = True
            btHistorico.Enabled = True
            btHistorico.Visible = True


            ' Clearing first keeps rows from piling up when MontaTela runs again after
            ' listaDetalhe.
            dtgPPEDetalhes.ListClear()
            dtgPPEDetalhes.AddElemento(mPPEDetalhesED)
            dtgPPEDetalhes.AjustaTamanhoColunas()

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub btFechar_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) _
             Handles btFechar.Click
        Try
            Me.Close()

        Catch ex As Exception
            PRInfraStr.Util.FunGen.TrataErro(ex)
        End Try

    End Sub

    Private Sub btAjuda_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) _
        Handles btAjuda.Click
        ' The form title, which holds the exam number, is the key passed to the help lookup.
        PRInfraStr.Util.FunGen.TrataAjuda(Me.Text)

    End Sub

    ''' <summary>
    ''' Opens the cancellation justification with an empty, editable box and places it where the
    ''' list was, hiding the list. The action buttons stay disabled until the panel's OK or Cancel
    ''' closes it.
    ''' </summary>
    Private Sub HabilitaTextoAvaliacaoCancelamento()
        Try
            HabilitaBotoes(False)
            pnAvaliacaoOcorrenciaCancelamento.Visible = True
            pnAvaliacaoOcorrenciaCancelamento.Enabled = True
            txtAvalOcorrenciaCanc.ReadOnly = False
            txtAvalOcorrenciaCanc.Text = String.Empty
            txtAvalOcorrenciaCanc.Focus()
            ' The panel takes the list's place because the constructor shrank the form and left no
            ' room for it below.
            pnAvaliacaoOcorrenciaCancelamento.Top = pnLista.Top
            pnLista.Visible = False

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Does the same as the cancellation panel, but for the reprocess justification that
    ''' btTextoAvalRepOK_Click reads.
    ''' </summary>
    Private Sub HabilitaTextoAvaliacaoReprocessamento()
        Try
            HabilitaBotoes(False)
            pnAvaliacaoOcorrenciaRep.Visible = True
            pnAvaliacaoOcorrenciaRep.Enabled = True
            txtAvalOcorrenciaProc.ReadOnly = False
            txtAvalOcorrenciaProc.Text = String.Empty
            txtAvalOcorrenciaProc.Focus()
            pnAvaliacaoOcorrenciaRep.Top = pnLista.Top
            pnLista.Visible = False

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Needs at least one marked evaluation and none with tpSitProcess 3. After the user confirms,
    ''' it sets bCancela so the OK handler takes the plain cancel path. For example, marking rows
    ''' with status 1 and 3 gives the warning and opens no panel.
    ''' </summary>
    Private Sub btCancela_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) _
           Handles btCancela.Click

        Dim vntListaPosicoes As List(Of Integer)
        Dim intIndice As Integer
        Dim sMensagem, sTitulo As String
        Dim vResult As DialogResult
        Dim bAguardaAtualizacao As Boolean
        Try
            vntListaPosicoes = New List(Of Integer)
            ' The positions from CheckList(0) are indexes into dtgPPEDetalhes.ItemED.
            vntListaPosicoes.AddRange(dtgPPEDetalhes.CheckList(0))
            If vntListaPosicoes.Count > 0 Then
                bAguardaAtualizacao = False
                For intIndice = 0 To vntListaPosicoes.Count - 1
                    ' One marked row with status 3 is enough to block the whole cancel.
                    If dtgPPEDetalhes.ItemED(vntListaPosicoes(intIndice)).tpSitProcess = 3 Then
                        bAguardaAtualizacao = True
                    End If
                Next
                If Not bAguardaAtualizacao Then
                    sMensagem = "O Cancelamento não irá desfazer procedimento já realizado no sistema destino (HAB/PRV). Qualquer ajuste deve ser feito manualmente no sistema pelo DETRAN."
                    sTitulo = "GID PRV (PPE)"
                    vResult = MessageBox.Show(sMensagem, sTitulo, MessageBoxButtons.YesNo)
                    If vResult = DialogResult.Yes Then
                        ' Set before the panel opens, because btTextoAvalCanceladaOK_Click
                        ' branches on it.
                        bCancela = True
                        HabilitaTextoAvaliacaoCancelamento()
                    End If
                Else
                    PRInfraStr.Util.FunGen.Aviso("Não é possível cancelar avaliação com situação 3-Ag.Atualização Sistema", Nothing)
                End If
            Else
                PRInfraStr.Util.FunGen.Aviso("Deve ser marcada ao menos uma avaliação para cancelar.", Nothing)
            End If

        Catch ex As Exception
            PRInfraStr.Util.FunGen.TrataErro(ex)
        End Try

    End Sub


    '===============================================================

#Region " Trecho manuseio de GIDs reprocessar, cancelar (antigo Ocorrencias) "

    'Inserido em 24/06
    Private Sub btReprocessar_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btReprocessar.Click
        ' Reprocessing needs exactly one checked evaluation, and never one whose tpSitProcess is
        ' 3. This only opens the justification panel, read in btTextoAvalRepOK_Click; the service
        ' is called later from btTextoAvalCanceladaOK_Click.
        Try
            ''Verifica se foram marcados itens no DataGrid
            Dim mLista As New List(Of Integer)
            mLista.AddRange(dtgPPEDetalhes.CheckList(0))
            '' Somente se uma avaliação - e - a primeira estiver marcada, permite preenchimento 
            If mLista.Count = 1 Then
                Dim bAguardaAtualizacao As Boolean
                bAguardaAtualizacao = False
                If dtgPPEDetalhes.ItemED(mLista(0)).tpSitProcess = 3 Then ' 3-Ag.Atualização Sistema
                    bAguardaAtualizacao = True

                End If

                ' bAguardaAtualizacao is True only for status 3, so reaching this branch means the
                ' evaluation may be reprocessed, after the user confirms.
                If bAguardaAtualizacao = False Then
                    Dim mMens As String = "O reprocessamento não irá efetuar ajustes que deixaram Avaliação com Ocorrência. Antes, o DETRAN deve avaliar e corrigir as pendências existentes no GID HAB ou Provas."
                    Dim mCaption As String = "GID PRV (PPE)"
                    Dim mDialogResult As DialogResult
                    mDialogResult = MessageBox.Show(mMens, mCaption, MessageBoxButtons.YesNo)

                    If mDialogResult = DialogResult.Yes Then
                        ' With bCancela False, the cancellation panel that follows takes the
                        ' reprocess path.
                        bCancela = False
                        Me.HabilitaTextoAvaliacaoReprocessamento()
                    End If

                Else
                    Aviso("Não é possível reprocessar avaliação com situação 3-Ag.Atualização Sistema")
                End If

            Else
                ' This warning is shown when no row is marked as well as when two or more are.
                Aviso("Deve ser marcada somente uma avaliação para reprocessar. As demais serão canceladas automaticamente.")
            End If

        Catch oErro As Exception
            TrataErro(oErro)
        End Try
    End Sub

    ''' <summary>
    ''' Requires a justification, stamps it and a cancelled status on the evaluations, sends them to
    ''' the service, then closes the panel and reloads the details. With bCancela True only the
    ''' marked rows are sent. Otherwise every row except the first marked one is cancelled and sent
    ''' together with that row, which btTextoAvalRepOK_Click already set to status 1.
    ''' </summary>
    Private Sub btTextoAvalCanceladaOK_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btTextoAvalCanceladaOK.Click
        Try

            ' Only an empty box blocks here; text made only of spaces passes and is stored trimmed
            ' to empty.
            If txtAvalOcorrenciaCanc.Text = String.Empty Then
                Me.prValidacao.SetError(Me.txtAvalOcorrenciaCanc, "Campo 'Texto Avaliação da(s) Ocorrência(s) Cancelada(s)' obrigatório")
                Exit Sub
            Else

                Dim mMassaED As New List(Of AvaliacaoSoapWs.avaliacaoED)

                Dim mLista As New List(Of Integer)  ' receberá check-list no caso de cancelamento manual

                Dim ii As Integer
                If bCancela = True Then
                    '' Se consultar as que vão desmarcar, 
                    mLista.AddRange(dtgPPEDetalhes.CheckList(0))
                    For ii = 0 To mLista.Count - 1
                        ' A status below 9 becomes 98 and anything from 9 up becomes 99; for
                        ' example, 2 becomes 98 and 9 becomes 99.
                        If dtgPPEDetalhes.ItemED(mLista(ii)).tpSitProcess < 9 Then
                            dtgPPEDetalhes.ItemED(mLista(ii)).tpSitProcess = 98 'Cancelados (Todos no Solicitante)
                        Else
                            dtgPPEDetalhes.ItemED(mLista(ii)).tpSitProcess = 99 'Cancelados Outra Solicitante
                        End If

                        dtgPPEDetalhes.ItemED(mLista(ii)).txtAvalOcorrencia = Me.txtAvalOcorrenciaCanc.Text.Trim

                        mMassaED.Add(dtgPPEDetalhes.ItemED(mLista(ii)))
                    Next

                    ' The grid's evaluation objects were changed in place above, so they keep the
                    ' new status and text even if this call throws, until the next reload.
                    mPPERN.cancelaTodasOcorrencias(mMassaED.ToArray)

                Else
                    ''    Cancelar será o gestor ... 
                    For ii = 0 To dtgPPEDetalhes.ItemED.Count - 1
                        ' Rows are matched by nroIntAvaliacao, so only the marked row is left out;
                        ' every other row, marked or not, is cancelled with status 98.
                        If Not (dtgPPEDetalhes.ItemED(dtgPPEDetalhes.CheckList(0)(0)).nroIntAvaliacao = dtgPPEDetalhes.ItemED(ii).nroIntAvaliacao) Then

                            dtgPPEDetalhes.ItemED(ii).txtAvalOcorrencia = Me.txtAvalOcorrenciaCanc.Text.Trim
                            dtgPPEDetalhes.ItemED(ii).tpSitProcess = 98
                            dtgPPEDetalhes.ItemED(ii).tpSitProcessSpecified = True
                            mMassaED.Add(dtgPPEDetalhes.ItemED(ii))
                        End If
                    Next
                    ' The first argument is the row to reprocess, and the array holds the rows
                    ' cancelled alongside it.
                    mPPERN.trataProcessamentoOcorrencia(dtgPPEDetalhes.ItemED(dtgPPEDetalhes.CheckList(0)(0)), mMassaED.ToArray)
                End If

                pnAvaliacaoOcorrenciaCancelamento.Visible = False
                pnAvaliacaoOcorrenciaCancelamento.Enabled = False
                txtAvalOcorrenciaCanc.ReadOnly = True

                pnLista.Visible = True

                Me.HabilitaBotoes(True)

                ' The reload key is the inscription of the selected row, not of the marked ones.
                ' The new list replaces mPPEDetalhesED, and MontaTela redraws the grid.
                Dim mAvaliacao As New AvaliacaoSoapWs.avaliacaoED
                ''  acrescentado na integração ... 
                mAvaliacao.nroIntInscricao = dtgPPEDetalhes.ItemEDSelecionado.nroIntInscricao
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
    ''' Closes the panel without sending anything. After the reprocess step the details are read
    ''' again, so the row marked for reprocessing loses the status and text that were never sent.
    ''' </summary>
    Private Sub btTextoAvalCanceladaCancelar_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btTextoAvalCanceladaCancelar.Click
        Try
            pnAvaliacaoOcorrenciaCancelamento.Visible = False
            pnAvaliacaoOcorrenciaCancelamento.Enabled = False
            txtAvalOcorrenciaCanc.ReadOnly = True

            pnLista.Visible = True

            Me.HabilitaBotoes(True)

            ' In the plain cancel path nothing has been changed yet, so the grid is left as it is.
            If Not bCancela Then
                Dim mAvaliacao As New AvaliacaoSoapWs.avaliacaoED
                mAvaliacao.nroIntInscricao = dtgPPEDetalhes.ItemEDSelecionado.nroIntInscricao
                mAvaliacao.nroIntInscricaoSpecified = True
                mPPEDetalhesED = mPPERN.listaDetalhe(mAvaliacao)
                MontaTela()
            End If

        Catch oErro As Exception
            TrataErro(oErro)
        End Try
    End Sub

#End Region

#Region " Trecho Reprocessamento - Dentro do grid "

    ''' <summary>
    ''' The list is left untouched because the marked row is changed only when the reprocess OK is
    ''' pressed.
    ''' </summary>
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
    ''' Requires a justification, writes it and status 1 into the marked row, then swaps this panel
    ''' for the cancellation panel. The justification typed there is applied to the rows cancelled
    ''' alongside the reprocessed one.
    ''' </summary>
    Private Sub btTextoAvalRepOK_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btTextoAvalRepOK.Click
        Try
            If txtAvalOcorrenciaProc.Text = String.Empty Then
                Me.prValidacao.SetError(Me.txtAvalOcorrenciaProc, "Campo 'Texto de Avaliação da Ocorrência Reprocessada' obrigatório")
                Exit Sub
            Else
                ' Uses the first position from CheckList(0); btReprocessar_Click lets this panel
                ' open only when exactly one row is marked.
                With Me.dtgPPEDetalhes.ItemED(dtgPPEDetalhes.CheckList(0)(0))
                    .txtAvalOcorrencia = txtAvalOcorrenciaProc.Text.Trim
                    'Ativando reprocessamento 
                    .tpSitProcess = 1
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

    ''' <summary>
    ''' Loads the history of the selected evaluation, keyed only by nroIntAvaliacao, and shows it in
    ''' a separate form.
    ''' </summary>
    Private Sub btHistorico_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btHistorico.Click
        Try

            Dim mED As New AvaliacaoSoapWs.historicoED
            mED.avaliacaoED = New AvaliacaoSoapWs.avaliacaoED
            ' The Specified flag is set together with the number so that the serializer sends the
            ' value to the service.
            mED.avaliacaoED.nroIntAvaliacao = CType(dtgPPEDetalhes.ItemEDSelecionado, AvaliacaoSoapWs.avaliacaoED).nroIntAvaliacao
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
    ''' Copies the selected evaluation into the identification, situation and exam fields. Missing
    ''' values become empty text, "Não especificado" or "0", so no field keeps the previous row's
    ''' value. Errors are shown through TrataErro instead of being rethrown.
    ''' </summary>
    Private Sub dtgPPEDetalhes_SelectionChanged(ByVal sender As Object, ByVal e As PRInfraStr.Controls.Listas.prDataGrid.SelectionChangedEventArgs) Handles dtgPPEDetalhes.SelectionChanged
        Try
            Dim moED As AvaliacaoSoapWs.avaliacaoED

            moED = dtgPPEDetalhes.ItemEDSelecionado

            'Identificação
            txtIdentificacaoRenach.Text = moED.renach

            ' Category "A" maps to "2R" and any other category, such as "B", maps to "4R"; the
            ' TipoProva column in dtgPPEDetalhes_CellAddValue uses the same rule.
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

            ' A result and its points are shown only for sitAvaliacao 2 with indResultado 1 or 2;
            ' for example, sitAvaliacao 2 with indResultado 0 shows "Sem Resultado" and 0 points.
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

            ' The reason text is shown only for sitAvaliacao 9 or 99.
            If moED.sitAvaliacao = 9 Or moED.sitAvaliacao = 99 Then
                txtIdentificacaoCancelamento.Text = moED.txtMotivo
            Else
                txtIdentificacaoCancelamento.Text = "Não cancelado"
            End If

            'Situação
            If moED.tpSitProcessSpecified Then
                ' Shows the code followed by its domain description; for example, status 98
                ' appears as "98 - " followed by the PPETPSITPROCESS text for 98.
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
                txtProvaPlacaAgendada.Text = moED.txtPlacaAg
            Else
                txtProvaPlacaAgendada.Text = ""
            End If

            If Not moED.txtPlacaProva Is Nothing Then
                txtProvaPlacaProva.Text = moED.txtPlacaProva
            Else
                txtProvaPlacaProva.Text = ""
            End If

            If moED.dthInicProvaSpecified Then
                ' Only the time of day is shown in this field and in the other start and end
                ' fields below.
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
                txtProvaCronometro.Text = moED.txtCronometro
            Else
                txtProvaCronometro.Text = ""
            End If

            If Not moED.txtCronometroBaliza Is Nothing Then
                txtProvaCronBaliza.Text = moED.txtCronometroBaliza
            Else
                txtProvaCronBaliza.Text = ""
            End If

            If Not moED.txtCronometroPercurso Is Nothing Then
                txtProvaCronPercurso.Text = moED.txtCronometroPercurso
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
    ''' Supplies the values of the two computed columns, TipoProva and SituacaoAvaliacao, using the
    ''' same rules as the detail fields. Other columns are not touched here. Errors are rethrown to
    ''' the grid rather than shown.
    ''' </summary>
    Private Sub dtgPPEDetalhes_CellAddValue(ByVal sender As Object, ByVal e As PRInfraStr.Controls.Listas.prDataGrid.CellAddValueEventArgs) Handles dtgPPEDetalhes.CellAddValue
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

                ' This column shows only the result text, not the points.
                Case "SituacaoAvaliacao"
                    moED = e.ObjetoED
                    If moED.sitAvaliacao = 2 Then
                        If moED.indResultado = 1 Then
                            e.ValorCelula = "Aprovado"
                        ElseIf moED.indResultado = 2 Then
                            e.ValorCelula = "Reprovado"
                        Else
                            e.ValorCelula = "Sem Resultado"
                        End If
                    Else
                        e.ValorCelula = "Sem Resultado"
                    End If
            End Select

        Catch oErro As Exception
            Throw New Exception(oErro.Message, oErro)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Toggles only the cancel and reprocess buttons; the history, close and help buttons keep
    ''' their state.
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
