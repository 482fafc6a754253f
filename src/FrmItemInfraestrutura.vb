' Runs a modal dialog that creates, edits or shows one infrastructure item through a SOAP web
' service. The constructor sets the mode, builds the service client and a record that holds only
' the item number, and fills both combo boxes. CarregaForm must then be called: outside insert
' mode it fetches the record, fills the controls and, in details mode, locks them, then shows the
' form. OK validates the input, builds a new record from the controls and calls inclui or altera,
' keeping the saved record in mItemED for callers to read through ItemInfraEstruturaED after an OK
' result.
Imports PRInfraStr.Util
Imports PRInfraStr.Servidor
Imports ALTAFEN.ItemInfraestruturaSoapWs
Imports System.Windows.Forms

Public Class FrmItemInfraestrutura

    ''' <summary>
    ''' The mode set at construction decides whether CarregaForm queries the service and which
    ''' service call OK makes.
    ''' </summary>
    Private mTipoTela As TipoTela
    Private mItemInfraestruturaRN As ItemInfraestruturaSoapClient
    ''' <summary>
    ''' Starts with only the item number, is replaced by the queried record, and then by the saved
    ''' one.
    ''' </summary>
    Private mItemED As itemInfraestruturaED

    Public Sub New()
        ' Insert mode with item number 0, which is never queried because CarregaForm skips the
        ' lookup in insert mode.
        Me.New(TipoTela.Inclusao, 0)
    End Sub

    Public ReadOnly Property ItemInfraEstruturaED() As ItemInfraestruturaSoapWs.itemInfraestruturaED
        Get
            Return mItemED
        End Get
    End Property

    Public Sub New(ByVal tpTela As TipoTela, ByVal nroIntItem As Integer)

        ' Esta chamada é exigida pelo Windows Form Designer.
        InitializeComponent()

        ' Adicione qualquer inicialização após a chamada InitializeComponent().
        Try
            mTipoTela = tpTela
            mItemInfraestruturaRN = CType(FunServ.CreateObjWebService(GetType(ItemInfraestruturaSoapClient), "provas"), ItemInfraestruturaSoapClient)

            mItemED = New itemInfraestruturaED
            mItemED.nroIntItem = nroIntItem
            ' Without the Specified flag the serializer would leave nroIntItem out of the request.
            mItemED.nroIntItemSpecified = True

            ' Cancel is the default, so closing the dialog any way other than OK reports Cancel.
            Me.DialogResult = DialogResult.Cancel

            cboTpProvaItem.Clear()
            ' Value is later set from and read back as the numeric type code, so these entries
            ' pair labels with codes 1 and 2.
            cboTpProvaItem.AddItem("Provas Teóricas|1", -1)
            cboTpProvaItem.AddItem("Provas Práticas|2", -1)

            cboTpItem.Clear()
            cboTpItem.AddItem("CFC|1", -1)
            cboTpItem.AddItem("Veículo|2", -1)

        Catch ex As Exception
            ' The original exception is kept as the inner exception.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Function CarregaForm() As DialogResult
        Try

            If (mTipoTela <> TipoTela.Inclusao) Then
                ' The service returns the full record, and Nothing means the number does not
                ' exist.
                mItemED = mItemInfraestruturaRN.consultaSimples(mItemED)

                If (mItemED Is Nothing) Then
                    Throw New Exception("Item de Infraestrutura não encontrado.")
                End If

                txtDescrItem.Text = mItemED.txtDescrItem
                cboTpProvaItem.Value = mItemED.tpProvaItem
                cboTpItem.Value = mItemED.tpItem

                ' Categories are stored as one string of letters, so "AC" checks A and C; ToUpper
                ' makes the match ignore case.
                chkCategItemA.Checked = mItemED.txtCategItem.ToUpper.Contains("A")
                chkCategItemB.Checked = mItemED.txtCategItem.ToUpper.Contains("B")
                chkCategItemC.Checked = mItemED.txtCategItem.ToUpper.Contains("C")
                chkCategItemD.Checked = mItemED.txtCategItem.ToUpper.Contains("D")
                chkCategItemE.Checked = mItemED.txtCategItem.ToUpper.Contains("E")

                Me.DadosControle = mItemED


                ' Situation 0 is shown as active and any other value as inactive.
                If (mItemED.tpSituacao = 0) Then
                    txtAtivo.Text = "SIM"
                Else
                    txtAtivo.Text = "NÃO"
                End If


                ' In details mode every input and the OK control become read-only, so nothing can
                ' be saved.
                If mTipoTela = TipoTela.Detalhes Then
                    Me.Text = String.Format("Detalhes do Item de Infraestrutura [{0}]", mItemED.nroIntItem)

                    txtDescrItem.ReadOnly = True
                    cboTpProvaItem.ReadOnly = True
                    cboTpItem.ReadOnly = True

                    chkCategItemA.Enabled = False
                    chkCategItemB.Enabled = False
                    chkCategItemC.Enabled = False
                    chkCategItemD.Enabled = False
                    chkCategItemE.Enabled = False

                    prOk.ReadOnly = True

                Else
                    Me.Text = String.Format("Editar Item de Infraestrutura [{0}]", mItemED.nroIntItem)
                End If

            Else
                Me.Text = "Novo Item de Infraestrutura"
                txtAtivo.Visible = False
            End If

            ' Returns the result set by prOk_OKClick, or the default Cancel.
            FunGen.ShowForm(Me, mTipoTela <> TipoTela.Detalhes)
            Return Me.DialogResult

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Private Sub prOk_OKClick(ByVal sender As Object, ByVal e As EventArgs) Handles prOk.OKClick
        Dim vItemEd As itemInfraestruturaED

        Try
            If Validar() = True Then
                ' A new record is built from the controls, so a failed service call leaves mItemED
                ' unchanged.
                vItemEd = New itemInfraestruturaED
                vItemEd.txtDescrItem = txtDescrItem.Text.Trim
                vItemEd.tpProvaItem = CShort(cboTpProvaItem.Value)
                vItemEd.tpProvaItemSpecified = True

                vItemEd.tpItem = CShort(cboTpItem.Value)
                vItemEd.tpItemSpecified = True

                ' Letters are appended in A to E order, so checking A and D gives "AD".
                If (chkCategItemA.Checked = True) Then
                    vItemEd.txtCategItem = vItemEd.txtCategItem + "A"
                End If

                If (chkCategItemB.Checked = True) Then
                    vItemEd.txtCategItem = vItemEd.txtCategItem + "B"
                End If

                If (chkCategItemC.Checked = True) Then
                    vItemEd.txtCategItem = vItemEd.txtCategItem + "C"
                End If

                If (chkCategItemD.Checked = True) Then
                    vItemEd.txtCategItem = vItemEd.txtCategItem + "D"
                End If

                If (chkCategItemE.Checked = True) Then
                    vItemEd.txtCategItem = vItemEd.txtCategItem + "E"
                End If

                ' Every save sends situation 0, the value CarregaForm shows as active.
                vItemEd.tpSituacao = 0
                vItemEd.tpSituacaoSpecified = True

                If mTipoTela = TipoTela.Inclusao Then
                    ' Keeps the record the service returns.
                    mItemED = mItemInfraestruturaRN.inclui(vItemEd)
                ElseIf mTipoTela = TipoTela.Alteracao Then
                    ' The item number loaded earlier tells the service which item to update;
                    ' because altera returns nothing here, the sent record becomes mItemED.
                    vItemEd.nroIntItem = mItemED.nroIntItem
                    vItemEd.nroIntItemSpecified = True
                    mItemInfraestruturaRN.altera(vItemEd)
                    mItemED = vItemEd
                End If


                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()

            End If
        Catch ex As Exception
            ' Close is skipped on error, so the dialog stays open after the message.
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Checks stop at the first missing value, which gets a message and focus; the result is True
    ''' only with a non-blank description, both combo texts filled and at least one category
    ''' checked.
    ''' </summary>
    Private Function Validar() As Boolean
        If String.IsNullOrEmpty(txtDescrItem.Text.Trim) Then
            MessageBox.Show("Descrição deve ser informada.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtDescrItem.Focus()
            Return False
        End If

        If String.IsNullOrEmpty(cboTpProvaItem.Text.Trim) Then
            MessageBox.Show("Tipo da prova deve ser informado.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            cboTpProvaItem.Focus()
            Return False
        End If

        If String.IsNullOrEmpty(cboTpItem.Text.Trim) Then
            MessageBox.Show("Tipo de origem deve ser informado.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            cboTpItem.Focus()
            Return False
        End If

        If Not (chkCategItemA.Checked Or chkCategItemB.Checked Or chkCategItemC.Checked Or chkCategItemD.Checked Or chkCategItemE.Checked) Then
            MessageBox.Show("Categoria deve ser informada.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            chkCategItemA.Focus()
            Return False
        End If

        Return True
    End Function

End Class
