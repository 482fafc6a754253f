<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmFalta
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
        Me.txtCodFalta = New PRInfraStr.Controls.Gerais.prMask()
        Me.txtIncisoAlin = New PRInfraStr.Controls.Gerais.prMask()
        Me.cboTpFalta = New PRInfraStr.Controls.Gerais.prCombo()
        Me.cboEtapaFalta = New PRInfraStr.Controls.Gerais.prCombo()
        Me.prOk = New PRInfraStr.Controls.Gerais.prOkCancelarAjuda()
        Me.lblCategAplic = New System.Windows.Forms.Label()
        Me.chkCategAplicA = New System.Windows.Forms.CheckBox()
        Me.chkCategAplicC = New System.Windows.Forms.CheckBox()
        Me.chkCategAplicB = New System.Windows.Forms.CheckBox()
        Me.chkCategAplicD = New System.Windows.Forms.CheckBox()
        Me.chkCategAplicE = New System.Windows.Forms.CheckBox()
        Me.txtDescrFalta = New PRInfraStr.Controls.Gerais.prMask()
        Me.txtDescrCarac = New PRInfraStr.Controls.Gerais.prMask()
        Me.txtObs = New PRInfraStr.Controls.Gerais.prMask()
        Me.txtAtivo = New PRInfraStr.Controls.Gerais.prMask()
        Me.txtNroIntFalta = New PRInfraStr.Controls.Gerais.prMask()
        Me.pnlRodape.SuspendLayout()
        Me.pnlForm.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlRodape
        '
        Me.pnlRodape.Controls.Add(Me.prOk)
        Me.pnlRodape.Location = New System.Drawing.Point(0, 467)
        Me.pnlRodape.Size = New System.Drawing.Size(580, 29)
        '
        'pnlForm
        '
        Me.pnlForm.Controls.Add(Me.txtNroIntFalta)
        Me.pnlForm.Controls.Add(Me.txtAtivo)
        Me.pnlForm.Controls.Add(Me.txtObs)
        Me.pnlForm.Controls.Add(Me.txtDescrCarac)
        Me.pnlForm.Controls.Add(Me.txtDescrFalta)
        Me.pnlForm.Controls.Add(Me.chkCategAplicE)
        Me.pnlForm.Controls.Add(Me.chkCategAplicD)
        Me.pnlForm.Controls.Add(Me.chkCategAplicB)
        Me.pnlForm.Controls.Add(Me.chkCategAplicC)
        Me.pnlForm.Controls.Add(Me.chkCategAplicA)
        Me.pnlForm.Controls.Add(Me.lblCategAplic)
        Me.pnlForm.Controls.Add(Me.cboEtapaFalta)
        Me.pnlForm.Controls.Add(Me.cboTpFalta)
        Me.pnlForm.Controls.Add(Me.txtIncisoAlin)
        Me.pnlForm.Controls.Add(Me.txtCodFalta)
        Me.pnlForm.Size = New System.Drawing.Size(580, 406)
        Me.pnlForm.TabIndex = 0
        '
        'txtCodFalta
        '
        Me.txtCodFalta.AcceptsReturn = False
        Me.txtCodFalta.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCodFalta.CaracteresAceitos = ""
        Me.txtCodFalta.CaracteresNaoAceitos = ""
        Me.txtCodFalta.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtCodFalta.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCodFalta.LabelText = "Código:"
        Me.txtCodFalta.LeftControl = 100
        Me.txtCodFalta.Location = New System.Drawing.Point(13, 13)
        Me.txtCodFalta.Mask = ""
        Me.txtCodFalta.MaxLength = 4
        Me.txtCodFalta.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCodFalta.Multiline = False
        Me.txtCodFalta.Name = "txtCodFalta"
        Me.txtCodFalta.NoBorderReadOnly = True
        Me.txtCodFalta.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCodFalta.ReadOnly = False
        Me.txtCodFalta.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCodFalta.SelTextNoFoco = False
        Me.txtCodFalta.Size = New System.Drawing.Size(200, 20)
        Me.txtCodFalta.SomenteMaiusculas = True
        Me.txtCodFalta.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Inclui
        Me.txtCodFalta.TabIndex = 0
        Me.txtCodFalta.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCodFalta.TextMask = ""
        Me.txtCodFalta.Tipo = PRInfraStr.Controls.TipoDigitacao.Numerico
        Me.txtCodFalta.ToolTipText = ""
        '
        'txtIncisoAlin
        '
        Me.txtIncisoAlin.AcceptsReturn = False
        Me.txtIncisoAlin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtIncisoAlin.CaracteresAceitos = ""
        Me.txtIncisoAlin.CaracteresNaoAceitos = ""
        Me.txtIncisoAlin.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtIncisoAlin.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtIncisoAlin.LabelText = "Inciso/Alínea:"
        Me.txtIncisoAlin.LeftControl = 100
        Me.txtIncisoAlin.Location = New System.Drawing.Point(13, 39)
        Me.txtIncisoAlin.Mask = ""
        Me.txtIncisoAlin.MaxLength = 20
        Me.txtIncisoAlin.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtIncisoAlin.Multiline = False
        Me.txtIncisoAlin.Name = "txtIncisoAlin"
        Me.txtIncisoAlin.NoBorderReadOnly = True
        Me.txtIncisoAlin.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtIncisoAlin.ReadOnly = False
        Me.txtIncisoAlin.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtIncisoAlin.SelTextNoFoco = False
        Me.txtIncisoAlin.Size = New System.Drawing.Size(555, 20)
        Me.txtIncisoAlin.SomenteMaiusculas = False
        Me.txtIncisoAlin.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Inclui
        Me.txtIncisoAlin.TabIndex = 1
        Me.txtIncisoAlin.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtIncisoAlin.TextMask = ""
        Me.txtIncisoAlin.Tipo = PRInfraStr.Controls.TipoDigitacao.Alfanumerico
        Me.txtIncisoAlin.ToolTipText = ""
        '
        'cboTpFalta
        '
        Me.cboTpFalta.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboTpFalta.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboTpFalta.ColDelim = ";"
        Me.cboTpFalta.DisplayMember = ""
        Me.cboTpFalta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTpFalta.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboTpFalta.LabelText = "Tipo:"
        Me.cboTpFalta.LeftControl = 100
        Me.cboTpFalta.Location = New System.Drawing.Point(13, 313)
        Me.cboTpFalta.MaxLength = 0
        Me.cboTpFalta.Name = "cboTpFalta"
        Me.cboTpFalta.NomeChaveHistorico = ""
        Me.cboTpFalta.ReadOnly = False
        Me.cboTpFalta.Size = New System.Drawing.Size(260, 21)
        Me.cboTpFalta.SomenteMaiusculas = False
        Me.cboTpFalta.Sorted = False
        Me.cboTpFalta.TabIndex = 5
        Me.cboTpFalta.Tipo = PRInfraStr.Controls.TipoDigitacao.Alfanumerico
        Me.cboTpFalta.ToolTipText = ""
        Me.cboTpFalta.UsarHistorico = False
        Me.cboTpFalta.ValueCol = 0
        Me.cboTpFalta.ValueMember = ""
        '
        'cboEtapaFalta
        '
        Me.cboEtapaFalta.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboEtapaFalta.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboEtapaFalta.ColDelim = ";"
        Me.cboEtapaFalta.DisplayMember = ""
        Me.cboEtapaFalta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEtapaFalta.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboEtapaFalta.LabelText = "Etapa:"
        Me.cboEtapaFalta.LeftControl = 80
        Me.cboEtapaFalta.Location = New System.Drawing.Point(334, 313)
        Me.cboEtapaFalta.MaxLength = 0
        Me.cboEtapaFalta.Name = "cboEtapaFalta"
        Me.cboEtapaFalta.NomeChaveHistorico = ""
        Me.cboEtapaFalta.ReadOnly = False
        Me.cboEtapaFalta.Size = New System.Drawing.Size(234, 21)
        Me.cboEtapaFalta.SomenteMaiusculas = False
        Me.cboEtapaFalta.Sorted = False
        Me.cboEtapaFalta.TabIndex = 6
        Me.cboEtapaFalta.Tipo = PRInfraStr.Controls.TipoDigitacao.Alfanumerico
        Me.cboEtapaFalta.ToolTipText = ""
        Me.cboEtapaFalta.UsarHistorico = False
        Me.cboEtapaFalta.ValueCol = 0
        Me.cboEtapaFalta.ValueMember = ""
        '
        'prOk
        '
        Me.prOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prOk.BotaoImprimirVisible = False
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.FecharText = "Fechar"
        Me.prOk.LarguraBotoes = PRInfraStr.Util.Enumeradores.LarguraBotoes.Normal
        Me.prOk.Location = New System.Drawing.Point(330, 3)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.Orientacao = PRInfraStr.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Padrao
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(238, 23)
        Me.prOk.TabIndex = 0
        Me.prOk.ToolTipText = ""
        '
        'lblCategAplic
        '
        Me.lblCategAplic.AutoSize = True
        Me.lblCategAplic.Location = New System.Drawing.Point(14, 347)
        Me.lblCategAplic.Name = "lblCategAplic"
        Me.lblCategAplic.Size = New System.Drawing.Size(55, 13)
        Me.lblCategAplic.TabIndex = 7
        Me.lblCategAplic.Text = "Categoria:"
        '
        'chkCategAplicA
        '
        Me.chkCategAplicA.AutoSize = True
        Me.chkCategAplicA.Location = New System.Drawing.Point(114, 345)
        Me.chkCategAplicA.Name = "chkCategAplicA"
        Me.chkCategAplicA.Size = New System.Drawing.Size(33, 17)
        Me.chkCategAplicA.TabIndex = 8
        Me.chkCategAplicA.Text = "A"
        Me.chkCategAplicA.UseVisualStyleBackColor = True
        '
        'chkCategAplicC
        '
        Me.chkCategAplicC.AutoSize = True
        Me.chkCategAplicC.Location = New System.Drawing.Point(212, 345)
        Me.chkCategAplicC.Name = "chkCategAplicC"
        Me.chkCategAplicC.Size = New System.Drawing.Size(33, 17)
        Me.chkCategAplicC.TabIndex = 10
        Me.chkCategAplicC.Text = "C"
        Me.chkCategAplicC.UseVisualStyleBackColor = True
        '
        'chkCategAplicB
        '
        Me.chkCategAplicB.AutoSize = True
        Me.chkCategAplicB.Location = New System.Drawing.Point(163, 345)
        Me.chkCategAplicB.Name = "chkCategAplicB"
        Me.chkCategAplicB.Size = New System.Drawing.Size(33, 17)
        Me.chkCategAplicB.TabIndex = 9
        Me.chkCategAplicB.Text = "B"
        Me.chkCategAplicB.UseVisualStyleBackColor = True
        '
        'chkCategAplicD
        '
        Me.chkCategAplicD.AutoSize = True
        Me.chkCategAplicD.Location = New System.Drawing.Point(261, 345)
        Me.chkCategAplicD.Name = "chkCategAplicD"
        Me.chkCategAplicD.Size = New System.Drawing.Size(34, 17)
        Me.chkCategAplicD.TabIndex = 11
        Me.chkCategAplicD.Text = "D"
        Me.chkCategAplicD.UseVisualStyleBackColor = True
        '
        'chkCategAplicE
        '
        Me.chkCategAplicE.AutoSize = True
        Me.chkCategAplicE.Location = New System.Drawing.Point(311, 345)
        Me.chkCategAplicE.Name = "chkCategAplicE"
        Me.chkCategAplicE.Size = New System.Drawing.Size(33, 17)
        Me.chkCategAplicE.TabIndex = 12
        Me.chkCategAplicE.Text = "E"
        Me.chkCategAplicE.UseVisualStyleBackColor = True
        '
        'txtDescrFalta
        '
        Me.txtDescrFalta.AcceptsReturn = False
        Me.txtDescrFalta.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDescrFalta.CaracteresAceitos = ""
        Me.txtDescrFalta.CaracteresNaoAceitos = ""
        Me.txtDescrFalta.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtDescrFalta.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDescrFalta.LabelText = "Nome da Falta:"
        Me.txtDescrFalta.LeftControl = 100
        Me.txtDescrFalta.Location = New System.Drawing.Point(13, 66)
        Me.txtDescrFalta.Mask = ""
        Me.txtDescrFalta.MaxLength = 600
        Me.txtDescrFalta.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDescrFalta.Multiline = True
        Me.txtDescrFalta.Name = "txtDescrFalta"
        Me.txtDescrFalta.NoBorderReadOnly = True
        Me.txtDescrFalta.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtDescrFalta.ReadOnly = False
        Me.txtDescrFalta.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtDescrFalta.SelTextNoFoco = False
        Me.txtDescrFalta.Size = New System.Drawing.Size(555, 56)
        Me.txtDescrFalta.SomenteMaiusculas = False
        Me.txtDescrFalta.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Inclui
        Me.txtDescrFalta.TabIndex = 2
        Me.txtDescrFalta.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDescrFalta.TextMask = ""
        Me.txtDescrFalta.Tipo = PRInfraStr.Controls.TipoDigitacao.Alfanumerico
        Me.txtDescrFalta.ToolTipText = ""
        '
        'txtDescrCarac
        '
        Me.txtDescrCarac.AcceptsReturn = False
        Me.txtDescrCarac.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDescrCarac.CaracteresAceitos = ""
        Me.txtDescrCarac.CaracteresNaoAceitos = ""
        Me.txtDescrCarac.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtDescrCarac.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDescrCarac.LabelText = "Descrição Caract.:"
        Me.txtDescrCarac.LeftControl = 100
        Me.txtDescrCarac.Location = New System.Drawing.Point(13, 128)
        Me.txtDescrCarac.Mask = ""
        Me.txtDescrCarac.MaxLength = 3000
        Me.txtDescrCarac.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDescrCarac.Multiline = True
        Me.txtDescrCarac.Name = "txtDescrCarac"
        Me.txtDescrCarac.NoBorderReadOnly = True
        Me.txtDescrCarac.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtDescrCarac.ReadOnly = False
        Me.txtDescrCarac.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtDescrCarac.SelTextNoFoco = False
        Me.txtDescrCarac.Size = New System.Drawing.Size(555, 87)
        Me.txtDescrCarac.SomenteMaiusculas = False
        Me.txtDescrCarac.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Inclui
        Me.txtDescrCarac.TabIndex = 3
        Me.txtDescrCarac.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDescrCarac.TextMask = ""
        Me.txtDescrCarac.Tipo = PRInfraStr.Controls.TipoDigitacao.Alfanumerico
        Me.txtDescrCarac.ToolTipText = ""
        '
        'txtObs
        '
        Me.txtObs.AcceptsReturn = False
        Me.txtObs.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtObs.CaracteresAceitos = ""
        Me.txtObs.CaracteresNaoAceitos = ""
        Me.txtObs.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtObs.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtObs.LabelText = "Observação:"
        Me.txtObs.LeftControl = 100
        Me.txtObs.Location = New System.Drawing.Point(13, 221)
        Me.txtObs.Mask = ""
        Me.txtObs.MaxLength = 3000
        Me.txtObs.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtObs.Multiline = True
        Me.txtObs.Name = "txtObs"
        Me.txtObs.NoBorderReadOnly = True
        Me.txtObs.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtObs.ReadOnly = False
        Me.txtObs.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtObs.SelTextNoFoco = False
        Me.txtObs.Size = New System.Drawing.Size(555, 83)
        Me.txtObs.SomenteMaiusculas = False
        Me.txtObs.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Inclui
        Me.txtObs.TabIndex = 4
        Me.txtObs.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtObs.TextMask = ""
        Me.txtObs.Tipo = PRInfraStr.Controls.TipoDigitacao.Alfanumerico
        Me.txtObs.ToolTipText = ""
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
        Me.txtAtivo.LeftControl = 100
        Me.txtAtivo.Location = New System.Drawing.Point(13, 368)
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
        Me.txtAtivo.Size = New System.Drawing.Size(183, 20)
        Me.txtAtivo.SomenteMaiusculas = True
        Me.txtAtivo.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Inclui
        Me.txtAtivo.TabIndex = 14
        Me.txtAtivo.TabStop = False
        Me.txtAtivo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtAtivo.TextMask = ""
        Me.txtAtivo.Tipo = PRInfraStr.Controls.TipoDigitacao.Alfanumerico
        Me.txtAtivo.ToolTipText = ""
        '
        'txtNroIntFalta
        '
        Me.txtNroIntFalta.AcceptsReturn = False
        Me.txtNroIntFalta.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNroIntFalta.CaracteresAceitos = ""
        Me.txtNroIntFalta.CaracteresNaoAceitos = ""
        Me.txtNroIntFalta.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNroIntFalta.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNroIntFalta.LabelText = "NroIntFalta:"
        Me.txtNroIntFalta.LeftControl = 100
        Me.txtNroIntFalta.Location = New System.Drawing.Point(368, 12)
        Me.txtNroIntFalta.Mask = ""
        Me.txtNroIntFalta.MaxLength = 0
        Me.txtNroIntFalta.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNroIntFalta.Multiline = False
        Me.txtNroIntFalta.Name = "txtNroIntFalta"
        Me.txtNroIntFalta.NoBorderReadOnly = True
        Me.txtNroIntFalta.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNroIntFalta.ReadOnly = True
        Me.txtNroIntFalta.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNroIntFalta.SelTextNoFoco = False
        Me.txtNroIntFalta.Size = New System.Drawing.Size(200, 20)
        Me.txtNroIntFalta.SomenteMaiusculas = True
        Me.txtNroIntFalta.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Inclui
        Me.txtNroIntFalta.TabIndex = 15
        Me.txtNroIntFalta.TabStop = False
        Me.txtNroIntFalta.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNroIntFalta.TextMask = ""
        Me.txtNroIntFalta.Tipo = PRInfraStr.Controls.TipoDigitacao.Numerico
        Me.txtNroIntFalta.ToolTipText = ""
        Me.txtNroIntFalta.Visible = False
        '
        'FrmFalta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(580, 496)
        Me.MinimumSize = New System.Drawing.Size(596, 512)
        Me.Name = "FrmFalta"
        Me.Text = "Falta"
        Me.pnlRodape.ResumeLayout(False)
        Me.pnlForm.ResumeLayout(False)
        Me.pnlForm.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtIncisoAlin As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtCodFalta As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents cboEtapaFalta As PRInfraStr.Controls.Gerais.prCombo
    Friend WithEvents cboTpFalta As PRInfraStr.Controls.Gerais.prCombo
    Friend WithEvents prOk As PRInfraStr.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents chkCategAplicD As System.Windows.Forms.CheckBox
    Friend WithEvents chkCategAplicB As System.Windows.Forms.CheckBox
    Friend WithEvents chkCategAplicC As System.Windows.Forms.CheckBox
    Friend WithEvents chkCategAplicA As System.Windows.Forms.CheckBox
    Friend WithEvents lblCategAplic As System.Windows.Forms.Label
    Friend WithEvents chkCategAplicE As System.Windows.Forms.CheckBox
    Friend WithEvents txtDescrFalta As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtDescrCarac As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtObs As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtAtivo As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtNroIntFalta As PRInfraStr.Controls.Gerais.prMask
End Class
