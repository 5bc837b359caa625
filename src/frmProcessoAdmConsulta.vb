' Fills a read-only view of one administrative proceeding from the record passed to the
' constructor, including its list of credenciados. Selecting a row in that list enables Detalhes,
' which opens the details window for the selected row's company or person.
Imports PRCAFLIB.CafProcessoAdministrativoWS

''' <summary>
''' Shows an administrative proceeding read-only, with its credenciados; Detalhes opens the
''' selected credenciado's window.
''' </summary>
Public Class frmProcessoAdmConsulta

    Public Sub New(ByVal oProcAdmED As processoAdministrativoED)

        ' This call is required by the designer.
        InitializeComponent()

        Try
            ' Fills the protocol-type combo before its Value is set from the record below.
            goTrataBD.MontaComboDominio(Me.cboTipoProtocolo, "TIPO_PROTOCOLO", False, True)

            With oProcAdmED
                ' Zero-pads the sequence to six digits, so anoNroProcManual 7 and seqCodProcManual
                ' 42 give 7/000042.
                Me.prCodProcesso.Text = .anoNroProcManual & "/" & .seqCodProcManual.ToString("000000")
                Me.prDataAbertura.Text = .dthAbertura.ToString("dd/MM/yyyy")
                Me.txtNroPortaria.Text = .nroPortaria
                Me.txtAnoPortaria.Text = .anoPortaria

                ' A zero in these fields counts as not set and leaves the control empty.
                If .codGddTipoProtocolo > 0 Then Me.cboTipoProtocolo.Value = .codGddTipoProtocolo
                If .nroProtocolo > 0 Then Me.txtNroProtocolo.Text = .nroProtocolo
                If Not .servidorED Is Nothing Then Me.txtCorregedor.Text = .servidorED.nome

                ' Each row carries the link; its company or person is what Detalhes opens.
                Me.prLista.AddElemento(.credenciadoCafLista, True)
                Me.prLista.AjustaColunas()
            End With

        Catch ex As Exception
            ' Rethrows with the same message, so a failure here stops the form from being built
            ' and reaches the caller.
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    Private Sub prLista_HabilitaItensMenuLista() Handles prLista.HabilitaItensMenuLista
        Try
            ' LinhaSelecionada is -1 when no row is selected, which keeps Detalhes disabled.
            Me.prLista.ItemMenu("btnDetalhes").Enabled = (Me.prLista.LinhaSelecionada > -1)

        Catch ex As Exception
            PRD1LibNET.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub prLista_MenuClick(ByRef texto As String) Handles prLista.MenuClick
        Try
            If texto = "btnDetalhes" Then
                Dim oCrCafED As credenciadoCafED = DirectCast(Me.prLista.ItemEDSelecionado, credenciadoCafED)
                ' CObj gives both branches the type Object, so If passes the company when it is
                ' present and otherwise the person.
                Dim oFormDetalhesCr As New frmDetalhesCredenciado(If(CObj(oCrCafED.credenciadoGidED), oCrCafED.credenciadoProfissionalED))
                goGeral.ShowForm(oFormDetalhesCr, True)
            End If

        Catch ex As Exception
            PRD1LibNET.CFunGen.TrataErro(ex)
        End Try
    End Sub

End Class
