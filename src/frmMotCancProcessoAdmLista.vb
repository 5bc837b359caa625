Imports TELNONIX.CafMotivoCancProcAdmWS

''' <summary>
''' Lists the reasons for cancelling an administrative proceeding and lets the user add, edit and
''' delete them through the CafMotivoCancProcAdm service.
''' </summary>
Public Class frmMotCancProcessoAdmLista

#Region "Methods"

    ''' <summary>
    ''' Errors from loading are reported here through TrataErro, because CarregarLista only rethrows
    ''' them.
    ''' </summary>
    Private Sub frmMotCancProcessoAdmLista_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            CarregarLista()
        Catch ex As Exception
            PRD1LibNET.CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the list with every reason, sorted by description.
    ''' </summary>
    Private Sub CarregarLista()
        ' The catch wraps the error with the same message and the original as inner exception,
        ' leaving the caller to report it; Load and MenuClick both do.
        Try
            Dim oPropriedades As New propriedadesLista
            ' One ordem entry is enough: the list is ordered by descricao alone, ascending.
            oPropriedades.ordenacao = New ordem() {New ordem()}
            oPropriedades.ordenacao(0).propriedade = "descricao"
            oPropriedades.ordenacao(0).crescente = True

            ' An empty motivoCancProcAdmED goes as the filter, and each load uses a fresh client
            ' from NovoCliente.
            Me.prLista.AddElemento(NovoCliente().lista(New motivoCancProcAdmED, oPropriedades), True)

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Every service call in this form builds a new client here, from the shared binding and the
    ''' endpoint named CafMotivoCancProcAdm, and passes it to gSubSetaDadosSessao before returning
    ''' it.
    ''' </summary>
    Private Function NovoCliente() As CafMotivoCancProcAdmRNImplClient
        Dim oClient As New CafMotivoCancProcAdmRNImplClient(PRCAFLIB.CCafGen.GetBind(), PRCAFLIB.CCafGen.GetEndpointAddress("CafMotivoCancProcAdm"))
        PRCAFLIB.CCafGen.gSubSetaDadosSessao(oClient)
        Return oClient
    End Function

    ''' <summary>
    ''' Asks for the description; an empty one (or a cancel) warns and gives Nothing.
    ''' </summary>
    Private Function PedirDescricao(ByVal sTitulo As String, ByVal sDescricao As String) As String
        ' InputBox gives an empty string when the user cancels, and Trim turns input of spaces
        ' alone into one too, so both reach the warning below; "  x " comes back as "x".
        Dim sNova As String = InputBox("Descrição:", sTitulo, sDescricao).Trim

        If sNova = "" Then
            goGeral.FunGen.Aviso("O campo Descrição deve ser informado.", Nothing)
            Return Nothing
        End If
        Return sNova
    End Function

    Private Sub prLista_HabilitaItensMenuLista() Handles prLista.HabilitaItensMenuLista
        Try
            ' Novo is always on, since adding needs no selected row.
            Me.prLista.ItemMenu("btnNovo").Enabled = True
            ' Editar and Excluir need a selected row; -1 means none.
            Me.prLista.ItemMenu("btnEditar").Enabled = (Me.prLista.LinhaSelecionada > -1)
            Me.prLista.ItemMenu("btnExcluir").Enabled = (Me.prLista.LinhaSelecionada > -1)

        Catch ex As Exception
            PRD1LibNET.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub prLista_MenuClick(ByRef texto As String) Handles prLista.MenuClick
        Try
            Select Case texto
                Case "btnNovo"
                    Dim sDescricao As String = PedirDescricao("Novo Motivo de Cancelamento", "")

                    If Not sDescricao Is Nothing Then
                        Dim oMotivoED As New motivoCancProcAdmED
                        oMotivoED.descricao = sDescricao
                        ' The reply of inclui is not read; CarregarLista fetches the list again,
                        ' so the new reason shows with whatever number the service gave it.
                        NovoCliente().inclui(oMotivoED)
                        CarregarLista()
                    End If

                Case "btnEditar"
                    Dim oMotivoED As motivoCancProcAdmED = DirectCast(Me.prLista.ItemEDSelecionado, motivoCancProcAdmED)
                    Dim sDescricao As String = PedirDescricao("Editar Motivo de Cancelamento", oMotivoED.descricao)

                    If Not sDescricao Is Nothing Then
                        ' The record came from lista, so its number is already marked as specified.
                        oMotivoED.descricao = sDescricao
                        NovoCliente().altera(oMotivoED)
                        CarregarLista()
                    End If

                Case "btnExcluir"
                    ' DefaultButton2 makes No the default answer, so pressing Enter deletes
                    ' nothing.
                    If MsgBox("Deseja excluir os motivos selecionados?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then
                        Dim lMotivos As New List(Of motivoCancProcAdmED)
                        ' Every selected row is taken, not only the current one, and its record is
                        ' looked up by the row index through ItemED.
                        For Each oLinha As DataGridViewRow In Me.prLista.LinhasSelecionadas
                            lMotivos.Add(DirectCast(Me.prLista.ItemED(oLinha.Index), motivoCancProcAdmED))
                        Next
                        ' All chosen reasons go in one excluiLista call, and the list is reloaded
                        ' only after it returns without error.
                        NovoCliente().excluiLista(lMotivos.ToArray)
                        CarregarLista()
                    End If

            End Select

        Catch ex As Exception
            PRD1LibNET.CFunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

End Class
