<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmFaltaLista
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
        Dim ColunaED7 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim ColunaED8 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim ColunaED9 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Me.dtgFaltas = New PRInfraStr.Controls.Listas.prDataGrid
        Me.SuspendLayout()
        '
        'dtgFaltas
        '
        Me.dtgFaltas.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgFaltas.BarraCriteriosAltura = 80
        Me.dtgFaltas.BarraCriteriosAtiva = False
        Me.dtgFaltas.BarraCriteriosBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dtgFaltas.BarraCriteriosInfoMsg = ""
        Me.dtgFaltas.BarraCriteriosSSTab = Nothing
        Me.dtgFaltas.BotaoDetalhesAlturaBotao = 23
        Me.dtgFaltas.BotaoDetalhesGerarBotao = True
        Me.dtgFaltas.BotaoDetalhesTitulo = "Detalhes..."
        Me.dtgFaltas.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dtgFaltas.BotaoDetalhesToolTip = "Detalhes"
        Me.dtgFaltas.BotaoDetalhesVisible = True
        Me.dtgFaltas.BotaoEditarAlturaBotao = 23
        Me.dtgFaltas.BotaoEditarGerarBotao = True
        Me.dtgFaltas.BotaoEditarTitulo = "Editar..."
        Me.dtgFaltas.BotaoEditarTituloBotao = "Editar..."
        Me.dtgFaltas.BotaoEditarToolTip = "Editar"
        Me.dtgFaltas.BotaoEditarVisible = True
        Me.dtgFaltas.BotaoEliminar = True
        Me.dtgFaltas.BotaoExcluirAlturaBotao = 23
        Me.dtgFaltas.BotaoExcluirGerarBotao = True
        Me.dtgFaltas.BotaoExcluirTitulo = "Excluir"
        Me.dtgFaltas.BotaoExcluirTituloBotao = "Excluir"
        Me.dtgFaltas.BotaoExcluirToolTip = "Excluir"
        Me.dtgFaltas.BotaoExcluirVisible = True
        Me.dtgFaltas.BotaoImprimirEnabled = False
        Me.dtgFaltas.BotaoImprimirText = "Imprimir"
        Me.dtgFaltas.BotaoImprimirVisible = True
        Me.dtgFaltas.BotaoLimparVisible = True
        Me.dtgFaltas.BotaoLocalizarDefault = True
        Me.dtgFaltas.BotaoLocalizarEnabled = True
        Me.dtgFaltas.BotaoLocalizarText = "Localizar"
        Me.dtgFaltas.BotaoLocalizarVisible = True
        Me.dtgFaltas.BotaoMovBaixo = True
        Me.dtgFaltas.BotaoMovCima = True
        Me.dtgFaltas.BotaoNovoAlturaBotao = 23
        Me.dtgFaltas.BotaoNovoGerarBotao = True
        Me.dtgFaltas.BotaoNovoTitulo = "Novo..."
        Me.dtgFaltas.BotaoNovoTituloBotao = "Novo..."
        Me.dtgFaltas.BotaoNovoToolTip = "Novo"
        Me.dtgFaltas.BotaoNovoVisible = True
        Me.dtgFaltas.BotaoOkEnabled = True
        Me.dtgFaltas.BotaoOkTitulo = "OK"
        Me.dtgFaltas.BotaoRecolherVisible = True
        Me.dtgFaltas.BotaoRodapeEnabled = True
        Me.dtgFaltas.BotaoRodapeText = "Mais"
        Me.dtgFaltas.BotaoRodapeVisible = True
        Me.dtgFaltas.BotoesAlinharAoTopoDoGrid = True
        Me.dtgFaltas.BotoesFecharAjuda = True
        Me.dtgFaltas.BotoesLaterais = True
        Me.dtgFaltas.BotoesMovimentoItens = PRInfraStr.Controls.Listas.prDataGrid.OpcoesBotoesMovimento.Nenhum
        Me.dtgFaltas.CabecalhoMultiLinha = False
        Me.dtgFaltas.CancelaImpressao = False
        Me.dtgFaltas.CheckBoxes = False
        Me.dtgFaltas.ColumnHeadersVisible = True
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "codFalta"
        ColunaED1.HeaderText = "Código"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.MontaCelulaPorEvento = False
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "codFalta"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Indefinido
        ColunaED1.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.Caractere
        ColunaED1.Visible = True
        ColunaED1.Width = 100
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "txtIncisoAlin"
        ColunaED2.HeaderText = "Inc/Alin"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.MontaCelulaPorEvento = False
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "txtIncisoAlin"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Indefinido
        ColunaED2.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.Caractere
        ColunaED2.Visible = True
        ColunaED2.Width = 100
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = "tpFalta"
        ColunaED3.HeaderText = "Tipo da Falta"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.MontaCelulaPorEvento = False
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "tpFalta"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = "PPETPFALTA"
        ColunaED3.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Indefinido
        ColunaED3.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.Caractere
        ColunaED3.Visible = True
        ColunaED3.Width = 100
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = "tpEtapa"
        ColunaED4.HeaderText = "Etapa"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.MontaCelulaPorEvento = False
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "tpEtapa"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = "PPETPETAPAFALTA"
        ColunaED4.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Indefinido
        ColunaED4.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.Caractere
        ColunaED4.Visible = True
        ColunaED4.Width = 100
        ColunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED5.ColunaFinal = -1
        ColunaED5.ColunaInicial = -1
        ColunaED5.ColunaPai = ""
        ColunaED5.DataPropertyName = "txtCategAplic"
        ColunaED5.HeaderText = "Categoria Aplicada"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.MontaCelulaPorEvento = False
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "txtCategAplic"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = True
        ColunaED5.Somatorio = False
        ColunaED5.Tabela_Dominio = ""
        ColunaED5.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Indefinido
        ColunaED5.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.Caractere
        ColunaED5.Visible = True
        ColunaED5.Width = 100
        ColunaED6.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED6.ColunaFinal = -1
        ColunaED6.ColunaInicial = -1
        ColunaED6.ColunaPai = ""
        ColunaED6.DataPropertyName = "txtDescrFalta"
        ColunaED6.HeaderText = "Nome da Falta"
        ColunaED6.Historico_PRCombos = ""
        ColunaED6.Mascara = ""
        ColunaED6.MontaCelulaPorEvento = True
        ColunaED6.Mostrar_Codigo_Dominio = False
        ColunaED6.Name = "txtDescrFalta"
        ColunaED6.Nivel = 0
        ColunaED6.Ordenavel = True
        ColunaED6.ReadOnly = True
        ColunaED6.Somatorio = False
        ColunaED6.Tabela_Dominio = ""
        ColunaED6.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Indefinido
        ColunaED6.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.Caractere
        ColunaED6.Visible = True
        ColunaED6.Width = 100
        ColunaED7.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED7.ColunaFinal = -1
        ColunaED7.ColunaInicial = -1
        ColunaED7.ColunaPai = ""
        ColunaED7.DataPropertyName = "txtDescrCarac"
        ColunaED7.HeaderText = "Descrição Carac."
        ColunaED7.Historico_PRCombos = ""
        ColunaED7.Mascara = ""
        ColunaED7.MontaCelulaPorEvento = True
        ColunaED7.Mostrar_Codigo_Dominio = False
        ColunaED7.Name = "txtDescrCarac"
        ColunaED7.Nivel = 0
        ColunaED7.Ordenavel = True
        ColunaED7.ReadOnly = True
        ColunaED7.Somatorio = False
        ColunaED7.Tabela_Dominio = ""
        ColunaED7.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Indefinido
        ColunaED7.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.Caractere
        ColunaED7.Visible = True
        ColunaED7.Width = 100
        ColunaED8.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED8.ColunaFinal = -1
        ColunaED8.ColunaInicial = -1
        ColunaED8.ColunaPai = ""
        ColunaED8.DataPropertyName = "tpSituacao"
        ColunaED8.HeaderText = "Situação"
        ColunaED8.Historico_PRCombos = ""
        ColunaED8.Mascara = ""
        ColunaED8.MontaCelulaPorEvento = False
        ColunaED8.Mostrar_Codigo_Dominio = False
        ColunaED8.Name = "tpSituacao"
        ColunaED8.Nivel = 0
        ColunaED8.Ordenavel = True
        ColunaED8.ReadOnly = True
        ColunaED8.Somatorio = False
        ColunaED8.Tabela_Dominio = "0=Ativo|9=Inativo"
        ColunaED8.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Indefinido
        ColunaED8.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.Caractere
        ColunaED8.Visible = True
        ColunaED8.Width = 100
        ColunaED9.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED9.ColunaFinal = -1
        ColunaED9.ColunaInicial = -1
        ColunaED9.ColunaPai = ""
        ColunaED9.DataPropertyName = "nroIntFalta"
        ColunaED9.HeaderText = "NroIntFalta"
        ColunaED9.Historico_PRCombos = ""
        ColunaED9.Mascara = ""
        ColunaED9.MontaCelulaPorEvento = False
        ColunaED9.Mostrar_Codigo_Dominio = False
        ColunaED9.Name = "nroIntFalta"
        ColunaED9.Nivel = 0
        ColunaED9.Ordenavel = True
        ColunaED9.ReadOnly = True
        ColunaED9.Somatorio = False
        ColunaED9.Tabela_Dominio = ""
        ColunaED9.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Indefinido
        ColunaED9.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.Caractere
        ColunaED9.Visible = True
        ColunaED9.Width = 100
        Me.dtgFaltas.Colunas.AddRange(New PRInfraStr.Controls.Listas.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4, ColunaED5, ColunaED6, ColunaED7, ColunaED8, ColunaED9})
        Me.dtgFaltas.ContadorPlural = "itens listados"
        Me.dtgFaltas.ContadorSingular = "item listado"
        Me.dtgFaltas.Dialogo = False
        Me.dtgFaltas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgFaltas.GridLines = False
        Me.dtgFaltas.InfoStatus = ""
        Me.dtgFaltas.LaguraBotoesLaterais = PRInfraStr.Controls.Listas.enLarguraBotoesLaterais.Padrao
        Me.dtgFaltas.LinhaColunaBaseZERO = True
        Me.dtgFaltas.ListaDragImage = Nothing
        Me.dtgFaltas.Location = New System.Drawing.Point(0, 0)
        Me.dtgFaltas.MargemLateralExterna = 7
        Me.dtgFaltas.MargemVerticalExterna = 3
        Me.dtgFaltas.MultiSelect = False
        Me.dtgFaltas.Name = "dtgFaltas"
        Me.dtgFaltas.NaoSelecionar = False
        Me.dtgFaltas.NiveisTreeView = ""
        Me.dtgFaltas.OrientacaoImpressao = PRInfraStr.Util.Relatorios.OrientacaoImpressao.Retrato
        Me.dtgFaltas.PermitirExclusaoLinhasPeloUsuario = False
        Me.dtgFaltas.PermitirInclusaoLinhasPeloUsuario = False
        Me.dtgFaltas.PermitirOrdenacaoPorColuna = True
        Me.dtgFaltas.PodeCopiar = True
        Me.dtgFaltas.ReadOnly = False
        Me.dtgFaltas.Size = New System.Drawing.Size(1018, 464)
        Me.dtgFaltas.SmallIcons = Nothing
        Me.dtgFaltas.StatusBarVisible = True
        Me.dtgFaltas.TabIndex = 0
        Me.dtgFaltas.TipoDeVisualizacaoSelecionado = PRInfraStr.Controls.Listas.prDataGrid.OpcoesVisualizacao.Detalhe
        Me.dtgFaltas.TituloItemTreeView = ""
        Me.dtgFaltas.ToolTipText = ""
        Me.dtgFaltas.TotalizacaoAtiva = False
        Me.dtgFaltas.VisualizacaoListaArvore = False
        '
        'FrmFaltaLista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1018, 464)
        Me.Controls.Add(Me.dtgFaltas)
        Me.MinimumSize = New System.Drawing.Size(777, 399)
        Me.Name = "FrmFaltaLista"
        Me.Text = "Faltas"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dtgFaltas As PRInfraStr.Controls.Listas.prDataGrid
End Class
