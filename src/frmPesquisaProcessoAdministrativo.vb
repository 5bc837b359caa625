Imports PRCAFLIB.CafProcessoAdministrativoWS

''' <summary>
''' Searches the administrative proceedings by Cód. Processo and Nº Portaria, and opens a new one,
''' the selected one for editing, or its details.
''' </summary>
Public Class frmPesquisaProcessoAdministrativo

#Region "Methods"

    ''' <summary>
    ''' Handling Me.Load as well runs a search as soon as the form opens, before the user has typed
    ''' any criterion.
    ''' </summary>
    Private Sub btnLocalizar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load, btnLocalizar.Click
        Try
            Localizar()
        Catch ex As Exception
            PRD1LibNET.CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Lists the proceedings that match the criteria filled in; empty criteria list them all.
    ''' </summary>
    Private Sub Localizar()
        Try
            Dim oFiltroED As New processoAdministrativoED
            Dim oPropriedades As New propriedadesLista

            ' TextMask keeps the slash, e.g. "2015/000123"; a part left blank is no criterion.
            Dim listaPro() As String = Me.prCodProcesso.TextMask.Split("/"c)
            ' Split always gives at least one part, so listaPro(0) exists; "2015/000123" gives
            ' 2015 here and 123 below, while "2015/" sets the year alone.
            If listaPro(0).Trim <> "" Then
                oFiltroED.anoNroProcManual = CInt(listaPro(0))
                ' Each value is paired with its Specified flag, which is what marks the criterion
                ' as set in the request.
                oFiltroED.anoNroProcManualSpecified = True
            End If
            ' A text without a slash splits into one part, so the Length test keeps this from
            ' reading past the array.
            If listaPro.Length = 2 AndAlso listaPro(1).Trim <> "" Then
                oFiltroED.seqCodProcManual = CInt(listaPro(1))
                oFiltroED.seqCodProcManualSpecified = True
            End If

            If Me.txtNroPortaria.Text.Trim <> "" Then
                ' CInt throws on text that is not a number, such as "12a"; Localizar rethrows and
                ' the caller reports it through TrataErro.
                oFiltroED.nroPortaria = CInt(Me.txtNroPortaria.Text.Trim)
                oFiltroED.nroPortariaSpecified = True
            End If

            ' Results come ordered by year, then by sequence within the year, both ascending.
            oPropriedades.ordenacao = New ordem() {New ordem With {.propriedade = "anoNroProcManual", .crescente = True}, _
                                                   New ordem With {.propriedade = "seqCodProcManual", .crescente = True}}

            ' The client is built as in the other lists: shared binding, the endpoint named
            ' CafProcessoAdministrativo, then the session data set on it.
            Dim oClient As New CafProcessoAdministrativoRNImplClient(PRCAFLIB.CCafGen.GetBind(), PRCAFLIB.CCafGen.GetEndpointAddress("CafProcessoAdministrativo"))
            PRCAFLIB.CCafGen.gSubSetaDadosSessao(oClient)

            Me.prLista.AddElemento(oClient.lista(oFiltroED, oPropriedades), True)
            Me.prLista.AjustaColunas()

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub prLista_HabilitaItensMenuLista() Handles prLista.HabilitaItensMenuLista
        Try
            Me.prLista.ItemMenu("btnNovo").Enabled = True
            ' Editar and Detalhes need a selected row; -1 means none.
            Me.prLista.ItemMenu("btnEditar").Enabled = (Me.prLista.LinhaSelecionada > -1)
            Me.prLista.ItemMenu("btnDetalhes").Enabled = (Me.prLista.LinhaSelecionada > -1)

        Catch ex As Exception
            PRD1LibNET.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub prLista_MenuClick(ByRef texto As String) Handles prLista.MenuClick
        Try
            Dim oForm As frmProcessoAdmNovo

            Select Case texto
                Case "btnNovo"
                    oForm = New frmProcessoAdmNovo
                    ' Localizar runs again only when CarregarForm returns True; otherwise the list
                    ' stays as it was.
                    If oForm.CarregarForm(New processoAdministrativoED, "I") Then Localizar()

                Case "btnEditar"
                    oForm = New frmProcessoAdmNovo
                    If oForm.CarregarForm(DirectCast(Me.prLista.ItemEDSelecionado, processoAdministrativoED), "A") Then Localizar()

                Case "btnDetalhes"
                    ' Detalhes hands only nroIntProcessoAdm of the selected row to
                    ' AbrirDetalhesProcAdm, and the cast needs goGeral to be a Geral, else the
                    ' error goes to TrataErro.
                    DirectCast(goGeral, Geral).AbrirDetalhesProcAdm(DirectCast(Me.prLista.ItemEDSelecionado, processoAdministrativoED).nroIntProcessoAdm)

            End Select

        Catch ex As Exception
            PRD1LibNET.CFunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

End Class
