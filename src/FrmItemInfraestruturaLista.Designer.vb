<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmItemInfraestruturaLista
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ColunaED1 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim ColunaED2 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim ColunaED3 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim ColunaED4 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim ColunaED5 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim ColunaED6 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Me.dtgLista = New PRInfraStr.Controls.Listas.prDataGrid
        Me.SuspendLayout()
        '
        'dtgLista
        '
        Me.dtgLista.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgLista.BarraCriteriosAltura = 88
        Me.dtgLista.BarraCriteriosAtiva = False
        Me.dtgLista.BarraCriteriosBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dtgLista.BarraCriteriosInfoMsg = ""
        Me.dtgLista.BarraCriteriosSSTab = Nothing
        Me.dtgLista.BotaoDetalhesAlturaBotao = 23
        Me.dtgLista.BotaoDetalhesGerarBotao = True
        Me.dtgLista.BotaoDetalhesTitulo = "Detalhes..."
        Me.dtgLista.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dtgLista.BotaoDetalhesToolTip = "Detalhes"
        Me.dtgLista.BotaoDetalhesVisible = True
        Me.dtgLista.BotaoEditarAlturaBotao = 23
        Me.dtgLista.BotaoEditarGerarBotao = True
        Me.dtgLista.BotaoEditarTitulo = "Editar..."
        Me.dtgLista.BotaoEditarTituloBotao = "Editar..."
        Me.dtgLista.BotaoEditarToolTip = "Editar"
        Me.dtgLista.BotaoEditarVisible = True
        Me.dtgLista.BotaoEliminar = True
        Me.dtgLista.BotaoExcluirAlturaBotao = 23
        Me.dtgLista.BotaoExcluirGerarBotao = True
        Me.dtgLista.BotaoExcluirTitulo = "Excluir"
        Me.dtgLista.BotaoExcluirTituloBotao = "Excluir"
        Me.dtgLista.BotaoExcluirToolTip = "Excluir"
        Me.dtgLista.BotaoExcluirVisible = True
        Me.dtgLista.BotaoImprimirEnabled = False
        Me.dtgLista.BotaoImprimirText = "Imprimir"
        Me.dtgLista.BotaoImprimirVisible = True
        Me.dtgLista.BotaoLimparVisible = True
        Me.dtgLista.BotaoLocalizarDefault = True
        Me.dtgLista.BotaoLocalizarEnabled = True
        Me.dtgLista.BotaoLocalizarText = "Localizar"
        Me.dtgLista.BotaoLocalizarVisible = True
        Me.dtgLista.BotaoMovBaixo = True
        Me.dtgLista.BotaoMovCima = True
        Me.dtgLista.BotaoNovoAlturaBotao = 23
        Me.dtgLista.BotaoNovoGerarBotao = True
        Me.dtgLista.BotaoNovoTitulo = "Novo..."
        Me.dtgLista.BotaoNovoTituloBotao = "Novo..."
        Me.dtgLista.BotaoNovoToolTip = "Novo"
        Me.dtgLista.BotaoNovoVisible = True
        Me.dtgLista.BotaoOkEnabled = True
        Me.dtgLista.BotaoOkTitulo = "OK"
        Me.dtgLista.BotaoRecolherVisible = True
        Me.dtgLista.BotaoRodapeEnabled = True
        Me.dtgLista.BotaoRodapeText = "Mais"
        Me.dtgLista.BotaoRodapeVisible = True
        Me.dtgLista.BotoesAlinharAoTopoDoGrid = True
        Me.dtgLista.BotoesFecharAjuda = True
        Me.dtgLista.BotoesLaterais = True
        Me.dtgLista.BotoesMovimentoItens = PRInfraStr.Controls.Listas.prDataGrid.OpcoesBotoesMovimento.Nenhum
        Me.dtgLista.CabecalhoMultiLinha = False
        Me.dtgLista.CancelaImpressao = False
        Me.dtgLista.CheckBoxes = False
        Me.dtgLista.ColumnHeadersVisible = True
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "nroIntItem"
        ColunaED1.HeaderText = "Nro do Item"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.MontaCelulaPorEvento = False
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "nroIntItem"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = CType(0, PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag)
        ColunaED1.Type = CType(1, PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm)
        ColunaED1.Visible = True
        ColunaED1.Width = 100
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "tpProvaItem"
        ColunaED2.HeaderText = "Tipo de Prova"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.MontaCelulaPorEvento = False
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "tpProvaItem"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = "1=Provas Teóricas|2=Provas Práticas"
        ColunaED2.Tag = CType(0, PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag)
        ColunaED2.Type = CType(1, PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm)
        ColunaED2.Visible = True
        ColunaED2.Width = 100
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = "tpItem"
        ColunaED3.HeaderText = "Tipo Origem do Item"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.MontaCelulaPorEvento = False
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "tpItem"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = "1=CFC|2=Veículo"
        ColunaED3.Tag = CType(0, PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag)
        ColunaED3.Type = CType(1, PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm)
        ColunaED3.Visible = True
        ColunaED3.Width = 100
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = "txtCategItem"
        ColunaED4.HeaderText = "Categ. Item"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.MontaCelulaPorEvento = False
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "txtCategItem"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = CType(0, PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag)
        ColunaED4.Type = CType(1, PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm)
        ColunaED4.Visible = True
        ColunaED4.Width = 100
        ColunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED5.ColunaFinal = -1
        ColunaED5.ColunaInicial = -1
        ColunaED5.ColunaPai = ""
        ColunaED5.DataPropertyName = "txtDescrItem"
        ColunaED5.HeaderText = "Descrição do Item"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.MontaCelulaPorEvento = True
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "txtDescrItem"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = True
        ColunaED5.Somatorio = False
        ColunaED5.Tabela_Dominio = ""
        ColunaED5.Tag = CType(0, PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag)
        ColunaED5.Type = CType(1, PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm)
        ColunaED5.Visible = True
        ColunaED5.Width = 100
        ColunaED6.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED6.ColunaFinal = -1
        ColunaED6.ColunaInicial = -1
        ColunaED6.ColunaPai = ""
        ColunaED6.DataPropertyName = "tpSituacao"
        ColunaED6.HeaderText = "Situação"
        ColunaED6.Historico_PRCombos = ""
        ColunaED6.Mascara = ""
        ColunaED6.MontaCelulaPorEvento = False
        ColunaED6.Mostrar_Codigo_Dominio = False
        ColunaED6.Name = "tpSituacao"
        ColunaED6.Nivel = 0
        ColunaED6.Ordenavel = True
        ColunaED6.ReadOnly = True
        ColunaED6.Somatorio = False
        ColunaED6.Tabela_Dominio = "0=Ativo|9=Inativo"
        ColunaED6.Tag = CType(0, PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag)
        ColunaED6.Type = CType(1, PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm)
        ColunaED6.Visible = True
        ColunaED6.Width = 100
        Me.dtgLista.Colunas.AddRange(New PRInfraStr.Controls.Listas.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4, ColunaED5, ColunaED6})
        Me.dtgLista.ContadorPlural = "itens listados"
        Me.dtgLista.ContadorSingular = "item listado"
        Me.dtgLista.Dialogo = False
        Me.dtgLista.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgLista.GridLines = False
        Me.dtgLista.InfoStatus = ""
        Me.dtgLista.LaguraBotoesLaterais = PRInfraStr.Controls.Listas.enLarguraBotoesLaterais.Larg75
        Me.dtgLista.LinhaColunaBaseZERO = True
        Me.dtgLista.ListaDragImage = Nothing
        Me.dtgLista.Location = New System.Drawing.Point(0, 0)
        Me.dtgLista.MargemLateralExterna = 7
        Me.dtgLista.MargemVerticalExterna = 3
        Me.dtgLista.MultiSelect = False
        Me.dtgLista.Name = "dtgLista"
        Me.dtgLista.NaoSelecionar = False
        Me.dtgLista.NiveisTreeView = ""
        Me.dtgLista.OrientacaoImpressao = PRInfraStr.Util.Relatorios.OrientacaoImpressao.Retrato
        Me.dtgLista.PermitirExclusaoLinhasPeloUsuario = False
        Me.dtgLista.PermitirInclusaoLinhasPeloUsuario = False
        Me.dtgLista.PermitirOrdenacaoPorColuna = True
        Me.dtgLista.PodeCopiar = True
        Me.dtgLista.ReadOnly = False
        Me.dtgLista.Size = New System.Drawing.Size(824, 469)
        Me.dtgLista.SmallIcons = Nothing
        Me.dtgLista.StatusBarVisible = True
        Me.dtgLista.TabIndex = 0
        Me.dtgLista.TipoDeVisualizacaoSelecionado = CType(1, PRInfraStr.Controls.Listas.prDataGrid.OpcoesVisualizacao)
        Me.dtgLista.TituloItemTreeView = ""
        Me.dtgLista.ToolTipText = ""
        Me.dtgLista.TotalizacaoAtiva = False
        Me.dtgLista.VisualizacaoListaArvore = False
        '
        'FrmItemInfraestruturaLista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(824, 469)
        Me.Controls.Add(Me.dtgLista)
        Me.MinimumSize = New System.Drawing.Size(755, 365)
        Me.Name = "FrmItemInfraestruturaLista"
        Me.Text = "Itens de Infraestrutura"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dtgLista As PRInfraStr.Controls.Listas.prDataGrid
End Class
