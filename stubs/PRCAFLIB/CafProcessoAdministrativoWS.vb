' Stand-in for the CAF library's WCF client of the CafProcessoAdministrativo service
' (PRCAFLIB.CafProcessoAdministrativoWS): the records and calls the module uses. Records are
' written with unqualified elements, like the module's own clients.

Namespace CafProcessoAdministrativoWS

    Friend Module Servico
        Friend Const NS As String = "http://cafprocessoadministrativo.caf.teltalix.com/"
    End Module

    <XmlType([Namespace]:="")>
    Public Class processoAdministrativoED
        Public Property anoNroProcManual As Integer
        <XmlIgnore> Public Property anoNroProcManualSpecified As Boolean
        Public Property anoPortaria As Integer
        <XmlIgnore> Public Property anoPortariaSpecified As Boolean
        Public Property codGddTipoProtocolo As Short
        <XmlIgnore> Public Property codGddTipoProtocoloSpecified As Boolean
        <XmlElement("credenciadoCafLista")> Public Property credenciadoCafLista As credenciadoCafED()
        Public Property dthAbertura As Date
        <XmlIgnore> Public Property dthAberturaSpecified As Boolean
        Public Property nroIntProcessoAdm As Integer
        <XmlIgnore> Public Property nroIntProcessoAdmSpecified As Boolean
        Public Property nroIntServidor As Integer
        <XmlIgnore> Public Property nroIntServidorSpecified As Boolean
        Public Property nroPortaria As Integer
        <XmlIgnore> Public Property nroPortariaSpecified As Boolean
        Public Property nroProtocolo As Long
        <XmlIgnore> Public Property nroProtocoloSpecified As Boolean
        Public Property seqCodProcManual As Integer
        <XmlIgnore> Public Property seqCodProcManualSpecified As Boolean
        Public Property servidorED As servidorED
    End Class

    ''' <summary>
    ''' The link of a credenciado (company or person) to a proceeding.
    ''' </summary>
    <XmlType([Namespace]:="")>
    Public Class credenciadoCafED
        Public Property codClienteKgid200 As String
        Public Property credenciadoGidED As credenciadoED
        Public Property credenciadoProfissionalED As credenciadoProfissionalED
        Public Property docIdentKgid205 As String
        Public Property tpCredenKgid213 As Short
        <XmlIgnore> Public Property tpCredenKgid213Specified As Boolean
        Public Property tpProfisKgid206 As Short
        <XmlIgnore> Public Property tpProfisKgid206Specified As Boolean
        Public Property ufDocIdentKgid205 As String
    End Class

    <XmlType([Namespace]:="")>
    Public Class credenciadoED
        Public Property k200CodCliente As String
        Public Property k200NomeAbrev As String
        Public Property k200TpCreden As Short
    End Class

    <XmlType([Namespace]:="")>
    Public Class credenciadoProfissionalED
        Public Property k205DocIdent As String
        Public Property k205Nome As String
        Public Property k205UfDocIdent As String
        Public Property tpCreden As Short
    End Class

    ''' <summary>
    ''' A servant who may be a proceeding's corregedor.
    ''' </summary>
    <XmlType([Namespace]:="")>
    Public Class servidorED
        Public Property nome As String
        Public Property nroIntServidor As Integer
    End Class

    <XmlType([Namespace]:="")>
    Public Class ordem
        Public Property crescente As Boolean
        Public Property propriedade As String
    End Class

    <XmlType([Namespace]:="")>
    Public Class propriedadesLista
        <XmlElement("ordenacao")> Public Property ordenacao As ordem()
    End Class

    <ServiceContract([Namespace]:=NS)>
    Public Interface CafProcessoAdministrativoRNImpl
        <OperationContract(Action:="", ReplyAction:="*"), XmlSerializerFormat>
        Function consulta(ByVal request As consultaRequest) As consultaResponse
        <OperationContract(Action:="", ReplyAction:="*"), XmlSerializerFormat>
        Function inclui(ByVal request As incluiRequest) As incluiResponse
        <OperationContract(Action:="", ReplyAction:="*"), XmlSerializerFormat>
        Function alteraProcessoAdministrativo(ByVal request As alteraProcessoAdministrativoRequest) As alteraProcessoAdministrativoResponse
        <OperationContract(Action:="", ReplyAction:="*"), XmlSerializerFormat>
        Function lista(ByVal request As listaRequest) As listaResponse
        <OperationContract(Action:="", ReplyAction:="*"), XmlSerializerFormat>
        Function listaCorregedores(ByVal request As listaCorregedoresRequest) As listaCorregedoresResponse
    End Interface

    <MessageContract(WrapperName:="consulta", WrapperNamespace:=NS, IsWrapped:=True)>
    Public Class consultaRequest
        <MessageBodyMember([Namespace]:=NS, Order:=0), XmlElement(Form:=XmlSchemaForm.Unqualified)> Public arg0 As processoAdministrativoED
    End Class

    <MessageContract(WrapperName:="inclui", WrapperNamespace:=NS, IsWrapped:=True)>
    Public Class incluiRequest
        <MessageBodyMember([Namespace]:=NS, Order:=0), XmlElement(Form:=XmlSchemaForm.Unqualified)> Public arg0 As processoAdministrativoED
    End Class

    <MessageContract(WrapperName:="alteraProcessoAdministrativo", WrapperNamespace:=NS, IsWrapped:=True)>
    Public Class alteraProcessoAdministrativoRequest
        <MessageBodyMember([Namespace]:=NS, Order:=0), XmlElement(Form:=XmlSchemaForm.Unqualified)> Public arg0 As processoAdministrativoED
    End Class

    <MessageContract(WrapperName:="consultaResponse", WrapperNamespace:=NS, IsWrapped:=True)>
    Public Class consultaResponse
        <MessageBodyMember([Namespace]:=NS, Order:=0), XmlElement(Form:=XmlSchemaForm.Unqualified)> Public [return] As processoAdministrativoED
    End Class

    <MessageContract(WrapperName:="incluiResponse", WrapperNamespace:=NS, IsWrapped:=True)>
    Public Class incluiResponse
        <MessageBodyMember([Namespace]:=NS, Order:=0), XmlElement(Form:=XmlSchemaForm.Unqualified)> Public [return] As processoAdministrativoED
    End Class

    <MessageContract(WrapperName:="alteraProcessoAdministrativoResponse", WrapperNamespace:=NS, IsWrapped:=True)>
    Public Class alteraProcessoAdministrativoResponse
        <MessageBodyMember([Namespace]:=NS, Order:=0), XmlElement(Form:=XmlSchemaForm.Unqualified)> Public [return] As processoAdministrativoED
    End Class

    <MessageContract(WrapperName:="lista", WrapperNamespace:=NS, IsWrapped:=True)>
    Public Class listaRequest
        <MessageBodyMember([Namespace]:=NS, Order:=0), XmlElement(Form:=XmlSchemaForm.Unqualified)> Public arg0 As processoAdministrativoED
        <MessageBodyMember([Namespace]:=NS, Order:=1), XmlElement(Form:=XmlSchemaForm.Unqualified)> Public arg1 As propriedadesLista
    End Class

    <MessageContract(WrapperName:="listaResponse", WrapperNamespace:=NS, IsWrapped:=True)>
    Public Class listaResponse
        <MessageBodyMember([Namespace]:=NS, Order:=0), XmlElement("return", Form:=XmlSchemaForm.Unqualified)> Public [return] As processoAdministrativoED()
    End Class

    <MessageContract(WrapperName:="listaCorregedores", WrapperNamespace:=NS, IsWrapped:=True)>
    Public Class listaCorregedoresRequest
    End Class

    <MessageContract(WrapperName:="listaCorregedoresResponse", WrapperNamespace:=NS, IsWrapped:=True)>
    Public Class listaCorregedoresResponse
        <MessageBodyMember([Namespace]:=NS, Order:=0), XmlElement("return", Form:=XmlSchemaForm.Unqualified)> Public [return] As servidorED()
    End Class

    Public Class CafProcessoAdministrativoRNImplClient
        Inherits ClientBase(Of CafProcessoAdministrativoRNImpl)

        Public Sub New(ByVal binding As Channels.Binding, ByVal remoteAddress As EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' The proceeding with arg0's nroIntProcessoAdm, with its credenciados and corregedor.
        ''' </summary>
        Public Function consulta(ByVal arg0 As processoAdministrativoED) As processoAdministrativoED
            Return Channel.consulta(New consultaRequest With {.arg0 = arg0}).return
        End Function

        ''' <summary>
        ''' Stores a new proceeding and returns it with its number.
        ''' </summary>
        Public Function inclui(ByVal arg0 As processoAdministrativoED) As processoAdministrativoED
            Return Channel.inclui(New incluiRequest With {.arg0 = arg0}).return
        End Function

        Public Function alteraProcessoAdministrativo(ByVal arg0 As processoAdministrativoED) As processoAdministrativoED
            Return Channel.alteraProcessoAdministrativo(New alteraProcessoAdministrativoRequest With {.arg0 = arg0}).return
        End Function

        ''' <summary>
        ''' The proceedings whose fields equal those set on arg0, sorted by arg1's ordenacao.
        ''' </summary>
        Public Function lista(ByVal arg0 As processoAdministrativoED, ByVal arg1 As propriedadesLista) As processoAdministrativoED()
            Return Channel.lista(New listaRequest With {.arg0 = arg0, .arg1 = arg1}).return
        End Function

        Public Function listaCorregedores() As servidorED()
            Return Channel.listaCorregedores(New listaCorregedoresRequest).return
        End Function

    End Class

End Namespace
