<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEquiptoPPE
    Inherits PRInfraStr.Util.Forms.SCA.FrmEquipto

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
        Me.tabPPE = New System.Windows.Forms.TabPage()
        Me.txtURL = New PRInfraStr.Controls.Gerais.prMask()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tabControlEquipto.SuspendLayout()
        Me.tabPPE.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabControlEquipto
        '
        Me.tabControlEquipto.Controls.Add(Me.tabPPE)
        Me.tabControlEquipto.Controls.SetChildIndex(Me.tabPPE, 0)
        '
        'tabPPE
        '
        Me.tabPPE.Controls.Add(Me.txtURL)
        Me.tabPPE.Controls.Add(Me.Label1)
        Me.tabPPE.Location = New System.Drawing.Point(4, 22)
        Me.tabPPE.Name = "tabPPE"
        Me.tabPPE.Size = New System.Drawing.Size(527, 153)
        Me.tabPPE.TabIndex = 1
        Me.tabPPE.Text = "PPE"
        Me.tabPPE.UseVisualStyleBackColor = True
        '
        'txtURL
        '
        Me.txtURL.AcceptsReturn = False
        Me.txtURL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtURL.CaracteresAceitos = ""
        Me.txtURL.CaracteresNaoAceitos = ""
        Me.txtURL.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtURL.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtURL.LabelText = ""
        Me.txtURL.LeftControl = 0
        Me.txtURL.Location = New System.Drawing.Point(46, 12)
        Me.txtURL.Mask = ""
        Me.txtURL.MaxLength = 0
        Me.txtURL.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtURL.Multiline = False
        Me.txtURL.Name = "txtURL"
        Me.txtURL.NoBorderReadOnly = False
        Me.txtURL.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtURL.ReadOnly = False
        Me.txtURL.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtURL.SelTextNoFoco = False
        Me.txtURL.Size = New System.Drawing.Size(432, 20)
        Me.txtURL.SomenteMaiusculas = False
        Me.txtURL.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.Padrao
        Me.txtURL.TabIndex = 1
        Me.txtURL.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtURL.TextMask = ""
        Me.txtURL.Tipo = PRInfraStr.Controls.TipoDigitacao.Todos
        Me.txtURL.ToolTipText = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "URL:"
        '
        'FrmEquiptoPPE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(535, 284)
        Me.Name = "FrmEquiptoPPE"
        Me.Text = "Equipamentos"
        Me.tabControlEquipto.ResumeLayout(False)
        Me.tabPPE.ResumeLayout(False)
        Me.tabPPE.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabPPE As System.Windows.Forms.TabPage
    Friend WithEvents txtURL As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
