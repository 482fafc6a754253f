Imports PRInfraStr.Controls.Wizards
Imports PRInfraStr.Controls.Bases
Imports PRInfraStr.Util
Imports PRInfraStr.Servidor
Imports PRInfraStr.Controls.Gerais
Imports ALTAFEN.AvaliacaoSoapWs
Partial Public Class ProvasPraticasEletronicas
    Inherits PRInfraStr.MDI.Forms.BaseDadosControle

    Public Sub New(ByVal PPEDetalhesED() As ALTAFEN.AvaliacaoSoapWs.avaliacaoED, ByVal Ocorrencia As Boolean)
        MyBase.new()
        moTrataBD = New PRInfraStr.MDI.GDD.ManutBD("PRV", 1, True)
        Try
            ' InitializeComponent é necessária para o designer de componentes.
            InitializeComponent()

            mPPERN = CreateObjWebService(GetType(ALTAFEN.AvaliacaoSoapWs.AvaliacaoSoapClient), "provas")
            mPPEDetalhesED = PPEDetalhesED
            ' Shrinks the form by both panel heights so it opens showing only the list; the cancel
            ' and reprocess panels later take the list's place at pnLista.Top instead of growing
            ' the form.
            Me.Height = Me.Height - pnAvaliacaoOcorrenciaCancelamento.Height - pnAvaliacaoOcorrenciaRep.Height 'Esconde panel de cancelamento/reprocessamento
            dtgPPEDetalhes.SetTrataBD(moTrataBD)
            'Monta a tela a partir dos dados
            MontaTela()
            ' Starts false on every new form; only a confirmed cancellation sets it.
            bCancela = False
            SetaReadOnlyForm(Me)
            ' Runs after MontaTela, which enables and shows all three action buttons, so whatever
            ' HabilitaBotoes sets on them prevails.
            HabilitaBotoes(Ocorrencia)

        Catch ex As Exception
            ' Rethrows with the same message and keeps the original as the inner exception, so the
            ' caller sees the real cause.
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub


    Private Sub MontaTela()
        Try
            pnAvaliacaoOcorrenciaCancelamento.Visible = False
            pnAvaliacaoOcorrenciaCancelamento.Enabled = False
            ' The title reads the first element, so the array passed in must hold at least one
            ' evaluation; an empty array fails here and the error reaches the caller of the
            ' constructor.
            Me.Text = String.Format("Detalhes Prova Prática Eletrônica [{0}]", mPPEDetalhesED(0).nroIntExame.ToString)

            btReprocessar.Enabled = True
            btReprocessar.Visible = True
            btCancela.Enabled = True
            btCancela.Visible = True
            btHistorico.Enabled = True
            btHistorico.Visible = True


            ' Clears first so rebuilding the screen does not duplicate rows.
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
        PRInfraStr.Util.FunGen.TrataAjuda(Me.Text)

    End Sub

    Private Sub HabilitaTextoAvaliacaoCancelamento()
        Try
            ' Buttons are disabled while the reason panel is open, so only the panel's OK or
            ' Cancel can go on from here.
            HabilitaBotoes(False)
            pnAvaliacaoOcorrenciaCancelamento.Visible = True
            pnAvaliacaoOcorrenciaCancelamento.Enabled = True
            txtAvalOcorrenciaCanc.ReadOnly = False
            ' Cleared each time so a reason typed for an earlier attempt is not carried over.
            txtAvalOcorrenciaCanc.Text = String.Empty
            txtAvalOcorrenciaCanc.Focus()
            ' The panel is moved over the list and the list hidden, so the panel fits the space
            ' the list used.
            pnAvaliacaoOcorrenciaCancelamento.Top = pnLista.Top
            pnLista.Visible = False

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub HabilitaTextoAvaliacaoReprocessamento()
        Try
            HabilitaBotoes(False)
            pnAvaliacaoOcorrenciaRep.Visible = True
            pnAvaliacaoOcorrenciaRep.Enabled = True
            txtAvalOcorrenciaProc.ReadOnly = False
            txtAvalOcorrenciaProc.Text = String.Empty
            txtAvalOcorrenciaProc.Focus()
            ' Same placement as the cancellation panel.
            pnAvaliacaoOcorrenciaRep.Top = pnLista.Top
            pnLista.Visible = False

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub btCancela_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) _
           Handles btCancela.Click

        Dim vntListaPosicoes As List(Of Integer)
        Dim intIndice As Integer
        Dim sMensagem, sTitulo As String
        Dim vResult As DialogResult
        Dim bResult As Boolean
        Try
            vntListaPosicoes = New List(Of Integer)
            ' The positions collected here are indexes into ItemED below.
            vntListaPosicoes.AddRange(dtgPPEDetalhes.CheckList(0))
            If vntListaPosicoes.Count > 0 Then
                bResult = False
                ' Scans every checked row; a single row in situation 3 blocks the whole
                ' cancellation, not just that row.
                For intIndice = 0 To vntListaPosicoes.Count - 1
                    If dtgPPEDetalhes.ItemED(vntListaPosicoes(intIndice)).tpSitProcess = 3 Then
                        bResult = True
                    End If
                Next
                If Not bResult Then
                    sMensagem = "O Cancelamento não irá desfazer procedimento já realizado no sistema destino (HAB/PRV). Qualquer ajuste deve ser feito manualmente no sistema pelo DETRAN."
                    sTitulo = "GID PRV (PPE)"
                    ' The destination system is not rolled back, so the user must confirm; No
                    ' leaves the screen unchanged.
                    vResult = MessageBox.Show(sMensagem, sTitulo, MessageBoxButtons.YesNo)
                    If vResult = DialogResult.Yes Then
                        ' Set before the panel opens so the panel's buttons can tell a
                        ' cancellation from a reprocessing.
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
            ' Errors are reported here instead of escaping the click handler.
            PRInfraStr.Util.FunGen.TrataErro(ex)
        End Try

    End Sub
End Class
