' Stand-in for the CAF library's WCF client of the Fiscalizacao service (PRCAFLIB.FiscalizacaoWS):
' the credenciado search that frmPesquisaCredenciado uses.

Namespace FiscalizacaoWS

    Friend Module Servico
        Friend Const NS As String = "http://fiscalizacao.caf.teltalix.com/"
    End Module

    ''' <summary>
    ''' A search result: a company (credenciadoED) or a person (credenciadoProfissionalED).
    ''' </summary>
    <XmlType([Namespace]:="")>
    Public Class fiscalizacaoED
        Public Property credenciadoED As credenciadoED
        Public Property credenciadoProfissionalED As credenciadoProfissionalED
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

    <ServiceContract([Namespace]:=NS)>
    Public Interface FiscalizacaoRNImpl
        <OperationContract(Action:="", ReplyAction:="*"), XmlSerializerFormat>
        Function listaCredenciado(ByVal request As listaCredenciadoRequest) As listaCredenciadoResponse
    End Interface

    <MessageContract(WrapperName:="listaCredenciado", WrapperNamespace:=NS, IsWrapped:=True)>
    Public Class listaCredenciadoRequest
        <MessageBodyMember([Namespace]:=NS, Order:=0), XmlElement(Form:=XmlSchemaForm.Unqualified)> Public arg0 As String
    End Class

    <MessageContract(WrapperName:="listaCredenciadoResponse", WrapperNamespace:=NS, IsWrapped:=True)>
    Public Class listaCredenciadoResponse
        <MessageBodyMember([Namespace]:=NS, Order:=0), XmlElement("return", Form:=XmlSchemaForm.Unqualified)> Public [return] As fiscalizacaoED()
    End Class

    Public Class FiscalizacaoRNImplClient
        Inherits ClientBase(Of FiscalizacaoRNImpl)

        Public Sub New(ByVal binding As Channels.Binding, ByVal remoteAddress As EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' The companies and persons whose name holds arg0.
        ''' </summary>
        Public Function listaCredenciado(ByVal arg0 As String) As fiscalizacaoED()
            Return Channel.listaCredenciado(New listaCredenciadoRequest With {.arg0 = arg0}).return
        End Function

    End Class

End Namespace
