' A Windows Forms list of infrastructure items, filled from a SOAP web service client created once
' in the constructor and kept in mItemInfraestruturaRN. Loading, the grid's "more" button and the
' context menu all read that list and act on the selected row's object. The grid raises events
' back into this form: CellAddValue formats cells, HabilitaItensMenuLista enables menu entries,
' and ItemMenuClicado opens FrmItemInfraestrutura or deletes. Errors in the constructor, Localizar
' and menu enabling are wrapped and rethrown, while event handlers pass them to FunGen.TrataErro.
Imports System.Windows.Forms
Imports System.Drawing
Imports PRInfraStr
Imports PRInfraStr.Controls
Imports PRInfraStr.Servidor
Imports PRInfraStr.Util

Public Class FrmItemInfraestruturaLista

    ''' <summary>
    ''' Shared by Localizar and the edit and delete actions, so it must be set before the form
    ''' loads.
    ''' </summary>
    Private mItemInfraestruturaRN As ItemInfraestruturaSoapWs.ItemInfraestruturaSoapClient

    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
        Try

            mItemInfraestruturaRN = CType(Servidor.FunServ.CreateObjWebService(GetType(ItemInfraestruturaSoapWs.ItemInfraestruturaSoapClient), "provas"), ItemInfraestruturaSoapWs.ItemInfraestruturaSoapClient)

            ' The grid is given goTrataBD here, before any rows are added.
            dtgLista.SetTrataBD(goTrataBD)


            If Not FunServ.getMTM.TeltalixLogado Then
                ' The internal item number column is shown only when TeltalixLogado is set. It is
                ' removed by index, so the name must match the column Name in the designer.
                Me.dtgLista.ColunaRemove(dtgLista.Colunas.IndexOf("nroIntItem"))
            End If

            With Me.dtgLista
                .getItemMenu("mnuPRLObjNovo").SetaPermissao(New Servidor.Permissoes.Transacao("PRV", "PRV-ITEM-INFRA", "I"))
                .getItemMenu("mnuPRLObjDetalhes").SetaPermissao(New Servidor.Permissoes.Transacao("PRV", "PRV-ITEM-INFRA", "C"))
                .getItemMenu("mnuPRLObjEditar").SetaPermissao(New Servidor.Permissoes.Transacao("PRV", "PRV-ITEM-INFRA", "A"))
                .getItemMenu("mnuPRLObjExcluir").SetaPermissao(New Servidor.Permissoes.Transacao("PRV", "PRV-ITEM-INFRA", "E"))
            End With

        Catch Ex As Exception
            ' Rethrown with the same message, so a failure here stops the form from being built.
            Throw New Exception(Ex.Message, Ex)
        End Try
    End Sub

    Private Sub FrmItemInfraestruturaLista_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' False clears the grid before filling it.
            Me.Localizar(False)
        Catch Ex As Exception
            FunGen.TrataErro(Ex)
        End Try

    End Sub

#Region "Localizar"

    Private Sub dtgLista_BotaoMaisClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgLista.BotaoMaisClick
        Try
            ' True keeps the rows already shown and appends the returned ones.
            Me.Localizar(True)
        Catch Ex As Exception
            FunGen.TrataErro(Ex)
        End Try
    End Sub

#End Region

#Region "Montagem de Grid tp. Tela Totalidade"

    ''' <summary>
    ''' Only the description column is changed; other columns keep the value the grid supplied.
    ''' </summary>
    Private Sub dtgLista_CellAddValue(ByVal sender As Object, ByVal e As PRInfraStr.Controls.Listas.prDataGrid.CellAddValueEventArgs) Handles dtgLista.CellAddValue
        Dim oItemED As ItemInfraestruturaSoapWs.itemInfraestruturaED

        Try

            Select Case e.ColunaED.Name
                Case "txtDescrItem"
                    oItemED = CType(e.ObjetoED, ItemInfraestruturaSoapWs.itemInfraestruturaED)
                    ' A 60-character description shows its first 50 characters plus "...", so 53
                    ' in all; one of exactly 50 is shown whole.
                    If oItemED.txtDescrItem.Length > 50 Then
                        e.ValorCelula = oItemED.txtDescrItem.Substring(0, 50) + "..."
                    Else
                        e.ValorCelula = oItemED.txtDescrItem
                    End If
            End Select

        Catch Ex As Exception
            FunGen.TrataErro(Ex)
        End Try
    End Sub

#End Region

#Region "Métodos do Menu"

    Private Sub dtgLista_HabilitaItensMenuLista(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgLista.HabilitaItensMenuLista
        Dim bTemLinhaSelecionada As Boolean

        Try

            bTemLinhaSelecionada = Not dtgLista.ItemEDSelecionado Is Nothing


            ' New is enabled whether or not a row is selected.
            Me.dtgLista.getItemMenu("mnuPRLObjNovo").Enabled = True

            If bTemLinhaSelecionada Then

                Dim ItemInfraEstruturaED As ItemInfraestruturaSoapWs.itemInfraestruturaED


                ItemInfraEstruturaED = CType(dtgLista.ItemEDSelecionado, ItemInfraestruturaSoapWs.itemInfraestruturaED)


                Me.dtgLista.getItemMenu("mnuPRLObjDetalhes").Enabled = bTemLinhaSelecionada
                ' Edit and delete are enabled only for a selected row whose tpSituacao is 0, so a
                ' row marked 9 by a delete can no longer be edited or deleted.
                Me.dtgLista.getItemMenu("mnuPRLObjEditar").Enabled = bTemLinhaSelecionada And ItemInfraEstruturaED.tpSituacao = 0
                Me.dtgLista.getItemMenu("mnuPRLObjExcluir").Enabled = bTemLinhaSelecionada And ItemInfraEstruturaED.tpSituacao = 0
            Else
                Me.dtgLista.getItemMenu("mnuPRLObjDetalhes").Enabled = False
                Me.dtgLista.getItemMenu("mnuPRLObjEditar").Enabled = False
                Me.dtgLista.getItemMenu("mnuPRLObjExcluir").Enabled = False
            End If

        Catch Ex As Exception
            Throw New Exception(Ex.Message, Ex)
        End Try
    End Sub


    ''' <summary>
    ''' The case strings must match the menu item names used in the constructor and in
    ''' HabilitaItensMenuLista.
    ''' </summary>
    Private Sub dtgLista_ItemMenuClicado(ByVal sender As Object, ByVal e As PRInfraStr.Controls.Listas.prDataGrid.ItemMenuClicadoEventArgs) Handles dtgLista.ItemMenuClicado
        Try

            Select Case e.sToolName

                Case "mnuPRLObjNovo"
                    Dim frmItemInfrae As New FrmItemInfraestrutura

                    ' Only when the dialog returns OK is the new object taken from the form and
                    ' added.
                    If frmItemInfrae.CarregaForm() = System.Windows.Forms.DialogResult.OK Then
                        Me.dtgLista.AddElemento(frmItemInfrae.ItemInfraEstruturaED)
                        ' AddElemento appends at the end, so ContaItens - 1 selects the new row;
                        ' with four rows before, it selects index 4.
                        Me.dtgLista.SelecionarLinha(Me.dtgLista.ContaItens - 1)
                    End If
                Case "mnuPRLObjDetalhes"
                    Dim oItemInfraED As ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED
                    oItemInfraED = CType(Me.dtgLista.ItemEDSelecionado, ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED)
                    ' Details only shows the form; its result is not checked and the row is not
                    ' changed.
                    Dim frmItemInfrae As New FrmItemInfraestrutura(TipoTela.Detalhes, oItemInfraED.nroIntItem)
                    frmItemInfrae.CarregaForm()
                Case "mnuPRLObjEditar"
                    Dim ItemInfraEstruturaED As ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED = CType(Me.dtgLista.ItemEDSelecionado, ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED)

                    ' The form receives only nroIntItem, not the grid's object.
                    Dim frmItemInfrae As New FrmItemInfraestrutura(TipoTela.Alteracao, ItemInfraEstruturaED.nroIntItem)

                    If frmItemInfrae.CarregaForm() = System.Windows.Forms.DialogResult.OK Then
                        ' The row is reloaded from the service to show the saved values.
                        ItemInfraEstruturaED = Me.mItemInfraestruturaRN.consultaSimples(ItemInfraEstruturaED)
                        Me.dtgLista.AtualizaLinha(dtgLista.LinhaSelecionada, ItemInfraEstruturaED)
                        Me.dtgLista.SelecionarLinha(dtgLista.LinhaSelecionada)
                    End If

                Case "mnuPRLObjExcluir"
                    Dim ItemInfraEstruturaED As ItemInfraestruturaSoapWs.itemInfraestruturaED
                    ItemInfraEstruturaED = CType(Me.dtgLista.ItemEDSelecionado, ItemInfraestruturaSoapWs.itemInfraestruturaED)

                    ' Nothing is sent to the service unless the user answers Yes.
                    If MessageBox.Show("Deseja excluir Item de Infraestrutura?", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                        Me.mItemInfraestruturaRN.exclui(ItemInfraEstruturaED)
                        ' The local copy is marked 9 before it is passed to consultaSimples, and
                        ' the object that call returns replaces the selected row.
                        ItemInfraEstruturaED.tpSituacao = 9
                        ItemInfraEstruturaED = Me.mItemInfraestruturaRN.consultaSimples(ItemInfraEstruturaED)
                        Me.dtgLista.AtualizaLinha(dtgLista.LinhaSelecionada, ItemInfraEstruturaED)
                        Me.dtgLista.SelecionarLinha(dtgLista.LinhaSelecionada)
                    End If

            End Select

        Catch Ex As Exception
            FunGen.TrataErro(Ex)
        End Try
    End Sub

#End Region

#Region "Metodos Private"

    ''' <summary>
    ''' The service is asked with a new, empty object, so the same call serves both the first load
    ''' and "more".
    ''' </summary>
    Private Sub Localizar(ByVal bMais As Boolean)
        Dim oItensInfraestruturaED() As ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED

        Try
            If Not bMais Then
                dtgLista.ListClear()
            End If

            ' A Nothing or empty result leaves the grid as it is, cleared or not.
            oItensInfraestruturaED = mItemInfraestruturaRN.lista(New ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED)

            If Not oItensInfraestruturaED Is Nothing Then
                If oItensInfraestruturaED.Length > 0 Then

                    dtgLista.AddElemento(oItensInfraestruturaED)
                    dtgLista.AjustaTamanhoColunas()

                    ' The footer button is switched off whatever the service returns.
                    dtgLista.BotaoRodapeEnabled = False
                Else
                    dtgLista.BotaoRodapeEnabled = False
                End If
            Else
                dtgLista.BotaoRodapeEnabled = False
            End If

        Catch Ex As Exception
            Throw New Exception(Ex.Message, Ex)
        End Try
    End Sub

#End Region

End Class
