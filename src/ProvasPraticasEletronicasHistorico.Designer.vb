<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProvasPraticasEletronicasHistorico
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataEvento As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim Evento As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim Historico As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Me.dtgHistorico = New PRInfraStr.Controls.Listas.prDataGrid
        Me.SuspendLayout()
        '
        'dtgHistorico
        '
        Me.dtgHistorico.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgHistorico.BarraCriteriosAltura = 88
        Me.dtgHistorico.BarraCriteriosAtiva = false
        Me.dtgHistorico.BarraCriteriosBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dtgHistorico.BarraCriteriosInfoMsg = ""
        Me.dtgHistorico.BarraCriteriosSSTab = Nothing
        Me.dtgHistorico.BotaoDetalhesAlturaBotao = 23
        Me.dtgHistorico.BotaoDetalhesGerarBotao = true
        Me.dtgHistorico.BotaoDetalhesTitulo = "Detalhes..."
        Me.dtgHistorico.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dtgHistorico.BotaoDetalhesToolTip = "Detalhes"
        Me.dtgHistorico.BotaoDetalhesVisible = false
        Me.dtgHistorico.BotaoEditarAlturaBotao = 23
        Me.dtgHistorico.BotaoEditarGerarBotao = true
        Me.dtgHistorico.BotaoEditarTitulo = "Editar..."
        Me.dtgHistorico.BotaoEditarTituloBotao = "Editar..."
        Me.dtgHistorico.BotaoEditarToolTip = "Editar"
        Me.dtgHistorico.BotaoEditarVisible = false
        Me.dtgHistorico.BotaoEliminar = false
        Me.dtgHistorico.BotaoExcluirAlturaBotao = 23
        Me.dtgHistorico.BotaoExcluirGerarBotao = true
        Me.dtgHistorico.BotaoExcluirTitulo = "Excluir"
        Me.dtgHistorico.BotaoExcluirTituloBotao = "Excluir"
        Me.dtgHistorico.BotaoExcluirToolTip = "Excluir"
        Me.dtgHistorico.BotaoExcluirVisible = false
        Me.dtgHistorico.BotaoImprimirEnabled = false
        Me.dtgHistorico.BotaoImprimirText = "Imprimir"
        Me.dtgHistorico.BotaoImprimirVisible = true
        Me.dtgHistorico.BotaoLimparVisible = true
        Me.dtgHistorico.BotaoLocalizarDefault = true
        Me.dtgHistorico.BotaoLocalizarEnabled = true
        Me.dtgHistorico.BotaoLocalizarText = "Localizar"
        Me.dtgHistorico.BotaoLocalizarVisible = true
        Me.dtgHistorico.BotaoMovBaixo = true
        Me.dtgHistorico.BotaoMovCima = true
        Me.dtgHistorico.BotaoNovoAlturaBotao = 23
        Me.dtgHistorico.BotaoNovoGerarBotao = true
        Me.dtgHistorico.BotaoNovoTitulo = "Novo..."
        Me.dtgHistorico.BotaoNovoTituloBotao = "Novo..."
        Me.dtgHistorico.BotaoNovoToolTip = "Novo"
        Me.dtgHistorico.BotaoNovoVisible = false
        Me.dtgHistorico.BotaoOkEnabled = true
        Me.dtgHistorico.BotaoOkTitulo = "OK"
        Me.dtgHistorico.BotaoRecolherVisible = true
        Me.dtgHistorico.BotaoRodapeEnabled = false
        Me.dtgHistorico.BotaoRodapeText = "Mais"
        Me.dtgHistorico.BotaoRodapeVisible = false
        Me.dtgHistorico.BotoesAlinharAoTopoDoGrid = true
        Me.dtgHistorico.BotoesFecharAjuda = true
        Me.dtgHistorico.BotoesLaterais = true
        Me.dtgHistorico.BotoesMovimentoItens = PRInfraStr.Controls.Listas.prDataGrid.OpcoesBotoesMovimento.Nenhum
        Me.dtgHistorico.CabecalhoMultiLinha = false
        Me.dtgHistorico.CancelaImpressao = false
        Me.dtgHistorico.CheckBoxes = false
        Me.dtgHistorico.ColumnHeadersVisible = true
        DataEvento.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataEvento.ColunaFinal = -1
        DataEvento.ColunaInicial = -1
        DataEvento.ColunaPai = ""
        DataEvento.DataPropertyName = "dthEvento"
        DataEvento.HeaderText = "Data Evento"
        DataEvento.Historico_PRCombos = ""
        DataEvento.Mascara = ""
        DataEvento.MontaCelulaPorEvento = false
        DataEvento.Mostrar_Codigo_Dominio = false
        DataEvento.Name = "DataEvento"
        DataEvento.Nivel = 0
        DataEvento.Ordenavel = true
        DataEvento.ReadOnly = true
        DataEvento.Somatorio = false
        DataEvento.Tabela_Dominio = ""
        DataEvento.Tag = PRInfraStr.Controls.Listas.ColunaED.enTypeTag.tpDate
        DataEvento.Type = PRInfraStr.Controls.Listas.ColunaED.enTypeColunm.eleDataGrid
        DataEvento.Visible = true
        DataEvento.Width = 100
        Evento.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Evento.ColunaFinal = -1
        Evento.ColunaInicial = -1
        Evento.ColunaPai = ""
        Evento.DataPropertyName = "tpEventoHist"
        Evento.HeaderText = "Evento"
        Evento.Historico_PRCombos = ""
        Evento.Mascara = ""
        Evento.MontaCelulaPorEvento = false
        Evento.Mostrar_Codigo_Dominio = true
        Evento.Name = "Evento"
        Evento.Nivel = 0
        Evento.Ordenavel = true
        Evento.ReadOnly = true
        Evento.Somatorio = false
        Evento.Tabela_Dominio = "PPETPHISTORICO"
        Evento.Tag = PRInfraStr.Controls.Listas.ColunaED.enTypeTag.tpString
        Evento.Type = PRInfraStr.Controls.Listas.ColunaED.enTypeColunm.eleDataGrid
        Evento.Visible = true
        Evento.Width = 100
        Historico.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Historico.ColunaFinal = -1
        Historico.ColunaInicial = -1
        Historico.ColunaPai = ""
        Historico.DataPropertyName = "txtDescrHistorico"
        Historico.HeaderText = "Histórico"
        Historico.Historico_PRCombos = ""
        Historico.Mascara = ""
        Historico.MontaCelulaPorEvento = false
        Historico.Mostrar_Codigo_Dominio = false
        Historico.Name = "Historico"
        Historico.Nivel = 0
        Historico.Ordenavel = true
        Historico.ReadOnly = true
        Historico.Somatorio = false
        Historico.Tabela_Dominio = ""
        Historico.Tag = PRInfraStr.Controls.Listas.ColunaED.enTypeTag.tpString
        Historico.Type = PRInfraStr.Controls.Listas.ColunaED.enTypeColunm.eleDataGrid
        Historico.Visible = true
        Historico.Width = 100
        Me.dtgHistorico.Colunas.AddRange(New PRInfraStr.Controls.Listas.ColunaED() {DataEvento, Evento, Historico})
        Me.dtgHistorico.ContadorPlural = "itens listados"
        Me.dtgHistorico.ContadorSingular = "item listado"
        Me.dtgHistorico.Dialogo = false
        Me.dtgHistorico.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgHistorico.GridLines = false
        Me.dtgHistorico.InfoStatus = ""
        Me.dtgHistorico.LaguraBotoesLaterais = PRInfraStr.Controls.Listas.enLarguraBotoesLaterais.Normal
        Me.dtgHistorico.LinhaColunaBaseZERO = true
        Me.dtgHistorico.ListaDragImage = Nothing
        Me.dtgHistorico.Location = New System.Drawing.Point(0, 0)
        Me.dtgHistorico.MargemLateralExterna = 7
        Me.dtgHistorico.MargemVerticalExterna = 3
        Me.dtgHistorico.MultiSelect = true
        Me.dtgHistorico.Name = "dtgHistorico"
        Me.dtgHistorico.NaoSelecionar = false
        Me.dtgHistorico.NiveisTreeView = ""
        Me.dtgHistorico.OrientacaoImpressao = PRInfraStr.Util.Relatorios.OrientacaoImpressao.Retrato
        Me.dtgHistorico.PermitirExclusaoLinhasPeloUsuario = false
        Me.dtgHistorico.PermitirInclusaoLinhasPeloUsuario = false
        Me.dtgHistorico.PermitirOrdenacaoPorColuna = true
        Me.dtgHistorico.PodeCopiar = true
        Me.dtgHistorico.ReadOnly = false
        Me.dtgHistorico.Size = New System.Drawing.Size(834, 356)
        Me.dtgHistorico.SmallIcons = Nothing
        Me.dtgHistorico.StatusBarVisible = true
        Me.dtgHistorico.TabIndex = 0
        Me.dtgHistorico.TipoDeVisualizacaoSelecionado = PRInfraStr.Controls.Listas.prDataGrid.OpcoesVisualizacao.Tabular
        Me.dtgHistorico.TituloItemTreeView = ""
        Me.dtgHistorico.ToolTipText = ""
        Me.dtgHistorico.TotalizacaoAtiva = false
        Me.dtgHistorico.VisualizacaoListaArvore = false
        '
        'ProvasPraticasEletronicasHistorico
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!,13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(834, 356)
        Me.Controls.Add(Me.dtgHistorico)
        Me.MinimumSize = New System.Drawing.Size(656, 336)
        Me.Name = "ProvasPraticasEletronicasHistorico"
        Me.Text = "ProvasPraticasEletronicasHistorico"
        Me.ResumeLayout(false)

End Sub
    Friend WithEvents dtgHistorico As PRInfraStr.Controls.Listas.prDataGrid
End Class
