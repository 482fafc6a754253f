''' <summary>
''' Checks the infrastructure item list opened from mnuItensInfraestrutura, then
''' FrmItemInfraestrutura in new, details and edit modes, then deletion. Form steps and message box
''' answers are queued before Executa, which clicks the list buttons that open those windows. The
''' base answers them strictly in queue order. Outside new mode, this form's title carries the
''' record number in brackets.
''' </summary>
Public Class ItensInfraestruturaTestes
    Inherits Tela

    <Fact>
    Public Sub ListaMostraDominiosTextoCortadoESemNumeroInterno()
        Executa(
            Sub()
                Dim lista = AbreDoMenu(Of ALTAFEN.FrmItemInfraestruturaLista)("mnuItensInfraestrutura").dtgLista
                ' Domain columns show their labels rather than stored codes.
                Assert.Equal("Provas Teóricas", Celula(lista, 0, "tpProvaItem"))
                Assert.Equal("CFC", Celula(lista, 0, "tpItem"))
                ' Here the cut falls after 50 characters ("...computadores i" ends at 50), not 30
                ' as in the fault list, and "..." is appended.
                Assert.Equal("Sala de exame teórico com câmeras e computadores i...", Celula(lista, 0, "txtDescrItem"))
                Assert.Equal("Veículo", Celula(lista, 1, "tpItem"))
                Assert.Equal("Ativo", Celula(lista, 1, "tpSituacao"))
                ' ServidorDeTestes sets TeltalixLogado to False for the run, and with that setting
                ' the internal number column is absent from the grid.
                Assert.False(Grade(lista).Columns.Contains("nroIntItem"))
            End Sub)
    End Sub

    <Fact>
    Public Sub NovoItemValidaNaOrdemESalva()
        ' Five OK clicks are made: each of the first four raises one validation box, answered by
        ' the four Responde steps below, and the fifth saves.
        Quando(Of ALTAFEN.FrmItemInfraestrutura)(
            Sub(f)
                Assert.Equal("Novo Item de Infraestrutura", f.Text)
                Clica(f, "btnOK")
                f.txtDescrItem.Text = "Cones de sinalização"
                Clica(f, "btnOK")
                f.cboTpProvaItem.Value = 2
                Clica(f, "btnOK")
                f.cboTpItem.Value = 2
                Clica(f, "btnOK")
                f.chkCategItemC.Checked = True
                f.chkCategItemA.Checked = True
                Clica(f, "btnOK")
            End Sub)
        For i As Integer = 1 To 4
            Responde()
        Next
        Executa(
            Sub()
                Dim lista = AbreDoMenu(Of ALTAFEN.FrmItemInfraestruturaLista)("mnuItensInfraestrutura").dtgLista
                Clica(lista, "mnuPRLObjNovo")
                ' Description, proof type, origin type and category are validated in this order,
                ' the same order in which the step fills them.
                Assert.Equal({"Descrição deve ser informada.", "Tipo da prova deve ser informado.", "Tipo de origem deve ser informado.", "Categoria deve ser informada."}, Mensagens.ToArray())
                Dim novo As Integer = lista.ContaItens - 1
                Assert.Equal(novo, lista.LinhaSelecionada)
                Assert.Equal("Cones de sinalização", Celula(lista, novo, "txtDescrItem"))
                Assert.Equal("Provas Práticas", Celula(lista, novo, "tpProvaItem"))
                ' Value 2 of cboTpProvaItem shows as Provas Práticas and value 2 of cboTpItem as
                ' Veículo.
                Assert.Equal("Veículo", Celula(lista, novo, "tpItem"))
                ' C was checked before A, yet the stored value is "AC", so the letters are saved
                ' alphabetically.
                Assert.Equal("AC", Celula(lista, novo, "txtCategItem"))
            End Sub)
    End Sub

    <Fact>
    Public Sub DetalhesMostraOItemSomenteLeitura()
        Executa(
            Sub()
                Dim lista = AbreDoMenu(Of ALTAFEN.FrmItemInfraestruturaLista)("mnuItensInfraestrutura").dtgLista
                lista.SelecionarLinha(1)
                Clica(lista, "mnuPRLObjDetalhes")
                Dim f = Application.OpenForms.OfType(Of ALTAFEN.FrmItemInfraestrutura).Single()
                ' Row 1 is record 2, and in details mode the title carries that number in
                ' brackets.
                Assert.Equal("Detalhes do Item de Infraestrutura [2]", f.Text)
                Assert.Equal("Provas Práticas", f.cboTpProvaItem.Text)
                Assert.True(f.chkCategItemB.Checked)
                Assert.False(f.chkCategItemA.Checked)
                Assert.True(f.txtDescrItem.ReadOnly)
                ' OK is disabled in details mode, so nothing can be saved from it.
                Assert.False(Controle(Of Button)(f, "btnOK").Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub EditarSalvaEAtualizaALinha()
        Quando(Of ALTAFEN.FrmItemInfraestrutura)(
            Sub(f)
                Assert.Equal("Editar Item de Infraestrutura [3]", f.Text)
                ' Value 1 of cboTpItem appears as CFC in the row below.
                f.cboTpItem.Value = 1
                Clica(f, "btnOK")
            End Sub)
        Executa(
            Sub()
                Dim lista = AbreDoMenu(Of ALTAFEN.FrmItemInfraestruturaLista)("mnuItensInfraestrutura").dtgLista
                lista.SelecionarLinha(2)
                Clica(lista, "mnuPRLObjEditar")
                Assert.Equal("CFC", Celula(lista, 2, "tpItem"))
                ' No category box is touched, so row 2 keeps its stored A.
                Assert.Equal("A", Celula(lista, 2, "txtCategItem"))
            End Sub)
    End Sub

    <Fact>
    Public Sub ExcluirInativaALinhaEBloqueiaEditarEExcluir()
        ' This Yes answers the delete confirmation that ExcluiPrimeiraLinha triggers and checks.
        Responde(DialogResult.Yes)
        Executa(
            Sub()
                Dim lista = AbreDoMenu(Of ALTAFEN.FrmItemInfraestruturaLista)("mnuItensInfraestrutura").dtgLista
                ExcluiPrimeiraLinha(lista, "Deseja excluir Item de Infraestrutura?")
            End Sub)
    End Sub
End Class
