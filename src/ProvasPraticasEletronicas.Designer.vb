Partial Class ProvasPraticasEletronicas
    Inherits PRInfraStr.MDI.Forms.BaseDadosControle

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ColunaED1 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim ColunaED2 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim ColunaED3 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim ColunaED4 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim ColunaED5 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim ColunaED6 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim ColunaED7 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim ColunaED8 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim ColunaED9 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim ColunaED10 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim ColunaED11 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim ColunaED12 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim ColunaED13 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim ColunaED14 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim ColunaED15 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Dim ColunaED16 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED
        Me.prValidacao = New PRInfraStr.Controls.Wizards.PRErrorProvider(Me.components)
        Me.dtgPPEDetalhes = New PRInfraStr.Controls.Listas.prDataGrid
        Me.btAjuda = New PRInfraStr.Controls.Gerais.prButton
        Me.btFechar = New PRInfraStr.Controls.Gerais.prButton
        Me.btCancela = New PRInfraStr.Controls.Gerais.prButton
        Me.btReprocessar = New PRInfraStr.Controls.Gerais.prButton
        Me.gpbDadosIdentificacao = New System.Windows.Forms.GroupBox
        Me.txtIdentificacaoNExame = New PRInfraStr.Controls.Gerais.prMask
        Me.txtIdentificacaoCancelamento = New PRInfraStr.Controls.Gerais.prMask
        Me.txtIdentificacaoPontos = New PRInfraStr.Controls.Gerais.prMask
        Me.txtIdentificacaoAvaliacao = New PRInfraStr.Controls.Gerais.prMask
        Me.txtIdentificacaoExaminador = New PRInfraStr.Controls.Gerais.prMask
        Me.dhIdentificacaoDataProva = New PRInfraStr.Controls.Gerais.prDataHora
        Me.txtIdentificacaoCategoria = New PRInfraStr.Controls.Gerais.prMask
        Me.txtIdentificacaoTipoProva = New PRInfraStr.Controls.Gerais.prMask
        Me.txtIdentificacaoRenach = New PRInfraStr.Controls.Gerais.prMask
        Me.gpbDadosSituacao = New System.Windows.Forms.GroupBox
        Me.txtSituacaoTextoAvaliacao = New PRInfraStr.Controls.Gerais.prMask
        Me.txtSituacaoTexto = New PRInfraStr.Controls.Gerais.prMask
        Me.dhSituacaoDataProcessamento = New PRInfraStr.Controls.Gerais.prDataHora
        Me.txtSituacaoSituacao = New PRInfraStr.Controls.Gerais.prMask
        Me.pnLista = New System.Windows.Forms.Panel
        Me.pnDados = New System.Windows.Forms.Panel
        Me.gbDadosProva = New System.Windows.Forms.GroupBox
        Me.dhProvaHoraFim = New PRInfraStr.Controls.Gerais.prDataHora
        Me.dhProvaHoraInicio = New PRInfraStr.Controls.Gerais.prDataHora
        Me.txtProvaCronPercurso = New PRInfraStr.Controls.Gerais.prMask
        Me.txtProvaCronBaliza = New PRInfraStr.Controls.Gerais.prMask
        Me.txtProvaCronometro = New PRInfraStr.Controls.Gerais.prMask
        Me.txtProvaPlacaProva = New PRInfraStr.Controls.Gerais.prMask
        Me.txtProvaPlacaAgendada = New PRInfraStr.Controls.Gerais.prMask
        Me.btHistorico = New PRInfraStr.Controls.Gerais.prButton
        Me.pnAvaliacaoOcorrenciaCancelamento = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.btTextoAvalCanceladaCancelar = New PRInfraStr.Controls.Gerais.prButton
        Me.btTextoAvalCanceladaOK = New PRInfraStr.Controls.Gerais.prButton
        Me.txtAvalOcorrenciaCanc = New PRInfraStr.Controls.Gerais.prMask
        Me.pnAvaliacaoOcorrenciaRep = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.btTextoAvalRepCancelar = New PRInfraStr.Controls.Gerais.prButton
        Me.btTextoAvalRepOK = New PRInfraStr.Controls.Gerais.prButton
        Me.txtAvalOcorrenciaProc = New PRInfraStr.Controls.Gerais.prMask
        Me.dhProvaHoraInicioPercurso = New PRInfraStr.Controls.Gerais.prDataHora
        Me.dhProvaHoraFimPercurso = New PRInfraStr.Controls.Gerais.prDataHora
        Me.pnlRodape.SuspendLayout()
        Me.pnlForm.SuspendLayout()
        Me.gpbDadosIdentificacao.SuspendLayout()
        Me.gpbDadosSituacao.SuspendLayout()
        Me.pnLista.SuspendLayout()
        Me.pnDados.SuspendLayout()
        Me.gbDadosProva.SuspendLayout()
        Me.pnAvaliacaoOcorrenciaCancelamento.SuspendLayout()
        Me.pnAvaliacaoOcorrenciaRep.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlRodape
        '
        Me.pnlRodape.Controls.Add(Me.btHistorico)
        Me.pnlRodape.Controls.Add(Me.btReprocessar)
        Me.pnlRodape.Controls.Add(Me.btCancela)
        Me.pnlRodape.Controls.Add(Me.btFechar)
        Me.pnlRodape.Controls.Add(Me.btAjuda)
        Me.pnlRodape.Location = New System.Drawing.Point(0, 822)
        Me.pnlRodape.Size = New System.Drawing.Size(730, 29)
        '
        'pnlForm
        '
        Me.pnlForm.Controls.Add(Me.pnAvaliacaoOcorrenciaRep)
        Me.pnlForm.Controls.Add(Me.pnAvaliacaoOcorrenciaCancelamento)
        Me.pnlForm.Controls.Add(Me.pnLista)
        Me.pnlForm.Controls.Add(Me.pnDados)
        Me.pnlForm.Size = New System.Drawing.Size(730, 761)
        '
        'prValidacao
        '
        Me.prValidacao.IntervaloValidacaoAutomatica = 0
        Me.prValidacao.ValidacaoAutomatica = False
        '
        'dtgPPEDetalhes
        '
        Me.dtgPPEDetalhes.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgPPEDetalhes.BarraCriteriosAltura = 88
        Me.dtgPPEDetalhes.BarraCriteriosAtiva = False
        Me.dtgPPEDetalhes.BarraCriteriosBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dtgPPEDetalhes.BarraCriteriosInfoMsg = ""
        Me.dtgPPEDetalhes.BarraCriteriosSSTab = Nothing
        Me.dtgPPEDetalhes.BotaoDetalhesAlturaBotao = 23
        Me.dtgPPEDetalhes.BotaoDetalhesGerarBotao = True
        Me.dtgPPEDetalhes.BotaoDetalhesTitulo = "Detalhes..."
        Me.dtgPPEDetalhes.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dtgPPEDetalhes.BotaoDetalhesToolTip = "Detalhes"
        Me.dtgPPEDetalhes.BotaoDetalhesVisible = False
        Me.dtgPPEDetalhes.BotaoEditarAlturaBotao = 23
        Me.dtgPPEDetalhes.BotaoEditarGerarBotao = True
        Me.dtgPPEDetalhes.BotaoEditarTitulo = "Editar..."
        Me.dtgPPEDetalhes.BotaoEditarTituloBotao = "Editar..."
        Me.dtgPPEDetalhes.BotaoEditarToolTip = "Editar"
        Me.dtgPPEDetalhes.BotaoEditarVisible = False
        Me.dtgPPEDetalhes.BotaoEliminar = False
        Me.dtgPPEDetalhes.BotaoExcluirAlturaBotao = 23
        Me.dtgPPEDetalhes.BotaoExcluirGerarBotao = True
        Me.dtgPPEDetalhes.BotaoExcluirTitulo = "Excluir"
        Me.dtgPPEDetalhes.BotaoExcluirTituloBotao = "Excluir"
        Me.dtgPPEDetalhes.BotaoExcluirToolTip = "Excluir"
        Me.dtgPPEDetalhes.BotaoExcluirVisible = False
        Me.dtgPPEDetalhes.BotaoImprimirEnabled = False
        Me.dtgPPEDetalhes.BotaoImprimirText = "Imprimir"
        Me.dtgPPEDetalhes.BotaoImprimirVisible = True
        Me.dtgPPEDetalhes.BotaoLimparVisible = True
        Me.dtgPPEDetalhes.BotaoLocalizarDefault = True
        Me.dtgPPEDetalhes.BotaoLocalizarEnabled = True
        Me.dtgPPEDetalhes.BotaoLocalizarText = "Localizar"
        Me.dtgPPEDetalhes.BotaoLocalizarVisible = True
        Me.dtgPPEDetalhes.BotaoMovBaixo = True
        Me.dtgPPEDetalhes.BotaoMovCima = True
        Me.dtgPPEDetalhes.BotaoNovoAlturaBotao = 23
        Me.dtgPPEDetalhes.BotaoNovoGerarBotao = True
        Me.dtgPPEDetalhes.BotaoNovoTitulo = "Novo..."
        Me.dtgPPEDetalhes.BotaoNovoTituloBotao = "Novo..."
        Me.dtgPPEDetalhes.BotaoNovoToolTip = "Novo"
        Me.dtgPPEDetalhes.BotaoNovoVisible = False
        Me.dtgPPEDetalhes.BotaoOkEnabled = True
        Me.dtgPPEDetalhes.BotaoOkTitulo = "OK"
        Me.dtgPPEDetalhes.BotaoRecolherVisible = True
        Me.dtgPPEDetalhes.BotaoRodapeEnabled = True
        Me.dtgPPEDetalhes.BotaoRodapeText = "Mais"
        Me.dtgPPEDetalhes.BotaoRodapeVisible = False
        Me.dtgPPEDetalhes.BotoesAlinharAoTopoDoGrid = True
        Me.dtgPPEDetalhes.BotoesFecharAjuda = True
        Me.dtgPPEDetalhes.BotoesLaterais = False
        Me.dtgPPEDetalhes.BotoesMovimentoItens = PRInfraStr.Controls.Listas.prDataGrid.OpcoesBotoesMovimento.Nenhum
        Me.dtgPPEDetalhes.CabecalhoMultiLinha = False
        Me.dtgPPEDetalhes.CancelaImpressao = False
        Me.dtgPPEDetalhes.CheckBoxes = False
        Me.dtgPPEDetalhes.ColumnHeadersVisible = True
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = ""
        ColunaED1.HeaderText = ""
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.MontaCelulaPorEvento = False
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "Selecionar"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = False
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag._Nenhum
        ColunaED1.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.CheckBox
        ColunaED1.Visible = True
        ColunaED1.Width = 25
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "nroIntExame"
        ColunaED2.HeaderText = "Nº Exame"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.MontaCelulaPorEvento = False
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "nExame"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag._Nenhum
        ColunaED2.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.int
        ColunaED2.Visible = True
        ColunaED2.Width = 100
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = "renach"
        ColunaED3.HeaderText = "RENACH"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.MontaCelulaPorEvento = False
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "Renach"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag._Nenhum
        ColunaED3.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.int
        ColunaED3.Visible = False
        ColunaED3.Width = 100
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = ""
        ColunaED4.HeaderText = "Tipo Prova"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.MontaCelulaPorEvento = True
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "TipoProva"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag._Nenhum
        ColunaED4.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.int
        ColunaED4.Visible = False
        ColunaED4.Width = 100
        ColunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED5.ColunaFinal = -1
        ColunaED5.ColunaInicial = -1
        ColunaED5.ColunaPai = ""
        ColunaED5.DataPropertyName = "txtCategAgend"
        ColunaED5.HeaderText = "Categoria Pretendida"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.MontaCelulaPorEvento = False
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "Categoria"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = True
        ColunaED5.Somatorio = False
        ColunaED5.Tabela_Dominio = ""
        ColunaED5.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag._Nenhum
        ColunaED5.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.int
        ColunaED5.Visible = False
        ColunaED5.Width = 130
        ColunaED6.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED6.ColunaFinal = -1
        ColunaED6.ColunaInicial = -1
        ColunaED6.ColunaPai = ""
        ColunaED6.DataPropertyName = "tpOcorrencia"
        ColunaED6.HeaderText = "Tipo Ocorrência"
        ColunaED6.Historico_PRCombos = ""
        ColunaED6.Mascara = ""
        ColunaED6.MontaCelulaPorEvento = False
        ColunaED6.Mostrar_Codigo_Dominio = True
        ColunaED6.Name = "TipoOcorrencia"
        ColunaED6.Nivel = 0
        ColunaED6.Ordenavel = True
        ColunaED6.ReadOnly = True
        ColunaED6.Somatorio = False
        ColunaED6.Tabela_Dominio = "PPETPOCORRAVAL"
        ColunaED6.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag._Nenhum
        ColunaED6.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.int
        ColunaED6.Visible = True
        ColunaED6.Width = 120
        ColunaED7.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED7.ColunaFinal = -1
        ColunaED7.ColunaInicial = -1
        ColunaED7.ColunaPai = ""
        ColunaED7.DataPropertyName = "dtCorteRota"
        ColunaED7.HeaderText = "Data Prova"
        ColunaED7.Historico_PRCombos = ""
        ColunaED7.Mascara = ""
        ColunaED7.MontaCelulaPorEvento = False
        ColunaED7.Mostrar_Codigo_Dominio = False
        ColunaED7.Name = "DataProva"
        ColunaED7.Nivel = 0
        ColunaED7.Ordenavel = True
        ColunaED7.ReadOnly = True
        ColunaED7.Somatorio = False
        ColunaED7.Tabela_Dominio = ""
        ColunaED7.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag._Data
        ColunaED7.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.int
        ColunaED7.Visible = True
        ColunaED7.Width = 100
        ColunaED8.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED8.ColunaFinal = -1
        ColunaED8.ColunaInicial = -1
        ColunaED8.ColunaPai = ""
        ColunaED8.DataPropertyName = "ctrUsuPpeAtu"
        ColunaED8.HeaderText = "Examinador"
        ColunaED8.Historico_PRCombos = ""
        ColunaED8.Mascara = ""
        ColunaED8.MontaCelulaPorEvento = False
        ColunaED8.Mostrar_Codigo_Dominio = False
        ColunaED8.Name = "Examinador"
        ColunaED8.Nivel = 0
        ColunaED8.Ordenavel = True
        ColunaED8.ReadOnly = True
        ColunaED8.Somatorio = False
        ColunaED8.Tabela_Dominio = ""
        ColunaED8.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag._Nenhum
        ColunaED8.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.int
        ColunaED8.Visible = True
        ColunaED8.Width = 100
        ColunaED9.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED9.ColunaFinal = -1
        ColunaED9.ColunaInicial = -1
        ColunaED9.ColunaPai = ""
        ColunaED9.DataPropertyName = ""
        ColunaED9.HeaderText = "Situação Avaliação"
        ColunaED9.Historico_PRCombos = ""
        ColunaED9.Mascara = ""
        ColunaED9.MontaCelulaPorEvento = True
        ColunaED9.Mostrar_Codigo_Dominio = False
        ColunaED9.Name = "SituacaoAvaliacao"
        ColunaED9.Nivel = 0
        ColunaED9.Ordenavel = True
        ColunaED9.ReadOnly = True
        ColunaED9.Somatorio = False
        ColunaED9.Tabela_Dominio = ""
        ColunaED9.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag._Nenhum
        ColunaED9.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.int
        ColunaED9.Visible = True
        ColunaED9.Width = 130
        ColunaED10.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED10.ColunaFinal = -1
        ColunaED10.ColunaInicial = -1
        ColunaED10.ColunaPai = ""
        ColunaED10.DataPropertyName = ""
        ColunaED10.HeaderText = "Resultado"
        ColunaED10.Historico_PRCombos = ""
        ColunaED10.Mascara = ""
        ColunaED10.MontaCelulaPorEvento = True
        ColunaED10.Mostrar_Codigo_Dominio = False
        ColunaED10.Name = "ResultadoPontos"
        ColunaED10.Nivel = 0
        ColunaED10.Ordenavel = True
        ColunaED10.ReadOnly = True
        ColunaED10.Somatorio = False
        ColunaED10.Tabela_Dominio = ""
        ColunaED10.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag._Nenhum
        ColunaED10.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.int
        ColunaED10.Visible = False
        ColunaED10.Width = 100
        ColunaED11.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED11.ColunaFinal = -1
        ColunaED11.ColunaInicial = -1
        ColunaED11.ColunaPai = ""
        ColunaED11.DataPropertyName = ""
        ColunaED11.HeaderText = "Motivo Cancelamento"
        ColunaED11.Historico_PRCombos = ""
        ColunaED11.Mascara = ""
        ColunaED11.MontaCelulaPorEvento = True
        ColunaED11.Mostrar_Codigo_Dominio = False
        ColunaED11.Name = "MotivoCancelamento"
        ColunaED11.Nivel = 0
        ColunaED11.Ordenavel = True
        ColunaED11.ReadOnly = True
        ColunaED11.Somatorio = False
        ColunaED11.Tabela_Dominio = ""
        ColunaED11.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag._Nenhum
        ColunaED11.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.int
        ColunaED11.Visible = False
        ColunaED11.Width = 140
        ColunaED12.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED12.ColunaFinal = -1
        ColunaED12.ColunaInicial = -1
        ColunaED12.ColunaPai = ""
        ColunaED12.DataPropertyName = "tpSitProcess"
        ColunaED12.HeaderText = "Situação Processamento"
        ColunaED12.Historico_PRCombos = ""
        ColunaED12.Mascara = ""
        ColunaED12.MontaCelulaPorEvento = False
        ColunaED12.Mostrar_Codigo_Dominio = True
        ColunaED12.Name = "SituacaoProcessamento"
        ColunaED12.Nivel = 0
        ColunaED12.Ordenavel = True
        ColunaED12.ReadOnly = True
        ColunaED12.Somatorio = False
        ColunaED12.Tabela_Dominio = "PPETPSITPROCESS"
        ColunaED12.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag._Nenhum
        ColunaED12.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.int
        ColunaED12.Visible = True
        ColunaED12.Width = 160
        ColunaED13.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED13.ColunaFinal = -1
        ColunaED13.ColunaInicial = -1
        ColunaED13.ColunaPai = ""
        ColunaED13.DataPropertyName = "dthSitProcess"
        ColunaED13.HeaderText = "Data Processamento"
        ColunaED13.Historico_PRCombos = ""
        ColunaED13.Mascara = ""
        ColunaED13.MontaCelulaPorEvento = False
        ColunaED13.Mostrar_Codigo_Dominio = False
        ColunaED13.Name = "DataProcessamento"
        ColunaED13.Nivel = 0
        ColunaED13.Ordenavel = True
        ColunaED13.ReadOnly = True
        ColunaED13.Somatorio = False
        ColunaED13.Tabela_Dominio = ""
        ColunaED13.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag._Data
        ColunaED13.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.int
        ColunaED13.Visible = True
        ColunaED13.Width = 140
        ColunaED14.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED14.ColunaFinal = -1
        ColunaED14.ColunaInicial = -1
        ColunaED14.ColunaPai = ""
        ColunaED14.DataPropertyName = "txtOcorrencia"
        ColunaED14.HeaderText = "Texto"
        ColunaED14.Historico_PRCombos = ""
        ColunaED14.Mascara = ""
        ColunaED14.MontaCelulaPorEvento = False
        ColunaED14.Mostrar_Codigo_Dominio = False
        ColunaED14.Name = "Texto"
        ColunaED14.Nivel = 0
        ColunaED14.Ordenavel = True
        ColunaED14.ReadOnly = True
        ColunaED14.Somatorio = False
        ColunaED14.Tabela_Dominio = ""
        ColunaED14.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag._Nenhum
        ColunaED14.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.int
        ColunaED14.Visible = False
        ColunaED14.Width = 100
        ColunaED15.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED15.ColunaFinal = -1
        ColunaED15.ColunaInicial = -1
        ColunaED15.ColunaPai = ""
        ColunaED15.DataPropertyName = "txtAvalOcorrencia"
        ColunaED15.HeaderText = "Texto Avaliação"
        ColunaED15.Historico_PRCombos = ""
        ColunaED15.Mascara = ""
        ColunaED15.MontaCelulaPorEvento = False
        ColunaED15.Mostrar_Codigo_Dominio = False
        ColunaED15.Name = "TextoAvaliacao"
        ColunaED15.Nivel = 0
        ColunaED15.Ordenavel = True
        ColunaED15.ReadOnly = True
        ColunaED15.Somatorio = False
        ColunaED15.Tabela_Dominio = ""
        ColunaED15.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag._Nenhum
        ColunaED15.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.int
        ColunaED15.Visible = False
        ColunaED15.Width = 130
        ColunaED16.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED16.ColunaFinal = -1
        ColunaED16.ColunaInicial = -1
        ColunaED16.ColunaPai = ""
        ColunaED16.DataPropertyName = "nroIntAvaliacao"
        ColunaED16.HeaderText = "Avaliação"
        ColunaED16.Historico_PRCombos = ""
        ColunaED16.Mascara = ""
        ColunaED16.MontaCelulaPorEvento = False
        ColunaED16.Mostrar_Codigo_Dominio = False
        ColunaED16.Name = "Avaliacao"
        ColunaED16.Nivel = 0
        ColunaED16.Ordenavel = True
        ColunaED16.ReadOnly = True
        ColunaED16.Somatorio = False
        ColunaED16.Tabela_Dominio = ""
        ColunaED16.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag._Nenhum
        ColunaED16.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.int
        ColunaED16.Visible = True
        ColunaED16.Width = 100
        Me.dtgPPEDetalhes.Colunas.AddRange(New PRInfraStr.Controls.Listas.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4, ColunaED5, ColunaED6, ColunaED7, ColunaED8, ColunaED9, ColunaED10, ColunaED11, ColunaED12, ColunaED13, ColunaED14, ColunaED15, ColunaED16})
        Me.dtgPPEDetalhes.ContadorPlural = "itens listados"
        Me.dtgPPEDetalhes.ContadorSingular = "item listado"
        Me.dtgPPEDetalhes.Dialogo = False
        Me.dtgPPEDetalhes.GridLines = False
        Me.dtgPPEDetalhes.InfoStatus = ""
        Me.dtgPPEDetalhes.LaguraBotoesLaterais = PRInfraStr.Controls.Listas.enLarguraBotoesLaterais._75
        Me.dtgPPEDetalhes.LinhaColunaBaseZERO = True
        Me.dtgPPEDetalhes.ListaDragImage = Nothing
        Me.dtgPPEDetalhes.Location = New System.Drawing.Point(3, 5)
        Me.dtgPPEDetalhes.MargemLateralExterna = 7
        Me.dtgPPEDetalhes.MargemVerticalExterna = 3
        Me.dtgPPEDetalhes.MultiSelect = True
        Me.dtgPPEDetalhes.Name = "dtgPPEDetalhes"
        Me.dtgPPEDetalhes.NaoSelecionar = False
        Me.dtgPPEDetalhes.NiveisTreeView = ""
        Me.dtgPPEDetalhes.OrientacaoImpressao = PRInfraStr.Util.Relatorios.OrientacaoImpressao.Retrato
        Me.dtgPPEDetalhes.PermitirExclusaoLinhasPeloUsuario = False
        Me.dtgPPEDetalhes.PermitirInclusaoLinhasPeloUsuario = False
        Me.dtgPPEDetalhes.PermitirOrdenacaoPorColuna = True
        Me.dtgPPEDetalhes.PodeCopiar = True
        Me.dtgPPEDetalhes.ReadOnly = False
        Me.dtgPPEDetalhes.Size = New System.Drawing.Size(712, 190)
        Me.dtgPPEDetalhes.SmallIcons = Nothing
        Me.dtgPPEDetalhes.StatusBarVisible = True
        Me.dtgPPEDetalhes.TabIndex = 0
        Me.dtgPPEDetalhes.TipoDeVisualizacaoSelecionado = PRInfraStr.Controls.Listas.prDataGrid.OpcoesVisualizacao.Alinhado
        Me.dtgPPEDetalhes.TituloItemTreeView = ""
        Me.dtgPPEDetalhes.ToolTipText = ""
        Me.dtgPPEDetalhes.TotalizacaoAtiva = False
        Me.dtgPPEDetalhes.VisualizacaoListaArvore = False
        '
        'btAjuda
        '
        Me.btAjuda.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btAjuda.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btAjuda.Image = Nothing
        Me.btAjuda.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btAjuda.Location = New System.Drawing.Point(643, 3)
        Me.btAjuda.LockFormOnClick = False
        Me.btAjuda.Name = "btAjuda"
        Me.btAjuda.Size = New System.Drawing.Size(75, 23)
        Me.btAjuda.TabIndex = 0
        Me.btAjuda.Text = "Ajuda"
        Me.btAjuda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btAjuda.ToolTipText = ""
        '
        'btFechar
        '
        Me.btFechar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btFechar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btFechar.Image = Nothing
        Me.btFechar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btFechar.Location = New System.Drawing.Point(562, 3)
        Me.btFechar.LockFormOnClick = False
        Me.btFechar.Name = "btFechar"
        Me.btFechar.Size = New System.Drawing.Size(75, 23)
        Me.btFechar.TabIndex = 1
        Me.btFechar.Text = "Fechar"
        Me.btFechar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btFechar.ToolTipText = ""
        '
        'btCancela
        '
        Me.btCancela.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btCancela.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btCancela.Image = Nothing
        Me.btCancela.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btCancela.Location = New System.Drawing.Point(6, 3)
        Me.btCancela.LockFormOnClick = False
        Me.btCancela.Name = "btCancela"
        Me.btCancela.Size = New System.Drawing.Size(139, 23)
        Me.btCancela.TabIndex = 2
        Me.btCancela.Text = "Cancelar Processamento"
        Me.btCancela.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btCancela.ToolTipText = ""
        '
        'btReprocessar
        '
        Me.btReprocessar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btReprocessar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btReprocessar.Image = Nothing
        Me.btReprocessar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btReprocessar.Location = New System.Drawing.Point(151, 3)
        Me.btReprocessar.LockFormOnClick = False
        Me.btReprocessar.Name = "btReprocessar"
        Me.btReprocessar.Size = New System.Drawing.Size(86, 23)
        Me.btReprocessar.TabIndex = 3
        Me.btReprocessar.Text = "Reprocessar"
        Me.btReprocessar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btReprocessar.ToolTipText = ""
        '
        'gpbDadosIdentificacao
        '
        Me.gpbDadosIdentificacao.Controls.Add(Me.txtIdentificacaoNExame)
        Me.gpbDadosIdentificacao.Controls.Add(Me.txtIdentificacaoCancelamento)
        Me.gpbDadosIdentificacao.Controls.Add(Me.txtIdentificacaoPontos)
        Me.gpbDadosIdentificacao.Controls.Add(Me.txtIdentificacaoAvaliacao)
        Me.gpbDadosIdentificacao.Controls.Add(Me.txtIdentificacaoExaminador)
        Me.gpbDadosIdentificacao.Controls.Add(Me.dhIdentificacaoDataProva)
        Me.gpbDadosIdentificacao.Controls.Add(Me.txtIdentificacaoCategoria)
        Me.gpbDadosIdentificacao.Controls.Add(Me.txtIdentificacaoTipoProva)
        Me.gpbDadosIdentificacao.Controls.Add(Me.txtIdentificacaoRenach)
        Me.gpbDadosIdentificacao.Location = New System.Drawing.Point(3, 3)
        Me.gpbDadosIdentificacao.Name = "gpbDadosIdentificacao"
        Me.gpbDadosIdentificacao.Size = New System.Drawing.Size(712, 112)
        Me.gpbDadosIdentificacao.TabIndex = 1
        Me.gpbDadosIdentificacao.TabStop = False
        Me.gpbDadosIdentificacao.Text = "Dados de Identificação"
        '
        'txtIdentificacaoNExame
        '
        Me.txtIdentificacaoNExame.AcceptsReturn = False
        Me.txtIdentificacaoNExame.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtIdentificacaoNExame.CaracteresAceitos = ""
        Me.txtIdentificacaoNExame.CaracteresNaoAceitos = ""
        Me.txtIdentificacaoNExame.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtIdentificacaoNExame.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtIdentificacaoNExame.LabelText = "Nº Exame:"
        Me.txtIdentificacaoNExame.LeftControl = 60
        Me.txtIdentificacaoNExame.Location = New System.Drawing.Point(467, 19)
        Me.txtIdentificacaoNExame.Mask = ""
        Me.txtIdentificacaoNExame.MaxLength = 0
        Me.txtIdentificacaoNExame.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtIdentificacaoNExame.Multiline = False
        Me.txtIdentificacaoNExame.Name = "txtIdentificacaoNExame"
        Me.txtIdentificacaoNExame.NoBorderReadOnly = False
        Me.txtIdentificacaoNExame.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtIdentificacaoNExame.ReadOnly = False
        Me.txtIdentificacaoNExame.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtIdentificacaoNExame.SelTextNoFoco = False
        Me.txtIdentificacaoNExame.Size = New System.Drawing.Size(225, 20)
        Me.txtIdentificacaoNExame.SomenteMaiusculas = False
        Me.txtIdentificacaoNExame.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.txtIdentificacaoNExame.TabIndex = 8
        Me.txtIdentificacaoNExame.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtIdentificacaoNExame.TextMask = ""
        Me.txtIdentificacaoNExame.Tipo = PRInfraStr.Controls.TipoDigitacao.Inteiro
        Me.txtIdentificacaoNExame.ToolTipText = ""
        '
        'txtIdentificacaoCancelamento
        '
        Me.txtIdentificacaoCancelamento.AcceptsReturn = False
        Me.txtIdentificacaoCancelamento.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtIdentificacaoCancelamento.CaracteresAceitos = ""
        Me.txtIdentificacaoCancelamento.CaracteresNaoAceitos = ""
        Me.txtIdentificacaoCancelamento.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtIdentificacaoCancelamento.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtIdentificacaoCancelamento.LabelText = "Motivo Cancelamento:"
        Me.txtIdentificacaoCancelamento.LeftControl = 120
        Me.txtIdentificacaoCancelamento.Location = New System.Drawing.Point(345, 73)
        Me.txtIdentificacaoCancelamento.Mask = ""
        Me.txtIdentificacaoCancelamento.MaxLength = 0
        Me.txtIdentificacaoCancelamento.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtIdentificacaoCancelamento.Multiline = False
        Me.txtIdentificacaoCancelamento.Name = "txtIdentificacaoCancelamento"
        Me.txtIdentificacaoCancelamento.NoBorderReadOnly = False
        Me.txtIdentificacaoCancelamento.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtIdentificacaoCancelamento.ReadOnly = False
        Me.txtIdentificacaoCancelamento.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtIdentificacaoCancelamento.SelTextNoFoco = False
        Me.txtIdentificacaoCancelamento.Size = New System.Drawing.Size(347, 20)
        Me.txtIdentificacaoCancelamento.SomenteMaiusculas = False
        Me.txtIdentificacaoCancelamento.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.txtIdentificacaoCancelamento.TabIndex = 7
        Me.txtIdentificacaoCancelamento.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtIdentificacaoCancelamento.TextMask = ""
        Me.txtIdentificacaoCancelamento.Tipo = PRInfraStr.Controls.TipoDigitacao.Inteiro
        Me.txtIdentificacaoCancelamento.ToolTipText = ""
        '
        'txtIdentificacaoPontos
        '
        Me.txtIdentificacaoPontos.AcceptsReturn = False
        Me.txtIdentificacaoPontos.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtIdentificacaoPontos.CaracteresAceitos = ""
        Me.txtIdentificacaoPontos.CaracteresNaoAceitos = ""
        Me.txtIdentificacaoPontos.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtIdentificacaoPontos.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtIdentificacaoPontos.LabelText = "Pontos:"
        Me.txtIdentificacaoPontos.LeftControl = 55
        Me.txtIdentificacaoPontos.Location = New System.Drawing.Point(252, 73)
        Me.txtIdentificacaoPontos.Mask = ""
        Me.txtIdentificacaoPontos.MaxLength = 0
        Me.txtIdentificacaoPontos.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtIdentificacaoPontos.Multiline = False
        Me.txtIdentificacaoPontos.Name = "txtIdentificacaoPontos"
        Me.txtIdentificacaoPontos.NoBorderReadOnly = False
        Me.txtIdentificacaoPontos.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtIdentificacaoPontos.ReadOnly = False
        Me.txtIdentificacaoPontos.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtIdentificacaoPontos.SelTextNoFoco = False
        Me.txtIdentificacaoPontos.Size = New System.Drawing.Size(86, 20)
        Me.txtIdentificacaoPontos.SomenteMaiusculas = True
        Me.txtIdentificacaoPontos.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.txtIdentificacaoPontos.TabIndex = 6
        Me.txtIdentificacaoPontos.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtIdentificacaoPontos.TextMask = ""
        Me.txtIdentificacaoPontos.Tipo = PRInfraStr.Controls.TipoDigitacao.Inteiro
        Me.txtIdentificacaoPontos.ToolTipText = ""
        '
        'txtIdentificacaoAvaliacao
        '
        Me.txtIdentificacaoAvaliacao.AcceptsReturn = False
        Me.txtIdentificacaoAvaliacao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtIdentificacaoAvaliacao.CaracteresAceitos = ""
        Me.txtIdentificacaoAvaliacao.CaracteresNaoAceitos = ""
        Me.txtIdentificacaoAvaliacao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtIdentificacaoAvaliacao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtIdentificacaoAvaliacao.LabelText = "Resultado Avaliação:"
        Me.txtIdentificacaoAvaliacao.LeftControl = 115
        Me.txtIdentificacaoAvaliacao.Location = New System.Drawing.Point(7, 74)
        Me.txtIdentificacaoAvaliacao.Mask = ""
        Me.txtIdentificacaoAvaliacao.MaxLength = 0
        Me.txtIdentificacaoAvaliacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtIdentificacaoAvaliacao.Multiline = False
        Me.txtIdentificacaoAvaliacao.Name = "txtIdentificacaoAvaliacao"
        Me.txtIdentificacaoAvaliacao.NoBorderReadOnly = False
        Me.txtIdentificacaoAvaliacao.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtIdentificacaoAvaliacao.ReadOnly = False
        Me.txtIdentificacaoAvaliacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtIdentificacaoAvaliacao.SelTextNoFoco = False
        Me.txtIdentificacaoAvaliacao.Size = New System.Drawing.Size(224, 20)
        Me.txtIdentificacaoAvaliacao.SomenteMaiusculas = False
        Me.txtIdentificacaoAvaliacao.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.txtIdentificacaoAvaliacao.TabIndex = 5
        Me.txtIdentificacaoAvaliacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtIdentificacaoAvaliacao.TextMask = ""
        Me.txtIdentificacaoAvaliacao.Tipo = PRInfraStr.Controls.TipoDigitacao.Inteiro
        Me.txtIdentificacaoAvaliacao.ToolTipText = ""
        '
        'txtIdentificacaoExaminador
        '
        Me.txtIdentificacaoExaminador.AcceptsReturn = False
        Me.txtIdentificacaoExaminador.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtIdentificacaoExaminador.CaracteresAceitos = ""
        Me.txtIdentificacaoExaminador.CaracteresNaoAceitos = ""
        Me.txtIdentificacaoExaminador.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtIdentificacaoExaminador.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtIdentificacaoExaminador.LabelText = "Examinador:"
        Me.txtIdentificacaoExaminador.LeftControl = 70
        Me.txtIdentificacaoExaminador.Location = New System.Drawing.Point(192, 45)
        Me.txtIdentificacaoExaminador.Mask = ""
        Me.txtIdentificacaoExaminador.MaxLength = 0
        Me.txtIdentificacaoExaminador.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtIdentificacaoExaminador.Multiline = False
        Me.txtIdentificacaoExaminador.Name = "txtIdentificacaoExaminador"
        Me.txtIdentificacaoExaminador.NoBorderReadOnly = False
        Me.txtIdentificacaoExaminador.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtIdentificacaoExaminador.ReadOnly = False
        Me.txtIdentificacaoExaminador.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtIdentificacaoExaminador.SelTextNoFoco = False
        Me.txtIdentificacaoExaminador.Size = New System.Drawing.Size(214, 20)
        Me.txtIdentificacaoExaminador.SomenteMaiusculas = True
        Me.txtIdentificacaoExaminador.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.txtIdentificacaoExaminador.TabIndex = 4
        Me.txtIdentificacaoExaminador.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtIdentificacaoExaminador.TextMask = ""
        Me.txtIdentificacaoExaminador.Tipo = PRInfraStr.Controls.TipoDigitacao.Inteiro
        Me.txtIdentificacaoExaminador.ToolTipText = ""
        '
        'dhIdentificacaoDataProva
        '
        Me.dhIdentificacaoDataProva.AutoTab = False
        Me.dhIdentificacaoDataProva.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dhIdentificacaoDataProva.DataMaxima = ""
        Me.dhIdentificacaoDataProva.DataMinima = ""
        Me.dhIdentificacaoDataProva.ExibeCalendario = False
        Me.dhIdentificacaoDataProva.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.dhIdentificacaoDataProva.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dhIdentificacaoDataProva.LabelText = "Data Prova:"
        Me.dhIdentificacaoDataProva.LeftControl = 70
        Me.dhIdentificacaoDataProva.Location = New System.Drawing.Point(7, 47)
        Me.dhIdentificacaoDataProva.MinimumSize = New System.Drawing.Size(5, 20)
        Me.dhIdentificacaoDataProva.Name = "dhIdentificacaoDataProva"
        Me.dhIdentificacaoDataProva.NoBorderReadOnly = False
        Me.dhIdentificacaoDataProva.Obrigatorio = False
        Me.dhIdentificacaoDataProva.ReadOnly = False
        Me.dhIdentificacaoDataProva.SelTextNoFoco = False
        Me.dhIdentificacaoDataProva.Size = New System.Drawing.Size(178, 20)
        Me.dhIdentificacaoDataProva.TabIndex = 3
        Me.dhIdentificacaoDataProva.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dhIdentificacaoDataProva.Tipo = PRInfraStr.Controls.Gerais.prDataHora.TipoEstilo.Data
        Me.dhIdentificacaoDataProva.ToolTipText = ""
        '
        'txtIdentificacaoCategoria
        '
        Me.txtIdentificacaoCategoria.AcceptsReturn = False
        Me.txtIdentificacaoCategoria.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtIdentificacaoCategoria.CaracteresAceitos = ""
        Me.txtIdentificacaoCategoria.CaracteresNaoAceitos = ""
        Me.txtIdentificacaoCategoria.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtIdentificacaoCategoria.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtIdentificacaoCategoria.LabelText = "Categoria:"
        Me.txtIdentificacaoCategoria.LeftControl = 60
        Me.txtIdentificacaoCategoria.Location = New System.Drawing.Point(345, 19)
        Me.txtIdentificacaoCategoria.Mask = ""
        Me.txtIdentificacaoCategoria.MaxLength = 0
        Me.txtIdentificacaoCategoria.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtIdentificacaoCategoria.Multiline = False
        Me.txtIdentificacaoCategoria.Name = "txtIdentificacaoCategoria"
        Me.txtIdentificacaoCategoria.NoBorderReadOnly = False
        Me.txtIdentificacaoCategoria.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtIdentificacaoCategoria.ReadOnly = False
        Me.txtIdentificacaoCategoria.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtIdentificacaoCategoria.SelTextNoFoco = False
        Me.txtIdentificacaoCategoria.Size = New System.Drawing.Size(100, 20)
        Me.txtIdentificacaoCategoria.SomenteMaiusculas = True
        Me.txtIdentificacaoCategoria.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.txtIdentificacaoCategoria.TabIndex = 2
        Me.txtIdentificacaoCategoria.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtIdentificacaoCategoria.TextMask = ""
        Me.txtIdentificacaoCategoria.Tipo = PRInfraStr.Controls.TipoDigitacao.Inteiro
        Me.txtIdentificacaoCategoria.ToolTipText = ""
        '
        'txtIdentificacaoTipoProva
        '
        Me.txtIdentificacaoTipoProva.AcceptsReturn = False
        Me.txtIdentificacaoTipoProva.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtIdentificacaoTipoProva.CaracteresAceitos = ""
        Me.txtIdentificacaoTipoProva.CaracteresNaoAceitos = ""
        Me.txtIdentificacaoTipoProva.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtIdentificacaoTipoProva.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtIdentificacaoTipoProva.LabelText = "Tipo Prova:"
        Me.txtIdentificacaoTipoProva.LeftControl = 70
        Me.txtIdentificacaoTipoProva.Location = New System.Drawing.Point(192, 19)
        Me.txtIdentificacaoTipoProva.Mask = ""
        Me.txtIdentificacaoTipoProva.MaxLength = 0
        Me.txtIdentificacaoTipoProva.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtIdentificacaoTipoProva.Multiline = False
        Me.txtIdentificacaoTipoProva.Name = "txtIdentificacaoTipoProva"
        Me.txtIdentificacaoTipoProva.NoBorderReadOnly = False
        Me.txtIdentificacaoTipoProva.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtIdentificacaoTipoProva.ReadOnly = False
        Me.txtIdentificacaoTipoProva.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtIdentificacaoTipoProva.SelTextNoFoco = False
        Me.txtIdentificacaoTipoProva.Size = New System.Drawing.Size(146, 20)
        Me.txtIdentificacaoTipoProva.SomenteMaiusculas = True
        Me.txtIdentificacaoTipoProva.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.txtIdentificacaoTipoProva.TabIndex = 1
        Me.txtIdentificacaoTipoProva.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtIdentificacaoTipoProva.TextMask = ""
        Me.txtIdentificacaoTipoProva.Tipo = PRInfraStr.Controls.TipoDigitacao.Inteiro
        Me.txtIdentificacaoTipoProva.ToolTipText = ""
        '
        'txtIdentificacaoRenach
        '
        Me.txtIdentificacaoRenach.AcceptsReturn = False
        Me.txtIdentificacaoRenach.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtIdentificacaoRenach.CaracteresAceitos = ""
        Me.txtIdentificacaoRenach.CaracteresNaoAceitos = ""
        Me.txtIdentificacaoRenach.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtIdentificacaoRenach.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtIdentificacaoRenach.LabelText = "RENACH:"
        Me.txtIdentificacaoRenach.LeftControl = 70
        Me.txtIdentificacaoRenach.Location = New System.Drawing.Point(7, 20)
        Me.txtIdentificacaoRenach.Mask = ""
        Me.txtIdentificacaoRenach.MaxLength = 0
        Me.txtIdentificacaoRenach.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtIdentificacaoRenach.Multiline = False
        Me.txtIdentificacaoRenach.Name = "txtIdentificacaoRenach"
        Me.txtIdentificacaoRenach.NoBorderReadOnly = False
        Me.txtIdentificacaoRenach.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtIdentificacaoRenach.ReadOnly = False
        Me.txtIdentificacaoRenach.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtIdentificacaoRenach.SelTextNoFoco = False
        Me.txtIdentificacaoRenach.Size = New System.Drawing.Size(178, 20)
        Me.txtIdentificacaoRenach.SomenteMaiusculas = False
        Me.txtIdentificacaoRenach.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.txtIdentificacaoRenach.TabIndex = 0
        Me.txtIdentificacaoRenach.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtIdentificacaoRenach.TextMask = ""
        Me.txtIdentificacaoRenach.Tipo = PRInfraStr.Controls.TipoDigitacao.Inteiro
        Me.txtIdentificacaoRenach.ToolTipText = ""
        '
        'gpbDadosSituacao
        '
        Me.gpbDadosSituacao.Controls.Add(Me.txtSituacaoTextoAvaliacao)
        Me.gpbDadosSituacao.Controls.Add(Me.txtSituacaoTexto)
        Me.gpbDadosSituacao.Controls.Add(Me.dhSituacaoDataProcessamento)
        Me.gpbDadosSituacao.Controls.Add(Me.txtSituacaoSituacao)
        Me.gpbDadosSituacao.Location = New System.Drawing.Point(3, 210)
        Me.gpbDadosSituacao.Name = "gpbDadosSituacao"
        Me.gpbDadosSituacao.Size = New System.Drawing.Size(712, 141)
        Me.gpbDadosSituacao.TabIndex = 2
        Me.gpbDadosSituacao.TabStop = False
        Me.gpbDadosSituacao.Text = "Dados da Situação Processamento"
        '
        'txtSituacaoTextoAvaliacao
        '
        Me.txtSituacaoTextoAvaliacao.AcceptsReturn = False
        Me.txtSituacaoTextoAvaliacao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtSituacaoTextoAvaliacao.CaracteresAceitos = ""
        Me.txtSituacaoTextoAvaliacao.CaracteresNaoAceitos = ""
        Me.txtSituacaoTextoAvaliacao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtSituacaoTextoAvaliacao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSituacaoTextoAvaliacao.LabelText = "Texto Avaliação:"
        Me.txtSituacaoTextoAvaliacao.LeftControl = 95
        Me.txtSituacaoTextoAvaliacao.Location = New System.Drawing.Point(7, 73)
        Me.txtSituacaoTextoAvaliacao.Mask = ""
        Me.txtSituacaoTextoAvaliacao.MaxLength = 0
        Me.txtSituacaoTextoAvaliacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtSituacaoTextoAvaliacao.Multiline = True
        Me.txtSituacaoTextoAvaliacao.Name = "txtSituacaoTextoAvaliacao"
        Me.txtSituacaoTextoAvaliacao.NoBorderReadOnly = False
        Me.txtSituacaoTextoAvaliacao.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtSituacaoTextoAvaliacao.ReadOnly = False
        Me.txtSituacaoTextoAvaliacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtSituacaoTextoAvaliacao.SelTextNoFoco = False
        Me.txtSituacaoTextoAvaliacao.Size = New System.Drawing.Size(685, 62)
        Me.txtSituacaoTextoAvaliacao.SomenteMaiusculas = False
        Me.txtSituacaoTextoAvaliacao.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.txtSituacaoTextoAvaliacao.TabIndex = 4
        Me.txtSituacaoTextoAvaliacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtSituacaoTextoAvaliacao.TextMask = ""
        Me.txtSituacaoTextoAvaliacao.Tipo = PRInfraStr.Controls.TipoDigitacao.Inteiro
        Me.txtSituacaoTextoAvaliacao.ToolTipText = ""
        '
        'txtSituacaoTexto
        '
        Me.txtSituacaoTexto.AcceptsReturn = False
        Me.txtSituacaoTexto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtSituacaoTexto.CaracteresAceitos = ""
        Me.txtSituacaoTexto.CaracteresNaoAceitos = ""
        Me.txtSituacaoTexto.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtSituacaoTexto.LabelAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSituacaoTexto.LabelText = "Texto:"
        Me.txtSituacaoTexto.LeftControl = 95
        Me.txtSituacaoTexto.Location = New System.Drawing.Point(7, 47)
        Me.txtSituacaoTexto.Mask = ""
        Me.txtSituacaoTexto.MaxLength = 0
        Me.txtSituacaoTexto.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtSituacaoTexto.Multiline = False
        Me.txtSituacaoTexto.Name = "txtSituacaoTexto"
        Me.txtSituacaoTexto.NoBorderReadOnly = False
        Me.txtSituacaoTexto.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtSituacaoTexto.ReadOnly = False
        Me.txtSituacaoTexto.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtSituacaoTexto.SelTextNoFoco = False
        Me.txtSituacaoTexto.Size = New System.Drawing.Size(685, 20)
        Me.txtSituacaoTexto.SomenteMaiusculas = False
        Me.txtSituacaoTexto.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.txtSituacaoTexto.TabIndex = 3
        Me.txtSituacaoTexto.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtSituacaoTexto.TextMask = ""
        Me.txtSituacaoTexto.Tipo = PRInfraStr.Controls.TipoDigitacao.Inteiro
        Me.txtSituacaoTexto.ToolTipText = ""
        '
        'dhSituacaoDataProcessamento
        '
        Me.dhSituacaoDataProcessamento.AutoTab = False
        Me.dhSituacaoDataProcessamento.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dhSituacaoDataProcessamento.DataMaxima = ""
        Me.dhSituacaoDataProcessamento.DataMinima = ""
        Me.dhSituacaoDataProcessamento.ExibeCalendario = False
        Me.dhSituacaoDataProcessamento.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.dhSituacaoDataProcessamento.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dhSituacaoDataProcessamento.LabelText = "Data Processamento:"
        Me.dhSituacaoDataProcessamento.LeftControl = 115
        Me.dhSituacaoDataProcessamento.Location = New System.Drawing.Point(508, 19)
        Me.dhSituacaoDataProcessamento.MinimumSize = New System.Drawing.Size(5, 20)
        Me.dhSituacaoDataProcessamento.Name = "dhSituacaoDataProcessamento"
        Me.dhSituacaoDataProcessamento.NoBorderReadOnly = False
        Me.dhSituacaoDataProcessamento.Obrigatorio = False
        Me.dhSituacaoDataProcessamento.ReadOnly = False
        Me.dhSituacaoDataProcessamento.SelTextNoFoco = False
        Me.dhSituacaoDataProcessamento.Size = New System.Drawing.Size(184, 20)
        Me.dhSituacaoDataProcessamento.TabIndex = 1
        Me.dhSituacaoDataProcessamento.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dhSituacaoDataProcessamento.Tipo = PRInfraStr.Controls.Gerais.prDataHora.TipoEstilo.Data
        Me.dhSituacaoDataProcessamento.ToolTipText = ""
        '
        'txtSituacaoSituacao
        '
        Me.txtSituacaoSituacao.AcceptsReturn = False
        Me.txtSituacaoSituacao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtSituacaoSituacao.CaracteresAceitos = ""
        Me.txtSituacaoSituacao.CaracteresNaoAceitos = ""
        Me.txtSituacaoSituacao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtSituacaoSituacao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSituacaoSituacao.LabelText = "Situação:"
        Me.txtSituacaoSituacao.LeftControl = 95
        Me.txtSituacaoSituacao.Location = New System.Drawing.Point(7, 20)
        Me.txtSituacaoSituacao.Mask = ""
        Me.txtSituacaoSituacao.MaxLength = 0
        Me.txtSituacaoSituacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtSituacaoSituacao.Multiline = False
        Me.txtSituacaoSituacao.Name = "txtSituacaoSituacao"
        Me.txtSituacaoSituacao.NoBorderReadOnly = False
        Me.txtSituacaoSituacao.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtSituacaoSituacao.ReadOnly = False
        Me.txtSituacaoSituacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtSituacaoSituacao.SelTextNoFoco = False
        Me.txtSituacaoSituacao.Size = New System.Drawing.Size(495, 20)
        Me.txtSituacaoSituacao.SomenteMaiusculas = False
        Me.txtSituacaoSituacao.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.txtSituacaoSituacao.TabIndex = 0
        Me.txtSituacaoSituacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtSituacaoSituacao.TextMask = ""
        Me.txtSituacaoSituacao.Tipo = PRInfraStr.Controls.TipoDigitacao.Inteiro
        Me.txtSituacaoSituacao.ToolTipText = ""
        '
        'pnLista
        '
        Me.pnLista.Controls.Add(Me.dtgPPEDetalhes)
        Me.pnLista.Location = New System.Drawing.Point(3, 372)
        Me.pnLista.Name = "pnLista"
        Me.pnLista.Size = New System.Drawing.Size(724, 195)
        Me.pnLista.TabIndex = 3
        '
        'pnDados
        '
        Me.pnDados.Controls.Add(Me.gbDadosProva)
        Me.pnDados.Controls.Add(Me.gpbDadosSituacao)
        Me.pnDados.Controls.Add(Me.gpbDadosIdentificacao)
        Me.pnDados.Location = New System.Drawing.Point(3, 12)
        Me.pnDados.Name = "pnDados"
        Me.pnDados.Size = New System.Drawing.Size(724, 354)
        Me.pnDados.TabIndex = 4
        '
        'gbDadosProva
        '
        Me.gbDadosProva.Controls.Add(Me.dhProvaHoraFimPercurso)
        Me.gbDadosProva.Controls.Add(Me.dhProvaHoraInicioPercurso)
        Me.gbDadosProva.Controls.Add(Me.dhProvaHoraFim)
        Me.gbDadosProva.Controls.Add(Me.dhProvaHoraInicio)
        Me.gbDadosProva.Controls.Add(Me.txtProvaCronPercurso)
        Me.gbDadosProva.Controls.Add(Me.txtProvaCronBaliza)
        Me.gbDadosProva.Controls.Add(Me.txtProvaCronometro)
        Me.gbDadosProva.Controls.Add(Me.txtProvaPlacaProva)
        Me.gbDadosProva.Controls.Add(Me.txtProvaPlacaAgendada)
        Me.gbDadosProva.Location = New System.Drawing.Point(4, 122)
        Me.gbDadosProva.Name = "gbDadosProva"
        Me.gbDadosProva.Size = New System.Drawing.Size(711, 82)
        Me.gbDadosProva.TabIndex = 3
        Me.gbDadosProva.TabStop = False
        Me.gbDadosProva.Text = "Dados Prova"
        '
        'dhProvaHoraFim
        '
        Me.dhProvaHoraFim.AutoTab = False
        Me.dhProvaHoraFim.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dhProvaHoraFim.DataMaxima = ""
        Me.dhProvaHoraFim.DataMinima = ""
        Me.dhProvaHoraFim.ExibeCalendario = False
        Me.dhProvaHoraFim.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.dhProvaHoraFim.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dhProvaHoraFim.LabelText = "Hora Fim Prova:"
        Me.dhProvaHoraFim.LeftControl = 90
        Me.dhProvaHoraFim.Location = New System.Drawing.Point(542, 19)
        Me.dhProvaHoraFim.MinimumSize = New System.Drawing.Size(5, 20)
        Me.dhProvaHoraFim.Name = "dhProvaHoraFim"
        Me.dhProvaHoraFim.NoBorderReadOnly = False
        Me.dhProvaHoraFim.Obrigatorio = False
        Me.dhProvaHoraFim.ReadOnly = False
        Me.dhProvaHoraFim.SelTextNoFoco = False
        Me.dhProvaHoraFim.Size = New System.Drawing.Size(145, 20)
        Me.dhProvaHoraFim.TabIndex = 7
        Me.dhProvaHoraFim.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dhProvaHoraFim.Tipo = PRInfraStr.Controls.Gerais.prDataHora.TipoEstilo.Hora24
        Me.dhProvaHoraFim.ToolTipText = ""
        '
        'dhProvaHoraInicio
        '
        Me.dhProvaHoraInicio.AutoTab = False
        Me.dhProvaHoraInicio.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dhProvaHoraInicio.DataMaxima = ""
        Me.dhProvaHoraInicio.DataMinima = ""
        Me.dhProvaHoraInicio.ExibeCalendario = False
        Me.dhProvaHoraInicio.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.dhProvaHoraInicio.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dhProvaHoraInicio.LabelText = "Hora Início Prova:"
        Me.dhProvaHoraInicio.LeftControl = 100
        Me.dhProvaHoraInicio.Location = New System.Drawing.Point(356, 19)
        Me.dhProvaHoraInicio.MinimumSize = New System.Drawing.Size(5, 20)
        Me.dhProvaHoraInicio.Name = "dhProvaHoraInicio"
        Me.dhProvaHoraInicio.NoBorderReadOnly = False
        Me.dhProvaHoraInicio.Obrigatorio = False
        Me.dhProvaHoraInicio.ReadOnly = False
        Me.dhProvaHoraInicio.SelTextNoFoco = False
        Me.dhProvaHoraInicio.Size = New System.Drawing.Size(155, 20)
        Me.dhProvaHoraInicio.TabIndex = 6
        Me.dhProvaHoraInicio.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dhProvaHoraInicio.Tipo = PRInfraStr.Controls.Gerais.prDataHora.TipoEstilo.Hora24
        Me.dhProvaHoraInicio.ToolTipText = ""
        '
        'txtProvaCronPercurso
        '
        Me.txtProvaCronPercurso.AcceptsReturn = False
        Me.txtProvaCronPercurso.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtProvaCronPercurso.CaracteresAceitos = ""
        Me.txtProvaCronPercurso.CaracteresNaoAceitos = ""
        Me.txtProvaCronPercurso.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtProvaCronPercurso.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtProvaCronPercurso.LabelText = "Cron. Percurso:"
        Me.txtProvaCronPercurso.LeftControl = 90
        Me.txtProvaCronPercurso.Location = New System.Drawing.Point(247, 46)
        Me.txtProvaCronPercurso.Mask = ""
        Me.txtProvaCronPercurso.MaxLength = 0
        Me.txtProvaCronPercurso.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtProvaCronPercurso.Multiline = False
        Me.txtProvaCronPercurso.Name = "txtProvaCronPercurso"
        Me.txtProvaCronPercurso.NoBorderReadOnly = False
        Me.txtProvaCronPercurso.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtProvaCronPercurso.ReadOnly = False
        Me.txtProvaCronPercurso.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtProvaCronPercurso.SelTextNoFoco = False
        Me.txtProvaCronPercurso.Size = New System.Drawing.Size(130, 20)
        Me.txtProvaCronPercurso.SomenteMaiusculas = True
        Me.txtProvaCronPercurso.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.txtProvaCronPercurso.TabIndex = 4
        Me.txtProvaCronPercurso.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtProvaCronPercurso.TextMask = ""
        Me.txtProvaCronPercurso.Tipo = PRInfraStr.Controls.TipoDigitacao.Inteiro
        Me.txtProvaCronPercurso.ToolTipText = ""
        '
        'txtProvaCronBaliza
        '
        Me.txtProvaCronBaliza.AcceptsReturn = False
        Me.txtProvaCronBaliza.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtProvaCronBaliza.CaracteresAceitos = ""
        Me.txtProvaCronBaliza.CaracteresNaoAceitos = ""
        Me.txtProvaCronBaliza.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtProvaCronBaliza.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtProvaCronBaliza.LabelText = "Cron. Baliza:"
        Me.txtProvaCronBaliza.LeftControl = 80
        Me.txtProvaCronBaliza.Location = New System.Drawing.Point(121, 46)
        Me.txtProvaCronBaliza.Mask = ""
        Me.txtProvaCronBaliza.MaxLength = 0
        Me.txtProvaCronBaliza.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtProvaCronBaliza.Multiline = False
        Me.txtProvaCronBaliza.Name = "txtProvaCronBaliza"
        Me.txtProvaCronBaliza.NoBorderReadOnly = False
        Me.txtProvaCronBaliza.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtProvaCronBaliza.ReadOnly = False
        Me.txtProvaCronBaliza.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtProvaCronBaliza.SelTextNoFoco = False
        Me.txtProvaCronBaliza.Size = New System.Drawing.Size(120, 20)
        Me.txtProvaCronBaliza.SomenteMaiusculas = True
        Me.txtProvaCronBaliza.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.txtProvaCronBaliza.TabIndex = 3
        Me.txtProvaCronBaliza.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtProvaCronBaliza.TextMask = ""
        Me.txtProvaCronBaliza.Tipo = PRInfraStr.Controls.TipoDigitacao.Inteiro
        Me.txtProvaCronBaliza.ToolTipText = ""
        '
        'txtProvaCronometro
        '
        Me.txtProvaCronometro.AcceptsReturn = False
        Me.txtProvaCronometro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtProvaCronometro.CaracteresAceitos = ""
        Me.txtProvaCronometro.CaracteresNaoAceitos = ""
        Me.txtProvaCronometro.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtProvaCronometro.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtProvaCronometro.LabelText = "Cronômetro:"
        Me.txtProvaCronometro.LeftControl = 70
        Me.txtProvaCronometro.Location = New System.Drawing.Point(5, 46)
        Me.txtProvaCronometro.Mask = ""
        Me.txtProvaCronometro.MaxLength = 0
        Me.txtProvaCronometro.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtProvaCronometro.Multiline = False
        Me.txtProvaCronometro.Name = "txtProvaCronometro"
        Me.txtProvaCronometro.NoBorderReadOnly = False
        Me.txtProvaCronometro.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtProvaCronometro.ReadOnly = False
        Me.txtProvaCronometro.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtProvaCronometro.SelTextNoFoco = False
        Me.txtProvaCronometro.Size = New System.Drawing.Size(110, 20)
        Me.txtProvaCronometro.SomenteMaiusculas = True
        Me.txtProvaCronometro.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.txtProvaCronometro.TabIndex = 2
        Me.txtProvaCronometro.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtProvaCronometro.TextMask = ""
        Me.txtProvaCronometro.Tipo = PRInfraStr.Controls.TipoDigitacao.Inteiro
        Me.txtProvaCronometro.ToolTipText = ""
        '
        'txtProvaPlacaProva
        '
        Me.txtProvaPlacaProva.AcceptsReturn = False
        Me.txtProvaPlacaProva.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtProvaPlacaProva.CaracteresAceitos = ""
        Me.txtProvaPlacaProva.CaracteresNaoAceitos = ""
        Me.txtProvaPlacaProva.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtProvaPlacaProva.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtProvaPlacaProva.LabelText = "Placa da Prova:"
        Me.txtProvaPlacaProva.LeftControl = 90
        Me.txtProvaPlacaProva.Location = New System.Drawing.Point(181, 19)
        Me.txtProvaPlacaProva.Mask = ""
        Me.txtProvaPlacaProva.MaxLength = 0
        Me.txtProvaPlacaProva.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtProvaPlacaProva.Multiline = False
        Me.txtProvaPlacaProva.Name = "txtProvaPlacaProva"
        Me.txtProvaPlacaProva.NoBorderReadOnly = False
        Me.txtProvaPlacaProva.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtProvaPlacaProva.ReadOnly = False
        Me.txtProvaPlacaProva.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtProvaPlacaProva.SelTextNoFoco = False
        Me.txtProvaPlacaProva.Size = New System.Drawing.Size(169, 20)
        Me.txtProvaPlacaProva.SomenteMaiusculas = True
        Me.txtProvaPlacaProva.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.txtProvaPlacaProva.TabIndex = 1
        Me.txtProvaPlacaProva.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtProvaPlacaProva.TextMask = ""
        Me.txtProvaPlacaProva.Tipo = PRInfraStr.Controls.TipoDigitacao.Inteiro
        Me.txtProvaPlacaProva.ToolTipText = ""
        '
        'txtProvaPlacaAgendada
        '
        Me.txtProvaPlacaAgendada.AcceptsReturn = False
        Me.txtProvaPlacaAgendada.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtProvaPlacaAgendada.CaracteresAceitos = ""
        Me.txtProvaPlacaAgendada.CaracteresNaoAceitos = ""
        Me.txtProvaPlacaAgendada.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtProvaPlacaAgendada.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtProvaPlacaAgendada.LabelText = "Placa Agendada:"
        Me.txtProvaPlacaAgendada.LeftControl = 90
        Me.txtProvaPlacaAgendada.Location = New System.Drawing.Point(6, 19)
        Me.txtProvaPlacaAgendada.Mask = ""
        Me.txtProvaPlacaAgendada.MaxLength = 0
        Me.txtProvaPlacaAgendada.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtProvaPlacaAgendada.Multiline = False
        Me.txtProvaPlacaAgendada.Name = "txtProvaPlacaAgendada"
        Me.txtProvaPlacaAgendada.NoBorderReadOnly = False
        Me.txtProvaPlacaAgendada.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtProvaPlacaAgendada.ReadOnly = False
        Me.txtProvaPlacaAgendada.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtProvaPlacaAgendada.SelTextNoFoco = False
        Me.txtProvaPlacaAgendada.Size = New System.Drawing.Size(169, 20)
        Me.txtProvaPlacaAgendada.SomenteMaiusculas = True
        Me.txtProvaPlacaAgendada.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.txtProvaPlacaAgendada.TabIndex = 0
        Me.txtProvaPlacaAgendada.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtProvaPlacaAgendada.TextMask = ""
        Me.txtProvaPlacaAgendada.Tipo = PRInfraStr.Controls.TipoDigitacao.Inteiro
        Me.txtProvaPlacaAgendada.ToolTipText = ""
        '
        'btHistorico
        '
        Me.btHistorico.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btHistorico.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btHistorico.Image = Nothing
        Me.btHistorico.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btHistorico.Location = New System.Drawing.Point(243, 3)
        Me.btHistorico.LockFormOnClick = False
        Me.btHistorico.Name = "btHistorico"
        Me.btHistorico.Size = New System.Drawing.Size(75, 23)
        Me.btHistorico.TabIndex = 4
        Me.btHistorico.Text = "Histórico"
        Me.btHistorico.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btHistorico.ToolTipText = ""
        '
        'pnAvaliacaoOcorrenciaCancelamento
        '
        Me.pnAvaliacaoOcorrenciaCancelamento.Controls.Add(Me.Label1)
        Me.pnAvaliacaoOcorrenciaCancelamento.Controls.Add(Me.btTextoAvalCanceladaCancelar)
        Me.pnAvaliacaoOcorrenciaCancelamento.Controls.Add(Me.btTextoAvalCanceladaOK)
        Me.pnAvaliacaoOcorrenciaCancelamento.Controls.Add(Me.txtAvalOcorrenciaCanc)
        Me.pnAvaliacaoOcorrenciaCancelamento.Location = New System.Drawing.Point(3, 573)
        Me.pnAvaliacaoOcorrenciaCancelamento.Name = "pnAvaliacaoOcorrenciaCancelamento"
        Me.pnAvaliacaoOcorrenciaCancelamento.Size = New System.Drawing.Size(724, 88)
        Me.pnAvaliacaoOcorrenciaCancelamento.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(132, 52)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Texto Avaliação da(s) Ocorrência(s) Cancelada(s):"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btTextoAvalCanceladaCancelar
        '
        Me.btTextoAvalCanceladaCancelar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btTextoAvalCanceladaCancelar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btTextoAvalCanceladaCancelar.Image = Nothing
        Me.btTextoAvalCanceladaCancelar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btTextoAvalCanceladaCancelar.Location = New System.Drawing.Point(559, 62)
        Me.btTextoAvalCanceladaCancelar.LockFormOnClick = False
        Me.btTextoAvalCanceladaCancelar.Name = "btTextoAvalCanceladaCancelar"
        Me.btTextoAvalCanceladaCancelar.Size = New System.Drawing.Size(75, 23)
        Me.btTextoAvalCanceladaCancelar.TabIndex = 2
        Me.btTextoAvalCanceladaCancelar.Text = "Cancelar"
        Me.btTextoAvalCanceladaCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btTextoAvalCanceladaCancelar.ToolTipText = ""
        '
        'btTextoAvalCanceladaOK
        '
        Me.btTextoAvalCanceladaOK.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btTextoAvalCanceladaOK.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btTextoAvalCanceladaOK.Image = Nothing
        Me.btTextoAvalCanceladaOK.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btTextoAvalCanceladaOK.Location = New System.Drawing.Point(640, 62)
        Me.btTextoAvalCanceladaOK.LockFormOnClick = False
        Me.btTextoAvalCanceladaOK.Name = "btTextoAvalCanceladaOK"
        Me.btTextoAvalCanceladaOK.Size = New System.Drawing.Size(75, 23)
        Me.btTextoAvalCanceladaOK.TabIndex = 1
        Me.btTextoAvalCanceladaOK.Text = "Ok"
        Me.btTextoAvalCanceladaOK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btTextoAvalCanceladaOK.ToolTipText = ""
        '
        'txtAvalOcorrenciaCanc
        '
        Me.txtAvalOcorrenciaCanc.AcceptsReturn = False
        Me.txtAvalOcorrenciaCanc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAvalOcorrenciaCanc.CaracteresAceitos = ""
        Me.txtAvalOcorrenciaCanc.CaracteresNaoAceitos = ""
        Me.txtAvalOcorrenciaCanc.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtAvalOcorrenciaCanc.LabelAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAvalOcorrenciaCanc.LabelText = "Texto Aval. Ocorrência Cancelamento:"
        Me.txtAvalOcorrenciaCanc.LeftControl = 0
        Me.txtAvalOcorrenciaCanc.Location = New System.Drawing.Point(148, 3)
        Me.txtAvalOcorrenciaCanc.Mask = ""
        Me.txtAvalOcorrenciaCanc.MaxLength = 240
        Me.txtAvalOcorrenciaCanc.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtAvalOcorrenciaCanc.Multiline = True
        Me.txtAvalOcorrenciaCanc.Name = "txtAvalOcorrenciaCanc"
        Me.txtAvalOcorrenciaCanc.NoBorderReadOnly = False
        Me.txtAvalOcorrenciaCanc.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtAvalOcorrenciaCanc.ReadOnly = False
        Me.txtAvalOcorrenciaCanc.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtAvalOcorrenciaCanc.SelTextNoFoco = False
        Me.txtAvalOcorrenciaCanc.Size = New System.Drawing.Size(547, 53)
        Me.txtAvalOcorrenciaCanc.SomenteMaiusculas = False
        Me.txtAvalOcorrenciaCanc.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.txtAvalOcorrenciaCanc.TabIndex = 0
        Me.txtAvalOcorrenciaCanc.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtAvalOcorrenciaCanc.TextMask = ""
        Me.txtAvalOcorrenciaCanc.Tipo = PRInfraStr.Controls.TipoDigitacao.Inteiro
        Me.txtAvalOcorrenciaCanc.ToolTipText = ""
        '
        'pnAvaliacaoOcorrenciaRep
        '
        Me.pnAvaliacaoOcorrenciaRep.Controls.Add(Me.Label2)
        Me.pnAvaliacaoOcorrenciaRep.Controls.Add(Me.btTextoAvalRepCancelar)
        Me.pnAvaliacaoOcorrenciaRep.Controls.Add(Me.btTextoAvalRepOK)
        Me.pnAvaliacaoOcorrenciaRep.Controls.Add(Me.txtAvalOcorrenciaProc)
        Me.pnAvaliacaoOcorrenciaRep.Location = New System.Drawing.Point(3, 667)
        Me.pnAvaliacaoOcorrenciaRep.Name = "pnAvaliacaoOcorrenciaRep"
        Me.pnAvaliacaoOcorrenciaRep.Size = New System.Drawing.Size(724, 88)
        Me.pnAvaliacaoOcorrenciaRep.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(132, 52)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Texto Avaliação da Ocorrência Reprocessada:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btTextoAvalRepCancelar
        '
        Me.btTextoAvalRepCancelar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btTextoAvalRepCancelar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btTextoAvalRepCancelar.Image = Nothing
        Me.btTextoAvalRepCancelar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btTextoAvalRepCancelar.Location = New System.Drawing.Point(559, 62)
        Me.btTextoAvalRepCancelar.LockFormOnClick = False
        Me.btTextoAvalRepCancelar.Name = "btTextoAvalRepCancelar"
        Me.btTextoAvalRepCancelar.Size = New System.Drawing.Size(75, 23)
        Me.btTextoAvalRepCancelar.TabIndex = 2
        Me.btTextoAvalRepCancelar.Text = "Cancelar"
        Me.btTextoAvalRepCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btTextoAvalRepCancelar.ToolTipText = ""
        '
        'btTextoAvalRepOK
        '
        Me.btTextoAvalRepOK.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btTextoAvalRepOK.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btTextoAvalRepOK.Image = Nothing
        Me.btTextoAvalRepOK.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btTextoAvalRepOK.Location = New System.Drawing.Point(640, 62)
        Me.btTextoAvalRepOK.LockFormOnClick = False
        Me.btTextoAvalRepOK.Name = "btTextoAvalRepOK"
        Me.btTextoAvalRepOK.Size = New System.Drawing.Size(75, 23)
        Me.btTextoAvalRepOK.TabIndex = 1
        Me.btTextoAvalRepOK.Text = "Ok"
        Me.btTextoAvalRepOK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btTextoAvalRepOK.ToolTipText = ""
        '
        'txtAvalOcorrenciaProc
        '
        Me.txtAvalOcorrenciaProc.AcceptsReturn = False
        Me.txtAvalOcorrenciaProc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAvalOcorrenciaProc.CaracteresAceitos = ""
        Me.txtAvalOcorrenciaProc.CaracteresNaoAceitos = ""
        Me.txtAvalOcorrenciaProc.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtAvalOcorrenciaProc.LabelAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAvalOcorrenciaProc.LabelText = "Texto Aval. Ocorrência Cancelamento:"
        Me.txtAvalOcorrenciaProc.LeftControl = 0
        Me.txtAvalOcorrenciaProc.Location = New System.Drawing.Point(148, 3)
        Me.txtAvalOcorrenciaProc.Mask = ""
        Me.txtAvalOcorrenciaProc.MaxLength = 240
        Me.txtAvalOcorrenciaProc.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtAvalOcorrenciaProc.Multiline = True
        Me.txtAvalOcorrenciaProc.Name = "txtAvalOcorrenciaProc"
        Me.txtAvalOcorrenciaProc.NoBorderReadOnly = False
        Me.txtAvalOcorrenciaProc.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtAvalOcorrenciaProc.ReadOnly = False
        Me.txtAvalOcorrenciaProc.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtAvalOcorrenciaProc.SelTextNoFoco = False
        Me.txtAvalOcorrenciaProc.Size = New System.Drawing.Size(547, 53)
        Me.txtAvalOcorrenciaProc.SomenteMaiusculas = False
        Me.txtAvalOcorrenciaProc.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.txtAvalOcorrenciaProc.TabIndex = 0
        Me.txtAvalOcorrenciaProc.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtAvalOcorrenciaProc.TextMask = ""
        Me.txtAvalOcorrenciaProc.Tipo = PRInfraStr.Controls.TipoDigitacao.Inteiro
        Me.txtAvalOcorrenciaProc.ToolTipText = ""
        '
        'dhProvaHoraInicioPercurso
        '
        Me.dhProvaHoraInicioPercurso.AutoTab = False
        Me.dhProvaHoraInicioPercurso.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dhProvaHoraInicioPercurso.DataMaxima = ""
        Me.dhProvaHoraInicioPercurso.DataMinima = ""
        Me.dhProvaHoraInicioPercurso.ExibeCalendario = False
        Me.dhProvaHoraInicioPercurso.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.dhProvaHoraInicioPercurso.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dhProvaHoraInicioPercurso.LabelText = "Hora Inic. Percurso:"
        Me.dhProvaHoraInicioPercurso.LeftControl = 110
        Me.dhProvaHoraInicioPercurso.Location = New System.Drawing.Point(383, 46)
        Me.dhProvaHoraInicioPercurso.MinimumSize = New System.Drawing.Size(5, 20)
        Me.dhProvaHoraInicioPercurso.Name = "dhProvaHoraInicioPercurso"
        Me.dhProvaHoraInicioPercurso.NoBorderReadOnly = False
        Me.dhProvaHoraInicioPercurso.Obrigatorio = False
        Me.dhProvaHoraInicioPercurso.ReadOnly = False
        Me.dhProvaHoraInicioPercurso.SelTextNoFoco = False
        Me.dhProvaHoraInicioPercurso.Size = New System.Drawing.Size(165, 20)
        Me.dhProvaHoraInicioPercurso.TabIndex = 8
        Me.dhProvaHoraInicioPercurso.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dhProvaHoraInicioPercurso.Tipo = PRInfraStr.Controls.Gerais.prDataHora.TipoEstilo.Hora24
        Me.dhProvaHoraInicioPercurso.ToolTipText = ""
        '
        'dhProvaHoraFimPercurso
        '
        Me.dhProvaHoraFimPercurso.AutoTab = False
        Me.dhProvaHoraFimPercurso.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dhProvaHoraFimPercurso.DataMaxima = ""
        Me.dhProvaHoraFimPercurso.DataMinima = ""
        Me.dhProvaHoraFimPercurso.ExibeCalendario = False
        Me.dhProvaHoraFimPercurso.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.dhProvaHoraFimPercurso.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dhProvaHoraFimPercurso.LabelText = "Fim Percurso:"
        Me.dhProvaHoraFimPercurso.LeftControl = 80
        Me.dhProvaHoraFimPercurso.Location = New System.Drawing.Point(554, 45)
        Me.dhProvaHoraFimPercurso.MinimumSize = New System.Drawing.Size(5, 20)
        Me.dhProvaHoraFimPercurso.Name = "dhProvaHoraFimPercurso"
        Me.dhProvaHoraFimPercurso.NoBorderReadOnly = False
        Me.dhProvaHoraFimPercurso.Obrigatorio = False
        Me.dhProvaHoraFimPercurso.ReadOnly = False
        Me.dhProvaHoraFimPercurso.SelTextNoFoco = False
        Me.dhProvaHoraFimPercurso.Size = New System.Drawing.Size(135, 20)
        Me.dhProvaHoraFimPercurso.TabIndex = 9
        Me.dhProvaHoraFimPercurso.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dhProvaHoraFimPercurso.Tipo = PRInfraStr.Controls.Gerais.prDataHora.TipoEstilo.Hora24
        Me.dhProvaHoraFimPercurso.ToolTipText = ""
        '
        'ProvasPraticasEletronicas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(730, 851)
        Me.Name = "ProvasPraticasEletronicas"
        Me.Text = "ProvasPraticasEletronicas"
        Me.pnlRodape.ResumeLayout(False)
        Me.pnlForm.ResumeLayout(False)
        Me.gpbDadosIdentificacao.ResumeLayout(False)
        Me.gpbDadosSituacao.ResumeLayout(False)
        Me.pnLista.ResumeLayout(False)
        Me.pnDados.ResumeLayout(False)
        Me.gbDadosProva.ResumeLayout(False)
        Me.pnAvaliacaoOcorrenciaCancelamento.ResumeLayout(False)
        Me.pnAvaliacaoOcorrenciaRep.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
