''' <summary>
''' Window that lists historicoED records in the dtgHistorico grid and closes when the grid's close
''' button is clicked.
''' </summary>
Public Class ProvasPraticasEletronicasHistorico

    Public Sub New(ByVal historicoED As AvaliacaoSoapWs.historicoED())
        MyBase.New()
        Try
            InitializeComponent()
            dtgHistorico.SetTrataBD(goTrataBD)
            dtgHistorico.AddElemento(historicoED)
            dtgHistorico.AjustaTamanhoColunas()
            ' The bracketed part of the title is always the fixed text "RENACH", not a value from
            ' the records.
            Me.Text = String.Format("Histórico Prova Prática Eletrônica [{0}]", "RENACH")
        Catch ex As Exception
            ' Keeps the original exception as InnerException so the caller still sees its stack
            ' trace.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

#Region " EVENTOS DO CONTROLE dtgHistorico "

    Private Sub dtgHistorico_BotaoFecharClick(ByVal sender As Object, ByVal e As PRInfraStr.Controls.Listas.prDataGrid.BotaoFecharClickEventArgs) Handles dtgHistorico.BotaoFecharClick
        Try
            Me.Close()
        Catch oEX As Exception
            ' Errors raised while closing go to FunGen.TrataErro instead of leaving the event
            ' handler.
            PRInfraStr.Util.FunGen.TrataErro(oEX)
        End Try
    End Sub

#End Region

End Class
