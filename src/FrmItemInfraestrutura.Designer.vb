<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmItemInfraestrutura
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

    'OBSERVAÇÃO: O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.prOk = New PRInfraStr.Controls.Gerais.prOkCancelarAjuda
        Me.txtDescrItem = New PRInfraStr.Controls.Gerais.prMask
        Me.cboTpProvaItem = New PRInfraStr.Controls.Gerais.prCombo
        Me.cboTpItem = New PRInfraStr.Controls.Gerais.prCombo
        Me.chkCategItemE = New System.Windows.Forms.CheckBox
        Me.chkCategItemD = New System.Windows.Forms.CheckBox
        Me.chkCategItemB = New System.Windows.Forms.CheckBox
        Me.chkCategItemC = New System.Windows.Forms.CheckBox
        Me.chkCategItemA = New System.Windows.Forms.CheckBox
        Me.lblCategAplic = New System.Windows.Forms.Label
        Me.txtAtivo = New PRInfraStr.Controls.Gerais.prMask
        Me.pnlRodape.SuspendLayout()
        Me.pnlForm.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlRodape
        '
        Me.pnlRodape.Controls.Add(Me.prOk)
        Me.pnlRodape.Location = New System.Drawing.Point(0, 226)
        Me.pnlRodape.Size = New System.Drawing.Size(535, 29)
        '
        'pnlForm
        '
        Me.pnlForm.Controls.Add(Me.txtAtivo)
        Me.pnlForm.Controls.Add(Me.chkCategItemE)
        Me.pnlForm.Controls.Add(Me.chkCategItemD)
        Me.pnlForm.Controls.Add(Me.chkCategItemB)
        Me.pnlForm.Controls.Add(Me.chkCategItemC)
        Me.pnlForm.Controls.Add(Me.chkCategItemA)
        Me.pnlForm.Controls.Add(Me.lblCategAplic)
        Me.pnlForm.Controls.Add(Me.cboTpItem)
        Me.pnlForm.Controls.Add(Me.cboTpProvaItem)
        Me.pnlForm.Controls.Add(Me.txtDescrItem)
        Me.pnlForm.Size = New System.Drawing.Size(535, 165)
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
        Me.prOk.Orientacao = PRInfraStr.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Direita
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(238, 23)
        Me.prOk.TabIndex = 0
        Me.prOk.ToolTipText = ""
        '
        'txtDescrItem
        '
        Me.txtDescrItem.AcceptsReturn = False
        Me.txtDescrItem.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDescrItem.CaracteresAceitos = ""
        Me.txtDescrItem.CaracteresNaoAceitos = ""
        Me.txtDescrItem.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtDescrItem.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDescrItem.LabelText = "Descrição do Item:"
        Me.txtDescrItem.LeftControl = 90
        Me.txtDescrItem.Location = New System.Drawing.Point(13, 13)
        Me.txtDescrItem.Mask = ""
        Me.txtDescrItem.MaxLength = 120
        Me.txtDescrItem.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDescrItem.Multiline = False
        Me.txtDescrItem.Name = "txtDescrItem"
        Me.txtDescrItem.NoBorderReadOnly = False
        Me.txtDescrItem.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtDescrItem.ReadOnly = False
        Me.txtDescrItem.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtDescrItem.SelTextNoFoco = False
        Me.txtDescrItem.Size = New System.Drawing.Size(510, 20)
        Me.txtDescrItem.SomenteMaiusculas = False
        Me.txtDescrItem.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Padrao
        Me.txtDescrItem.TabIndex = 0
        Me.txtDescrItem.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDescrItem.TextMask = ""
        Me.txtDescrItem.Tipo = PRInfraStr.Controls.TipoDigitacao.AlfaNum
        Me.txtDescrItem.ToolTipText = ""
        '
        'cboTpProvaItem
        '
        Me.cboTpProvaItem.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboTpProvaItem.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboTpProvaItem.ColDelim = "|"
        Me.cboTpProvaItem.DisplayMember = ""
        Me.cboTpProvaItem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTpProvaItem.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboTpProvaItem.LabelText = "Tipo de Prova:"
        Me.cboTpProvaItem.LeftControl = 90
        Me.cboTpProvaItem.Location = New System.Drawing.Point(13, 39)
        Me.cboTpProvaItem.MaxLength = 0
        Me.cboTpProvaItem.Name = "cboTpProvaItem"
        Me.cboTpProvaItem.NomeChaveHistorico = ""
        Me.cboTpProvaItem.ReadOnly = False
        Me.cboTpProvaItem.Size = New System.Drawing.Size(258, 21)
        Me.cboTpProvaItem.SomenteMaiusculas = False
        Me.cboTpProvaItem.Sorted = False
        Me.cboTpProvaItem.TabIndex = 1
        Me.cboTpProvaItem.Tipo = PRInfraStr.Controls.TipoDigitacao.AlfaNum
        Me.cboTpProvaItem.ToolTipText = ""
        Me.cboTpProvaItem.UsarHistorico = False
        Me.cboTpProvaItem.ValueCol = 1
        Me.cboTpProvaItem.ValueMember = ""
        '
        'cboTpItem
        '
        Me.cboTpItem.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboTpItem.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboTpItem.ColDelim = "|"
        Me.cboTpItem.DisplayMember = ""
        Me.cboTpItem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTpItem.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboTpItem.LabelText = "Tipo de Origem:"
        Me.cboTpItem.LeftControl = 90
        Me.cboTpItem.Location = New System.Drawing.Point(13, 67)
        Me.cboTpItem.MaxLength = 0
        Me.cboTpItem.Name = "cboTpItem"
        Me.cboTpItem.NomeChaveHistorico = ""
        Me.cboTpItem.ReadOnly = False
        Me.cboTpItem.Size = New System.Drawing.Size(258, 21)
        Me.cboTpItem.SomenteMaiusculas = False
        Me.cboTpItem.Sorted = False
        Me.cboTpItem.TabIndex = 2
        Me.cboTpItem.Tipo = PRInfraStr.Controls.TipoDigitacao.AlfaNum
        Me.cboTpItem.ToolTipText = ""
        Me.cboTpItem.UsarHistorico = False
        Me.cboTpItem.ValueCol = 1
        Me.cboTpItem.ValueMember = ""
        '
        'chkCategItemE
        '
        Me.chkCategItemE.AutoSize = True
        Me.chkCategItemE.Location = New System.Drawing.Point(301, 100)
        Me.chkCategItemE.Name = "chkCategItemE"
        Me.chkCategItemE.Size = New System.Drawing.Size(33, 17)
        Me.chkCategItemE.TabIndex = 18
        Me.chkCategItemE.Text = "E"
        Me.chkCategItemE.UseVisualStyleBackColor = True
        '
        'chkCategItemD
        '
        Me.chkCategItemD.AutoSize = True
        Me.chkCategItemD.Location = New System.Drawing.Point(251, 100)
        Me.chkCategItemD.Name = "chkCategItemD"
        Me.chkCategItemD.Size = New System.Drawing.Size(34, 17)
        Me.chkCategItemD.TabIndex = 17
        Me.chkCategItemD.Text = "D"
        Me.chkCategItemD.UseVisualStyleBackColor = True
        '
        'chkCategItemB
        '
        Me.chkCategItemB.AutoSize = True
        Me.chkCategItemB.Location = New System.Drawing.Point(153, 100)
        Me.chkCategItemB.Name = "chkCategItemB"
        Me.chkCategItemB.Size = New System.Drawing.Size(33, 17)
        Me.chkCategItemB.TabIndex = 15
        Me.chkCategItemB.Text = "B"
        Me.chkCategItemB.UseVisualStyleBackColor = True
        '
        'chkCategItemC
        '
        Me.chkCategItemC.AutoSize = True
        Me.chkCategItemC.Location = New System.Drawing.Point(202, 100)
        Me.chkCategItemC.Name = "chkCategItemC"
        Me.chkCategItemC.Size = New System.Drawing.Size(33, 17)
        Me.chkCategItemC.TabIndex = 16
        Me.chkCategItemC.Text = "C"
        Me.chkCategItemC.UseVisualStyleBackColor = True
        '
        'chkCategItemA
        '
        Me.chkCategItemA.AutoSize = True
        Me.chkCategItemA.Location = New System.Drawing.Point(104, 100)
        Me.chkCategItemA.Name = "chkCategItemA"
        Me.chkCategItemA.Size = New System.Drawing.Size(33, 17)
        Me.chkCategItemA.TabIndex = 14
        Me.chkCategItemA.Text = "A"
        Me.chkCategItemA.UseVisualStyleBackColor = True
        '
        'lblCategAplic
        '
        Me.lblCategAplic.AutoSize = True
        Me.lblCategAplic.Location = New System.Drawing.Point(12, 102)
        Me.lblCategAplic.Name = "lblCategAplic"
        Me.lblCategAplic.Size = New System.Drawing.Size(55, 13)
        Me.lblCategAplic.TabIndex = 13
        Me.lblCategAplic.Text = "Categoria:"
        '
        'txtAtivo
        '
        Me.txtAtivo.AcceptsReturn = False
        Me.txtAtivo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAtivo.CaracteresAceitos = ""
        Me.txtAtivo.CaracteresNaoAceitos = ""
        Me.txtAtivo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtAtivo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtAtivo.LabelText = "Ativo:"
        Me.txtAtivo.LeftControl = 80
        Me.txtAtivo.Location = New System.Drawing.Point(13, 123)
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
        Me.txtAtivo.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Padrao
        Me.txtAtivo.TabIndex = 19
        Me.txtAtivo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtAtivo.TextMask = ""
        Me.txtAtivo.Tipo = PRInfraStr.Controls.TipoDigitacao.AlfaNum
        Me.txtAtivo.ToolTipText = ""
        '
        'FrmItemInfraestrutura
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(535, 255)
        Me.MinimumSize = New System.Drawing.Size(551, 258)
        Me.Name = "FrmItemInfraestrutura"
        Me.pnlRodape.ResumeLayout(False)
        Me.pnlForm.ResumeLayout(False)
        Me.pnlForm.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prOk As PRInfraStr.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents txtDescrItem As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents cboTpItem As PRInfraStr.Controls.Gerais.prCombo
    Friend WithEvents cboTpProvaItem As PRInfraStr.Controls.Gerais.prCombo
    Friend WithEvents chkCategItemE As System.Windows.Forms.CheckBox
    Friend WithEvents chkCategItemD As System.Windows.Forms.CheckBox
    Friend WithEvents chkCategItemB As System.Windows.Forms.CheckBox
    Friend WithEvents chkCategItemC As System.Windows.Forms.CheckBox
    Friend WithEvents chkCategItemA As System.Windows.Forms.CheckBox
    Friend WithEvents lblCategAplic As System.Windows.Forms.Label
    Friend WithEvents txtAtivo As PRInfraStr.Controls.Gerais.prMask
End Class
