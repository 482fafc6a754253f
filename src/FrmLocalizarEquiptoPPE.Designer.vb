<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLocalizarEquiptoPPE
    Inherits PRInfraStr.Util.Forms.SCA.FrmLocalizarEquipto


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

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.dtgEquiptos.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtgEquiptos
        '
        Me.dtgEquiptos.Controls.SetChildIndex(Me.chkInativos, 0)
        Me.dtgEquiptos.Controls.SetChildIndex(Me.txtIMEI, 0)
        Me.dtgEquiptos.Controls.SetChildIndex(Me.txtDescricao, 0)
        Me.dtgEquiptos.Controls.SetChildIndex(Me.txtCliente, 0)
        Me.dtgEquiptos.Controls.SetChildIndex(Me.cmbTipoConsulta, 0)
        '
        'FrmLocalizarEquiptoPPE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(628, 382)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "FrmLocalizarEquiptoPPE"
        Me.dtgEquiptos.ResumeLayout(False)
        Me.dtgEquiptos.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
