' Geral is the module's implementation of PRD1LibNET.CGeralPRA. Through overrides it turns menu
' names into new forms, decides which menu items are enabled from login state and permissions, and
' reports the module id "CAF" with version 1. Its constructor stores the instance in Modulo's
' goGeral, so the module-wide helpers depend on it. The Integer overload of AbrirDetalhesProcAdm
' fetches a record from the web service and passes it to the overload that opens the form.
Imports PRCAFLIB.CafProcessoAdministrativoWS

''' <summary>
''' Funções e rotinas gerais locais.
''' </summary>
Public Class Geral
    Inherits PRD1LibNET.CGeralPRA

    ''' <summary>
    ''' Each call builds a fresh form instance. The names must match those in HabilitarItemMenu, and
    ''' any other name returns Nothing.
    ''' </summary>
    Public Overrides Function MenuClicado(ByVal sNomeMenu As String) As Object
        Try

            Select Case sNomeMenu
                Case "mnuMotCancProcessoAdmLista"
                    Return New frmMotCancProcessoAdmLista

                Case "mnuProcessoAdministrativo"
                    Return New frmPesquisaProcessoAdministrativo

                Case Else
                    Return Nothing
            End Select

        Catch ex As Exception
            ' After the error is reported, the function reaches End Function without a Return, so
            ' the caller gets Nothing.
            goGeral.FunGen.TrataErro("Erro ao clicar o menu '" & sNomeMenu & "'.", ex)
            ' Retorno um "Nothing"... mas nesse ponto não precisaria.
        End Try

    End Function

    Public Overrides Function HabilitarItemMenu(ByVal sNomeMenu As String) As Boolean
        Dim lPerm As Boolean = True

        ' A user who is not logged in gets False for every menu, before any permission is checked.
        If Logado() = False Then
            lPerm = False

        Else
            Select Case sNomeMenu
                Case "mnuMotCancProcessoAdmLista"
                    ' This four-argument call resolves to the inherited class member, since
                    ' Modulo's PossuiPerm takes three arguments.
                    lPerm = PossuiPerm("CAF", "MOT-CAN-PROCADM", "L", Nothing)

                Case "mnuProcessoAdministrativo"
                    lPerm = PossuiPerm("CAF", "PROCESSO-ADM", "L", Nothing)

                Case Else
                    lPerm = False

            End Select
        End If

        Return lPerm
    End Function

    Public Sub New()
        Try
            'Inclua aqui as inicializações necessárias. Por exemplo, chamadas para o sistema de mensagens.
            Me.App = New PRD1LibNET.CAppVB6(System.Reflection.Assembly.GetExecutingAssembly) ' Transfere para a classe mãe o assembly atual.
            ' This must run before any Modulo helper is used, because they all dereference
            ' goGeral.
            goGeral = Me
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Overrides ReadOnly Property GDDModuloID() As String
        Get
            Return "CAF"
        End Get
    End Property

    Public Overrides ReadOnly Property GDDVersaoModulo() As Integer
        Get
            Return 1
        End Get
    End Property

    Public Overrides Sub Logon(ByVal objMTM As Object, ByVal objSCA As Object, ByVal sMunicCreden As String)
        MyBase.Logon(objMTM, objSCA, sMunicCreden)
    End Sub

    Public Overrides ReadOnly Property UsandoModuloGDDauxiliar() As Boolean
        Get
            Return False
        End Get
    End Property

    Public Overrides Sub FecharJanelasAtivas()

    End Sub

    Public Sub AbrirDetalhesProcAdm(ByVal oProcAdmED As processoAdministrativoED)

        Dim oForm As frmProcessoAdmConsulta

        Try

            ' The form receives the record as given; this overload does not contact the service.
            oForm = New frmProcessoAdmConsulta(oProcAdmED)
            goGeral.ShowForm(oForm, False)

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    Public Sub AbrirDetalhesProcAdm(ByVal nroIntProcAdm As Integer)

        Dim oProcessoAdmWS As CafProcessoAdministrativoRNImplClient
        Dim oProcAdmED As processoAdministrativoED

        Try

            ' The binding and the endpoint named "CafProcessoAdministrativo" both come from
            ' PRCAFLIB.CCafGen, and session data is attached before the call.
            oProcessoAdmWS = New CafProcessoAdministrativoRNImplClient(PRCAFLIB.CCafGen.GetBind(), PRCAFLIB.CCafGen.GetEndpointAddress("CafProcessoAdministrativo"))
            PRCAFLIB.CCafGen.gSubSetaDadosSessao(oProcessoAdmWS)

            oProcAdmED = New processoAdministrativoED()
            oProcAdmED.nroIntProcessoAdm = nroIntProcAdm
            ' Without this flag the serializer would omit nroIntProcessoAdm, and the query would
            ' carry no key.
            oProcAdmED.nroIntProcessoAdmSpecified = True
            ' The query object is replaced by the record the service returns, which is then opened
            ' in the form.
            oProcAdmED = oProcessoAdmWS.consulta(oProcAdmED)
            oProcessoAdmWS.Close()

            AbrirDetalhesProcAdm(oProcAdmED)

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

End Class
