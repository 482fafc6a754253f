''' <summary>
''' Drives the fault screens through Tela's UI thread: the list opened from mnuFaltas, then FrmFalta
''' in new, details and edit modes, then deletion. Form steps and message box answers are queued
''' with Quando and Responde before Executa runs. The base applies them strictly in queue order as
''' windows open, and Executa's list clicks are what open those windows. Every message box text
''' lands in Mensagens, so validation order is asserted as a sequence; a box that no step waits for
''' fails the test.
''' </summary>
Public Class FaltasTestes
    Inherits Tela

    <Fact>
    Public Sub ListaMostraDominiosEDescricoesCortadas()
        Executa(
            Sub()
                Dim lista = AbreDoMenu(Of ALTAFEN.FrmFaltaLista)("mnuFaltas").dtgFaltas
                ' Domain columns show labels rather than stored codes, so tpFalta, tpEtapa and
                ' tpSituacao are compared as text.
                Assert.Equal("Eliminatória", Celula(lista, 0, "tpFalta"))
                Assert.Equal("Baliza", Celula(lista, 0, "tpEtapa"))
                ' The description is cut after 30 characters ("Desobedecer à sinalização sema" is
                ' 30 counting spaces) and "..." is appended; row 1's 23-character text below shows
                ' whole.
                Assert.Equal("Desobedecer à sinalização sema...", Celula(lista, 0, "txtDescrFalta"))
                Assert.Equal("Não sinalizar a manobra", Celula(lista, 1, "txtDescrFalta"))
                Assert.Equal("Ativo", Celula(lista, 1, "tpSituacao"))
            End Sub)
    End Sub

    <Fact>
    Public Sub NovaFaltaValidaNaOrdemDaTelaESalvaAsCategoriasEmOrdem()
        ' Queued first, this step waits for FrmFalta. Each of its first six OK clicks raises one
        ' validation box, answered in turn by the six Responde steps below, so each field is
        ' filled only after its own message.
        Quando(Of ALTAFEN.FrmFalta)(
            Sub(f)
                Clica(f, "btnOK")
                f.txtCodFalta.Text = "412"
                Clica(f, "btnOK")
                f.txtIncisoAlin.Text = "IV, d"
                Clica(f, "btnOK")
                f.txtDescrFalta.Text = "Avançar sobre o meio-fio"
                Clica(f, "btnOK")
                f.cboTpFalta.Value = 4
                Clica(f, "btnOK")
                f.cboEtapaFalta.Value = 2
                Clica(f, "btnOK")
                f.chkCategAplicE.Checked = True
                f.chkCategAplicB.Checked = True
                ' The seventh click finds every field set and saves without raising a box, since
                ' no seventh answer is queued.
                Clica(f, "btnOK")
            End Sub)
        For i As Integer = 1 To 6
            Responde()
        Next
        Executa(
            Sub()
                Dim lista = AbreDoMenu(Of ALTAFEN.FrmFaltaLista)("mnuFaltas").dtgFaltas
                Clica(lista, "mnuPRLObjNovo")
                ' The six texts must arrive in exactly this order: code, inciso, name, fault type,
                ' stage, category.
                Assert.Equal({"Código deve ser informado.", "Inciso/Alínea deve ser informado.", "Nome da falta deve ser informado.", "Tipo da Falta deve ser informado.", "Etapa deve ser informada.", "Categoria deve ser informada."}, Mensagens.ToArray())
                ' The new record is appended as the last row and left selected.
                Dim nova As Integer = lista.ContaItens - 1
                Assert.Equal(nova, lista.LinhaSelecionada)
                ' E was checked before B, yet the stored value reads "BE", so the letters are
                ' saved in alphabetical order, not click order.
                Assert.Equal("BE", Celula(lista, nova, "txtCategAplic"))
                ' Value 4 of cboTpFalta shows as Leve and value 2 of cboEtapaFalta as Percurso.
                Assert.Equal("Leve", Celula(lista, nova, "tpFalta"))
                Assert.Equal("Percurso", Celula(lista, nova, "tpEtapa"))
            End Sub)
    End Sub

    <Fact>
    Public Sub DetalhesMarcaAsCategoriasGuardadasSomenteLeitura()
        Executa(
            Sub()
                Dim lista = AbreDoMenu(Of ALTAFEN.FrmFaltaLista)("mnuFaltas").dtgFaltas
                lista.SelecionarLinha(1)
                Clica(lista, "mnuPRLObjDetalhes")
                ' Single also fails the test if more than one FrmFalta is open.
                Dim f = Application.OpenForms.OfType(Of ALTAFEN.FrmFalta).Single()
                Assert.Equal("Detalhes Falta", f.Text)
                Assert.Equal("205", f.txtCodFalta.Text)
                ' Only B is stored for row 1, and the box is disabled so stored categories can't
                ' be changed in details mode.
                Assert.Equal({False, True, False, False, False}, {f.chkCategAplicA.Checked, f.chkCategAplicB.Checked, f.chkCategAplicC.Checked, f.chkCategAplicD.Checked, f.chkCategAplicE.Checked})
                Assert.False(f.chkCategAplicB.Enabled)
                Assert.True(f.txtDescrFalta.ReadOnly)
                Assert.Equal("SIM", f.txtAtivo.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub EditarSalvaPelaChaveEAtualizaALinha()
        ' Queued before Executa, this step waits for the FrmFalta that the Editar click on row 2
        ' opens, whose internal number is 3.
        Quando(Of ALTAFEN.FrmFalta)(
            Sub(f)
                Assert.Equal("Editar Falta", f.Text)
                Assert.Equal("3", f.txtNroIntFalta.Text)
                ' Only D is checked here, so the "AD" expected below means A was already stored
                ' for this record and is kept.
                f.chkCategAplicD.Checked = True
                f.txtDescrFalta.Text = "Apoiar o pé no chão durante o percurso"
                Clica(f, "btnOK")
            End Sub)
        Executa(
            Sub()
                Dim lista = AbreDoMenu(Of ALTAFEN.FrmFaltaLista)("mnuFaltas").dtgFaltas
                lista.SelecionarLinha(2)
                Clica(lista, "mnuPRLObjEditar")
                Assert.Equal("AD", Celula(lista, 2, "txtCategAplic"))
                Assert.Equal("Apoiar o pé no chão durante o ...", Celula(lista, 2, "txtDescrFalta"))
                ' The internal number is still 3, so the save updated the same record by its key
                ' instead of adding one.
                Assert.Equal("3", Celula(lista, 2, "nroIntFalta"))
            End Sub)
    End Sub

    <Fact>
    Public Sub ExcluirInativaALinhaEBloqueiaEditarEExcluir()
        ' This Yes answers the delete confirmation that ExcluiPrimeiraLinha triggers and then
        ' checks by its text.
        Responde(DialogResult.Yes)
        Executa(
            Sub()
                Dim lista = AbreDoMenu(Of ALTAFEN.FrmFaltaLista)("mnuFaltas").dtgFaltas
                ExcluiPrimeiraLinha(lista, "Deseja excluir Falta?")
            End Sub)
    End Sub
End Class
