Imports PRInfraStr.Util

''' <summary>
''' The main window: its menu opens each catalogue and the exams of an inscription.
''' </summary>
Public Class FrmPrincipal

    ''' <summary>
    ''' Each menu handler follows this pattern: the form is opened through FunGen.ShowForm, and any
    ''' exception, from building the form or from a service call, goes to FunGen.TrataErro instead
    ''' of escaping the event.
    ''' </summary>
    Private Sub mnuNormas_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuNormas.Click
        Try
            FunGen.ShowForm(New FrmNormaLista)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub mnuFaltas_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuFaltas.Click
        Try
            FunGen.ShowForm(New FrmFaltaLista)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub mnuItensInfraestrutura_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuItensInfraestrutura.Click
        Try
            FunGen.ShowForm(New FrmItemInfraestruturaLista)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub mnuEquipamentos_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuEquipamentos.Click
        Try
            FunGen.ShowForm(New FrmLocalizarEquiptoPPE)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub mnuProvasPraticasEletronicas_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuProvasPraticasEletronicas.Click
        Try
            ' InputBox gives an empty string when the user cancels, so after Trim a cancel and a
            ' blank entry both end the handler here.
            Dim sInscricao As String = InputBox("Número de inscrição:", "Provas Práticas Eletrônicas").Trim
            If sInscricao = "" Then Exit Sub

            Dim oAvaliacao As New AvaliacaoSoapWs.avaliacaoED
            ' CLng throws on text that is not a number, such as 12a; the Catch below hands that to
            ' TrataErro like any other failure.
            oAvaliacao.nroIntInscricao = CLng(sInscricao)
            ' For an optional value field like this one, the XML serializer sends the value only
            ' when its Specified flag is True, so without this line the inscription number would
            ' be left out of the request.
            oAvaliacao.nroIntInscricaoSpecified = True
            Dim oPPERN As AvaliacaoSoapWs.AvaliacaoSoapClient = PRInfraStr.Servidor.FunServ.CreateObjWebService(GetType(AvaliacaoSoapWs.AvaliacaoSoapClient), "provas")
            Dim vAvaliacoes() As AvaliacaoSoapWs.avaliacaoED = oPPERN.listaDetalhe(oAvaliacao)

            If vAvaliacoes Is Nothing OrElse vAvaliacoes.Length = 0 Then
                FunGen.Aviso(String.Format("Nenhuma prova encontrada para a inscrição {0}.", sInscricao))
            Else
                FunGen.ShowForm(New ProvasPraticasEletronicas(vAvaliacoes, True))
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

End Class
