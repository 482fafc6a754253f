' Lists fault records from the "provas" SOAP service in a grid, and drives their create, view,
' edit and delete actions from the grid's context menu. The constructor builds the service client,
' binds the grid to goTrataBD and attaches permissions to each menu item. Loading the form fills
' the grid through Localizar. HabilitarItensMenu keeps menu availability in step with the selected
' row; it runs at construction and whenever the grid raises HabilitaItensMenuLista. Menu actions
' open FrmFalta dialogs and then patch only the affected row instead of reloading the list.
Imports PRInfraStr
Imports PRInfraStr.Util.FunGen

Public Class FrmFaltaLista

    ''' <summary>
    ''' Created once in the constructor and shared by loading, re-reading and deleting, so every
    ''' grid action depends on it having been set there.
    ''' </summary>
    Private mFaltaRN As FaltaSoapWs.FaltaSoapClient

#Region " Inicializar Componentes "

    Public Sub New()
        MyBase.New()

        'Essa chamada é necessária ao designer.
        InitializeComponent()

        'Adicione qualquer inicialização depois da chamada InitializeComponent().
        Try

            ' The client must exist before Load calls Localizar. If creating it fails, the Catch
            ' rewraps the error and the form is never constructed.
            mFaltaRN = Servidor.FunServ.CreateObjWebService(GetType(FaltaSoapWs.FaltaSoapClient), "provas")
            dtgFaltas.SetTrataBD(goTrataBD)

            ' Runs before the grid has any rows, so at this point only the new-item entry comes
            ' out enabled.
            HabilitarItensMenu()

            With dtgFaltas
                ' Permission objects are attached only here, and HabilitarItensMenu later toggles
                ' only Enabled. Each item is tied to the "PRV-FALTA" transaction with its own code
                ' letter.
                .getItemMenu("mnuPRLObjNovo").SetaPermissao(New Servidor.Permissoes.Transacao("PRV", "PRV-FALTA", "I"))
                .getItemMenu("mnuPRLObjDetalhes").SetaPermissao(New Servidor.Permissoes.Transacao("PRV", "PRV-FALTA", "C"))
                .getItemMenu("mnuPRLObjEditar").SetaPermissao(New Servidor.Permissoes.Transacao("PRV", "PRV-FALTA", "A"))
                .getItemMenu("mnuPRLObjExcluir").SetaPermissao(New Servidor.Permissoes.Transacao("PRV", "PRV-FALTA", "E"))
            End With
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

#End Region

#Region "        Lista        "

    Private Sub FrmFaltaLista_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Localizar(False)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub Localizar(ByVal bMais As Boolean)
        Try

            ' A first load (False) clears existing rows first, while the "more" path (True) keeps
            ' them and appends whatever the call returns.
            If bMais = False Then
                dtgFaltas.ListClear()
            End If

            ' An empty faltaED is sent as the argument, so the request carries no criteria of its
            ' own.
            Dim arrEDs() As FaltaSoapWs.faltaED = mFaltaRN.lista(New FaltaSoapWs.faltaED)
            If Not arrEDs Is Nothing Then
                If arrEDs.Length > 0 Then
                    dtgFaltas.AddElemento(arrEDs)
                    dtgFaltas.AjustaTamanhoColunas()
                    ' The footer button ends up disabled on all three paths, whether rows came
                    ' back, the array was empty, or the result was Nothing.
                    dtgFaltas.BotaoRodapeEnabled = False
                Else
                    dtgFaltas.BotaoRodapeEnabled = False
                End If
            Else
                dtgFaltas.BotaoRodapeEnabled = False
            End If
        Catch ex As Exception
            ' Rewrapping keeps the original as InnerException, and the calling event handler
            ' reports it through TrataErro.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub dtgFaltas_BotaoMaisClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgFaltas.BotaoMaisClick
        Try
            Localizar(True)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgFaltas_CellAddValue(ByVal sender As Object, ByVal e As Controls.Listas.prDataGrid.CellAddValueEventArgs) Handles dtgFaltas.CellAddValue
        ' Both description columns are cut to 30 characters for display. For example, a
        ' 45-character text shows its first 30 characters plus "...", 33 in all, while text of 30
        ' or fewer characters shows whole. A Nothing text leaves ValorCelula unset.
        Select Case e.ColunaED.Name
            Case "txtDescrFalta"
                Dim oFaltaED As FaltaSoapWs.faltaED = e.ObjetoED
                If Not oFaltaED.txtDescrFalta Is Nothing Then
                    If oFaltaED.txtDescrFalta.Length > 30 Then
                        e.ValorCelula = oFaltaED.txtDescrFalta.Substring(0, 30) & "..."
                    Else
                        e.ValorCelula = oFaltaED.txtDescrFalta
                    End If
                End If
            Case "txtDescrCarac"
                Dim oFaltaED As FaltaSoapWs.faltaED = e.ObjetoED
                If Not oFaltaED.txtDescrCarac Is Nothing Then
                    If oFaltaED.txtDescrCarac.Length > 30 Then
                        e.ValorCelula = oFaltaED.txtDescrCarac.Substring(0, 30) & "..."
                    Else
                        e.ValorCelula = oFaltaED.txtDescrCarac
                    End If
                End If
        End Select
    End Sub

    Private Sub dtgFaltas_HabilitaItensMenuLista(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgFaltas.HabilitaItensMenuLista
        Try
            HabilitarItensMenu()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub HabilitarItensMenu()
        Try

            Dim bTemLinhaSelecionada As Boolean = Not dtgFaltas.ItemEDSelecionado Is Nothing

            dtgFaltas.getItemMenu("mnuPRLObjNovo").Enabled = True

            If bTemLinhaSelecionada = True Then
                Dim oFaltaED As FaltaSoapWs.faltaED = dtgFaltas.ItemEDSelecionado

                dtgFaltas.getItemMenu("mnuPRLObjDetalhes").Enabled = bTemLinhaSelecionada
                ' Details needs only a selection, but edit and delete are enabled only when the
                ' selected row's tpSituacao is 0.
                dtgFaltas.getItemMenu("mnuPRLObjEditar").Enabled = bTemLinhaSelecionada And oFaltaED.tpSituacao = 0
                dtgFaltas.getItemMenu("mnuPRLObjExcluir").Enabled = bTemLinhaSelecionada And oFaltaED.tpSituacao = 0
            Else
                dtgFaltas.getItemMenu("mnuPRLObjDetalhes").Enabled = False
                dtgFaltas.getItemMenu("mnuPRLObjEditar").Enabled = False
                dtgFaltas.getItemMenu("mnuPRLObjExcluir").Enabled = False
            End If
        Catch ex As Exception
            ' Because HabilitarItensMenu rethrows, its callers decide how errors surface: the
            ' constructor rethrows again, and the grid event handler reports through TrataErro.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub dtgFaltas_ItemMenuClicado(ByVal sender As Object, ByVal e As Controls.Listas.prDataGrid.ItemMenuClicadoEventArgs) Handles dtgFaltas.ItemMenuClicado
        Try
            Select Case e.sToolName
                Case "mnuPRLObjNovo"
                    Dim FrmFalta As New FrmFalta
                    ' The row is added only when the dialog returns OK. ContaItens - 1 is the
                    ' zero-based index of the row just appended, so the new record ends up
                    ' selected.
                    If FrmFalta.CarregaForm = Windows.Forms.DialogResult.OK Then
                        dtgFaltas.AddElemento(FrmFalta.FaltaED)
                        dtgFaltas.SelecionarLinha(dtgFaltas.ContaItens - 1)
                    End If

                Case "mnuPRLObjDetalhes"
                    Dim FaltaED As FaltaSoapWs.faltaED = dtgFaltas.ItemEDSelecionado
                    Dim FrmFalta As New FrmFalta(TipoTela.Detalhes, FaltaED.nroIntFalta)
                    FrmFalta.CarregaForm()

                Case "mnuPRLObjEditar"
                    Dim FaltaED As FaltaSoapWs.faltaED = dtgFaltas.ItemEDSelecionado
                    Dim FrmFalta As New FrmFalta(TipoTela.Alteracao, FaltaED.nroIntFalta)
                    If FrmFalta.CarregaForm = Windows.Forms.DialogResult.OK Then
                        ' The row is re-read from the service by its key, so it shows what was
                        ' saved.
                        FaltaED = mFaltaRN.consultaSimples(FaltaED)
                        dtgFaltas.AtualizaLinha(dtgFaltas.LinhaSelecionada, FaltaED)
                        dtgFaltas.SelecionarLinha(dtgFaltas.LinhaSelecionada)
                    End If

                Case "mnuPRLObjExcluir"
                    Dim FaltaED As FaltaSoapWs.faltaED = dtgFaltas.ItemEDSelecionado
                    If MessageBox.Show("Deseja excluir Falta?", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                        ' The deleted record is not removed from the grid. Its row is replaced by
                        ' what consultaSimples returns, and the same row stays selected.
                        mFaltaRN.exclui(FaltaED)
                        FaltaED.tpSituacao = 9
                        FaltaED = mFaltaRN.consultaSimples(FaltaED)
                        dtgFaltas.AtualizaLinha(dtgFaltas.LinhaSelecionada, FaltaED)
                        dtgFaltas.SelecionarLinha(dtgFaltas.LinhaSelecionada)
                    End If

            End Select
        Catch ex As Exception
            ' An error in any dialog or service call skips the remaining steps of that action; for
            ' example, a failed re-read after a delete leaves the row unchanged.
            TrataErro(ex)
        End Try
    End Sub

#End Region

End Class
