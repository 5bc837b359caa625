' Stand-in for the CAF SOAP services CafMotivoCancProcAdm, CafCredenciado, CafProcessoAdministrativo,
' Fiscalizacao and Profissional: one SOAP 1.1 server on HttpListener. The records live in memory,
' loaded at start from the data file in the records' wire format; each request names its
' operation by its body element and passes arg0/arg1, and each reply wraps its records in
' unqualified "return" elements. A request without the header "sessao", an unknown operation or a
' missing record is answered with a SOAP fault.

Public Class Servidor

    Private Shared ReadOnly SOAP As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Shared ReadOnly LISTAS_ANINHADAS As String() = {"cafPenalidades", "profissionaisDesvinculados", "profissionaisVinculados", "telefoneED", "veiculosDesvinculados", "veiculosVinculados"}

    Private ReadOnly moDados As XElement
    Private ReadOnly moListener As New HttpListener
    Private ReadOnly moTrava As New Object

    Public Sub New(ByVal sArquivoDados As String)
        moDados = XElement.Load(sArquivoDados)
    End Sub

    ''' <summary>
    ''' Serves at sUrlBase (as "http://host:port/") on a background thread.
    ''' </summary>
    Public Sub Iniciar(ByVal sUrlBase As String)
        moListener.Prefixes.Add(sUrlBase)
        moListener.Start()
        Dim oThread As New Threading.Thread(AddressOf Escuta) With {.IsBackground = True}
        oThread.Start()
    End Sub

    Public Sub Parar()
        moListener.Close()
    End Sub

    Private Sub Escuta()
        Do
            Dim oContexto As HttpListenerContext
            Try
                oContexto = moListener.GetContext()
            Catch ex As Exception
                Return
            End Try
            Atende(oContexto)
        Loop
    End Sub

    Private Sub Atende(ByVal oContexto As HttpListenerContext)
        Dim oCorpo As XElement
        Try
            Dim oEnvelope As XElement = XElement.Load(oContexto.Request.InputStream)
            Dim oOperacao As XElement = oEnvelope.Element(SOAP + "Body").Elements.First
            Dim oCabecalho As XElement = oEnvelope.Element(SOAP + "Header")
            If oCabecalho Is Nothing OrElse Not oCabecalho.Elements.Any(Function(e) e.Name.LocalName = "sessao" AndAlso e.Value <> "") Then
                Throw New Exception("Sessão não informada.")
            End If

            Dim aRetorno As List(Of XElement)
            SyncLock moTrava
                aRetorno = Executa(oContexto.Request.Url.Segments.Last, oOperacao).ToList
            End SyncLock
            Dim sNamespace As String = oOperacao.Name.NamespaceName
            oCorpo = New XElement(XName.Get(oOperacao.Name.LocalName & "Response", sNamespace), New XAttribute(XNamespace.Xmlns + "ns2", sNamespace),
                                  aRetorno.Select(Function(r) Ordena(New XElement("return", r.Nodes))))
            oContexto.Response.StatusCode = 200
        Catch ex As Exception
            oCorpo = New XElement(SOAP + "Fault", New XElement("faultcode", "S:Server"), New XElement("faultstring", ex.Message))
            oContexto.Response.StatusCode = 500
        End Try

        Dim aBytes() As Byte = Text.Encoding.UTF8.GetBytes(New XElement(SOAP + "Envelope", New XAttribute(XNamespace.Xmlns + "S", SOAP.NamespaceName), New XElement(SOAP + "Body", oCorpo)).ToString(SaveOptions.DisableFormatting))
        oContexto.Response.ContentType = "text/xml; charset=utf-8"
        oContexto.Response.ContentLength64 = aBytes.Length
        oContexto.Response.OutputStream.Write(aBytes, 0, aBytes.Length)
        oContexto.Response.Close()
    End Sub

    ''' <summary>
    ''' Does the operation and gives the records of its reply.
    ''' </summary>
    Private Function Executa(ByVal sServico As String, ByVal oOperacao As XElement) As IEnumerable(Of XElement)
        Dim oArg0 As XElement = oOperacao.Element("arg0")
        Dim oProcessos As XElement = moDados.Element("processos")

        Select Case sServico & "." & oOperacao.Name.LocalName
            Case "CafMotivoCancProcAdm.inclui"
                Dim oMotivo As XElement = Registro(oArg0, "motivoCancProcAdmED")
                oMotivo.SetElementValue("nroIntMotCancProcAdm", ProximoNumero(Motivos, "nroIntMotCancProcAdm"))
                moDados.Element("motivos").Add(oMotivo)
                Return {oMotivo}
            Case "CafMotivoCancProcAdm.altera"
                Localiza(Motivos, "nroIntMotCancProcAdm", oArg0).ReplaceWith(Registro(oArg0, "motivoCancProcAdmED"))
            Case "CafMotivoCancProcAdm.exclui", "CafMotivoCancProcAdm.excluiLista"
                For Each oMotivo As XElement In oOperacao.Elements("arg0")
                    Localiza(Motivos, "nroIntMotCancProcAdm", oMotivo).Remove()
                Next
            Case "CafMotivoCancProcAdm.consulta", "CafMotivoCancProcAdm.consultaSimples"
                Return Motivos.Where(Function(m) Valor(m, "nroIntMotCancProcAdm") = Valor(oArg0, "nroIntMotCancProcAdm"))
            Case "CafMotivoCancProcAdm.lista"
                Return Lista(Motivos, oArg0, oOperacao.Element("arg1"))

            Case "CafCredenciado.consulta", "CafCredenciado.consultaSimples"
                Dim oCredenciado As XElement = Vincula(oArg0, oOperacao.Name.LocalName = "consulta", "credenciadoCafED")
                Return If(oCredenciado Is Nothing, {}, {oCredenciado})
            Case "CafCredenciado.lista"
                Return oProcessos.Elements.Where(Function(p) Valor(p, "nroIntProcessoAdm") = Valor(oArg0, "nroIntProcessoAdm")) _
                    .Elements("credenciadoCafLista").Select(Function(v) Vincula(v, False, "credenciadoCafED"))
            Case "CafCredenciado.exclui", "CafCredenciado.excluiLista"
                For Each oVinculo As XElement In oOperacao.Elements("arg0")
                    Localiza(oProcessos.Elements.Elements("credenciadoCafLista"), "nroIntCredenciado", oVinculo).Remove()
                Next

            Case "CafProcessoAdministrativo.consulta"
                Return oProcessos.Elements.Where(Function(p) Valor(p, "nroIntProcessoAdm") = Valor(oArg0, "nroIntProcessoAdm")).Select(AddressOf Processo)
            Case "CafProcessoAdministrativo.inclui"
                Dim oProcesso As XElement = GuardaProcesso(oArg0, ProximoNumero(oProcessos.Elements, "nroIntProcessoAdm"))
                oProcessos.Add(oProcesso)
                Return {Processo(oProcesso)}
            Case "CafProcessoAdministrativo.alteraProcessoAdministrativo"
                Dim oAtual As XElement = Localiza(oProcessos.Elements, "nroIntProcessoAdm", oArg0)
                Dim oProcesso As XElement = GuardaProcesso(oArg0, CInt(Valor(oAtual, "nroIntProcessoAdm")))
                oAtual.ReplaceWith(oProcesso)
                Return {Processo(oProcesso)}
            Case "CafProcessoAdministrativo.lista"
                Return Lista(oProcessos.Elements, oArg0, oOperacao.Element("arg1")).Select(AddressOf Processo)
            Case "CafProcessoAdministrativo.listaCorregedores"
                Return moDados.Element("servidores").Elements

            Case "Fiscalizacao.listaCredenciado"
                Dim sNome As String = If(oArg0 Is Nothing, "", oArg0.Value.ToUpperInvariant)
                Dim aEmpresas = moDados.Element("empresas").Elements.Where(Function(e) (Valor(e, "k200NomeAbrev") & "|" & Valor(e, "k200RzSocial")).ToUpperInvariant.Contains(sNome))
                Dim aPessoas = moDados.Element("pessoas").Elements.Where(Function(p) Valor(p, "k205Nome").ToUpperInvariant.Contains(sNome))
                Return aEmpresas.Select(Function(e) New XElement("fiscalizacaoED", Simples(e, "credenciadoED"))) _
                    .Concat(aPessoas.Select(Function(p) New XElement("fiscalizacaoED", Simples(p, "credenciadoProfissionalED"))))

            Case "Profissional.listaPenalidadesCredenciado"
                Return Penalidades.Where(Function(p) Valor(p, "k228CodEmpresa") = Valor(oArg0, "k200CodCliente"))
            Case "Profissional.listaPenalidadesCredenciadoProfissional"
                Return Penalidades.Where(Function(p) Valor(p, "k228CodEmpresa") = "" AndAlso Valor(p, "k228DocIdent") = Valor(oArg0, "k205DocIdent") AndAlso Valor(p, "k228UfDocIdent") = Valor(oArg0, "k205UfDocIdent"))

            Case Else
                Throw New Exception("Operação desconhecida: " & sServico & "." & oOperacao.Name.LocalName & ".")
        End Select
        Return {}
    End Function

    Private ReadOnly Property Motivos As IEnumerable(Of XElement)
        Get
            Return moDados.Element("motivos").Elements
        End Get
    End Property

    Private ReadOnly Property Penalidades As IEnumerable(Of XElement)
        Get
            Return moDados.Element("penalidades").Elements
        End Get
    End Property

    ''' <summary>
    ''' The link oChave (by codClienteKgid200, or by docIdentKgid205 and ufDocIdentKgid205) with its
    ''' company in credenciadoGidED or its person in credenciadoProfissionalED; Nothing when neither
    ''' is found. bCompleto keeps the company's or person's nested lists.
    ''' </summary>
    Private Function Vincula(ByVal oChave As XElement, ByVal bCompleto As Boolean, ByVal sNome As String) As XElement
        Dim oVinculo As New XElement(sNome, oChave.Elements.Where(Function(e) Not e.HasElements AndAlso e.Name.LocalName <> "dadosSessao"))
        Dim sCodCliente As String = Valor(oChave, "codClienteKgid200")
        Dim oCredenciado As XElement

        If sCodCliente <> "" Then
            oCredenciado = moDados.Element("empresas").Elements.FirstOrDefault(Function(e) Valor(e, "k200CodCliente") = sCodCliente)
            If oCredenciado Is Nothing Then Return Nothing
            oVinculo.Add(If(bCompleto, New XElement("credenciadoGidED", oCredenciado.Nodes), Simples(oCredenciado, "credenciadoGidED")))
            oVinculo.SetElementValue("tpCredenKgid213", Valor(oCredenciado, "k200TpCreden"))
        Else
            oCredenciado = moDados.Element("pessoas").Elements.FirstOrDefault(Function(p) Valor(p, "k205DocIdent") = Valor(oChave, "docIdentKgid205") AndAlso Valor(p, "k205UfDocIdent") = Valor(oChave, "ufDocIdentKgid205"))
            If oCredenciado Is Nothing Then Return Nothing
            oVinculo.Add(If(bCompleto, New XElement("credenciadoProfissionalED", oCredenciado.Nodes), Simples(oCredenciado, "credenciadoProfissionalED")))
            oVinculo.SetElementValue("tpProfisKgid206", Valor(oCredenciado, "tpCreden"))
        End If
        Return oVinculo
    End Function

    ''' <summary>
    ''' A copy of the record under sNome without its nested lists.
    ''' </summary>
    Private Shared Function Simples(ByVal oRegistro As XElement, ByVal sNome As String) As XElement
        Return New XElement(sNome, oRegistro.Elements.Where(Function(e) Not LISTAS_ANINHADAS.Contains(e.Name.LocalName)))
    End Function

    ''' <summary>
    ''' The proceeding as sent, numbered, with its links reduced to their keys and numbered too.
    ''' </summary>
    Private Function GuardaProcesso(ByVal oArg0 As XElement, ByVal iNumero As Integer) As XElement
        Dim oProcesso As XElement = Registro(oArg0, "processoAdministrativoED")
        Dim iVinculo As Integer = ProximoNumero(moDados.Element("processos").Elements.Elements("credenciadoCafLista"), "nroIntCredenciado")

        oProcesso.SetElementValue("nroIntProcessoAdm", iNumero)
        For Each oVinculo As XElement In oProcesso.Elements("credenciadoCafLista")
            oVinculo.Elements.Where(Function(e) e.HasElements OrElse e.Name.LocalName = "dadosSessao").Remove()
            oVinculo.SetElementValue("nroIntCredenciado", iVinculo)
            oVinculo.SetElementValue("nroIntProcessoAdm", iNumero)
            iVinculo += 1
        Next
        Return oProcesso
    End Function

    ''' <summary>
    ''' The stored proceeding with its credenciados filled in, and its corregedor from the
    ''' servants when still among them, else as stored.
    ''' </summary>
    Private Function Processo(ByVal oGuardado As XElement) As XElement
        Dim oProcesso As New XElement(oGuardado)
        For Each oVinculo As XElement In oProcesso.Elements("credenciadoCafLista").ToList
            Dim oPreenchido As XElement = Vincula(oVinculo, False, "credenciadoCafLista")
            If oPreenchido IsNot Nothing Then oVinculo.ReplaceWith(oPreenchido)
        Next
        Dim oServidor As XElement = moDados.Element("servidores").Elements.FirstOrDefault(Function(s) Valor(s, "nroIntServidor") = Valor(oProcesso, "nroIntServidor"))
        If oServidor IsNot Nothing Then
            oProcesso.Elements("servidorED").Remove()
            oProcesso.Add(New XElement("servidorED", oServidor.Nodes))
        End If
        Return oProcesso
    End Function

    ''' <summary>
    ''' The records whose simple fields equal those set on oFiltro, sorted by each ordenacao entry
    ''' (propriedade, crescente) of oPropriedades.
    ''' </summary>
    Private Shared Function Lista(ByVal aRegistros As IEnumerable(Of XElement), ByVal oFiltro As XElement, ByVal oPropriedades As XElement) As IEnumerable(Of XElement)
        Dim aCampos As List(Of XElement) = If(oFiltro Is Nothing, New List(Of XElement), oFiltro.Elements.Where(Function(e) Not e.HasElements AndAlso e.Name.LocalName <> "dadosSessao").ToList)
        Dim aResultado As IEnumerable(Of XElement) = aRegistros.Where(Function(r) aCampos.All(Function(c) Valor(r, c.Name.LocalName) = c.Value)).ToList
        If oPropriedades Is Nothing Then Return aResultado

        Dim aOrdens As List(Of XElement) = oPropriedades.Elements("ordenacao").ToList
        Return aResultado.OrderBy(Function(r) r, Comparer(Of XElement).Create(
            Function(a, b)
                For Each oOrdem As XElement In aOrdens
                    Dim sCampo As String = Valor(oOrdem, "propriedade")
                    Dim iComparacao As Integer = Compara(Valor(a, sCampo), Valor(b, sCampo))
                    If iComparacao <> 0 Then Return If(Valor(oOrdem, "crescente") = "true", iComparacao, -iComparacao)
                Next
                Return 0
            End Function))
    End Function

    Private Shared Function Compara(ByVal sA As String, ByVal sB As String) As Integer
        Dim dA, dB As Double
        If Double.TryParse(sA, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, dA) AndAlso
           Double.TryParse(sB, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, dB) Then Return dA.CompareTo(dB)
        Return String.Compare(sA, sB, New Globalization.CultureInfo("pt-BR"), Globalization.CompareOptions.IgnoreCase)
    End Function

    ''' <summary>
    ''' A copy of the record sent, under sNome, without its session data.
    ''' </summary>
    Private Shared Function Registro(ByVal oArg As XElement, ByVal sNome As String) As XElement
        Return New XElement(sNome, oArg.Elements.Where(Function(e) e.Name.LocalName <> "dadosSessao" AndAlso e.Name.LocalName <> "controlePropriedades"))
    End Function

    Private Shared Function Localiza(ByVal aRegistros As IEnumerable(Of XElement), ByVal sChave As String, ByVal oArg As XElement) As XElement
        Dim oRegistro As XElement = aRegistros.FirstOrDefault(Function(r) Valor(r, sChave) = Valor(oArg, sChave))
        If oRegistro Is Nothing Then Throw New Exception("Registro não encontrado (" & sChave & " " & Valor(oArg, sChave) & ").")
        Return oRegistro
    End Function

    Private Shared Function ProximoNumero(ByVal aRegistros As IEnumerable(Of XElement), ByVal sChave As String) As Integer
        Return aRegistros.Select(Function(r) CInt(Val(Valor(r, sChave)))).DefaultIfEmpty(0).Max + 1
    End Function

    Private Shared Function Valor(ByVal oRegistro As XElement, ByVal sCampo As String) As String
        Dim oCampo As XElement = If(oRegistro Is Nothing, Nothing, oRegistro.Element(sCampo))
        Return If(oCampo Is Nothing, "", oCampo.Value)
    End Function

    ''' <summary>
    ''' The element with its children in the order of their names, which is the order the
    ''' clients' records declare.
    ''' </summary>
    Private Shared Function Ordena(ByVal oElemento As XElement) As XElement
        If Not oElemento.HasElements Then Return oElemento
        Return New XElement(oElemento.Name, oElemento.Attributes, oElemento.Elements.OrderBy(Function(e) e.Name.LocalName, StringComparer.Ordinal).Select(AddressOf Ordena))
    End Function

End Class
