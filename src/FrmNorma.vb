' A Windows form that creates, edits or displays one norm record through a SOAP service client.
' The constructor stores the screen mode and record number, creates the client and fills both
' combos. CarregaForm must then be called to load the record (in any mode but Inclusao), set the
' caption and read-only state, and show the form. Confirming runs Validar, builds a new normaED
' from the controls and calls inclui or altera by mode. The NormaED property exposes the resulting
' record to the caller.
Imports PRInfraStr
Imports PRInfraStr.Util.Enumeradores

Public Class FrmNorma
    Inherits PRInfraStr.MDI.Forms.BaseDadosControle

    Private mTipoTela As PRInfraStr.Util.Enumeradores.TipoTela
    Private mNormaRN As NormaSoapWs.NormaSoapClient
    Private mNormaED As NormaSoapWs.normaED

    Public Sub New()
        ' The parameterless constructor opens the form in Inclusao mode with record number 0.
        Me.New(TipoTela.Inclusao, 0)
    End Sub

    Public ReadOnly Property NormaED As NormaSoapWs.normaED
        Get
            Return mNormaED
        End Get
    End Property

    Public Sub New(ByVal tpTela As TipoTela, ByVal nroIntNorma As Integer)
        ' Esta chamada é exigida pelo Windows Form Designer.
        InitializeComponent()

        Try
            mTipoTela = tpTela
            mNormaRN = PRInfraStr.Servidor.FunServ.CreateObjWebService(GetType(NormaSoapWs.NormaSoapClient), "provas")

            mNormaED = New NormaSoapWs.normaED
            mNormaED.nroIntNorma = nroIntNorma
            ' The proxy's XML serialization omits a value-type field unless its Specified flag is
            ' True, so without this the number would not be sent to consultaSimples.
            mNormaED.nroIntNormaSpecified = True

            ' Starts as Cancel so that closing the form any other way reports Cancel; only a
            ' successful OK handler sets OK.
            DialogResult = Windows.Forms.DialogResult.Cancel

            Modulo.goTrataBD.MontaComboDominio(cboTpNorma, "PPETPNORMA", True, False, PRInfraStr.MDI.GDD.ManutBD.TiposDeOrdenacaoDosDominios.Descricao, PRInfraStr.MDI.GDD.ManutBD.TiposDeClassificacaoDosDominios.Authentic)
            Modulo.goTrataBD.MontaComboDominio(cboTpFalta, "PPETPFALTA", True, True, PRInfraStr.MDI.GDD.ManutBD.TiposDeOrdenacaoDosDominios.Descricao, PRInfraStr.MDI.GDD.ManutBD.TiposDeClassificacaoDosDominios.Authentic)

        Catch ex As Exception
            ' Rewraps the error but keeps the original as the inner exception.
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Sub

    Public Function CarregaForm() As DialogResult
        Try

            If mTipoTela <> TipoTela.Inclusao Then

                ' Replaces the stub, which held only nroIntNorma, with the service result; a
                ' Nothing result is treated as not found.
                mNormaED = mNormaRN.consultaSimples(mNormaED)

                If mNormaED Is Nothing Then
                    Throw New System.Exception("Norma não encontrada.")
                End If

                txtNorma.Text = mNormaED.txtNorma
                cboTpNorma.Value = mNormaED.tpNorma
                txtLei.Text = mNormaED.txtLei
                cboTpFalta.Value = mNormaED.tpFalta
                DadosControle = mNormaED

                ' A tpSituacao of 0 displays as SIM and any other value as NÃO; Inclusao hides
                ' this field instead.
                If mNormaED.tpSituacao = 0 Then
                    txtAtivo.Text = "SIM"
                Else
                    txtAtivo.Text = "NÃO"
                End If


                ' Detalhes makes every input and the OK control read-only; Alteracao leaves them
                ' editable.
                If mTipoTela = Util.Enumeradores.TipoTela.Detalhes Then
                    txtNorma.ReadOnly = True
                    cboTpNorma.ReadOnly = True
                    txtLei.ReadOnly = True
                    cboTpFalta.ReadOnly = True
                    prOk.ReadOnly = True
                    Me.Text = String.Format("Detalhes da Norma [{0}]", mNormaED.nroIntNorma)
                Else
                    Me.Text = String.Format("Editar Norma [{0}]", mNormaED.nroIntNorma)
                End If

            Else
                Me.Text = "Nova Norma"
                txtAtivo.Visible = False
            End If

            PRInfraStr.Util.FunGen.ShowForm(Me, mTipoTela <> TipoTela.Detalhes)

            ' Returns the value DialogResult holds once ShowForm returns: Cancel from the
            ' constructor unless the OK handler set OK.
            Return DialogResult

        Catch ex As System.Exception
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Function

    Private Sub prOk_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles prOk.OKClick
        Try
            If Validar() Then
                ' A new object is filled rather than mNormaED, so the key must be copied
                ' explicitly in Alteracao.
                Dim norma As New NormaSoapWs.normaED

                norma.txtNorma = txtNorma.Text.Trim
                norma.tpNorma = cboTpNorma.Value
                norma.tpNormaSpecified = True
                norma.txtLei = txtLei.Text.Trim
                ' The fault type is sent only when the norm type value is 1; otherwise
                ' tpFaltaSpecified stays False and the field is left out.
                If cboTpNorma.Value = 1 Then
                    norma.tpFalta = cboTpFalta.Value
                    norma.tpFaltaSpecified = True
                End If
                ' Every save sets tpSituacao to 0, so an edit also sets the record to the state
                ' displayed as SIM.
                norma.tpSituacao = 0
                norma.tpSituacaoSpecified = True

                If mTipoTela = TipoTela.Inclusao Then
                    mNormaED = mNormaRN.inclui(norma)
                ElseIf mTipoTela = TipoTela.Alteracao Then
                    norma.nroIntNorma = mNormaED.nroIntNorma
                    norma.nroIntNormaSpecified = True
                    mNormaRN.altera(norma)
                    ' The result of altera is not read; mNormaED becomes the submitted object so
                    ' NormaED reflects the edited values.
                    mNormaED = norma
                End If
                DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            End If
        Catch ex As Exception
            ' On failure the error is reported, the form stays open and DialogResult keeps its
            ' value.
            PRInfraStr.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Stops at the first empty field, shows a message and focuses it; for example, norm type 1
    ''' with an empty fault combo fails at the last check.
    ''' </summary>
    Private Function Validar() As Boolean
        If String.IsNullOrEmpty(txtNorma.Text.Trim()) Then
            MessageBox.Show("Norma deve ser informada.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtNorma.Focus()
            Return False
        End If

        If String.IsNullOrEmpty(cboTpNorma.Text.Trim()) Then
            MessageBox.Show("Tipo da norma deve ser informado.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            cboTpNorma.Focus()
            Return False
        End If

        If String.IsNullOrEmpty(txtLei.Text.Trim()) Then
            MessageBox.Show("Lei deve ser informada.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtLei.Focus()
            Return False
        End If

        If cboTpNorma.Value = 1 Then
            If String.IsNullOrEmpty(cboTpFalta.Text.Trim()) Then
                MessageBox.Show("Tipo da falta deve ser informada.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
                cboTpFalta.Focus()
                Return False
            End If
        End If

        Return True

    End Function

    Private Sub cboTpNorma_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTpNorma.SelectedValueChanged
        Try
            cboTpFalta.SelectedIndex = 0
            ' Any norm type change resets the fault combo to its first entry, and the combo stays
            ' editable only for type 1.
            cboTpFalta.ReadOnly = (cboTpNorma.Value <> 1)
        Catch ex As Exception
            PRInfraStr.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
End Class
