' Stand-in for the CAF library's WCF client of the Profissional service (PRCAFLIB.ProfissionalWS):
' the penalties of a company or of a person.

Namespace ProfissionalWS

    Friend Module Servico
        Friend Const NS As String = "http://profissional.caf.teltalix.com/"
    End Module

    <XmlType([Namespace]:="")>
    Public Class credenciadoED
        Public Property k200CodCliente As String
    End Class

    <XmlType([Namespace]:="")>
    Public Class credenciadoProfissionalED
        Public Property k205DocIdent As String
        Public Property k205UfDocIdent As String
    End Class

    ''' <summary>
    ''' A penalty: its reason and type, the dates as YYYYMMDD and the fine.
    ''' </summary>
    <XmlType([Namespace]:="")>
    Public Class profissionalED
        Public Property cafPenalidadeDescricao As String
        Public Property cafPenalidadeTextoKgid260 As String
        Public Property k228HmsTrans As Integer
        Public Property k228SamdEncvinc As Integer
        Public Property k228SamdImposic As Integer
        Public Property k228SamdTrans As Integer
        Public Property k228SamdValid As Integer
        Public Property k228ValorMulta As Long
    End Class

    <ServiceContract([Namespace]:=NS)>
    Public Interface ProfissionalRNImpl
        <OperationContract(Action:="", ReplyAction:="*"), XmlSerializerFormat>
        Function listaPenalidadesCredenciado(ByVal request As listaPenalidadesCredenciadoRequest) As listaPenalidadesCredenciadoResponse
        <OperationContract(Action:="", ReplyAction:="*"), XmlSerializerFormat>
        Function listaPenalidadesCredenciadoProfissional(ByVal request As listaPenalidadesCredenciadoProfissionalRequest) As listaPenalidadesCredenciadoProfissionalResponse
    End Interface

    <MessageContract(WrapperName:="listaPenalidadesCredenciado", WrapperNamespace:=NS, IsWrapped:=True)>
    Public Class listaPenalidadesCredenciadoRequest
        <MessageBodyMember([Namespace]:=NS, Order:=0), XmlElement(Form:=XmlSchemaForm.Unqualified)> Public arg0 As credenciadoED
    End Class

    <MessageContract(WrapperName:="listaPenalidadesCredenciadoResponse", WrapperNamespace:=NS, IsWrapped:=True)>
    Public Class listaPenalidadesCredenciadoResponse
        <MessageBodyMember([Namespace]:=NS, Order:=0), XmlElement("return", Form:=XmlSchemaForm.Unqualified)> Public [return] As profissionalED()
    End Class

    <MessageContract(WrapperName:="listaPenalidadesCredenciadoProfissional", WrapperNamespace:=NS, IsWrapped:=True)>
    Public Class listaPenalidadesCredenciadoProfissionalRequest
        <MessageBodyMember([Namespace]:=NS, Order:=0), XmlElement(Form:=XmlSchemaForm.Unqualified)> Public arg0 As credenciadoProfissionalED
    End Class

    <MessageContract(WrapperName:="listaPenalidadesCredenciadoProfissionalResponse", WrapperNamespace:=NS, IsWrapped:=True)>
    Public Class listaPenalidadesCredenciadoProfissionalResponse
        <MessageBodyMember([Namespace]:=NS, Order:=0), XmlElement("return", Form:=XmlSchemaForm.Unqualified)> Public [return] As profissionalED()
    End Class

    Public Class ProfissionalRNImplClient
        Inherits ClientBase(Of ProfissionalRNImpl)

        Public Sub New(ByVal binding As Channels.Binding, ByVal remoteAddress As EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' The penalties of the company with arg0's k200CodCliente.
        ''' </summary>
        Public Function listaPenalidadesCredenciado(ByVal arg0 As credenciadoED) As profissionalED()
            Return Channel.listaPenalidadesCredenciado(New listaPenalidadesCredenciadoRequest With {.arg0 = arg0}).return
        End Function

        ''' <summary>
        ''' The penalties of the person with arg0's document and UF.
        ''' </summary>
        Public Function listaPenalidadesCredenciadoProfissional(ByVal arg0 As credenciadoProfissionalED) As profissionalED()
            Return Channel.listaPenalidadesCredenciadoProfissional(New listaPenalidadesCredenciadoProfissionalRequest With {.arg0 = arg0}).return
        End Function

    End Class

End Namespace
