' A Windows Forms dialog that creates, edits or shows one "falta" record kept by a SOAP web
' service. The constructor stores the screen mode and the record key, builds the service client
' and fills the two domain combos. CarregaForm must then be called: outside insert mode it fetches
' the record, fills the controls and locks them in Detalhes mode, then shows the form. On OK,
' prOk_OKClick runs Validar, builds a new record from the controls and sends it with inclui or
' altera, leaving the saved record in mFaltaED for the caller to read through FaltaED.
Imports PRInfraStr.Servidor.FunServ
Imports PRInfraStr.Util.FunGen

Public Class FrmFalta

    ''' <summary>
    ''' The mode decides whether CarregaForm queries the service, whether the controls are locked,
    ''' and which service call OK makes.
    ''' </summary>
    Private mTipoTela As TipoTela
    Private mFaltaRN As FaltaSoapWs.FaltaSoapClient
    ''' <summary>
    ''' Holds only the key until CarregaForm runs, then the record returned by consultaSimples or by
    ''' the save.
    ''' </summary>
    Private mFaltaED As FaltaSoapWs.faltaED

    Public Sub New()

        ' Opens in insert mode with key 0; insert mode never sends the key.
        MyClass.New(TipoTela.Inclusao, 0)

    End Sub
    ''' <summary>
    ''' After an insert this is the record returned by inclui, after an edit the record built from
    ''' the controls, otherwise the loaded record.
    ''' </summary>
    Public ReadOnly Property FaltaED() As FaltaSoapWs.faltaED
        Get
            Return mFaltaED
        End Get
    End Property
    Public Sub New(ByVal tpTela As TipoTela, ByVal nroIntFalta As Integer)

        ' This call is required by the designer.

        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Try

            mTipoTela = tpTela
            mFaltaRN = CreateObjWebService(GetType(FaltaSoapWs.FaltaSoapClient), "provas")
            mFaltaED = New FaltaSoapWs.faltaED
            mFaltaED.nroIntFalta = nroIntFalta
            ' Generated SOAP proxies leave out a value-type member whose Specified flag is False,
            ' so each value sent is paired with its flag.
            mFaltaED.nroIntFaltaSpecified = True
            ' Cancel is the default, so only a completed save in prOk_OKClick changes the result
            ' to OK.
            Me.DialogResult = Windows.Forms.DialogResult.Cancel

            goTrataBD.MontaComboDominio(cboTpFalta, "PPETPFALTA", True, False, PRInfraStr.MDI.GDD.ManutBD.TiposDeOrdenacaoDosDominios.Descricao, PRInfraStr.MDI.GDD.ManutBD.TiposDeClassificacaoDosDominios.Crescente)
            goTrataBD.MontaComboDominio(cboEtapaFalta, "PPETPETAPAFALTA", True, False, PRInfraStr.MDI.GDD.ManutBD.TiposDeOrdenacaoDosDominios.Descricao, PRInfraStr.MDI.GDD.ManutBD.TiposDeClassificacaoDosDominios.Crescente)

        Catch ex As Exception
            ' The original exception is kept as InnerException.
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub
    Public Function CarregaForm() As DialogResult


        Try

            ' Insert mode skips the lookup; edit and details fetch by the key set in the
            ' constructor.
            If mTipoTela <> TipoTela.Inclusao Then

                mFaltaED = mFaltaRN.consultaSimples(mFaltaED)

                ' No record for the key raises an error to the caller before the form is shown.
                If mFaltaED Is Nothing Then
                    Throw New Exception("Falta não encontrada.")
                End If

                Me.txtNroIntFalta.Text = mFaltaED.nroIntFalta
                Me.txtCodFalta.Text = mFaltaED.codFalta
                Me.txtIncisoAlin.Text = mFaltaED.txtIncisoAlin
                Me.txtDescrFalta.Text = mFaltaED.txtDescrFalta
                Me.txtDescrCarac.Text = mFaltaED.txtDescrCarac
                Me.txtObs.Text = mFaltaED.txtObs
                Me.cboTpFalta.Value = mFaltaED.tpFalta
                Me.cboEtapaFalta.Value = mFaltaED.tpEtapa
                ' Categories are stored as letters in one string, and each box is checked if its
                ' letter appears anywhere, ignoring case; "ac" checks A and C.
                Me.chkCategAplicA.Checked = mFaltaED.txtCategAplic.ToUpper.Contains("A")
                Me.chkCategAplicB.Checked = mFaltaED.txtCategAplic.ToUpper.Contains("B")
                Me.chkCategAplicC.Checked = mFaltaED.txtCategAplic.ToUpper.Contains("C")
                Me.chkCategAplicD.Checked = mFaltaED.txtCategAplic.ToUpper.Contains("D")
                Me.chkCategAplicE.Checked = mFaltaED.txtCategAplic.ToUpper.Contains("E")

                Me.DadosControle = mFaltaED

                ' A value of 0 shows SIM and any other value shows NÃO; a save always writes 0.
                If mFaltaED.tpSituacao = 0 Then
                    txtAtivo.Text = "SIM"
                Else
                    txtAtivo.Text = "NÃO"
                End If

                If mTipoTela = TipoTela.Detalhes Then

                    Me.txtCodFalta.ReadOnly = True
                    Me.txtIncisoAlin.ReadOnly = True
                    Me.txtDescrFalta.ReadOnly = True
                    Me.txtDescrCarac.ReadOnly = True
                    Me.txtObs.ReadOnly = True
                    Me.cboTpFalta.ReadOnly = True
                    Me.cboEtapaFalta.ReadOnly = True
                    Me.chkCategAplicA.Enabled = False
                    Me.chkCategAplicB.Enabled = False
                    Me.chkCategAplicC.Enabled = False
                    Me.chkCategAplicD.Enabled = False
                    Me.chkCategAplicE.Enabled = False
                    Me.prOk.ReadOnly = True
                    Me.Text = "Detalhes Falta"

                Else

                    Me.Text = "Editar Falta"

                End If

            Else

                Me.Text = "Nova Falta"
                txtAtivo.Visible = False

            End If

            ShowForm(Me, mTipoTela <> TipoTela.Detalhes)

            Return Me.DialogResult

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Function
    Private Sub prOk_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles prOk.OKClick

        Dim cFaltaED As FaltaSoapWs.faltaED

        Try
            If Validar() Then
                ' A new record is built instead of reusing mFaltaED, so any field not set below is
                ' sent empty.
                cFaltaED = New FaltaSoapWs.faltaED

                'fzer para deixar de ser visivel na grid e no combo, defina como inativo e atribua valor 1 para Cancelado
                If mTipoTela <> TipoTela.Inclusao Then
                    ' Only edits send the key; the text is converted to Integer implicitly.
                    cFaltaED.nroIntFalta = Me.txtNroIntFalta.Text.Trim
                    cFaltaED.nroIntFaltaSpecified = True
                End If

                cFaltaED.codFalta = Me.txtCodFalta.Text.Trim
                cFaltaED.codFaltaSpecified = True

                cFaltaED.txtIncisoAlin = Me.txtIncisoAlin.Text.Trim
                cFaltaED.txtDescrFalta = Me.txtDescrFalta.Text.Trim
                ' A blank characterization is left unset instead of being sent as an empty string.
                If Me.txtDescrCarac.Text.Trim <> "" Then
                    cFaltaED.txtDescrCarac = Me.txtDescrCarac.Text.Trim
                End If
                cFaltaED.txtObs = Me.txtObs.Text
                cFaltaED.tpFalta = Me.cboTpFalta.Value
                cFaltaED.tpFaltaSpecified = True

                cFaltaED.tpEtapa = Me.cboEtapaFalta.Value
                cFaltaED.tpEtapaSpecified = True

                ' Letters are added in A to E order starting from Nothing, so A and C checked
                ' gives "AC"; Validar ensures at least one letter.
                If chkCategAplicA.Checked Then cFaltaED.txtCategAplic &= "A"
                If chkCategAplicB.Checked Then cFaltaED.txtCategAplic &= "B"
                If chkCategAplicC.Checked Then cFaltaED.txtCategAplic &= "C"
                If chkCategAplicD.Checked Then cFaltaED.txtCategAplic &= "D"
                If chkCategAplicE.Checked Then cFaltaED.txtCategAplic &= "E"
                cFaltaED.tpSituacao = 0
                cFaltaED.tpSituacaoSpecified = True

                ' No service call is made in any other mode.
                If mTipoTela = TipoTela.Inclusao Then
                    mFaltaED = mFaltaRN.inclui(cFaltaED)
                ElseIf mTipoTela = TipoTela.Alteracao Then
                    mFaltaRN.altera(cFaltaED)
                    ' The result of altera is not used; the record that was sent becomes the
                    ' current one.
                    mFaltaED = cFaltaED
                End If

                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            End If

        Catch ex As Exception
            ' On failure the error is reported, the form stays open and DialogResult is left
            ' unchanged.
            TrataErro(ex)
        End Try

    End Sub
    ''' <summary>
    ''' Checks run in screen order and stop at the first failure, which shows a message and focuses
    ''' the control at fault; the combos are checked by their displayed text, not by Value.
    ''' </summary>
    Private Function Validar() As Boolean
        If String.IsNullOrEmpty(Me.txtCodFalta.Text.Trim) Then
            MessageBox.Show("Código deve ser informado.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Me.txtCodFalta.Focus()
            Return False
        End If

        If String.IsNullOrEmpty(Me.txtIncisoAlin.Text.Trim) Then
            MessageBox.Show("Inciso/Alínea deve ser informado.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Me.txtIncisoAlin.Focus()
            Return False
        End If

        If String.IsNullOrEmpty(Me.txtDescrFalta.Text.Trim) Then
            MessageBox.Show("Nome da falta deve ser informado.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Me.txtDescrFalta.Focus()
            Return False
        End If

        If String.IsNullOrEmpty(Me.cboTpFalta.Text.Trim) Then
            MessageBox.Show("Tipo da Falta deve ser informado.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Me.cboTpFalta.Focus()
            Return False
        End If

        If String.IsNullOrEmpty(Me.cboEtapaFalta.Text.Trim) Then
            MessageBox.Show("Etapa deve ser informada.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Me.cboEtapaFalta.Focus()
            Return False
        End If

        If Not (chkCategAplicA.Checked Or chkCategAplicB.Checked Or chkCategAplicC.Checked Or chkCategAplicD.Checked Or chkCategAplicE.Checked) Then
            MessageBox.Show("Categoria deve ser informada.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            chkCategAplicA.Focus()
            Return False
        End If

        Return True

    End Function

    Private Sub txtNroIntFalta_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNroIntFalta.TextChanged

    End Sub
End Class
