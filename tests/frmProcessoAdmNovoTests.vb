Imports PRCAFLIB.CafProcessoAdministrativoWS

''' <summary>
''' frmProcessoAdmNovo, new and edit, answered as a user would, against the service stand-in.
''' </summary>
Public Class frmProcessoAdmNovoTests
    Inherits Ambiente

    ''' <summary>
    ''' A new client is built on each call, from the library's binding and the endpoint named
    ''' "CafProcessoAdministrativo", and session data is applied to it before it is returned.
    ''' </summary>
    Private Shared Function Cliente() As CafProcessoAdministrativoRNImplClient
        Dim oClient As New CafProcessoAdministrativoRNImplClient(PRCAFLIB.CCafGen.GetBind(), PRCAFLIB.CCafGen.GetEndpointAddress("CafProcessoAdministrativo"))
        PRCAFLIB.CCafGen.gSubSetaDadosSessao(oClient)
        Return oClient
    End Function

    Friend Shared Function Consulta(ByVal iNumero As Integer) As processoAdministrativoED
        ' The Specified flag is set together with the number, since the serializer omits a value
        ' type whose Specified flag is False. For a number that does not exist, the test at the
        ' end of CadaValidacaoAvisaENaoSalva expects Nothing.
        Return Cliente().consulta(New processoAdministrativoED With {.nroIntProcessoAdm = iNumero, .nroIntProcessoAdmSpecified = True})
    End Function

    Private Shared Function Credenciados(ByVal oProcAdmED As processoAdministrativoED) As String()
        ' A company is listed by codClienteKgid200. When that is Nothing, If falls back to
        ' document/UF, for example "34567890/RJ".
        Return oProcAdmED.credenciadoCafLista.Select(Function(c) If(c.codClienteKgid200, c.docIdentKgid205 & "/" & c.ufDocIdentKgid205)).ToArray
    End Function

    ''' <summary>
    ''' Answers the next credenciado search: looks for sNome and takes the first found.
    ''' </summary>
    Friend Shared Sub EscolherCredenciado(ByVal sNome As String)
        ' This fills the first TextBox, searches, picks index 0 and confirms. First throws if the
        ' search form has no TextBox or ListBox, and SelectedIndex = 0 throws on an empty result.
        AoAbrir(Of PRCAFLIB.frmPesquisaCredenciado)(
            Sub(p)
                Todos(p).OfType(Of TextBox).First.Text = sNome
                Clicar(p, "btnLocalizar")
                Todos(p).OfType(Of ListBox).First.SelectedIndex = 0
                Clicar(p, "btnOK")
            End Sub)
    End Sub

    <Fact>
    Public Sub NovoProcesso_ComEmpresaEPessoaDaPesquisaESalvoComInclui()
        ' The same object is passed to CarregarForm later, and the form fills it on save, so
        ' nroIntProcessoAdm can be read afterwards.
        Dim oProcAdmED As New processoAdministrativoED
        AoAbrir(Of frmProcessoAdmNovo)(
            Sub(f)
                f.prCodProcesso.Text = "2025/000099"
                f.prDataAbertura.Text = "01/12/2025"
                f.txtNroPortaria.Text = "77"
                f.txtAnoPortaria.Text = "2025"
                f.cboTipoProtocolo.Value = "1"
                f.txtNroProtocolo.Text = "6543210987654"
                f.cboCorregedor.Value = 3
                ' Each answer is registered before the btnNovo click that opens the search. The
                ' order of these pairs is the order of the credenciados in the list.
                EscolherCredenciado("pioneira")
                f.prLista.ItemMenu("btnNovo").PerformClick()
                EscolherCredenciado("MARIANA")
                f.prLista.ItemMenu("btnNovo").PerformClick()
                Clicar(f.prOK, "btnOK")
            End Sub)

        ' With "I" the form opens for inclusion; True means OK saved the record.
        Assert.True(New frmProcessoAdmNovo().CarregarForm(oProcAdmED, "I"))
        Assert.Equal({"Processo Administrativo incluído com sucesso!"}, Mensagens)
        ' The stored proceedings take numbers 1 to 3, so this one is assigned 4.
        Assert.Equal(4, oProcAdmED.nroIntProcessoAdm)

        Dim oSalvo As processoAdministrativoED = Consulta(4)
        ' "2025/000099" is stored as year 2025 and sequence 99, which drops the leading zeros.
        Assert.Equal({2025, 99, 77, 2025}, {oSalvo.anoNroProcManual, oSalvo.seqCodProcManual, oSalvo.nroPortaria, oSalvo.anoPortaria})
        Assert.Equal(New Date(2025, 12, 1), oSalvo.dthAbertura)
        Assert.Equal(1, oSalvo.codGddTipoProtocolo)
        Assert.Equal(6543210987654, oSalvo.nroProtocolo)
        ' Corregedor value 3 resolves on the server to MARIA JOSÉ SANTOS.
        Assert.Equal("MARIA JOSÉ SANTOS", oSalvo.servidorED.nome)
        ' The company comes first by code and the person second by document/UF, following the
        ' order in which they were added.
        Assert.Equal({"CFC0001", "34567890/RJ"}, Credenciados(oSalvo))
        Assert.Equal("AUTO ESCOLA PIONEIRA", oSalvo.credenciadoCafLista(0).credenciadoGidED.k200NomeAbrev)
    End Sub

    <Fact>
    Public Sub EditarProcesso_MostraOsValoresEGravaComAlteraProcessoAdministrativo()
        ' The record is loaded up front and the same object is handed to CarregarForm, so the save
        ' can be seen on it afterwards.
        Dim oProcAdmED As processoAdministrativoED = Consulta(1)
        Dim aMostrados() As Object = Nothing
        AoAbrir(Of frmProcessoAdmNovo)(
            Sub(f)
                ' The values are captured inside the handler, while the form is still open and
                ' filled from record 1.
                aMostrados = {f.Text, f.prCodProcesso.TextMask, f.prDataAbertura.TextMask, f.txtNroPortaria.Text, f.txtAnoPortaria.Text,
                              f.cboTipoProtocolo.Value, f.txtNroProtocolo.TextMask, f.cboCorregedor.Value, String.Join(";", Coluna(f.prLista, "Credenciado"))}
                ' Row 1 is the person JOÃO CARLOS MENDES, removed after a Yes confirmation.
                Selecionar(f.prLista, 1)
                ResponderMsgBox("Yes")
                f.prLista.ItemMenu("btnExcluir").PerformClick()
                f.txtNroPortaria.Text = "202"
                Clicar(f.prOK, "btnOK")
            End Sub)

        Assert.True(New frmProcessoAdmNovo().CarregarForm(oProcAdmED, "A"))
        ' With tipo "1", the stored protocol 1234567890123 is shown masked as "123456-78.90/12-3".
        Assert.Equal(New Object() {"Editar Processo Administrativo", "2024/000012", "10/03/2024", "101", "2024", "1", "123456-78.90/12-3", 1,
                                   "CFC0001 - AUTO ESCOLA PIONEIRA;JOÃO CARLOS MENDES"}, aMostrados)
        Assert.Equal({"Processo Administrativo alterado com sucesso!"}, Mensagens)

        Dim oSalvo As processoAdministrativoED = Consulta(1)
        Assert.Equal(202, oSalvo.nroPortaria)
        Assert.Equal({"CFC0001"}, Credenciados(oSalvo))
        ' Only portaria and the credenciados changed, and the protocol number survives the edit.
        Assert.Equal(1234567890123, oSalvo.nroProtocolo)
        ' The object passed in reflects the saved change.
        Assert.Equal(202, oProcAdmED.nroPortaria)
    End Sub

    <Fact>
    Public Sub EditarProcesso_CorregedorForaDoComboEntraComoItemLivreECancelarMantemORegistro()
        Dim oProcAdmED As processoAdministrativoED = Consulta(2)
        ' Keeps the reference so the check after Cancel can prove the form neither replaced the
        ' object nor changed it.
        Dim oOriginal As processoAdministrativoED = oProcAdmED
        Dim aMostrados() As Object = Nothing
        AoAbrir(Of frmProcessoAdmNovo)(
            Sub(f)
                ' Corregedor 9 is not among the combo's options but is expected as a selectable
                ' free item with its name. With tipo "2" the protocol shows as "123456/2025".
                aMostrados = {f.cboCorregedor.Value, f.cboCorregedor.SelectedItem.nome, f.cboTipoProtocolo.Value, f.txtNroProtocolo.TextMask}
                f.txtNroPortaria.Text = "999"
                ' A tipo with an empty number blocks OK with a warning, and Cancel then closes
                ' without saving.
                f.txtNroProtocolo.Text = ""
                Clicar(f.prOK, "btnOK")
                Clicar(f.prOK, "btnCancelar")
            End Sub)

        ' Cancel returns False. The portaria of 15 and the nested credenciadoGidED must be left
        ' intact on the object and on the server.
        Assert.False(New frmProcessoAdmNovo().CarregarForm(oProcAdmED, "A"))
        Assert.Equal(New Object() {9, "ROBERTO ALVES NUNES", "2", "123456/2025"}, aMostrados)
        Assert.Equal({"Campo Nº Protocolo é obrigatório quando Tipo Protocolo for informado."}, Mensagens)
        Assert.Same(oOriginal, oProcAdmED)
        Assert.Equal(15, oProcAdmED.nroPortaria)
        Assert.NotNull(oProcAdmED.credenciadoCafLista(0).credenciadoGidED)
        Assert.Equal(15, Consulta(2).nroPortaria)
    End Sub

    <Fact>
    Public Sub EditarProcesso_SalvaDepoisDeUmAvisoESemTipoDeProtocoloGravaSemProtocolo()
        AoAbrir(Of frmProcessoAdmNovo)(
            Sub(f)
                ' The first OK is refused for the empty portaria and the form stays open, so the
                ' second OK can still save.
                f.txtNroPortaria.Text = ""
                Clicar(f.prOK, "btnOK")
                f.txtNroPortaria.Text = "101"
                ' ListIndex 0 means no protocol type, which lifts the requirement for a protocol
                ' number.
                f.cboTipoProtocolo.ListIndex = 0
                Clicar(f.prOK, "btnOK")
                Clicar(f.prOK, "btnCancelar")
            End Sub)

        Assert.True(New frmProcessoAdmNovo().CarregarForm(Consulta(1), "A"))
        Assert.Equal({"O campo Nº Portaria deve ser informado.", "Processo Administrativo alterado com sucesso!"}, Mensagens)
        Dim oSalvo As processoAdministrativoED = Consulta(1)
        ' With no type, both fields are stored as 0. CLng puts the tipo into the same Long array
        ' as nroProtocolo.
        Assert.Equal({0L, 0L}, {CLng(oSalvo.codGddTipoProtocolo), oSalvo.nroProtocolo})
    End Sub

    <Fact>
    Public Sub CadaValidacaoAvisaENaoSalva()
        AoAbrir(Of frmProcessoAdmNovo)(
            Sub(f)
                ' Each OK fails on one rule, in the order of the expected messages: empty code, a
                ' two-digit year ("15  000123"), tomorrow's date, 31/02, an empty portaria, no
                ' credenciados, and then tipo "2" with no number.
                Clicar(f.prOK, "btnOK")
                f.prCodProcesso.Text = "15  000123"
                Clicar(f.prOK, "btnOK")
                f.prCodProcesso.Text = "2025/000123"
                f.prDataAbertura.Text = Today.AddDays(1).ToString("dd/MM/yyyy")
                Clicar(f.prOK, "btnOK")
                f.prDataAbertura.Text = "31/02/2025"
                Clicar(f.prOK, "btnOK")
                f.prDataAbertura.Text = "01/02/2025"
                f.txtNroPortaria.Text = ""
                Clicar(f.prOK, "btnOK")
                f.txtNroPortaria.Text = "5"
                Clicar(f.prOK, "btnOK")
                EscolherCredenciado("CENTRO")
                f.prLista.ItemMenu("btnNovo").PerformClick()
                f.cboTipoProtocolo.Value = "2"
                Clicar(f.prOK, "btnOK")
                Clicar(f.prOK, "btnCancelar")
            End Sub)

        Assert.False(New frmProcessoAdmNovo().CarregarForm(New processoAdministrativoED, "I"))
        Assert.Equal({"O campo Cód. Processo deve ser informado.",
                      "O ano do campo Cód. Processo deve possuir 4 dígitos.",
                      "O campo Data Abertura não pode ser posterior à data de hoje.",
                      "O campo Data Abertura deve ser uma data válida.",
                      "O campo Nº Portaria deve ser informado.",
                      "O campo Credenciados deve ser informado.",
                      "Campo Nº Protocolo é obrigatório quando Tipo Protocolo for informado."}, Mensagens)
        ' Since no attempt saved anything, number 4 is still unassigned.
        Assert.Null(Consulta(4))
    End Sub

    <Fact>
    Public Sub TrocarOTipoDeProtocoloDefineMascaraETamanhoELimpaONumero()
        Dim aEstados As New List(Of Object())
        AoAbrir(Of frmProcessoAdmNovo)(
            Sub(f)
                ' Before each change the number is set to "999", so the test shows that switching
                ' the tipo clears it.
                For Each iIndice As Integer In {1, 2, 0}
                    f.txtNroProtocolo.Text = "999"
                    f.cboTipoProtocolo.ListIndex = iIndice
                    aEstados.Add({f.txtNroProtocolo.ComMascara, f.txtNroProtocolo.Mask, f.txtNroProtocolo.MaxLenght, f.txtNroProtocolo.ReadOnly, f.txtNroProtocolo.Text})
                Next
                Clicar(f.prOK, "btnCancelar")
            End Sub)

        ' The return value is discarded; the call only opens the form so the handler runs.
        Call New frmProcessoAdmNovo().CarregarForm(New processoAdministrativoED, "I")
        ' Index 1 uses a 17-character mask, and index 2 an 11-character mask.
        Assert.Equal(New Object() {True, "000000\-00\.00\/00\-0", 17, False, ""}, aEstados(0))
        Assert.Equal(New Object() {True, "000000\/0000", 11, False, ""}, aEstados(1))
        ' Index 0, meaning no tipo, turns the mask off, sets the length to 0 and makes the field
        ' read-only.
        Assert.Equal(New Object() {False, "", 0, True, ""}, aEstados(2))
    End Sub

End Class
