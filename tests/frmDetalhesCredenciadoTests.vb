''' <summary>
''' frmDetalhesCredenciado and its views, against the service stand-in.
''' </summary>
Public Class frmDetalhesCredenciadoTests
    Inherits Ambiente

    Private Shared Function Abrir(ByVal oCredenED As Object) As frmDetalhesCredenciado
        ' The constructor takes Object. The tests pass credenciadoED from two different service
        ' namespaces, and also credenciadoProfissionalED.
        Dim oForm As New frmDetalhesCredenciado(oCredenED)
        ' Show loads the form. The tests read pnlControl right after this, so the first view is
        ' expected to be in place as soon as the form is shown.
        oForm.Show()
        Return oForm
    End Function

    ''' <summary>
    ''' Clicks the tree node, as the mouse does, and gives the view it shows.
    ''' </summary>
    Private Shared Function ClicarNo(Of T As UserControl)(ByVal oForm As frmDetalhesCredenciado, ByVal sNo As String) As T
        ' OnAfterSelect is protected, so reflection calls it with ByMouse to raise AfterSelect as
        ' a click does. The chosen view is expected to be pnlControl's first control, and the
        ' DirectCast throws on any other type.
        GetType(TreeView).GetMethod("OnAfterSelect", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(oForm.treeMenu, {New TreeViewEventArgs(oForm.treeMenu.Nodes(sNo), TreeViewAction.ByMouse)})
        Return DirectCast(oForm.pnlControl.Controls(0), T)
    End Function

    <Fact>
    Public Sub Empresa_MostraDadosCadastraisEPenalidades()
        Dim oForm As frmDetalhesCredenciado = Abrir(New PRCAFLIB.CafProcessoAdministrativoWS.credenciadoED With {.k200CodCliente = "CFC0001"})
        Dim uc As ucInfCadastrais = DirectCast(oForm.pnlControl.Controls(0), ucInfCadastrais)

        ' Phones are expected to be joined with "; ", and the dates to come out as dd/MM/yyyy
        ' under the pt-BR culture that Ambiente sets.
        Assert.Equal({"CFC0001", "AUTO ESCOLA PIONEIRA LTDA", "AUTO ESCOLA PIONEIRA", "12345, 1500 - SALA 2", "01310-100", "SÃO PAULO", "(11) 32145678; (11) 987650001", "31/12/2027"},
                     {uc.txtCodCreden.Text, uc.txtNome.Text, uc.txtNomeFantasia.Text, uc.txtEndereco.Text, uc.txtCEP.Text, uc.txtCidade.Text, uc.txtTelefones.Text, uc.txtValidade.Text})
        Assert.Equal({"AULA MINISTRADA EM VEÍCULO IRREGULAR", "DOCUMENTAÇÃO DE ALUNO INCOMPLETA"}, Coluna(uc.prlPenalidades, "MotivoPenalidade"))
        Assert.Equal({"12/04/2023 14:30:00", "03/06/2024 09:15:00"}, Coluna(uc.prlPenalidades, "DataHora"))
        ' The empty first value is a penalty without a suspension end date.
        Assert.Equal({"", "31/07/2024"}, Coluna(uc.prlPenalidades, "DataFimSuspensao"))
        Assert.Equal(3, oForm.treeMenu.Nodes.Count)
    End Sub

    <Fact>
    Public Sub Empresa_ProfissionaisEVeiculosVinculadosEDesvinculados()
        ' The same code, given through the FiscalizacaoWS type, is expected to open the same
        ' company.
        Dim oForm As frmDetalhesCredenciado = Abrir(New PRCAFLIB.FiscalizacaoWS.credenciadoED With {.k200CodCliente = "CFC0001"})

        Dim ucProf As ucProfissionais = ClicarNo(Of ucProfissionais)(oForm, "nodoProfissionais")
        Assert.Equal({"LUCAS OLIVEIRA PRADO", "FERNANDA COSTA DIAS"}, Coluna(ucProf.prlProfisVinc, "Nome"))
        Assert.Equal({"12345678/SP", "56789012/SP"}, Coluna(ucProf.prlProfisVinc, "RG"))
        Assert.Equal({"INSTRUTOR DE TRÂNSITO", "DIRETOR DE ENSINO"}, Coluna(ucProf.prlProfisVinc, "Funcao"))
        ' The CNH expiry is expected to show as the raw yyyymmdd number from the service, unlike
        ' DataEncerramento, which is formatted.
        Assert.Equal({"20280510", "20291120"}, Coluna(ucProf.prlProfisVinc, "ValidadeCNH"))
        Assert.Equal({"AB", "B"}, Coluna(ucProf.prlProfisVinc, "Categoria"))
        Assert.Equal({"PEDRO HENRIQUE ROCHA"}, Coluna(ucProf.prlProfisDesvinc, "Nome"))
        Assert.Equal({"30/11/2023"}, Coluna(ucProf.prlProfisDesvinc, "DataEncerramento"))

        Dim ucVeic As ucVeiculos = ClicarNo(Of ucVeiculos)(oForm, "nodoVeiculos")
        Assert.Equal({"ABC1D23", "GHI7J89"}, Coluna(ucVeic.prlVeicVinc, "Placa"))
        Assert.Equal({"DEF4G56"}, Coluna(ucVeic.prlVeicDesvinc, "Placa"))

        ' ClicarNo(Of UserControl) skips the specific cast, so IsType is what checks that the
        ' first view comes back.
        Assert.IsType(Of ucInfCadastrais)(ClicarNo(Of UserControl)(oForm, "nodoInfCadastrais"))
    End Sub

    <Fact>
    Public Sub Pessoa_SemProfissionaisNemVeiculosComSeusDadosEPenalidades()
        Dim oForm As frmDetalhesCredenciado = Abrir(New PRCAFLIB.FiscalizacaoWS.credenciadoProfissionalED With {.k205DocIdent = "23456789", .k205UfDocIdent = "SP"})
        Dim uc As ucInfCadastrais = DirectCast(oForm.pnlControl.Controls(0), ucInfCadastrais)

        ' A person is expected to get only the registration node, with no professionals or
        ' vehicles nodes.
        Assert.Equal({"nodoInfCadastrais"}, oForm.treeMenu.Nodes.Cast(Of TreeNode).Select(Function(n) n.Name).ToArray)
        Assert.Equal({"23456789/SP", "JOÃO CARLOS MENDES", "CAMPINAS", "(19) 987654321", "01/01/2029"},
                     {uc.txtCodCreden.Text, uc.txtNome.Text, uc.txtCidade.Text, uc.txtTelefones.Text, uc.txtValidade.Text})
        Assert.Equal({"AULA FORA DO HORÁRIO AUTORIZADO"}, Coluna(uc.prlPenalidades, "MotivoPenalidade"))
    End Sub

    <Fact>
    Public Sub EmpresaSemProfissionaisMostraListasVazias()
        ' CFC0002 is expected to have no penalties, professionals or vehicles; each list must show
        ' empty rather than fail.
        Dim oForm As frmDetalhesCredenciado = Abrir(New PRCAFLIB.CafProcessoAdministrativoWS.credenciadoED With {.k200CodCliente = "CFC0002"})

        Assert.Equal(0, DirectCast(oForm.pnlControl.Controls(0), ucInfCadastrais).prlPenalidades.ContaItens)
        Dim ucProf As ucProfissionais = ClicarNo(Of ucProfissionais)(oForm, "nodoProfissionais")
        Assert.Equal({0, 0}, {ucProf.prlProfisVinc.ContaItens, ucProf.prlProfisDesvinc.ContaItens})
        Dim ucVeic As ucVeiculos = ClicarNo(Of ucVeiculos)(oForm, "nodoVeiculos")
        Assert.Equal({0, 0}, {ucVeic.prlVeicVinc.ContaItens, ucVeic.prlVeicDesvinc.ContaItens})
    End Sub

    <Fact>
    Public Sub DetalhesDaListaDoProcessoAbreOCredenciadoSelecionado()
        ' Process 1 links the company CFC0001 (row 0) and the person 23456789 (row 1). oLerNome
        ' records the name each details form shows, then closes that form so the click that opened
        ' it can return.
        Dim oProcAdmED As PRCAFLIB.CafProcessoAdministrativoWS.processoAdministrativoED = frmProcessoAdmNovoTests.Consulta(1)
        Dim lNomes As New List(Of String)
        Dim oLerNome As Action(Of frmDetalhesCredenciado) = Sub(d)
                                                               lNomes.Add(DirectCast(d.pnlControl.Controls(0), ucInfCadastrais).txtNome.Text)
                                                               d.Close()
                                                           End Sub
        ' This handler must be registered before CarregarForm, which shows the form as a modal
        ' dialog. Selecting two rows is expected to warn and open nothing, and selecting row 1
        ' alone opens the person. The second AoAbrir is set up before its click, because that
        ' click only returns after oLerNome closes the details form. Cancelar then closes the
        ' form, so CarregarForm returns.
        AoAbrir(Of frmProcessoAdmNovo)(
            Sub(f)
                Selecionar(f.prLista, 0, 1)
                Clicar(f.prLista, "btnDetalhes")
                Selecionar(f.prLista, 1)
                AoAbrir(Of frmDetalhesCredenciado)(oLerNome)
                Clicar(f.prLista, "btnDetalhes")
                Clicar(f.prOK, "btnCancelar")
            End Sub)
        Call New frmProcessoAdmNovo().CarregarForm(oProcAdmED, "A")

        ' This is expected to leave exactly one frmProcessoAdmConsulta open without blocking;
        ' Single throws if there are none or several.
        oGeral.AbrirDetalhesProcAdm(1)
        Dim oConsulta As frmProcessoAdmConsulta = Application.OpenForms.OfType(Of frmProcessoAdmConsulta).Single
        Selecionar(oConsulta.prLista, 0)
        AoAbrir(Of frmDetalhesCredenciado)(oLerNome)
        Clicar(oConsulta.prLista, "btnDetalhes")

        ' Only the two-row selection is expected to warn. Both views are expected to have opened
        ' details: first the person, then the company's registered name.
        Assert.Equal({"Selecione apenas um credenciado."}, Mensagens)
        Assert.Equal({"JOÃO CARLOS MENDES", "AUTO ESCOLA PIONEIRA LTDA"}, lNomes)
    End Sub

End Class
