Imports PRInfraStr.Controls.Gerais
Imports PRInfraStr.Controls.Listas

Public Class EquipamentosTestes
    Inherits Tela

    ''' <summary>
    ''' Opens the search, finds by IMEI and selects the first row; callers pass IMEIs expected to
    ''' match a single equipment.
    ''' </summary>
    Private Shared Function Localiza(ByVal imei As String) As prDataGrid
        Dim busca = AbreDoMenu(Of ALTAFEN.FrmLocalizarEquiptoPPE)("mnuEquipamentos")
        Controle(Of prMask)(busca, "txtIMEI").Text = imei
        Clica(busca, "btnLocalizar")
        Dim lista = Controle(Of prDataGrid)(busca, "dtgEquiptos")
        lista.SelecionarLinha(0)
        Return lista
    End Function

    ''' <summary>
    ''' Reads the PPE record straight from the service; an empty answer, meaning no record with that
    ''' key, comes back as Nothing.
    ''' </summary>
    Private Shared Function PPE(ByVal nroIntEquipto As Integer) As ALTAFEN.EquipamentoSoapWs.equipamentoED
        Dim cliente As ALTAFEN.EquipamentoSoapWs.EquipamentoSoapClient = PRInfraStr.Servidor.FunServ.CreateObjWebService(GetType(ALTAFEN.EquipamentoSoapWs.EquipamentoSoapClient), "provas")
        ' Without nroIntEquiptoSpecified the serializer leaves the key off the request, Busca gets
        ' no key value and the answer is always empty.
        Return cliente.consulta(New ALTAFEN.EquipamentoSoapWs.equipamentoED With {.nroIntEquipto = nroIntEquipto, .nroIntEquiptoSpecified = True})
    End Function

    <Fact>
    Public Sub LocalizarListaOQueAtendeAosCriterios()
        Executa(
            Sub()
                Dim busca = AbreDoMenu(Of ALTAFEN.FrmLocalizarEquiptoPPE)("mnuEquipamentos")
                Dim lista = Controle(Of prDataGrid)(busca, "dtgEquiptos")
                Controle(Of prMask)(busca, "txtDescricao").Text = "tablet"
                Controle(Of prMask)(busca, "txtCliente").Text = "centro"
                Clica(busca, "btnLocalizar")
                Assert.Equal({"1", "3"}, Enumerable.Range(0, lista.ContaItens).Select(Function(i) Celula(lista, i, "nroIntEquip")).ToArray())
                Controle(Of prMask)(busca, "txtCliente").Text = ""
                Controle(Of prMask)(busca, "txtDescricao").Text = "antigo"
                Clica(busca, "btnLocalizar")
                ' An inactive record is left out unless the criteria ask for inactive ones, so
                ' "antigo" only shows up after the checkbox is set.
                Assert.Equal(0, lista.ContaItens)
                Controle(Of CheckBox)(busca, "chkInativos").Checked = True
                Clica(busca, "btnLocalizar")
                Assert.Equal("Inativo", Celula(lista, 0, "inativo"))
                Controle(Of prMask)(busca, "txtDescricao").Text = ""
                Controle(Of prCombo)(busca, "cmbTipoConsulta").Text = "Câmera"
                Clica(busca, "btnLocalizar")
                Assert.Equal("2", Celula(lista, 0, "nroIntEquip"))
                Assert.Equal(1, lista.ContaItens)
            End Sub)
    End Sub

    <Fact>
    Public Sub NovoExigeAURLESalvaNoSCAENoPPE()
        ' The form's steps are given before Executa opens it: the first OK without a URL must move
        ' to the PPE tab, and the second saves.
        Quando(Of ALTAFEN.FrmEquiptoPPE)(
            Sub(f)
                Assert.Equal("Novo Equipamento", f.Text)
                Controle(Of prMask)(f, "txtCliente").Text = "CFC Leste"
                Controle(Of prMask)(f, "txtDescricao").Text = "Tablet veículo 05"
                Controle(Of prMask)(f, "txtIMEI").Text = "867530900000005"
                Controle(Of prMask)(f, "txtModelo").Text = "TAB-S9"
                Controle(Of prCombo)(f, "cmbTipoEquip").Value = 1
                Clica(f, "btnOK")
                Assert.Same(f.tabPPE, Controle(Of TabControl)(f, "tabControlEquipto").SelectedTab)
                f.txtURL.Text = "http://127.0.0.1/filmagem/equipto5"
                Clica(f, "btnOK")
            End Sub)
        Responde()
        Executa(
            Sub()
                Dim busca = AbreDoMenu(Of ALTAFEN.FrmLocalizarEquiptoPPE)("mnuEquipamentos")
                Clica(Controle(Of prDataGrid)(busca, "dtgEquiptos"), "mnuPRLObjNovo")
                Assert.Equal("URL de Filmagem deve ser informada.", Mensagens.Single())
                Dim lista = Controle(Of prDataGrid)(busca, "dtgEquiptos")
                ' The new key comes from ProximaChave, so the row is found by its IMEI instead of
                ' an assumed id.
                Dim linha As Integer = Enumerable.Range(0, lista.ContaItens).Single(Function(i) Celula(lista, i, "imei") = "867530900000005")
                Dim registro = PPE(CInt(Celula(lista, linha, "nroIntEquip")))
                Assert.Equal("http://127.0.0.1/filmagem/equipto5", registro.urlFilmagem)
                Assert.Equal("CFC Leste", registro.cfc)
                Assert.Equal("TAB-S9", registro.modelo)
                Assert.Equal(1, registro.tipoEquip)
            End Sub)
    End Sub

    <Fact>
    Public Sub DetalhesMostraAURLSomenteLeitura()
        Quando(Of ALTAFEN.FrmEquiptoPPE)(
            Sub(f)
                Assert.Equal("Detalhes Equipamento [1]", f.Text)
                Assert.Equal("http://127.0.0.1/filmagem/equipto1", f.txtURL.Text)
                Assert.True(f.txtURL.ReadOnly)
                Assert.Equal("Tablet veículo 01", Controle(Of prMask)(f, "txtDescricao").Text)
                ' In details mode nothing can be saved, so OK is disabled along with the read-only
                ' URL.
                Assert.False(Controle(Of Button)(f, "btnOK").Enabled)
                Clica(f, "btnCancelar")
            End Sub)
        Executa(Sub() Clica(Localiza("356938035643809"), "mnuPRLObjDetalhes"))
    End Sub

    <Fact>
    Public Sub EditarGravaAURLNovaNoPPE()
        Quando(Of ALTAFEN.FrmEquiptoPPE)(
            Sub(f)
                Assert.Equal("http://127.0.0.1/filmagem/equipto2", f.txtURL.Text)
                Assert.False(f.txtURL.ReadOnly)
                f.txtURL.Text = "http://127.0.0.1/filmagem/equipto2b"
                Clica(f, "btnOK")
            End Sub)
        Executa(Sub() Clica(Localiza("490154203237518"), "mnuPRLObjEditar"))
        ' Read after Executa returns, so it sees the record that cadastra's Grava put in place of
        ' the old one with key 2.
        Assert.Equal("http://127.0.0.1/filmagem/equipto2b", PPE(2).urlFilmagem)
    End Sub

    <Fact>
    Public Sub EditarSemRegistroPPEIncluiOPPE()
        ' Equipment 3 starts with no PPE record; saving the edit must insert one, which Grava does
        ' when no key matches, carrying the SCA description along.
        Assert.Null(PPE(3))
        Quando(Of ALTAFEN.FrmEquiptoPPE)(
            Sub(f)
                Assert.Equal("", f.txtURL.Text)
                f.txtURL.Text = "http://127.0.0.1/filmagem/equipto3"
                Clica(f, "btnOK")
            End Sub)
        Executa(Sub() Clica(Localiza("353918057812345"), "mnuPRLObjEditar"))
        Dim registro = PPE(3)
        Assert.Equal("http://127.0.0.1/filmagem/equipto3", registro.urlFilmagem)
        Assert.Equal("Tablet veículo 03", registro.descricao)
    End Sub
End Class
