' Lists normas from a SOAP service in a grid and routes the grid's menu commands to FrmNorma
' dialogs and service calls. The constructor creates the client, connects the grid to the shared
' database handler and attaches permissions to the menu items. Loading the form fills the grid
' through Localizar. After an edit or deletion, only the affected row is re-read through
' consultaSimples and replaced in place.
Imports ALTAFEN.NormaSoapWs
Imports PRInfraStr
Imports PRInfraStr.Util
Imports PRInfraStr.Controls.Listas
Imports PRInfraStr.Servidor
Partial Public Class FrmNormaLista

    ''' <summary>
    ''' Created once in the constructor and shared by Localizar and every menu action.
    ''' </summary>
    Dim mNormaRN As NormaSoapClient

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

        Try
            ' If this or any later step fails, the constructor rethrows with the same message and
            ' the form is not created.
            mNormaRN = Servidor.FunServ.CreateObjWebService(GetType(NormaSoapClient), "provas")

            'Seta o Trata_bd utilizado durante a aplicação
            dtgLista.SetTrataBD(Modulo.goTrataBD)

            ' The internal-number column is kept only when the MTM session check passes; it is
            ' found by name before removal.
            If Not Servidor.FunServ.getMTM.TeltalixLogado Then
                'Remove a coluna do numero interno caso o usuario não esteja logado no MTM
                dtgLista.ColunaRemove(dtgLista.Colunas.IndexOf("nroIntNorma"))
            End If
            
            'PERMISSÕES DO USUARIO LOGADO
            With dtgLista
                ' Each of the four menu items gets its own transaction under "PRV-NORMA", separate
                ' from the enabling done in dtgLista_HabilitaItensMenuLista.
                .getItemMenu("mnuPRLObjNovo").SetaPermissao(New Servidor.Permissoes.Transacao("PRV", "PRV-NORMA", "I"))
                .getItemMenu("mnuPRLObjDetalhes").SetaPermissao(New Servidor.Permissoes.Transacao("PRV", "PRV-NORMA", "C"))
                .getItemMenu("mnuPRLObjEditar").SetaPermissao(New Servidor.Permissoes.Transacao("PRV", "PRV-NORMA", "A"))
                .getItemMenu("mnuPRLObjExcluir").SetaPermissao(New Servidor.Permissoes.Transacao("PRV", "PRV-NORMA", "E"))
            End With
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    Private Sub FrmNormaLista_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The first load clears the grid, while the footer button passes True to append
            ' without clearing.
            Localizar(False)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub
    Private Sub dtgLista_BotaoMaisClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgLista.BotaoMaisClick
        Try
            Localizar(True)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub Localizar(ByVal bMais As Boolean)
        Try
            Dim vNormaED() As NormaSoapWs.normaED
            If Not bMais Then
                dtgLista.ListClear()
            End If

            ' An empty normaED is always sent, so bMais only decides whether rows are cleared
            ' first. A Nothing or empty result adds nothing.
            vNormaED = mNormaRN.lista(New NormaSoapWs.normaED)
            If Not vNormaED Is Nothing Then
                If vNormaED.Length > 0 Then
                    dtgLista.AddElemento(vNormaED)
                    dtgLista.AjustaTamanhoColunas()
                    dtgLista.BotaoRodapeEnabled = False
                Else
                    dtgLista.BotaoRodapeEnabled = False
                End If
            Else
                dtgLista.BotaoRodapeEnabled = False
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub dtgLista_CellAddValue(ByVal sender As Object, ByVal e As prDataGrid.CellAddValueEventArgs) Handles dtgLista.CellAddValue
        Try
            Select Case e.ColunaED.Name

                ' Only this column is reformatted. A 60-character text shows its first 50
                ' characters plus "...", 53 in all, while a text of exactly 50 characters shows
                ' unchanged.
                Case "txtNorma"
                    Dim oNormaED As NormaSoapWs.normaED = e.ObjetoED

                    If oNormaED.txtNorma.Length > 50 Then
                        e.ValorCelula = oNormaED.txtNorma.Substring(0, 50) & "..."
                    Else
                        e.ValorCelula = oNormaED.txtNorma
                    End If
            End Select
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub


    Private Sub dtgLista_HabilitaItensMenuLista(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgLista.HabilitaItensMenuLista
        Try
            Dim bTem As Boolean
            bTem = Not dtgLista.ItemEDSelecionado Is Nothing

            dtgLista.getItemMenu("mnuPRLObjNovo").Enabled = True

            If bTem Then

                Dim NormaED As NormaSoapWs.normaED
                NormaED = dtgLista.ItemEDSelecionado

                dtgLista.getItemMenu("mnuPRLObjDetalhes").Enabled = bTem
                ' Editing and deleting also need tpSituacao to be 0; any other value leaves only
                ' details enabled.
                dtgLista.getItemMenu("mnuPRLObjEditar").Enabled = bTem And NormaED.tpSituacao = 0
                dtgLista.getItemMenu("mnuPRLObjExcluir").Enabled = bTem And NormaED.tpSituacao = 0
            Else
                dtgLista.getItemMenu("mnuPRLObjDetalhes").Enabled = False
                dtgLista.getItemMenu("mnuPRLObjEditar").Enabled = False
                dtgLista.getItemMenu("mnuPRLObjExcluir").Enabled = False
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgLista_ItemMenuClicado(ByVal sender As Object, ByVal e As PRInfraStr.Controls.Listas.prDataGrid.ItemMenuClicadoEventArgs) Handles dtgLista.ItemMenuClicado
        Try
            Select Case e.sToolName
                Case "mnuPRLObjNovo"
                    Dim ObjFrm As New FrmNorma()
                    ' The new item is appended and selected only on OK, without reloading, so it
                    ' sits last.
                    If ObjFrm.CarregaForm = Windows.Forms.DialogResult.OK Then
                        dtgLista.AddElemento(ObjFrm.NormaED)
                        dtgLista.SelecionarLinha(dtgLista.ContaItens - 1)
                    End If

                Case "mnuPRLObjDetalhes"
                    Dim NormaEd As NormaSoapWs.normaED
                    NormaEd = dtgLista.ItemEDSelecionado

                    ' Details ignores the dialog result and does not refresh the row.
                    Dim ObjFrm As New FrmNorma(TipoTela.Detalhes, NormaEd.nroIntNorma)
                    ObjFrm.CarregaForm()
                Case "mnuPRLObjEditar"
                    Dim NormaEd As NormaSoapWs.normaED
                    NormaEd = dtgLista.ItemEDSelecionado

                    Dim ObjFrm As New FrmNorma(TipoTela.Alteracao, NormaEd.nroIntNorma)
                    If ObjFrm.CarregaForm = Windows.Forms.DialogResult.OK Then
                        ' The row is re-read from the dialog's normaED, replaced at the selected
                        ' position and reselected.
                        NormaEd = mNormaRN.consultaSimples(ObjFrm.NormaED)
                        dtgLista.AtualizaLinha(dtgLista.LinhaSelecionada, NormaEd)
                        dtgLista.SelecionarLinha(dtgLista.LinhaSelecionada)
                    End If
                Case "mnuPRLObjExcluir"
                    Dim NormaEd As NormaSoapWs.normaED
                    NormaEd = dtgLista.ItemEDSelecionado

                    If System.Windows.Forms.MessageBox.Show("Deseja excluir norma?", Me.Text, Windows.Forms.MessageBoxButtons.YesNo, Windows.Forms.MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                        ' After exclui, the row is replaced by the re-read object rather than
                        ' removed, so the deleted norma stays listed.
                        mNormaRN.exclui(NormaEd)

                        NormaEd.tpSituacao = 9
                        NormaEd = mNormaRN.consultaSimples(NormaEd)

                        dtgLista.AtualizaLinha(dtgLista.LinhaSelecionada, NormaEd)
                        dtgLista.SelecionarLinha(dtgLista.LinhaSelecionada)
                    End If

            End Select
        Catch ex As Exception
            ' Failures in any menu action, service errors included, go to FunGen.TrataErro instead
            ' of leaving the event.
            FunGen.TrataErro(ex)
        End Try
    End Sub

End Class
