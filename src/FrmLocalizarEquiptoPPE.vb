' Routes the inherited equipment search's view, new and edit actions to FrmEquiptoPPE in query,
' insert or edit mode, and searches again when an insert or edit closes with OK.
Imports PRInfraStr.Servidor.Webservices.ScaEquiptoWS
Imports PRInfraStr.Util.Forms
Public Class FrmLocalizarEquiptoPPE
    Inherits SCA.FrmLocalizarEquipto

    Protected Overrides Sub Detalhes()
        Try
            Dim ed As equiptoED = CType(dtgEquiptos.ItemEDSelecionado, equiptoED)
            ' In query mode the dialog result is ignored, so the list is not refreshed.
            Dim frm As New FrmEquiptoPPE(SCA.FrmEquipto.TipoTela.Consulta, ed.nroIntEquip)
            frm.CarregaForm()
        Catch exp As Exception
            ' Rewraps with the same message, keeping the original exception as InnerException.
            Throw New Exception(exp.Message, exp)
        End Try
    End Sub

    Protected Overrides Sub Novo()
        Try
            ' Insert mode gets 0 as the record number instead of a selected row's nroIntEquip.
            Dim frm As New FrmEquiptoPPE(SCA.FrmEquipto.TipoTela.Inclusao, 0)
            If frm.CarregaForm = Windows.Forms.DialogResult.OK Then
                Me.Localizar(False)
            End If
        Catch exp As Exception
            Throw New Exception(exp.Message, exp)
        End Try
    End Sub

    Protected Overrides Sub Editar()
        Try
            Dim ed As equiptoED = CType(dtgEquiptos.ItemEDSelecionado, equiptoED)
            Dim frm As New FrmEquiptoPPE(SCA.FrmEquipto.TipoTela.Edicao, ed.nroIntEquip)
            If frm.CarregaForm() = Windows.Forms.DialogResult.OK Then
                Me.Localizar(False)
            End If
        Catch exp As Exception
            Throw New Exception(exp.Message, exp)
        End Try
    End Sub

End Class
