' Stand-in for the maker's framework PRInfraStr, which can't be had: general functions and the
' enumerations that ALTAFEN's forms and designers use.
Namespace PRInfraStr.Util

    Public Module FunGen

        ''' <summary>Shows the error's message, and the innermost cause when it differs.</summary>
        Public Sub TrataErro(ByVal ex As Exception)
            Dim sMensagem As String = ex.Message
            If ex.GetBaseException().Message <> sMensagem Then sMensagem &= vbCrLf & ex.GetBaseException().Message
            MessageBox.Show(sMensagem, "Erro", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Sub

        ''' <summary>Shows a notice, then puts the focus on the control given.</summary>
        Public Sub Aviso(ByVal sMensagem As String, Optional ByVal oControle As Control = Nothing)
            MessageBox.Show(sMensagem, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If oControle IsNot Nothing Then oControle.Focus()
        End Sub

        Public Sub ShowForm(ByVal oForm As Form, Optional ByVal bModal As Boolean = False)
            If bModal Then oForm.ShowDialog() Else oForm.Show()
        End Sub

        Public Sub TrataAjuda(ByVal sTitulo As String)
            MessageBox.Show("Ajuda não disponível para """ & sTitulo & """.", "Ajuda", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Sub

    End Module

End Namespace

Namespace PRInfraStr.Util.Enumeradores

    ' Same values as ALTAFEN.TipoTela, which the forms compare with these.
    Public Enum TipoTela
        Inclusao = 1
        Alteracao = 2
        Detalhes = 3
    End Enum

    Public Enum LarguraBotoes
        Padrao
        Normal
    End Enum

End Namespace

Namespace PRInfraStr.Util.Relatorios

    Public Enum OrientacaoImpressao
        Portrait
        Retrato = Portrait
    End Enum

End Namespace
