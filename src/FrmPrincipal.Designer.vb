<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPrincipal
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mnuPrincipal = New System.Windows.Forms.MenuStrip
        Me.mnuNormas = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFaltas = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuItensInfraestrutura = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEquipamentos = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuProvasPraticasEletronicas = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPrincipal.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnuPrincipal
        '
        Me.mnuPrincipal.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNormas, Me.mnuFaltas, Me.mnuItensInfraestrutura, Me.mnuEquipamentos, Me.mnuProvasPraticasEletronicas})
        Me.mnuPrincipal.Name = "mnuPrincipal"
        Me.mnuNormas.Name = "mnuNormas"
        Me.mnuNormas.Text = "Normas"
        Me.mnuFaltas.Name = "mnuFaltas"
        Me.mnuFaltas.Text = "Faltas"
        Me.mnuItensInfraestrutura.Name = "mnuItensInfraestrutura"
        Me.mnuItensInfraestrutura.Text = "Itens de Infraestrutura"
        Me.mnuEquipamentos.Name = "mnuEquipamentos"
        Me.mnuEquipamentos.Text = "Equipamentos"
        Me.mnuProvasPraticasEletronicas.Name = "mnuProvasPraticasEletronicas"
        Me.mnuProvasPraticasEletronicas.Text = "Provas Práticas Eletrônicas"
        '
        'FrmPrincipal
        '
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.mnuPrincipal)
        Me.MainMenuStrip = Me.mnuPrincipal
        Me.Name = "FrmPrincipal"
        Me.Text = "ALTAFEN"
        Me.mnuPrincipal.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mnuPrincipal As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuNormas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFaltas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuItensInfraestrutura As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEquipamentos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuProvasPraticasEletronicas As System.Windows.Forms.ToolStripMenuItem
End Class
