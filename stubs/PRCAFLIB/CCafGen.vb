' Stand-in for the CAF library's general routines (PRCAFLIB.CCafGen): the services' binding and
' addresses, the session sent with every call, the corregedores combo and the date check.

Imports System.ServiceModel.Channels
Imports System.ServiceModel.Description
Imports System.ServiceModel.Dispatcher

Public Class CCafGen

    Private Const URL_BASE_PADRAO As String = "http://127.0.0.1:8090/"

    ''' <summary>
    ''' Where the services are: the setting CafUrlBase of the program's config, else the default
    ''' on this machine. A test points it at its own server.
    ''' </summary>
    Public Shared Property UrlBase As String = If(Configuration.ConfigurationManager.AppSettings("CafUrlBase"), URL_BASE_PADRAO)

    Public Shared Function GetBind() As BasicHttpBinding
        Return New BasicHttpBinding With {.MaxReceivedMessageSize = 16777216}
    End Function

    Public Shared Function GetEndpointAddress(ByVal sServico As String) As EndpointAddress
        Return New EndpointAddress(UrlBase.TrimEnd("/"c) & "/" & sServico)
    End Function

    ''' <summary>
    ''' Puts the logged-on user's session on every request that the client sends. With no user
    ''' logged on nothing is added, and the services refuse the calls.
    ''' </summary>
    Public Shared Sub gSubSetaDadosSessao(ByVal oClient As Object)
        Dim sUsuario As String = PRD1LibNET.CGeralPRA.UsuarioLogado
        If Not String.IsNullOrEmpty(sUsuario) Then oClient.Endpoint.Behaviors.Add(New SessaoBehavior(sUsuario))
    End Sub

    ''' <summary>
    ''' Fills the combo with the corregedores, shown by name and valued by nroIntServidor.
    ''' </summary>
    Public Shared Sub PopularComboCorregedor(ByVal oCombo As PRD1LibNET.prCombo)
        Dim oClient As New CafProcessoAdministrativoWS.CafProcessoAdministrativoRNImplClient(GetBind(), GetEndpointAddress("CafProcessoAdministrativo"))
        gSubSetaDadosSessao(oClient)
        oCombo.Clear()
        oCombo.AddItem(If(oClient.listaCorregedores(), New CafProcessoAdministrativoWS.servidorED() {}))
        oCombo.DisplayMember = "nome"
        oCombo.ValueMember = "nroIntServidor"
    End Sub

    ''' <summary>
    ''' True for a valid date that is not after today; otherwise warns and returns False.
    ''' </summary>
    Public Shared Function ValidaDataAteHoje(ByVal oData As PRD1LibNET.prDataHora) As Boolean
        Dim sCampo As String = oData.LabelText.Split(":"c)(0).Trim
        Dim oFunGen As New PRD1LibNET.CFunGen

        If Not IsDate(oData.TextMask) Then
            oFunGen.Aviso("O campo " & sCampo & " deve ser uma data válida.", oData)
            Return False
        End If
        If CDate(oData.TextMask) > Today Then
            oFunGen.Aviso("O campo " & sCampo & " não pode ser posterior à data de hoje.", oData)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Adds the header "sessao" with the user's login to each request.
    ''' </summary>
    Private Class SessaoBehavior
        Implements IEndpointBehavior, IClientMessageInspector

        Private ReadOnly msUsuario As String

        Public Sub New(ByVal sUsuario As String)
            msUsuario = sUsuario
        End Sub

        Public Function BeforeSendRequest(ByRef request As Message, ByVal channel As IClientChannel) As Object Implements IClientMessageInspector.BeforeSendRequest
            request.Headers.Add(MessageHeader.CreateHeader("sessao", "http://sessao.caf.teltalix.com/", msUsuario))
            Return Nothing
        End Function

        Public Sub AfterReceiveReply(ByRef reply As Message, ByVal correlationState As Object) Implements IClientMessageInspector.AfterReceiveReply
        End Sub

        Public Sub ApplyClientBehavior(ByVal endpoint As ServiceEndpoint, ByVal clientRuntime As ClientRuntime) Implements IEndpointBehavior.ApplyClientBehavior
            clientRuntime.MessageInspectors.Add(Me)
        End Sub

        Public Sub AddBindingParameters(ByVal endpoint As ServiceEndpoint, ByVal bindingParameters As BindingParameterCollection) Implements IEndpointBehavior.AddBindingParameters
        End Sub

        Public Sub ApplyDispatchBehavior(ByVal endpoint As ServiceEndpoint, ByVal endpointDispatcher As EndpointDispatcher) Implements IEndpointBehavior.ApplyDispatchBehavior
        End Sub

        Public Sub Validate(ByVal endpoint As ServiceEndpoint) Implements IEndpointBehavior.Validate
        End Sub

    End Class

End Class
