' Stand-in for the maker's framework PRInfraStr, which can't be had: the search and the record
' forms of the SCA system's equipment, through the SCA equipment service.
Imports PRInfraStr.Controls.Gerais
Imports PRInfraStr.Servidor.Webservices.ScaEquiptoWS

Namespace PRInfraStr.Util.Forms.SCA

    ''' <summary>
    ''' Lists the SCA equipment that fits the criteria; the grid's Novo, Detalhes and Editar call
    ''' the form's own Novo, Detalhes and Editar.
    ''' </summary>
    Public MustInherit Class FrmLocalizarEquipto
        Inherits Form

        Friend Const TIPOS As String = "1=Tablet|2=Câmera"

        ''' <summary>Adds each equipment type of TIPOS to the combo: its name, with its code as the value.</summary>
        Friend Shared Sub AdicionaTipos(ByVal oCombo As prCombo)
            For Each sTipo As String In TIPOS.Split("|"c)
                oCombo.AddItem(sTipo.Split("="c)(1) & "|" & sTipo.Split("="c)(0), -1)
            Next
        End Sub

        Protected Friend WithEvents dtgEquiptos As New PRInfraStr.Controls.Listas.prDataGrid With {.Dock = DockStyle.Fill, .Name = "dtgEquiptos", .BarraCriteriosAtiva = True, .BarraCriteriosAltura = 60, .BotaoExcluirVisible = False, .BotaoRodapeVisible = False}
        Protected Friend WithEvents chkInativos As New CheckBox With {.Text = "Inativos", .Name = "chkInativos", .Location = New Point(420, 32)}
        Protected Friend WithEvents txtIMEI As New prMask With {.LabelText = "IMEI:", .Name = "txtIMEI", .LeftControl = 60, .Location = New Point(5, 5), .Size = New Size(200, 20)}
        Protected Friend WithEvents txtDescricao As New prMask With {.LabelText = "Descrição:", .Name = "txtDescricao", .LeftControl = 60, .Location = New Point(210, 5), .Size = New Size(200, 20)}
        Protected Friend WithEvents txtCliente As New prMask With {.LabelText = "Cliente:", .Name = "txtCliente", .LeftControl = 60, .Location = New Point(5, 32), .Size = New Size(200, 20)}
        Protected Friend WithEvents cmbTipoConsulta As New prCombo With {.LabelText = "Tipo:", .Name = "cmbTipoConsulta", .ValueCol = 1, .LeftControl = 60, .Location = New Point(210, 32), .Size = New Size(200, 21)}
        Private WithEvents btnLocalizar As New Button With {.Text = "Localizar", .Name = "btnLocalizar", .Location = New Point(420, 4)}
        Private ReadOnly mScaRN As ScaEquiptoSoapClient

        Public Sub New()
            Text = "Equipamentos"
            Size = New Size(640, 420)
            For Each oColuna As String() In New String()() {New String() {"nroIntEquip", "Nro"}, New String() {"cliente", "Cliente"}, New String() {"descricao", "Descrição"}, New String() {"imei", "IMEI"}, New String() {"modelo", "Modelo"}, New String() {"tipoEquip", "Tipo", TIPOS}, New String() {"inativo", "Situação", "False=Ativo|True=Inativo"}}
                dtgEquiptos.Colunas.Add(New PRInfraStr.Controls.Listas.ColunaED With {.Name = oColuna(0), .DataPropertyName = oColuna(0), .HeaderText = oColuna(1), .Tabela_Dominio = If(oColuna.Length > 2, oColuna(2), "")})
            Next
            cmbTipoConsulta.AddItem("Todos|", -1)
            AdicionaTipos(cmbTipoConsulta)
            cmbTipoConsulta.SelectedIndex = 0
            dtgEquiptos.Controls.AddRange(New Control() {chkInativos, txtIMEI, txtDescricao, txtCliente, cmbTipoConsulta, btnLocalizar})
            Controls.Add(dtgEquiptos)
            mScaRN = PRInfraStr.Servidor.FunServ.CreateObjWebService(GetType(ScaEquiptoSoapClient), "sca")
        End Sub

        Protected MustOverride Sub Novo()
        Protected MustOverride Sub Detalhes()
        Protected MustOverride Sub Editar()

        ''' <summary>Lists the equipment that fits the criteria; bMais keeps the rows already listed.</summary>
        Protected Sub Localizar(ByVal bMais As Boolean)
            If Not bMais Then dtgEquiptos.ListClear()
            Dim oCriterios As New equiptoED With {.imei = txtIMEI.Text.Trim, .descricao = txtDescricao.Text.Trim, .cliente = txtCliente.Text.Trim, .inativo = chkInativos.Checked}
            Dim oTipo As Object = cmbTipoConsulta.Value
            Dim equiptos() As equiptoED = mScaRN.lista(oCriterios)
            If equiptos Is Nothing Then Return
            dtgEquiptos.AddElemento(equiptos.Where(Function(e) String.IsNullOrEmpty(oTipo) OrElse e.tipoEquip = CInt(oTipo)).ToArray())
            dtgEquiptos.AjustaTamanhoColunas()
        End Sub

        Private Sub FrmLocalizarEquipto_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
            btnLocalizar_Click(sender, e)
        End Sub

        Private Sub btnLocalizar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLocalizar.Click
            Try
                Localizar(False)
            Catch ex As Exception
                FunGen.TrataErro(ex)
            End Try
        End Sub

        Private Sub dtgEquiptos_HabilitaItensMenuLista(ByVal sender As Object, ByVal e As EventArgs) Handles dtgEquiptos.HabilitaItensMenuLista
            dtgEquiptos.getItemMenu("mnuPRLObjDetalhes").Enabled = dtgEquiptos.ItemEDSelecionado IsNot Nothing
            dtgEquiptos.getItemMenu("mnuPRLObjEditar").Enabled = dtgEquiptos.ItemEDSelecionado IsNot Nothing
        End Sub

        Private Sub dtgEquiptos_ItemMenuClicado(ByVal sender As Object, ByVal e As PRInfraStr.Controls.Listas.prDataGrid.ItemMenuClicadoEventArgs) Handles dtgEquiptos.ItemMenuClicado
            Try
                Select Case e.sToolName
                    Case "mnuPRLObjNovo"
                        Novo()
                    Case "mnuPRLObjDetalhes"
                        Detalhes()
                    Case "mnuPRLObjEditar"
                        Editar()
                End Select
            Catch ex As Exception
                FunGen.TrataErro(ex)
            End Try
        End Sub
    End Class

    ''' <summary>
    ''' An SCA equipment record. OK runs Valida, saves moEquip to the SCA service, then Inclui or
    ''' Altera by the mode, and closes with OK.
    ''' </summary>
    Public Class FrmEquipto
        Inherits Form

        Public Enum TipoTela
            Consulta
            Inclusao
            Edicao
            Inclui = Inclusao
            Altera = Edicao
        End Enum

        Protected moTipoTela As TipoTela
        Protected moEquip As equiptoED
        Protected Friend WithEvents tabControlEquipto As New TabControl With {.Dock = DockStyle.Fill, .Name = "tabControlEquipto"}
        Private ReadOnly tabSCA As New TabPage("SCA") With {.Name = "tabSCA"}
        Private ReadOnly txtCliente As New prMask With {.LabelText = "Cliente:", .Name = "txtCliente", .LeftControl = 80, .Location = New Point(8, 12), .Size = New Size(430, 20)}
        Private ReadOnly txtDescricao As New prMask With {.LabelText = "Descrição:", .Name = "txtDescricao", .LeftControl = 80, .Location = New Point(8, 38), .Size = New Size(430, 20)}
        Private ReadOnly txtIMEI As New prMask With {.LabelText = "IMEI:", .Name = "txtIMEI", .LeftControl = 80, .Location = New Point(8, 64), .Size = New Size(250, 20)}
        Private ReadOnly txtModelo As New prMask With {.LabelText = "Modelo:", .Name = "txtModelo", .LeftControl = 80, .Location = New Point(8, 90), .Size = New Size(250, 20)}
        Private ReadOnly cmbTipoEquip As New prCombo With {.LabelText = "Tipo:", .Name = "cmbTipoEquip", .ValueCol = 1, .LeftControl = 80, .Location = New Point(8, 116), .Size = New Size(250, 21)}
        Private WithEvents prOk As New prOkCancelarAjuda With {.Name = "prOk", .Dock = DockStyle.Bottom, .Height = 29}
        Private ReadOnly mScaRN As ScaEquiptoSoapClient

        Public Sub New(ByVal eTipoTela As TipoTela, ByVal nroIntEquip As Integer)
            Size = New Size(551, 320)
            StartPosition = FormStartPosition.CenterScreen
            tabSCA.Controls.AddRange(New Control() {txtCliente, txtDescricao, txtIMEI, txtModelo, cmbTipoEquip})
            tabControlEquipto.Controls.Add(tabSCA)
            Controls.Add(tabControlEquipto)
            Controls.Add(prOk)
            FrmLocalizarEquipto.AdicionaTipos(cmbTipoEquip)

            moTipoTela = eTipoTela
            mScaRN = PRInfraStr.Servidor.FunServ.CreateObjWebService(GetType(ScaEquiptoSoapClient), "sca")
            If eTipoTela = TipoTela.Inclusao Then
                moEquip = New equiptoED
            Else
                moEquip = mScaRN.consulta(New equiptoED With {.nroIntEquip = nroIntEquip})
                If moEquip Is Nothing Then Throw New Exception("Equipamento não encontrado.")
            End If
            DialogResult = DialogResult.Cancel
        End Sub

        ''' <summary>Shows moEquip; read-only in Consulta.</summary>
        Protected Overridable Sub MontaTela()
            txtCliente.Text = moEquip.cliente
            txtDescricao.Text = moEquip.descricao
            txtIMEI.Text = moEquip.imei
            txtModelo.Text = moEquip.modelo
            cmbTipoEquip.Value = moEquip.tipoEquip
            If moTipoTela = TipoTela.Inclusao Then
                Text = "Novo Equipamento"
            Else
                Text = String.Format("{0} Equipamento [{1}]", If(moTipoTela = TipoTela.Consulta, "Detalhes", "Editar"), moEquip.nroIntEquip)
            End If
            If moTipoTela = TipoTela.Consulta Then
                For Each oCampo As PRInfraStr.Controls.prBaseText In New PRInfraStr.Controls.prBaseText() {txtCliente, txtDescricao, txtIMEI, txtModelo}
                    oCampo.ReadOnly = True
                Next
                cmbTipoEquip.ReadOnly = True
                prOk.ReadOnly = True
            End If
        End Sub

        Protected Overridable Function Valida() As Boolean
            Return True
        End Function

        Protected Overridable Function Inclui() As Boolean
            Return True
        End Function

        Protected Overridable Function Altera() As Boolean
            Return True
        End Function

        Public Function CarregaForm() As DialogResult
            Return ShowDialog()
        End Function

        Private Sub prOk_OKClick(ByVal sender As Object, ByVal e As EventArgs) Handles prOk.OKClick
            Try
                If Not Valida() Then Return
                moEquip.cliente = txtCliente.Text.Trim
                moEquip.descricao = txtDescricao.Text.Trim
                moEquip.imei = txtIMEI.Text.Trim
                moEquip.modelo = txtModelo.Text.Trim
                moEquip.tipoEquip = CInt(If(cmbTipoEquip.Value, 0))
                If moTipoTela = TipoTela.Inclusao Then
                    moEquip = mScaRN.inclui(moEquip)
                Else
                    mScaRN.altera(moEquip)
                End If
                If If(moTipoTela = TipoTela.Inclui, Inclui(), Altera()) Then
                    DialogResult = DialogResult.OK
                    Close()
                End If
            Catch ex As Exception
                FunGen.TrataErro(ex)
            End Try
        End Sub
    End Class

End Namespace
