Imports TELNONIX.CafMotivoCancProcAdmWS

''' <summary>
''' The reasons screen as the host opens it, against the service stand-in.
''' </summary>
Public Class frmMotCancProcessoAdmListaTests
    Inherits Ambiente

    ''' <summary>
    ''' A fresh form is built for each Fact, because xUnit creates a new instance per test, so every
    ''' test starts from the list as it was just after opening.
    ''' </summary>
    Private ReadOnly oForm As frmMotCancProcessoAdmLista

    Public Sub New()
        ' The DirectCast throws InvalidCastException if the menu entry yields any other form type.
        oForm = DirectCast(oGeral.MenuClicado("mnuMotCancProcessoAdmLista"), frmMotCancProcessoAdmLista)
        ' The form is shown here in the constructor, so ListaOsMotivosPorDescricao can assert on
        ' the grid without any further action.
        oGeral.ShowForm(oForm, False)
    End Sub

    ''' <summary>
    ''' Reads the descriptions straight from the service with an empty filter, then sorts them with
    ''' the default string ordering, so persistence is checked apart from what the grid shows.
    ''' </summary>
    Private Shared Function DescricoesNoServidor() As String()
        Return ServicoTests.ClienteMotivos().lista(New motivoCancProcAdmED, New propriedadesLista).Select(Function(m) m.descricao).OrderBy(Function(s) s).ToArray
    End Function

    <Fact>
    Public Sub ListaOsMotivosPorDescricao()
        Assert.Equal({"Arquivamento por falta de provas", "Duplicidade de cadastro", "Erro material na instauração", "Prescrição"}, Coluna(oForm.prLista, "Descricao"))
    End Sub

    <Fact>
    Public Sub IncluiEditaEExcluiPelaListaENoServico()
        ' The answer is registered before the click because the prompt comes up during the click.
        ResponderInputBox("Desistência do denunciante")
        Clicar(oForm.prLista, "btnNovo")
        ' The new description lands at index 1, between "Arquivamento…" and "Duplicidade…", so the
        ' grid re-sorts instead of appending.
        Assert.Equal({"Arquivamento por falta de provas", "Desistência do denunciante", "Duplicidade de cadastro", "Erro material na instauração", "Prescrição"}, Coluna(oForm.prLista, "Descricao"))

        ' Row 2 is "Duplicidade de cadastro"; once renamed to "Cadastro em duplicidade" it moves
        ' to index 1.
        Selecionar(oForm.prLista, 2)
        ResponderInputBox("Cadastro em duplicidade")
        Clicar(oForm.prLista, "btnEditar")
        Assert.Equal({"Arquivamento por falta de provas", "Cadastro em duplicidade", "Desistência do denunciante", "Erro material na instauração", "Prescrição"}, Coluna(oForm.prLista, "Descricao"))

        ' Rows 0 and 4 are "Arquivamento…" and "Prescrição", so one confirmation is expected to
        ' delete a multi-row selection.
        Selecionar(oForm.prLista, 0, 4)
        ResponderMsgBox("Yes")
        Clicar(oForm.prLista, "btnExcluir")
        Assert.Equal({"Cadastro em duplicidade", "Desistência do denunciante", "Erro material na instauração"}, Coluna(oForm.prLista, "Descricao"))
        Assert.Equal({"Cadastro em duplicidade", "Desistência do denunciante", "Erro material na instauração"}, DescricoesNoServidor())
        Assert.Empty(Mensagens)
    End Sub

    <Fact>
    Public Sub DescricaoVaziaAvisaENaoChamaOServico()
        ' Whitespace-only input counts as empty: a warning is expected, and neither the grid nor
        ' the server gains a row.
        ResponderInputBox("   ")
        Clicar(oForm.prLista, "btnNovo")
        Assert.Equal({"O campo Descrição deve ser informado."}, Mensagens)
        Assert.Equal(4, oForm.prLista.ContaItens)
        Assert.Equal(4, DescricoesNoServidor().Length)
    End Sub

    <Fact>
    Public Sub ExcluirRespondidoComNaoMantemOsMotivos()
        Selecionar(oForm.prLista, 0)
        ' Answering No must leave both the grid and the server at four reasons.
        ResponderMsgBox("No")
        Clicar(oForm.prLista, "btnExcluir")
        Assert.Equal(4, oForm.prLista.ContaItens)
        Assert.Equal(4, DescricoesNoServidor().Length)
    End Sub

    <Fact>
    Public Sub EditarEExcluirSoHabilitadosComLinhaSelecionada()
        ' The selection is cleared explicitly so the check does not depend on which row, if any,
        ' the grid selected when it was filled.
        Grade(oForm.prLista).ClearSelection()
        Assert.True(oForm.prLista.ItemMenu("btnNovo").Enabled)
        Assert.False(oForm.prLista.ItemMenu("btnEditar").Enabled)
        ' btnExcluir is looked up among the form's Button controls rather than through ItemMenu.
        Assert.False(Todos(oForm.prLista).OfType(Of Button).First(Function(b) b.Name = "btnExcluir").Enabled)

        Selecionar(oForm.prLista, 1)
        Assert.True(oForm.prLista.ItemMenu("btnEditar").Enabled)
        Assert.True(Todos(oForm.prLista).OfType(Of Button).First(Function(b) b.Name = "btnExcluir").Enabled)
    End Sub

End Class
