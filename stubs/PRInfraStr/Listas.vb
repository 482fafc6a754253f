' Stand-in for the maker's framework PRInfraStr, which can't be had: the list control of ALTAFEN's
' forms, a grid of ED objects (one row per object) with its side buttons, menu and footer.
Namespace PRInfraStr.Controls.Listas

    Public Enum enLarguraBotoesLaterais
        Normal
        Padrao
        Larg75 = 75
        _75 = Larg75
    End Enum

    Public Class BaseColunaED
        Public Enum enTypeColunm
            ctxt
            Caractere
            int
            CheckBox
            eleDataGrid
        End Enum

        Public Enum enTypeTag
            none
            Indefinido
            _Nenhum
            _Data
            tpDate
            tpString
        End Enum
    End Class

    ''' <summary>
    ''' A column: the cell shows the object's DataPropertyName; Tabela_Dominio turns a code into its
    ''' description, inline ("0=Ativo|9=Inativo") or by a domain of the ManutBD; MontaCelulaPorEvento
    ''' lets the form set the cell through CellAddValue; a CheckBox column gives each row a box.
    ''' </summary>
    Public Class ColunaED
        Inherits BaseColunaED

        Public Property Name As String
        Public Property DataPropertyName As String
        Public Property HeaderText As String
        Public Property Tabela_Dominio As String
        Public Property Mostrar_Codigo_Dominio As Boolean
        Public Property MontaCelulaPorEvento As Boolean
        Public Property Type As enTypeColunm
        Public Property Visible As Boolean = True
        Public Property Width As Integer
        Public Property [ReadOnly] As Boolean = True
        Public Property Alinhamento As DataGridViewContentAlignment
        Public Property ColunaInicial As Integer
        Public Property ColunaFinal As Integer
        Public Property ColunaPai As String
        Public Property Historico_PRCombos As String
        Public Property Mascara As String
        Public Property Nivel As Short
        Public Property Ordenavel As Boolean
        Public Property Somatorio As Boolean
        Public Property Tag As enTypeTag
    End Class

    Public Class ColunasED
        Inherits List(Of ColunaED)

        Public Overloads Function IndexOf(ByVal sNome As String) As Integer
            Return FindIndex(Function(c) c.Name = sNome)
        End Function
    End Class

    Public Class prDataGrid
        Inherits UserControl

        Public Enum OpcoesBotoesMovimento
            Nenhum
        End Enum

        Public Enum OpcoesVisualizacao
            Lista
            Tabular
            Detalhe
            Alinhado
        End Enum

        Public Class CellAddValueEventArgs
            Inherits EventArgs
            Public ReadOnly Property ColunaED As ColunaED
            Public ReadOnly Property ObjetoED As Object
            Public Property ValorCelula As Object

            Public Sub New(ByVal oColuna As ColunaED, ByVal oObjeto As Object, ByVal oValor As Object)
                ColunaED = oColuna
                ObjetoED = oObjeto
                ValorCelula = oValor
            End Sub
        End Class

        Public Class ItemMenuClicadoEventArgs
            Inherits EventArgs
            Public ReadOnly Property sToolName As String

            Public Sub New(ByVal sNome As String)
                sToolName = sNome
            End Sub
        End Class

        Public Class BotaoFecharClickEventArgs
            Inherits EventArgs
        End Class

        Public Class SelectionChangedEventArgs
            Inherits EventArgs
        End Class

        ''' <summary>A side button and its context menu item, enabled together.</summary>
        Public Class ItemMenu
            Friend ReadOnly Botao As New Button With {.Width = 75, .Height = 23}
            Friend ReadOnly Menu As New ToolStripMenuItem
            Private mEnabled As Boolean = True
            Private mPermitido As Boolean = True

            Friend Sub New(ByVal sNome As String)
                Botao.Name = sNome
                Menu.Name = sNome
            End Sub

            Public Property Enabled As Boolean
                Get
                    Return mEnabled AndAlso mPermitido
                End Get
                Set(ByVal value As Boolean)
                    mEnabled = value
                    Botao.Enabled = Enabled
                    Menu.Enabled = Enabled
                End Set
            End Property

            Public Sub SetaPermissao(ByVal oTransacao As PRInfraStr.Servidor.Permissoes.Transacao)
                mPermitido = oTransacao.Permitida
                Enabled = mEnabled
            End Sub
        End Class

        Public Event CellAddValue(ByVal sender As Object, ByVal e As CellAddValueEventArgs)
        Public Event ItemMenuClicado(ByVal sender As Object, ByVal e As ItemMenuClicadoEventArgs)
        Public Event SelectionChanged(ByVal sender As Object, ByVal e As SelectionChangedEventArgs)
        Public Event HabilitaItensMenuLista As EventHandler
        Public Event BotaoMaisClick As EventHandler
        Public Event BotaoFecharClick(ByVal sender As Object, ByVal e As BotaoFecharClickEventArgs)

        Private WithEvents grade As New DataGridView With {.Dock = DockStyle.Fill, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False, .RowHeadersVisible = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect}
        Private ReadOnly pnlLateral As New FlowLayoutPanel With {.Dock = DockStyle.Right, .Width = 85, .FlowDirection = FlowDirection.TopDown}
        Private ReadOnly pnlRodapeLista As New Panel With {.Dock = DockStyle.Bottom, .Height = 29}
        Private WithEvents btnMais As New Button With {.Text = "Mais", .Name = "btnMais", .Location = New Point(3, 3)}
        Private WithEvents btnFechar As New Button With {.Text = "Fechar", .Name = "btnFechar", .Anchor = AnchorStyles.Top Or AnchorStyles.Right}
        Private WithEvents btnAjuda As New Button With {.Text = "Ajuda", .Name = "btnAjuda", .Anchor = AnchorStyles.Top Or AnchorStyles.Right}
        Private ReadOnly lblStatus As New Label With {.Location = New Point(85, 8), .AutoSize = True}
        Private ReadOnly mItensMenu As New Dictionary(Of String, ItemMenu)
        Private ReadOnly mItens As New List(Of Object)
        Private mManutBD As PRInfraStr.MDI.GDD.ManutBD

        Public Sub New()
            Colunas = New ColunasED
            grade.ContextMenuStrip = New ContextMenuStrip
            For Each sNome As String In New String() {"mnuPRLObjNovo", "mnuPRLObjDetalhes", "mnuPRLObjEditar", "mnuPRLObjExcluir"}
                Dim oItem As New ItemMenu(sNome)
                AddHandler oItem.Botao.Click, Sub() RaiseEvent ItemMenuClicado(Me, New ItemMenuClicadoEventArgs(sNome))
                AddHandler oItem.Menu.Click, Sub() RaiseEvent ItemMenuClicado(Me, New ItemMenuClicadoEventArgs(sNome))
                pnlLateral.Controls.Add(oItem.Botao)
                grade.ContextMenuStrip.Items.Add(oItem.Menu)
                mItensMenu(sNome) = oItem
            Next
            btnFechar.Location = New Point(pnlRodapeLista.Width - 160, 3)
            btnAjuda.Location = New Point(pnlRodapeLista.Width - 80, 3)
            pnlRodapeLista.Controls.AddRange(New Control() {btnMais, lblStatus, btnFechar, btnAjuda})
            Controls.Add(grade)
            Controls.Add(pnlLateral)
            Controls.Add(pnlRodapeLista)
        End Sub

        Public ReadOnly Property Colunas As ColunasED

        ''' <summary>The objects listed, in row order.</summary>
        Public ReadOnly Property ItemED As List(Of Object)
            Get
                Return mItens
            End Get
        End Property

        Public ReadOnly Property ContaItens As Integer
            Get
                Return mItens.Count
            End Get
        End Property

        Public ReadOnly Property LinhaSelecionada As Integer
            Get
                Return If(grade.CurrentRow Is Nothing, -1, grade.CurrentRow.Index)
            End Get
        End Property

        Public ReadOnly Property ItemEDSelecionado As Object
            Get
                Return If(LinhaSelecionada < 0 OrElse LinhaSelecionada >= mItens.Count, Nothing, mItens(LinhaSelecionada))
            End Get
        End Property

        Public Property BotaoRodapeEnabled As Boolean
            Get
                Return btnMais.Enabled
            End Get
            Set(ByVal value As Boolean)
                btnMais.Enabled = value
            End Set
        End Property

        Public Function getItemMenu(ByVal sNome As String) As ItemMenu
            Return mItensMenu(sNome)
        End Function

        Public Sub SetTrataBD(ByVal oManutBD As PRInfraStr.MDI.GDD.ManutBD)
            mManutBD = oManutBD
        End Sub

        ''' <summary>Adds one object, or each object of an array; Nothing adds nothing.</summary>
        Public Sub AddElemento(ByVal oElemento As Object)
            If oElemento Is Nothing Then Return
            MontaColunas()
            If TypeOf oElemento Is Array Then
                For Each oItem As Object In CType(oElemento, Array)
                    AdicionaLinha(oItem)
                Next
            Else
                AdicionaLinha(oElemento)
            End If
            AtualizaStatus()
        End Sub

        Public Sub ListClear()
            grade.Rows.Clear()
            mItens.Clear()
            AtualizaStatus()
        End Sub

        Public Sub SelecionarLinha(ByVal iLinha As Integer)
            If iLinha < 0 OrElse iLinha >= grade.Rows.Count Then Return
            Dim oColuna As DataGridViewColumn = grade.Columns.Cast(Of DataGridViewColumn).FirstOrDefault(Function(c) c.Visible)
            If oColuna IsNot Nothing Then grade.CurrentCell = grade.Rows(iLinha).Cells(oColuna.Index)
            grade.Rows(iLinha).Selected = True
        End Sub

        ''' <summary>Puts the object in the row's place and shows it again.</summary>
        Public Sub AtualizaLinha(ByVal iLinha As Integer, ByVal oElemento As Object)
            mItens(iLinha) = oElemento
            For i As Integer = 0 To Colunas.Count - 1
                If Colunas(i).Type <> BaseColunaED.enTypeColunm.CheckBox Then grade.Rows(iLinha).Cells(i).Value = ValorCelula(Colunas(i), oElemento)
            Next
        End Sub

        Public Sub ColunaRemove(ByVal iColuna As Integer)
            MontaColunas()
            Colunas.RemoveAt(iColuna)
            grade.Columns.RemoveAt(iColuna)
        End Sub

        ''' <summary>The rows whose box in the column is checked.</summary>
        Public Function CheckList(ByVal iColuna As Integer) As Integer()
            grade.EndEdit()
            Return (From oLinha As DataGridViewRow In grade.Rows Where CBool(If(oLinha.Cells(iColuna).Value, False)) Select oLinha.Index).ToArray()
        End Function

        Public Sub AjustaTamanhoColunas()
            grade.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
        End Sub

        Private Sub MontaColunas()
            If grade.Columns.Count = Colunas.Count Then Return
            grade.Columns.Clear()
            For Each oColuna As ColunaED In Colunas
                Dim oColunaGrade As DataGridViewColumn = If(oColuna.Type = BaseColunaED.enTypeColunm.CheckBox, New DataGridViewCheckBoxColumn(), New DataGridViewTextBoxColumn())
                oColunaGrade.Name = oColuna.Name
                oColunaGrade.HeaderText = oColuna.HeaderText
                oColunaGrade.Visible = oColuna.Visible
                oColunaGrade.ReadOnly = oColuna.ReadOnly
                oColunaGrade.SortMode = DataGridViewColumnSortMode.NotSortable
                If oColuna.Width > 0 Then oColunaGrade.Width = oColuna.Width
                grade.Columns.Add(oColunaGrade)
            Next
        End Sub

        Private Sub AdicionaLinha(ByVal oItem As Object)
            mItens.Add(oItem)
            grade.Rows.Add(Colunas.Select(Function(c) If(c.Type = BaseColunaED.enTypeColunm.CheckBox, CObj(False), ValorCelula(c, oItem))).ToArray())
        End Sub

        Private Function ValorCelula(ByVal oColuna As ColunaED, ByVal oItem As Object) As Object
            Dim oValor As Object = Nothing
            If Not String.IsNullOrEmpty(oColuna.DataPropertyName) Then oValor = CallByName(oItem, oColuna.DataPropertyName, CallType.Get)
            Dim sTexto As String = ""
            If TypeOf oValor Is Date Then
                sTexto = CDate(oValor).ToString(If(CDate(oValor).TimeOfDay.Ticks = 0, "dd/MM/yyyy", "dd/MM/yyyy HH:mm:ss"))
            ElseIf oValor IsNot Nothing Then
                sTexto = CStr(oValor)
            End If
            If oValor IsNot Nothing AndAlso Not String.IsNullOrEmpty(oColuna.Tabela_Dominio) Then
                Dim sDescricao As String = DescrDominio(oColuna.Tabela_Dominio, sTexto)
                sTexto = If(oColuna.Mostrar_Codigo_Dominio, sTexto & " - " & sDescricao, sDescricao)
            End If
            If Not oColuna.MontaCelulaPorEvento Then Return sTexto
            Dim e As New CellAddValueEventArgs(oColuna, oItem, sTexto)
            RaiseEvent CellAddValue(Me, e)
            Return e.ValorCelula
        End Function

        Private Function DescrDominio(ByVal sDominio As String, ByVal sCodigo As String) As String
            If Not sDominio.Contains("=") Then Return mManutBD.DescrDominio(sDominio, sCodigo)
            For Each sPar As String In sDominio.Split("|"c)
                If sPar.Split("="c)(0) = sCodigo Then Return sPar.Substring(sPar.IndexOf("="c) + 1)
            Next
            Return ""
        End Function

        Private Sub AtualizaStatus()
            lblStatus.Text = mItens.Count & " " & If(mItens.Count = 1, ContadorSingular, ContadorPlural)
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            MontaColunas()
            Dim botoes As New Dictionary(Of String, Tuple(Of Boolean, String, String)) From {
                {"mnuPRLObjNovo", Tuple.Create(BotaoNovoVisible, BotaoNovoTituloBotao, BotaoNovoTitulo)},
                {"mnuPRLObjDetalhes", Tuple.Create(BotaoDetalhesVisible, BotaoDetalhesTituloBotao, BotaoDetalhesTitulo)},
                {"mnuPRLObjEditar", Tuple.Create(BotaoEditarVisible, BotaoEditarTituloBotao, BotaoEditarTitulo)},
                {"mnuPRLObjExcluir", Tuple.Create(BotaoExcluirVisible, BotaoExcluirTituloBotao, BotaoExcluirTitulo)}}
            For Each par As KeyValuePair(Of String, Tuple(Of Boolean, String, String)) In botoes
                mItensMenu(par.Key).Botao.Visible = par.Value.Item1
                mItensMenu(par.Key).Menu.Visible = par.Value.Item1
                mItensMenu(par.Key).Botao.Text = par.Value.Item2
                mItensMenu(par.Key).Menu.Text = par.Value.Item3
            Next
            pnlLateral.Visible = BotoesLaterais
            btnMais.Visible = BotaoRodapeVisible
            btnMais.Text = BotaoRodapeText
            btnFechar.Visible = BotoesFecharAjuda
            btnAjuda.Visible = BotoesFecharAjuda
            lblStatus.Visible = StatusBarVisible
            grade.ColumnHeadersVisible = ColumnHeadersVisible
            grade.MultiSelect = MultiSelect
            If BarraCriteriosAtiva Then Padding = New Padding(0, BarraCriteriosAltura, 0, 0)
        End Sub

        Private Sub grade_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles grade.SelectionChanged
            If ItemEDSelecionado IsNot Nothing Then RaiseEvent SelectionChanged(Me, New SelectionChangedEventArgs)
            RaiseEvent HabilitaItensMenuLista(Me, EventArgs.Empty)
        End Sub

        Private Sub grade_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As EventArgs) Handles grade.CurrentCellDirtyStateChanged
            If TypeOf grade.CurrentCell Is DataGridViewCheckBoxCell Then grade.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End Sub

        Private Sub btnMais_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMais.Click
            RaiseEvent BotaoMaisClick(Me, e)
        End Sub

        ' Fechar closes the form that holds the list, unless a handler has closed it already.
        Private Sub btnFechar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFechar.Click
            Dim oForm As Form = FindForm()
            RaiseEvent BotaoFecharClick(Me, New BotaoFecharClickEventArgs)
            If oForm IsNot Nothing AndAlso Not oForm.IsDisposed Then oForm.Close()
        End Sub

        Private Sub btnAjuda_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAjuda.Click
            PRInfraStr.Util.FunGen.TrataAjuda(FindForm().Text)
        End Sub

        ' Set by the designers; the ones above read some of them when the control is created.
        Public Property BarraCriteriosAtiva As Boolean
        Public Property BarraCriteriosAltura As Integer
        Public Property BarraCriteriosBorderStyle As BorderStyle
        Public Property BarraCriteriosInfoMsg As String
        Public Property BarraCriteriosSSTab As TabControl
        Public Property BotaoNovoVisible As Boolean = True
        Public Property BotaoNovoTitulo As String = "Novo..."
        Public Property BotaoNovoTituloBotao As String = "Novo..."
        Public Property BotaoNovoToolTip As String
        Public Property BotaoNovoAlturaBotao As Integer
        Public Property BotaoNovoGerarBotao As Boolean
        Public Property BotaoDetalhesVisible As Boolean = True
        Public Property BotaoDetalhesTitulo As String = "Detalhes..."
        Public Property BotaoDetalhesTituloBotao As String = "Detalhes..."
        Public Property BotaoDetalhesToolTip As String
        Public Property BotaoDetalhesAlturaBotao As Integer
        Public Property BotaoDetalhesGerarBotao As Boolean
        Public Property BotaoEditarVisible As Boolean = True
        Public Property BotaoEditarTitulo As String = "Editar..."
        Public Property BotaoEditarTituloBotao As String = "Editar..."
        Public Property BotaoEditarToolTip As String
        Public Property BotaoEditarAlturaBotao As Integer
        Public Property BotaoEditarGerarBotao As Boolean
        Public Property BotaoExcluirVisible As Boolean = True
        Public Property BotaoExcluirTitulo As String = "Excluir"
        Public Property BotaoExcluirTituloBotao As String = "Excluir"
        Public Property BotaoExcluirToolTip As String
        Public Property BotaoExcluirAlturaBotao As Integer
        Public Property BotaoExcluirGerarBotao As Boolean
        Public Property BotaoEliminar As Boolean
        Public Property BotaoImprimirEnabled As Boolean
        Public Property BotaoImprimirText As String
        Public Property BotaoImprimirVisible As Boolean
        Public Property BotaoLimparVisible As Boolean
        Public Property BotaoLocalizarDefault As Boolean
        Public Property BotaoLocalizarEnabled As Boolean
        Public Property BotaoLocalizarText As String
        Public Property BotaoLocalizarVisible As Boolean
        Public Property BotaoMovBaixo As Boolean
        Public Property BotaoMovCima As Boolean
        Public Property BotaoOkEnabled As Boolean
        Public Property BotaoOkTitulo As String
        Public Property BotaoRecolherVisible As Boolean
        Public Property BotaoRodapeText As String = "Mais"
        Public Property BotaoRodapeVisible As Boolean = True
        Public Property BotoesAlinharAoTopoDoGrid As Boolean
        Public Property BotoesFecharAjuda As Boolean = True
        Public Property BotoesLaterais As Boolean = True
        Public Property BotoesMovimentoItens As OpcoesBotoesMovimento
        Public Property CabecalhoMultiLinha As Boolean
        Public Property CancelaImpressao As Boolean
        Public Property CheckBoxes As Boolean
        Public Property ColumnHeadersVisible As Boolean = True
        Public Property ContadorPlural As String = "itens listados"
        Public Property ContadorSingular As String = "item listado"
        Public Property Dialogo As Boolean
        Public Property GridLines As Boolean
        Public Property InfoStatus As String
        Public Property LaguraBotoesLaterais As enLarguraBotoesLaterais
        Public Property LinhaColunaBaseZERO As Boolean
        Public Property ListaDragImage As Object
        Public Property MargemLateralExterna As Integer
        Public Property MargemVerticalExterna As Integer
        Public Property MultiSelect As Boolean
        Public Property NaoSelecionar As Boolean
        Public Property NiveisTreeView As String
        Public Property OrientacaoImpressao As PRInfraStr.Util.Relatorios.OrientacaoImpressao
        Public Property PermitirExclusaoLinhasPeloUsuario As Boolean
        Public Property PermitirInclusaoLinhasPeloUsuario As Boolean
        Public Property PermitirOrdenacaoPorColuna As Boolean
        Public Property PodeCopiar As Boolean
        Public Property [ReadOnly] As Boolean
        Public Property SmallIcons As Object
        Public Property StatusBarVisible As Boolean = True
        Public Property TipoDeVisualizacaoSelecionado As OpcoesVisualizacao
        Public Property TituloItemTreeView As String
        Public Property ToolTipText As String
        Public Property TotalizacaoAtiva As Boolean
        Public Property VisualizacaoListaArvore As Boolean
    End Class

End Namespace
