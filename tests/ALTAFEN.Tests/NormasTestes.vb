''' <summary>
''' Covers the norm list and FrmNorma the same way as the other screen tests: form steps and message
''' answers are queued first, then Executa clicks the list items that open those windows. It also
''' checks the list's close button. It checks that the internal number column appears only with
''' TeltalixLogado on. It checks how the norm type decides whether the fault type is editable,
''' required and saved.
''' </summary>
Public Class NormasTestes
    Inherits Tela

    <Fact>
    Public Sub ListaMostraDominiosTextoCortadoESemNumeroInterno()
        Executa(
            Sub()
                Dim lista = AbreDoMenu(Of ALTAFEN.FrmNormaLista)("mnuNormas").dtgLista
                ' Row 2 is read below, so at least three rows must exist.
                Assert.True(lista.ContaItens >= 3)
                Assert.Equal("Falta", Celula(lista, 0, "tpNorma"))
                Assert.Equal("Grave", Celula(lista, 0, "tpFalta"))
                ' The text is cut after 50 characters ("...via pública" ends at 50) and "..." is
                ' appended.
                Assert.Equal("Exame de direção veicular realizado em via pública...", Celula(lista, 0, "txtNorma"))
                Assert.Equal("Baliza em vaga demarcada", Celula(lista, 1, "txtNorma"))
                ' Row 2 is an inactive record; the details test opens this same row and expects
                ' NÃO.
                Assert.Equal("Inativo", Celula(lista, 2, "tpSituacao"))
                ' With the run's default TeltalixLogado of False, the internal number column is
                ' absent.
                Assert.False(Grade(lista).Columns.Contains("nroIntNorma"))
            End Sub)
    End Sub

    <Fact>
    Public Sub FecharDaListaFechaAJanela()
        Executa(
            Sub()
                ' btnFechar sits inside the list control, where Clica's recursive search finds it,
                ' and clicking it closes the whole window.
                Clica(AbreDoMenu(Of ALTAFEN.FrmNormaLista)("mnuNormas").dtgLista, "btnFechar")
                Assert.False(Application.OpenForms.OfType(Of ALTAFEN.FrmNormaLista).Any())
            End Sub)
    End Sub

    <Fact>
    Public Sub ComLoginAListaMostraONumeroInterno()
        ' Configura writes the setting into the test config file, which turns the internal number
        ' column on. Finally writes False back even if an assertion fails, so later tests see the
        ' default.
        Configura("TeltalixLogado", "True")
        Try
            Executa(
                Sub()
                    Dim lista = AbreDoMenu(Of ALTAFEN.FrmNormaLista)("mnuNormas").dtgLista
                    ' Row 1 holds internal number 2, the same record the edit test opens as [2].
                    Assert.Equal("2", Celula(lista, 1, "nroIntNorma"))
                End Sub)
        Finally
            Configura("TeltalixLogado", "False")
        End Try
    End Sub

    <Fact>
    Public Sub NovaNormaValidaNaOrdemESalva()
        ' Five OK clicks are made: four raise validation boxes answered below, and the last one
        ' saves.
        Quando(Of ALTAFEN.FrmNorma)(
            Sub(f)
                Clica(f, "btnOK")
                f.txtNorma.Text = "Parar antes da faixa de pedestres"
                Clica(f, "btnOK")
                f.cboTpNorma.Value = 1
                Clica(f, "btnOK")
                f.txtLei.Text = "Lei 9.503/1997, art. 70"
                Clica(f, "btnOK")
                ' With norm type 1 the fault type stays editable and required, which the fourth
                ' message confirms.
                Assert.False(f.cboTpFalta.ReadOnly)
                f.cboTpFalta.Value = 3
                ' Value 3 of cboTpFalta shows as Média in the new row.
                Clica(f, "btnOK")
            End Sub)
        For i As Integer = 1 To 4
            Responde()
        Next
        Executa(
            Sub()
                Dim lista = AbreDoMenu(Of ALTAFEN.FrmNormaLista)("mnuNormas").dtgLista
                Clica(lista, "mnuPRLObjNovo")
                ' The messages follow the field order: norm, norm type, law, fault type.
                Assert.Equal({"Norma deve ser informada.", "Tipo da norma deve ser informado.", "Lei deve ser informada.", "Tipo da falta deve ser informada."}, Mensagens.ToArray())
                Dim nova As Integer = lista.ContaItens - 1
                Assert.Equal(nova, lista.LinhaSelecionada)
                Assert.Equal("Parar antes da faixa de pedestres", Celula(lista, nova, "txtNorma"))
                Assert.Equal("Média", Celula(lista, nova, "tpFalta"))
                Assert.Equal("Ativo", Celula(lista, nova, "tpSituacao"))
            End Sub)
    End Sub

    <Fact>
    Public Sub TipoSemFaltaDeixaTipoDeFaltaSomenteLeituraENaoAEnvia()
        ' No Responde is queued, so any message box here would fail the test as unexpected; with
        ' type 2 an empty fault type must pass validation.
        Quando(Of ALTAFEN.FrmNorma)(
            Sub(f)
                f.txtNorma.Text = "Manter distância do veículo à frente"
                f.cboTpNorma.Value = 2
                ' Type 2, shown as Procedimento below, makes cboTpFalta read-only as soon as it is
                ' chosen, before any save.
                Assert.True(f.cboTpFalta.ReadOnly)
                f.txtLei.Text = "Resolução 1/2026"
                Clica(f, "btnOK")
            End Sub)
        Executa(
            Sub()
                Dim lista = AbreDoMenu(Of ALTAFEN.FrmNormaLista)("mnuNormas").dtgLista
                Clica(lista, "mnuPRLObjNovo")
                Assert.Equal("Manter distância do veículo à frente", Celula(lista, lista.ContaItens - 1, "txtNorma"))
                Assert.Equal("Procedimento", Celula(lista, lista.ContaItens - 1, "tpNorma"))
                ' No fault type is saved for this norm, so the new row's cell is empty.
                Assert.Equal("", Celula(lista, lista.ContaItens - 1, "tpFalta"))
            End Sub)
    End Sub

    <Fact>
    Public Sub DetalhesMostraANormaSomenteLeitura()
        Executa(
            Sub()
                Dim lista = AbreDoMenu(Of ALTAFEN.FrmNormaLista)("mnuNormas").dtgLista
                lista.SelecionarLinha(2)
                Clica(lista, "mnuPRLObjDetalhes")
                Dim f = Application.OpenForms.OfType(Of ALTAFEN.FrmNorma).Single()
                ' Row 2 is record 3, the inactive one, so txtAtivo shows NÃO.
                Assert.Equal("Detalhes da Norma [3]", f.Text)
                Assert.Equal("Portaria 12/2019", f.txtLei.Text)
                Assert.Equal("Procedimento", f.cboTpNorma.Text)
                Assert.Equal("NÃO", f.txtAtivo.Text)
                Assert.True(f.txtNorma.ReadOnly)
                Assert.False(Controle(Of Button)(f, "btnOK").Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub EditarSalvaEAtualizaALinha()
        Quando(Of ALTAFEN.FrmNorma)(
            Sub(f)
                Assert.Equal("Editar Norma [2]", f.Text)
                Assert.Equal("Baliza em vaga demarcada", f.txtNorma.Text)
                f.txtLei.Text = "Resolução 800/2021"
                Clica(f, "btnOK")
            End Sub)
        Executa(
            Sub()
                Dim lista = AbreDoMenu(Of ALTAFEN.FrmNormaLista)("mnuNormas").dtgLista
                lista.SelecionarLinha(1)
                Clica(lista, "mnuPRLObjEditar")
                Assert.Equal("Resolução 800/2021", Celula(lista, 1, "txtLei"))
                ' After the save, the selection stays on the edited row.
                Assert.Equal(1, lista.LinhaSelecionada)
            End Sub)
    End Sub

    <Fact>
    Public Sub ExcluirInativaALinhaEBloqueiaEditarEExcluir()
        Responde(DialogResult.Yes)
        Executa(
            Sub()
                Dim lista = AbreDoMenu(Of ALTAFEN.FrmNormaLista)("mnuNormas").dtgLista
                lista.SelecionarLinha(0)
                ' Excluir is enabled on the active row before deletion. Afterwards only Editar and
                ' Excluir are disabled, and Detalhes stays available for the inactive row.
                Assert.True(lista.getItemMenu("mnuPRLObjExcluir").Enabled)
                ExcluiPrimeiraLinha(lista, "Deseja excluir norma?")
                Assert.True(lista.getItemMenu("mnuPRLObjDetalhes").Enabled)
            End Sub)
    End Sub
End Class
