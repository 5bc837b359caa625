' Stand-in for the host framework's PRD1LibNET.CGeralPRA and PRD1LibNET.CAppVB6: the base class that
' a module's Geral inherits and that the host program calls. Only the members the module uses.

Namespace PRD1LibNET

    ''' <summary>
    ''' Base of a module's Geral. The host creates it, calls Logon, asks HabilitarItemMenu and
    ''' MenuClicado, and shows the forms through ShowForm.
    ''' </summary>
    Public MustInherit Class CGeralPRA

        Private Shared msUsuarioLogado As String

        Private msUsuario As String
        Private mlPermissoes As New List(Of String)
        Private ReadOnly moFunGen As New CFunGen
        Private ReadOnly moTrataBD As New PRD1LibC.GDDtrataBD

        Public Property App As CAppVB6

        Public MustOverride Function MenuClicado(ByVal sNomeMenu As String) As Object

        Public MustOverride Function HabilitarItemMenu(ByVal sNomeMenu As String) As Boolean

        Public MustOverride ReadOnly Property GDDModuloID() As String

        Public MustOverride ReadOnly Property GDDVersaoModulo() As Integer

        Public MustOverride ReadOnly Property UsandoModuloGDDauxiliar() As Boolean

        Public MustOverride Sub FecharJanelasAtivas()

        ''' <summary>
        ''' Logs the user on. objMTM is the user's login; objSCA lists the user's permissions, each
        ''' as "WINDOW/TRANSACAO/FUNCAO".
        ''' </summary>
        Public Overridable Sub Logon(ByVal objMTM As Object, ByVal objSCA As Object, ByVal sMunicCreden As String)
            msUsuario = CStr(objMTM)
            mlPermissoes = New List(Of String)
            If objSCA IsNot Nothing Then
                For Each sPerm As String In objSCA
                    mlPermissoes.Add(sPerm.Trim.ToUpperInvariant)
                Next
            End If
            msUsuarioLogado = msUsuario
        End Sub

        ''' <summary>
        ''' The login of the last user logged on, which the service clients send as their session.
        ''' </summary>
        Public Shared ReadOnly Property UsuarioLogado() As String
            Get
                Return msUsuarioLogado
            End Get
        End Property

        Public Function Logado() As Boolean
            Return Not String.IsNullOrEmpty(msUsuario)
        End Function

        Public Function PossuiPerm(ByVal sWindow As String, ByVal sTransacao As String, ByVal sFuncao As String, ByVal x As Object) As Boolean
            Return Logado() AndAlso mlPermissoes.Contains((sWindow & "/" & sTransacao & "/" & sFuncao).ToUpperInvariant)
        End Function

        ''' <summary>
        ''' Shows a form: modal with ShowDialog, else with Show.
        ''' </summary>
        Public Sub ShowForm(ByVal oForm As Object, ByVal bModal As Boolean)
            Dim oFrm As Form = DirectCast(oForm, Form)
            If bModal Then
                oFrm.ShowDialog()
            Else
                oFrm.Show()
            End If
        End Sub

        Public ReadOnly Property FunGen() As CFunGen
            Get
                Return moFunGen
            End Get
        End Property

        Public ReadOnly Property TrataBD() As PRD1LibC.GDDtrataBD
            Get
                Return moTrataBD
            End Get
        End Property

    End Class

    ''' <summary>
    ''' The module's application data: the assembly the module runs from.
    ''' </summary>
    Public Class CAppVB6

        Public ReadOnly Property Assembly As System.Reflection.Assembly

        Public Sub New(ByVal oAssembly As System.Reflection.Assembly)
            Assembly = oAssembly
        End Sub

    End Class

End Namespace
