Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' What each test starts from: the service stand-in on a free port with the data file's records,
''' the clients pointed at it, a Geral created and logged on as the host does, pt-BR as on the
''' users' machines, and the warnings recorded instead of shown.
''' </summary>
Public MustInherit Class Ambiente
    Implements IDisposable

    Protected ReadOnly oServidor As CafServer.Servidor
    Protected ReadOnly oGeral As Geral

    Protected Sub New()
        ' The program has one UI thread; the tests run on several. A WinForms context bound to
        ' another test's thread would hold the service replies, so none is installed.
        WindowsFormsSynchronizationContext.AutoInstall = False
        Threading.SynchronizationContext.SetSynchronizationContext(Nothing)
        Globalization.CultureInfo.DefaultThreadCurrentCulture = New Globalization.CultureInfo("pt-BR")
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.DefaultThreadCurrentCulture

        Dim oPorta As New TcpListener(IPAddress.Loopback, 0)
        oPorta.Start()
        Dim sUrlBase As String = "http://127.0.0.1:" & DirectCast(oPorta.LocalEndpoint, IPEndPoint).Port & "/"
        oPorta.Stop()
        oServidor = New CafServer.Servidor(IO.Path.Combine(IO.Path.GetDirectoryName(GetType(Ambiente).Assembly.Location), "dados.xml"))
        oServidor.Iniciar(sUrlBase)
        PRCAFLIB.CCafGen.UrlBase = sUrlBase

        PRD1LibNET.CFunGen.RegistrarMensagens = True
        PRD1LibNET.CFunGen.Mensagens.Clear()

        oGeral = New Geral
        oGeral.Logon("admin", New String() {"CAF/MOT-CAN-PROCADM/L", "CAF/PROCESSO-ADM/L"}, "")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each oForm As Form In Application.OpenForms.Cast(Of Form).ToList
            oForm.Close()
        Next
        oServidor.Parar()
    End Sub

    Protected ReadOnly Property Mensagens As List(Of String)
        Get
            Return PRD1LibNET.CFunGen.Mensagens
        End Get
    End Property

    ''' <summary>
    ''' Once an open form that fits bForm shows (a modal dialog about to be opened), runs acao on
    ''' it. After ten seconds without one, closes the open dialogs so that no test waits forever.
    ''' </summary>
    Protected Shared Sub AoAbrir(ByVal bForm As Func(Of Form, Boolean), ByVal acao As Action(Of Form))
        Dim oTimer As New Timer With {.Interval = 100}
        Dim iTentativas As Integer = 0
        AddHandler oTimer.Tick, Sub()
                                    iTentativas += 1
                                    Dim oForm As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Visible AndAlso bForm(f))
                                    If oForm IsNot Nothing Then
                                        oTimer.Stop()
                                        acao(oForm)
                                    ElseIf iTentativas > 100 Then
                                        oTimer.Stop()
                                        For Each oAberto As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList
                                            oAberto.Close()
                                        Next
                                    End If
                                End Sub
        oTimer.Start()
    End Sub

    Protected Shared Sub AoAbrir(Of T As Form)(ByVal acao As Action(Of T))
        AoAbrir(Function(f) TypeOf f Is T, Sub(f) acao(DirectCast(f, T)))
    End Sub

    ''' <summary>
    ''' Answers the next InputBox with sTexto and OK.
    ''' </summary>
    Protected Shared Sub ResponderInputBox(ByVal sTexto As String)
        AoAbrir(Function(f) f.Controls.OfType(Of TextBox).Any AndAlso f.GetType Is GetType(Form),
                Sub(f)
                    f.Controls.OfType(Of TextBox).First.Text = sTexto
                    Clicar(f, "OK")
                End Sub)
    End Sub

    ''' <summary>
    ''' Answers the next message box with the button of that text ("Yes", "No").
    ''' </summary>
    Protected Shared Sub ResponderMsgBox(ByVal sBotao As String)
        AoAbrir(Function(f) f.GetType.Name = "MessageBoxForm", Sub(f) Clicar(f, sBotao))
    End Sub

    ''' <summary>
    ''' Clicks the button, found by name or text, inside oPai.
    ''' </summary>
    Protected Shared Sub Clicar(ByVal oPai As Control, ByVal sBotao As String)
        Todos(oPai).OfType(Of Button).First(Function(b) b.Name = sBotao OrElse b.Text = sBotao).PerformClick()
    End Sub

    Protected Shared Function Todos(ByVal oPai As Control) As IEnumerable(Of Control)
        Return oPai.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(Todos(c)))
    End Function

    ''' <summary>
    ''' The grid of a prLista, where a user selects rows.
    ''' </summary>
    Protected Shared Function Grade(ByVal oLista As PRD1LibNET.prLista) As DataGridView
        Return oLista.Controls.OfType(Of DataGridView).First
    End Function

    Protected Shared Sub Selecionar(ByVal oLista As PRD1LibNET.prLista, ByVal ParamArray aLinhas() As Integer)
        Dim grd As DataGridView = Grade(oLista)
        grd.CurrentCell = grd.Rows(aLinhas(0)).Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
        grd.ClearSelection()
        For Each iLinha As Integer In aLinhas
            grd.Rows(iLinha).Selected = True
        Next
    End Sub

    Protected Shared Function Coluna(ByVal oLista As PRD1LibNET.prLista, ByVal sColuna As String) As List(Of String)
        Return Enumerable.Range(0, oLista.ContaItens).Select(Function(i) Convert.ToString(oLista.Item(sColuna, i))).ToList
    End Function

End Class
