Imports System.ServiceModel
Imports PRInfraStr.MDI.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProvasPraticasEletronicas
    Inherits PRInfraStr.MDI.Forms.BaseDadosControle

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose. When disposing is False the
            ' call comes from the finalizer, where other managed objects may already be gone. The
            ' field stays Nothing if the designer never created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The Finally block makes sure the base form still releases its own resources even if
            ' disposing the component list throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
    Private components As System.ComponentModel.IContainer

    Friend WithEvents dtgPPEDetalhes As PRInfraStr.Controls.Listas.prDataGrid
    Friend WithEvents prValidacao As PRInfraStr.Controls.Wizards.PRErrorProvider
    Friend WithEvents btReprocessar As PRInfraStr.Controls.Gerais.prButton
    Friend WithEvents btCancela As PRInfraStr.Controls.Gerais.prButton
    Friend WithEvents btFechar As PRInfraStr.Controls.Gerais.prButton
    Friend WithEvents btAjuda As PRInfraStr.Controls.Gerais.prButton
    Friend WithEvents gpbDadosSituacao As System.Windows.Forms.GroupBox
    Friend WithEvents gpbDadosIdentificacao As System.Windows.Forms.GroupBox
    Friend WithEvents txtIdentificacaoTipoProva As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtIdentificacaoRenach As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtIdentificacaoCancelamento As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtIdentificacaoPontos As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtIdentificacaoAvaliacao As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtIdentificacaoExaminador As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents dhIdentificacaoDataProva As PRInfraStr.Controls.Gerais.prDataHora
    Friend WithEvents txtIdentificacaoCategoria As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtSituacaoTextoAvaliacao As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtSituacaoTexto As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents dhSituacaoDataProcessamento As PRInfraStr.Controls.Gerais.prDataHora
    Friend WithEvents txtSituacaoSituacao As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents pnLista As System.Windows.Forms.Panel
    Friend WithEvents pnDados As System.Windows.Forms.Panel
    Friend WithEvents btHistorico As PRInfraStr.Controls.Gerais.prButton
    Friend WithEvents pnAvaliacaoOcorrenciaCancelamento As System.Windows.Forms.Panel
    Friend WithEvents txtAvalOcorrenciaCanc As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents btTextoAvalCanceladaOK As PRInfraStr.Controls.Gerais.prButton
    Friend WithEvents btTextoAvalCanceladaCancelar As PRInfraStr.Controls.Gerais.prButton
    Friend WithEvents txtIdentificacaoNExame As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pnAvaliacaoOcorrenciaRep As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btTextoAvalRepCancelar As PRInfraStr.Controls.Gerais.prButton
    Friend WithEvents btTextoAvalRepOK As PRInfraStr.Controls.Gerais.prButton
    Friend WithEvents txtAvalOcorrenciaProc As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents gbDadosProva As System.Windows.Forms.GroupBox
    Friend WithEvents dhProvaHoraFim As PRInfraStr.Controls.Gerais.prDataHora
    Friend WithEvents dhProvaHoraInicio As PRInfraStr.Controls.Gerais.prDataHora
    Friend WithEvents txtProvaCronPercurso As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtProvaCronBaliza As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtProvaCronometro As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtProvaPlacaProva As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents txtProvaPlacaAgendada As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents dhProvaHoraInicioPercurso As PRInfraStr.Controls.Gerais.prDataHora
    Friend WithEvents dhProvaHoraFimPercurso As PRInfraStr.Controls.Gerais.prDataHora

#Region "Declarações"

    Private mPPERN As AvaliacaoSoapWs.AvaliacaoSoapClient
    ''' <summary>
    ''' This holds the details returned by the evaluation service. It is Nothing until a lookup
    ''' fills it, so check it before indexing.
    ''' </summary>
    Private mPPEDetalhesED() As AvaliacaoSoapWs.avaliacaoED
    Private moTrataBD As PRInfraStr.MDI.GDD.ManutBD
    ''' <summary>
    ''' Shadows hides the base-class member of the same name. Code in BaseDadosControle keeps using
    ''' its own bCancela and never sees this field, so the two flags can disagree.
    ''' </summary>
    Private Shadows bCancela As Boolean


#End Region

End Class
