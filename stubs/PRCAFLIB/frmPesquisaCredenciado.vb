' Stand-in for the CAF library's credenciado search (PRCAFLIB.frmPesquisaCredenciado): a plain
' dialog that searches the companies and persons of the Fiscalizacao service by name.

Public Class frmPesquisaCredenciado
    Inherits Form

    Public Enum enTipoPesquisaProfissional
        TODOS
    End Enum

    Private ReadOnly txtNome As New TextBox With {.Name = "txtNome", .Location = New Point(12, 12), .Width = 300}
    Private WithEvents btnLocalizar As New Button With {.Name = "btnLocalizar", .Text = "Localizar", .Location = New Point(320, 10)}
    Private ReadOnly lstCredenciados As New ListBox With {.Name = "lstCredenciados", .Location = New Point(12, 40), .Size = New Size(383, 200)}
    Private ReadOnly btnOK As New Button With {.Name = "btnOK", .Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(239, 248)}
    Private ReadOnly btnCancelar As New Button With {.Name = "btnCancelar", .Text = "Cancelar", .DialogResult = DialogResult.Cancel, .Location = New Point(320, 248)}
    Private maCredenciados As FiscalizacaoWS.fiscalizacaoED() = {}

    Public Sub New()
        Text = "Pesquisa de Credenciados"
        ClientSize = New Size(407, 283)
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterParent
        MaximizeBox = False
        MinimizeBox = False
        CancelButton = btnCancelar
        Controls.AddRange(New Control() {txtNome, btnLocalizar, lstCredenciados, btnOK, btnCancelar})
    End Sub

    ''' <summary>
    ''' Shows the search and returns the chosen credenciado, or Nothing when cancelled.
    ''' </summary>
    Public Function CarregaForm(ByVal eTipo As enTipoPesquisaProfissional) As FiscalizacaoWS.fiscalizacaoED
        If ShowDialog() = DialogResult.OK AndAlso lstCredenciados.SelectedIndex >= 0 Then Return maCredenciados(lstCredenciados.SelectedIndex)
        Return Nothing
    End Function

    Private Sub btnLocalizar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLocalizar.Click
        Try
            Dim oClient As New FiscalizacaoWS.FiscalizacaoRNImplClient(CCafGen.GetBind(), CCafGen.GetEndpointAddress("Fiscalizacao"))
            CCafGen.gSubSetaDadosSessao(oClient)
            maCredenciados = If(oClient.listaCredenciado(txtNome.Text.Trim), New FiscalizacaoWS.fiscalizacaoED() {})

            lstCredenciados.Items.Clear()
            For Each oCreden As FiscalizacaoWS.fiscalizacaoED In maCredenciados
                If oCreden.credenciadoED IsNot Nothing Then
                    lstCredenciados.Items.Add(oCreden.credenciadoED.k200CodCliente & " - " & oCreden.credenciadoED.k200NomeAbrev)
                Else
                    With oCreden.credenciadoProfissionalED
                        lstCredenciados.Items.Add(.k205Nome & " (" & .k205DocIdent & "/" & .k205UfDocIdent & ")")
                    End With
                End If
            Next
        Catch ex As Exception
            PRD1LibNET.CFunGen.TrataErro(ex)
        End Try
    End Sub

End Class
