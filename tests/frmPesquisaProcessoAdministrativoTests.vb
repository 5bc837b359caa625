''' <summary>
''' The proceedings search as the host opens it, and the read-only view it opens.
''' </summary>
Public Class frmPesquisaProcessoAdministrativoTests
    Inherits Ambiente

    Private ReadOnly oForm As frmPesquisaProcessoAdministrativo

    Public Sub New()
        ' Here too the form is obtained through the host menu, and the cast fails if that menu
        ' entry yields another form type.
        oForm = DirectCast(oGeral.MenuClicado("mnuProcessoAdministrativo"), frmPesquisaProcessoAdministrativo)
        oGeral.ShowForm(oForm, False)
    End Sub

    <Fact>
    Public Sub ListaOsProcessosEOsCriteriosFiltram()
        ' The rows come in opening-date order, and the code column shows year/number without zero
        ' padding: 2025/000007 appears as 2025/7.
        Assert.Equal({"2024/12", "2025/7", "2025/21"}, Coluna(oForm.prLista, "CodProcesso"))
        Assert.Equal({"101/2024", "15/2025", "33/2025"}, Coluna(oForm.prLista, "Portaria"))
        Assert.Equal({"10/03/2024", "02/06/2025", "15/09/2025"}, Coluna(oForm.prLista, "DataAbertura"))
        Assert.Equal({"ANA PAULA FERREIRA", "ROBERTO ALVES NUNES", "CARLOS EDUARDO LIMA"}, Coluna(oForm.prLista, "Corregedor"))

        ' Searching "2025" keeps both 2025 proceedings, 2025/7 and 2025/21.
        oForm.prCodProcesso.Text = "2025"
        Clicar(oForm, "btnLocalizar")
        Assert.Equal({"2025/7", "2025/21"}, Coluna(oForm.prLista, "CodProcesso"))

        ' prCodProcesso still holds "2025", so the criteria combine, and portaria 33 narrows the
        ' result to 2025/21.
        oForm.txtNroPortaria.Text = "33"
        Clicar(oForm, "btnLocalizar")
        Assert.Equal({"2025/21"}, Coluna(oForm.prLista, "CodProcesso"))

        ' Nº Portaria is still 33, so no row matches. With the list empty, Editar must stay
        ' disabled.
        oForm.prCodProcesso.Text = "2024000012"
        Clicar(oForm, "btnLocalizar")
        Assert.Equal(0, oForm.prLista.ContaItens)
        Assert.False(oForm.prLista.ItemMenu("btnEditar").Enabled)
    End Sub

    <Fact>
    Public Sub IncluirEEditarAbremOFormularioEAListaMostraOQueFoiSalvo()
        ' The handler is registered before the click that opens the edit form, and it runs when
        ' that form appears.
        AoAbrir(Of frmProcessoAdmNovo)(
            Sub(f)
                f.txtNroPortaria.Text = "111"
                Clicar(f.prOK, "btnOK")
            End Sub)
        Selecionar(oForm.prLista, 0)
        Clicar(oForm.prLista, "btnEditar")
        ' Editing row 0 (2024/12) changes portaria 101 to 111, and the list must show the saved
        ' value 111/2024.
        Assert.Equal({"111/2024", "15/2025", "33/2025"}, Coluna(oForm.prLista, "Portaria"))

        AoAbrir(Of frmProcessoAdmNovo)(
            Sub(f)
                ' The padded "2023/000001" is expected in the list as "2023/1", sorted before the
                ' others.
                f.prCodProcesso.Text = "2023/000001"
                f.prDataAbertura.Text = "05/05/2023"
                f.txtNroPortaria.Text = "9"
                f.txtAnoPortaria.Text = "2023"
                frmProcessoAdmNovoTests.EscolherCredenciado("CENTRO")
                ' A credenciado is added before OK, because saving without any is refused with "O
                ' campo Credenciados deve ser informado.".
                f.prLista.ItemMenu("btnNovo").PerformClick()
                Clicar(f.prOK, "btnOK")
            End Sub)
        Clicar(oForm.prLista, "btnNovo")
        Assert.Equal({"2023/1", "2024/12", "2025/7", "2025/21"}, Coluna(oForm.prLista, "CodProcesso"))
    End Sub

    <Fact>
    Public Sub DetalhesAbreOProcessoSomenteLeituraComSeusCredenciados()
        Selecionar(oForm.prLista, 1)
        Clicar(oForm.prLista, "btnDetalhes")

        ' Single throws unless exactly one read-only view is open.
        Dim oConsulta As frmProcessoAdmConsulta = Application.OpenForms.OfType(Of frmProcessoAdmConsulta).Single
        ' TextMask shows the padded form 2025/000007, while the list showed 2025/7.
        Assert.Equal("2025/000007", oConsulta.prCodProcesso.TextMask)
        Assert.Equal("02/06/2025", oConsulta.prDataAbertura.TextMask)
        Assert.Equal({"15", "2025", "1234562025", "ROBERTO ALVES NUNES"}, {oConsulta.txtNroPortaria.Text, oConsulta.txtAnoPortaria.Text, oConsulta.txtNroProtocolo.Text, oConsulta.txtCorregedor.Text})
        ' The tipo protocolo text is read from the first inner ComboBox of the composite control.
        Assert.Equal("NOTA TÉCNICA", oConsulta.cboTipoProtocolo.Controls.OfType(Of ComboBox).First.Text)
        Assert.Equal({"CFC0002"}, Coluna(oConsulta.prLista, "Codigo"))
        Assert.Equal({"CFC CENTRO"}, Coluna(oConsulta.prLista, "Credenciado"))
        Assert.True(oConsulta.prCodProcesso.ReadOnly)
    End Sub

    <Fact>
    Public Sub AbrirDetalhesProcAdmPeloNumeroMostraEmpresaEPessoa()
        ' Internal number 1 is proceeding 2024/000012. It has both a company credenciado (CFC0001)
        ' and a person (23456789).
        oGeral.AbrirDetalhesProcAdm(1)

        Dim oConsulta As frmProcessoAdmConsulta = Application.OpenForms.OfType(Of frmProcessoAdmConsulta).Single
        Assert.Equal("2024/000012", oConsulta.prCodProcesso.TextMask)
        Assert.Equal("PROTOCOLO", oConsulta.cboTipoProtocolo.Controls.OfType(Of ComboBox).First.Text)
        Assert.Equal({"CFC0001", "23456789"}, Coluna(oConsulta.prLista, "Codigo"))
        Assert.Equal({"AUTO ESCOLA PIONEIRA", "JOÃO CARLOS MENDES"}, Coluna(oConsulta.prLista, "Credenciado"))
    End Sub

End Class
