<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmNorma
    Inherits PRInfraStr.MDI.Forms.BaseDadosControle

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.prOk = New PRInfraStr.Controls.Gerais.prOkCancelarAjuda
        Me.txtNorma = New PRInfraStr.Controls.Gerais.prMask
        Me.cboTpNorma = New PRInfraStr.Controls.Gerais.prCombo
        Me.txtLei = New PRInfraStr.Controls.Gerais.prMask
        Me.cboTpFalta = New PRInfraStr.Controls.Gerais.prCombo
        Me.txtAtivo = New PRInfraStr.Controls.Gerais.prMask
        Me.pnlRodape.SuspendLayout()
        Me.pnlForm.SuspendLayout()
        Me.SuspendLayout()
        '
        'PnlRodape
        '
        Me.pnlRodape.Controls.Add(Me.prOk)
        Me.pnlRodape.Location = New System.Drawing.Point(0, 249)
        Me.pnlRodape.Size = New System.Drawing.Size(535, 29)
        '
        'PnlForm
        '
        Me.pnlForm.Controls.Add(Me.txtAtivo)
        Me.pnlForm.Controls.Add(Me.cboTpFalta)
        Me.pnlForm.Controls.Add(Me.txtLei)
        Me.pnlForm.Controls.Add(Me.cboTpNorma)
        Me.pnlForm.Controls.Add(Me.txtNorma)
        Me.pnlForm.Size = New System.Drawing.Size(535, 188)
        Me.pnlForm.TabIndex = 0
        '
        'prOk
        '
        Me.prOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prOk.BotaoImprimirVisible = False
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.FecharText = "Fechar"
        Me.prOk.LarguraBotoes = PRInfraStr.Util.Enumeradores.LarguraBotoes.Padrao
        Me.prOk.Location = New System.Drawing.Point(285, 3)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.Orientacao = PRInfraStr.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Lado_Lado
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(238, 23)
        Me.prOk.TabIndex = 0
        Me.prOk.ToolTipText = ""
        '
        'txtNorma
        '
        Me.txtNorma.AcceptsReturn = False
        Me.txtNorma.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNorma.CaracteresAceitos = ""
        Me.txtNorma.CaracteresNaoAceitos = ""
        Me.txtNorma.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNorma.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNorma.LabelText = "Texto:"
        Me.txtNorma.LeftControl = 80
        Me.txtNorma.Location = New System.Drawing.Point(6, 37)
        Me.txtNorma.Mask = ""
        Me.txtNorma.MaxLength = 2000
        Me.txtNorma.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNorma.Multiline = True
        Me.txtNorma.Name = "txtNorma"
        Me.txtNorma.NoBorderReadOnly = False
        Me.txtNorma.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNorma.ReadOnly = False
        Me.txtNorma.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNorma.SelTextNoFoco = False
        Me.txtNorma.Size = New System.Drawing.Size(517, 60)
        Me.txtNorma.SomenteMaiusculas = False
        Me.txtNorma.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.txtNorma.TabIndex = 1
        Me.txtNorma.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNorma.TextMask = ""
        Me.txtNorma.Tipo = PRInfraStr.Controls.TipoDigitacao.Descricao
        Me.txtNorma.ToolTipText = ""
        '
        'cboTpNorma
        '
        Me.cboTpNorma.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboTpNorma.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboTpNorma.ColDelim = ";"
        Me.cboTpNorma.DisplayMember = ""
        Me.cboTpNorma.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTpNorma.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboTpNorma.LabelText = "Tipo da Norma:"
        Me.cboTpNorma.LeftControl = 80
        Me.cboTpNorma.Location = New System.Drawing.Point(6, 10)
        Me.cboTpNorma.MaxLength = 0
        Me.cboTpNorma.Name = "cboTpNorma"
        Me.cboTpNorma.NomeChaveHistorico = ""
        Me.cboTpNorma.ReadOnly = False
        Me.cboTpNorma.Size = New System.Drawing.Size(267, 21)
        Me.cboTpNorma.SomenteMaiusculas = False
        Me.cboTpNorma.Sorted = False
        Me.cboTpNorma.TabIndex = 0
        Me.cboTpNorma.Tipo = PRInfraStr.Controls.TipoDigitacao.Descricao
        Me.cboTpNorma.ToolTipText = ""
        Me.cboTpNorma.UsarHistorico = False
        Me.cboTpNorma.ValueCol = 0
        Me.cboTpNorma.ValueMember = ""
        '
        'txtLei
        '
        Me.txtLei.AcceptsReturn = False
        Me.txtLei.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtLei.CaracteresAceitos = ""
        Me.txtLei.CaracteresNaoAceitos = ""
        Me.txtLei.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtLei.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtLei.LabelText = "Lei/Artigo:"
        Me.txtLei.LeftControl = 80
        Me.txtLei.Location = New System.Drawing.Point(6, 103)
        Me.txtLei.Mask = ""
        Me.txtLei.MaxLength = 20
        Me.txtLei.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtLei.Multiline = False
        Me.txtLei.Name = "txtLei"
        Me.txtLei.NoBorderReadOnly = False
        Me.txtLei.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtLei.ReadOnly = False
        Me.txtLei.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtLei.SelTextNoFoco = False
        Me.txtLei.Size = New System.Drawing.Size(267, 20)
        Me.txtLei.SomenteMaiusculas = False
        Me.txtLei.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.txtLei.TabIndex = 2
        Me.txtLei.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtLei.TextMask = ""
        Me.txtLei.Tipo = PRInfraStr.Controls.TipoDigitacao.Descricao
        Me.txtLei.ToolTipText = ""
        '
        'cboTpFalta
        '
        Me.cboTpFalta.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboTpFalta.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboTpFalta.ColDelim = ";"
        Me.cboTpFalta.DisplayMember = ""
        Me.cboTpFalta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTpFalta.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboTpFalta.LabelText = "Tipo de Falta:"
        Me.cboTpFalta.LeftControl = 80
        Me.cboTpFalta.Location = New System.Drawing.Point(6, 129)
        Me.cboTpFalta.MaxLength = 0
        Me.cboTpFalta.Name = "cboTpFalta"
        Me.cboTpFalta.NomeChaveHistorico = ""
        Me.cboTpFalta.ReadOnly = False
        Me.cboTpFalta.Size = New System.Drawing.Size(267, 21)
        Me.cboTpFalta.SomenteMaiusculas = False
        Me.cboTpFalta.Sorted = False
        Me.cboTpFalta.TabIndex = 3
        Me.cboTpFalta.Tipo = PRInfraStr.Controls.TipoDigitacao.Descricao
        Me.cboTpFalta.ToolTipText = ""
        Me.cboTpFalta.UsarHistorico = False
        Me.cboTpFalta.ValueCol = 0
        Me.cboTpFalta.ValueMember = ""
        '
        'txtAtivo
        '
        Me.txtAtivo.AcceptsReturn = False
        Me.txtAtivo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAtivo.CaracteresAceitos = ""
        Me.txtAtivo.CaracteresNaoAceitos = ""
        Me.txtAtivo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtAtivo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtAtivo.LabelText = "Ativo:"
        Me.txtAtivo.LeftControl = 80
        Me.txtAtivo.Location = New System.Drawing.Point(6, 156)
        Me.txtAtivo.Mask = ""
        Me.txtAtivo.MaxLength = 0
        Me.txtAtivo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtAtivo.Multiline = False
        Me.txtAtivo.Name = "txtAtivo"
        Me.txtAtivo.NoBorderReadOnly = True
        Me.txtAtivo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtAtivo.ReadOnly = True
        Me.txtAtivo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtAtivo.SelTextNoFoco = False
        Me.txtAtivo.Size = New System.Drawing.Size(161, 20)
        Me.txtAtivo.SomenteMaiusculas = True
        Me.txtAtivo.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.txtAtivo.TabIndex = 4
        Me.txtAtivo.TabStop = False
        Me.txtAtivo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtAtivo.TextMask = ""
        Me.txtAtivo.Tipo = PRInfraStr.Controls.TipoDigitacao.Descricao
        Me.txtAtivo.ToolTipText = ""
        '
        'FrmNorma
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(535, 278)
        Me.MinimumSize = New System.Drawing.Size(551, 287)
        Me.Name = "FrmNorma"
        Me.pnlRodape.ResumeLayout(False)
        Me.pnlForm.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prOk As PRInfraStr.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents cboTpFalta As PRInfraStr.Controls.Gerais.prCombo
    Friend WithEvents txtLei As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents cboTpNorma As PRInfraStr.Controls.Gerais.prCombo
    Friend WithEvents txtNorma As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtAtivo As PRInfraStr.Controls.Gerais.prMask
End Class
