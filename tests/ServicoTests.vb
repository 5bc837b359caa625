Imports TELNONIX.CafMotivoCancProcAdmWS
Imports TELNONIX.CafCredenciadoWS

''' <summary>
''' The module's own WCF clients against the service stand-in, and the reasons combo.
''' </summary>
Public Class ServicoTests
    Inherits Ambiente

    Friend Shared Function ClienteMotivos() As CafMotivoCancProcAdmRNImplClient
        Dim oClient As New CafMotivoCancProcAdmRNImplClient(PRCAFLIB.CCafGen.GetBind(), PRCAFLIB.CCafGen.GetEndpointAddress("CafMotivoCancProcAdm"))
        PRCAFLIB.CCafGen.gSubSetaDadosSessao(oClient)
        Return oClient
    End Function

    Private Shared Function ClienteCredenciado() As CafCredenciadoRNImplClient
        Dim oClient As New CafCredenciadoRNImplClient(PRCAFLIB.CCafGen.GetBind(), PRCAFLIB.CCafGen.GetEndpointAddress("CafCredenciado"))
        PRCAFLIB.CCafGen.gSubSetaDadosSessao(oClient)
        Return oClient
    End Function

    ''' <summary>
    ''' An empty filter lists every reason, sorted by descricao in the given direction. A Nothing
    ''' array from the service becomes an empty one, so callers get Length 0 instead of an
    ''' exception.
    ''' </summary>
    Private Shared Function Descricoes(ByVal bCrescente As Boolean) As String()
        Dim oPropriedades As New CafMotivoCancProcAdmWS.propriedadesLista With {.ordenacao = {New CafMotivoCancProcAdmWS.ordem With {.propriedade = "descricao", .crescente = bCrescente}}}
        Dim aMotivos() As motivoCancProcAdmED = ClienteMotivos().lista(New motivoCancProcAdmED, oPropriedades)
        Return If(aMotivos, {}).Select(Function(m) m.descricao).ToArray
    End Function

    ''' <summary>
    ''' Builds a filter that carries only the key. The Specified flag marks the optional number as
    ''' set; the generated proxy does not send it otherwise.
    ''' </summary>
    Private Shared Function Motivo(ByVal iNumero As Integer) As motivoCancProcAdmED
        Return New motivoCancProcAdmED With {.nroIntMotCancProcAdm = iNumero, .nroIntMotCancProcAdmSpecified = True}
    End Function

    <Fact>
    Public Sub Motivos_IncluiListaAlteraEExcluiPeloClienteDoModulo()
        ' The data file is expected to seed four reasons numbered 1 to 4, so the two new ones get
        ' 5 and 6.
        Dim oNovo1 As motivoCancProcAdmED = ClienteMotivos().inclui(New motivoCancProcAdmED With {.descricao = "Abandono do processo"})
        Dim oNovo2 As motivoCancProcAdmED = ClienteMotivos().inclui(New motivoCancProcAdmED With {.descricao = "Reconsideração"})
        Assert.Equal({5, 6}, {oNovo1.nroIntMotCancProcAdm, oNovo2.nroIntMotCancProcAdm})

        ' In ordinal-looking order, "Abandono" sorts ahead of "Arquivamento", and "Reconsideração"
        ' comes last; the descending call must give the exact reverse.
        Assert.Equal({"Abandono do processo", "Arquivamento por falta de provas", "Duplicidade de cadastro", "Erro material na instauração", "Prescrição", "Reconsideração"}, Descricoes(True))
        Assert.Equal({"Reconsideração", "Prescrição", "Erro material na instauração", "Duplicidade de cadastro", "Arquivamento por falta de provas", "Abandono do processo"}, Descricoes(False))

        ' altera sends back the object that inclui returned, so the number 5 goes with it.
        oNovo1.descricao = "Abandono pelo interessado"
        ClienteMotivos().altera(oNovo1)
        Assert.Equal("Abandono pelo interessado", ClienteMotivos().consulta(Motivo(5)).descricao)

        ClienteMotivos().exclui(Motivo(5))
        ' After exclui, consultaSimples is expected to return Nothing rather than raise a fault.
        Assert.Null(ClienteMotivos().consultaSimples(Motivo(5)))

        ' Removing 1 and 6 takes away "Duplicidade de cadastro" and "Reconsideração" along with
        ' the earlier removal of 5. That leaves the three seeded reasons numbered 2 to 4.
        ClienteMotivos().excluiLista({Motivo(1), Motivo(6)})
        Assert.Equal({"Arquivamento por falta de provas", "Erro material na instauração", "Prescrição"}, Descricoes(True))
    End Sub

    <Fact>
    Public Sub Motivos_ListaFiltraPelosCamposInformados()
        ' Only the fields that are filled in act as a filter. An exact descricao is expected to
        ' match just reason 3; Assert.Single fails on zero matches as well as on several.
        Dim aMotivos() As motivoCancProcAdmED = ClienteMotivos().lista(New motivoCancProcAdmED With {.descricao = "Prescrição"}, New CafMotivoCancProcAdmWS.propriedadesLista)
        Assert.Equal(3, Assert.Single(aMotivos).nroIntMotCancProcAdm)
    End Sub

    <Fact>
    Public Sub Motivos_AlterarNumeroInexistenteChegaComoFalhaEOClienteSegueUtil()
        Dim oClient As CafMotivoCancProcAdmRNImplClient = ClienteMotivos()
        ' Number 99 does not exist. The fault text is expected to contain "não encontrado", and a
        ' later listing still finds only the four seeded reasons.
        Dim ex = Assert.Throws(Of ServiceModel.FaultException)(Sub() oClient.altera(New motivoCancProcAdmED With {.descricao = "X", .nroIntMotCancProcAdm = 99, .nroIntMotCancProcAdmSpecified = True}))
        Assert.Contains("não encontrado", ex.Message)
        Assert.Equal(4, Descricoes(True).Length)
    End Sub

    <Fact>
    Public Sub ChamadaSemDadosDeSessaoRecebeAFalha()
        ' Built like ClienteMotivos, but gSubSetaDadosSessao is skipped, so the call goes out
        ' without session data.
        Dim oClient As New CafMotivoCancProcAdmRNImplClient(PRCAFLIB.CCafGen.GetBind(), PRCAFLIB.CCafGen.GetEndpointAddress("CafMotivoCancProcAdm"))
        Dim ex = Assert.Throws(Of ServiceModel.FaultException)(Sub() oClient.consulta(Motivo(1)))
        Assert.Equal("Sessão não informada.", ex.Message)
    End Sub

    <Fact>
    Public Sub Credenciado_ConsultaEmpresaComListasEPessoaPorDocumento()
        ' A search by client code is expected to fill only the company part (credenciadoGidED),
        ' and a search by document and state only the professional part. consultaSimples is
        ' expected to give the company data without its linked lists.
        Dim oEmpresa As credenciadoCafED = ClienteCredenciado().consulta(New credenciadoCafED With {.codClienteKgid200 = "CFC0001"})
        With oEmpresa.credenciadoGidED
            Assert.Equal("AUTO ESCOLA PIONEIRA", .k200NomeAbrev)
            Assert.Equal("SÃO PAULO", .municipioED.nome)
            Assert.Equal(2, .profissionaisVinculados.Length)
            Assert.Equal("INSTRUTOR DE TRÂNSITO", .profissionaisVinculados(0).tipoProfissionalED.atividadeProfissionalED.k208Nome)
            Assert.Equal(20280510, .profissionaisVinculados(0).credenciadoProfissionalED.individuoED.k251SamdValid)
            Assert.Single(.profissionaisDesvinculados)
            Assert.Equal({"ABC1D23", "GHI7J89"}, .veiculosVinculados.Select(Function(v) v.k230Placa).ToArray)
            Assert.Single(.veiculosDesvinculados)
            Assert.Equal(2, .telefoneED.Length)
        End With
        Assert.Null(oEmpresa.credenciadoProfissionalED)

        Dim oPessoa As credenciadoCafED = ClienteCredenciado().consulta(New credenciadoCafED With {.docIdentKgid205 = "23456789", .ufDocIdentKgid205 = "SP"})
        Assert.Null(oPessoa.credenciadoGidED)
        Assert.Equal("JOÃO CARLOS MENDES", oPessoa.credenciadoProfissionalED.k205Nome)
        Assert.Equal(2, oPessoa.tpProfisKgid206)

        Dim oSimples As credenciadoCafED = ClienteCredenciado().consultaSimples(New credenciadoCafED With {.codClienteKgid200 = "CFC0001"})
        Assert.Equal("AUTO ESCOLA PIONEIRA LTDA", oSimples.credenciadoGidED.k200RzSocial)
        Assert.Null(oSimples.credenciadoGidED.profissionaisVinculados)
    End Sub

    <Fact>
    Public Sub Credenciado_ListaOsVinculosDoProcessoEExcluiVinculos()
        ' Linked entries are either companies, identified by codClienteKgid200, or people,
        ' identified by docIdentKgid205; the If picks whichever one is set.
        Dim oFiltro As New credenciadoCafED With {.nroIntProcessoAdm = 1, .nroIntProcessoAdmSpecified = True}
        Dim aVinculos() As credenciadoCafED = ClienteCredenciado().lista(oFiltro, New CafCredenciadoWS.propriedadesLista)
        Assert.Equal({"CFC0001", "23456789"}, aVinculos.Select(Function(v) If(v.codClienteKgid200, v.docIdentKgid205)).ToArray)

        ClienteCredenciado().exclui(aVinculos(0))
        Assert.Single(ClienteCredenciado().lista(oFiltro, New CafCredenciadoWS.propriedadesLista))
        ClienteCredenciado().excluiLista({aVinculos(1)})
        ' Once the last link is removed, lista is expected to return Nothing rather than an empty
        ' array.
        Assert.Null(ClienteCredenciado().lista(oFiltro, New CafCredenciadoWS.propriedadesLista))
    End Sub

    <Fact>
    Public Sub MontarComboMotivo_OrdenaPorDescricaoComOuSemLinhaEmBranco()
        Dim oCombo As New PRD1LibNET.prCombo
        ' With the blank line, index 0 holds an item whose descricao is Nothing. Index 1 holds the
        ' first reason by description, "Arquivamento por falta de provas", whose Value is 2.
        MontarComboMotivoCancelamentoProcessoAdm(oCombo, True)
        oCombo.ListIndex = 0
        Assert.Null(oCombo.SelectedItem.descricao)
        oCombo.ListIndex = 1
        Assert.Equal(2, oCombo.Value)

        ' The same combo is filled again without the blank line. The sorted items are
        ' Arquivamento(0), Duplicidade(1), Erro material(2) and Prescrição(3). If the old items
        ' had stayed, with the blank still at the front, index 3 would be "Erro material", so this
        ' checks that the items are replaced.
        MontarComboMotivoCancelamentoProcessoAdm(oCombo, False)
        oCombo.ListIndex = 3
        Assert.Equal("Prescrição", oCombo.SelectedItem.descricao)
        Assert.Equal(3, oCombo.Value)
        ' Setting Value is expected to select by number: 4 gives "Erro material na instauração".
        oCombo.Value = 4
        Assert.Equal("Erro material na instauração", oCombo.SelectedItem.descricao)
    End Sub

    <Fact>
    Public Sub MontarComboMotivo_SemMotivosNoServicoDeixaOComboVazio()
        Dim oCombo As New PRD1LibNET.prCombo
        ' The first call puts the four reasons into the combo. Once all four are deleted, the call
        ' with the blank line is expected to clear them and add nothing, not even the blank line.
        MontarComboMotivoCancelamentoProcessoAdm(oCombo, False)
        ClienteMotivos().excluiLista({Motivo(1), Motivo(2), Motivo(3), Motivo(4)})

        MontarComboMotivoCancelamentoProcessoAdm(oCombo, True)
        Assert.Empty(oCombo.Controls.OfType(Of ComboBox).First.Items)
    End Sub

End Class
