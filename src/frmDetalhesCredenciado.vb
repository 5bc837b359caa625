' Shows the details of one accredited party. The constructor takes one of several credential
' record types, asks the credential service for the full record and opens the registration-info
' control in the panel. Tree menu clicks swap the user control shown in the panel, disposing the
' old one and highlighting the chosen node. Penalties are fetched once, kept in fields and reused
' each time the registration-info view is reopened.
Imports PRCAFLIB
Imports PRD1LibNET

Public Class frmDetalhesCredenciado

    Private nodoBefore As TreeNode
    Private ucAberto As UserControl
    ''' <summary>
    ''' Penalty list shared with ucInfCadastrais; stays Nothing when moCredenED matches none of the
    ''' four types checked in AbrirUcInfCadastrais.
    ''' </summary>
    Private moLstPenalidadeED() As ProfissionalWS.profissionalED
    Private mbPesquisouPenalidades As Boolean = False
    Private moCafCredED As CafCredenciadoWS.credenciadoCafED

    ''' <summary>
    ''' Held as Object so the k200 and k205 members are read late-bound from whichever service type
    ''' was passed in.
    ''' </summary>
    Private moCredenED As Object

    Public Sub New(ByVal oCredenED As Object)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Try
            moCredenED = oCredenED

            'Consultamos o Credenciado para construirmos o Objeto Completo antes de Abrir a Tela
            Dim oCafCredRN As New CafCredenciadoWS.CafCredenciadoRNImplClient(CCafGen.GetBind(), CCafGen.GetEndpointAddress("CafCredenciado"))
            CCafGen.gSubSetaDadosSessao(oCafCredRN)
            moCafCredED = New CafCredenciadoWS.credenciadoCafED
            ' Professional records are looked up by identity document and its state, and their
            ' menu has no professionals or vehicles nodes; any other record is looked up by client
            ' code.
            If TypeOf (oCredenED) Is CafProcessoAdministrativoWS.credenciadoProfissionalED Or TypeOf (oCredenED) Is FiscalizacaoWS.credenciadoProfissionalED Then
                treeMenu.Nodes.RemoveByKey("nodoProfissionais")
                treeMenu.Nodes.RemoveByKey("nodoVeiculos")
                moCafCredED.docIdentKgid205 = oCredenED.k205DocIdent
                moCafCredED.ufDocIdentKgid205 = oCredenED.k205UfDocIdent
            Else
                moCafCredED.codClienteKgid200 = oCredenED.k200CodCliente
            End If
            ' The returned full record replaces the request object and is the one instance handed
            ' to every user control.
            moCafCredED = oCafCredRN.consulta(moCafCredED)
            oCafCredRN.Close()

            AbrirUcInfCadastrais()
            If (Not ucAberto Is Nothing) Then
                ucAberto.Dock = DockStyle.Fill
                pnlControl.Controls.Add(ucAberto)
            End If
        Catch ex As Exception
            ' Rethrows with the same message and keeps the original as the inner exception, so the
            ' caller fails to build the form.
            Throw New Exception(ex.Message, ex)
        End Try


    End Sub

    Private Sub treeMenu_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles treeMenu.AfterSelect

        Try
            ' Only mouse selections swap the view.
            If (e.Action = TreeViewAction.ByMouse) Then

                If (Not ucAberto Is Nothing) Then
                    ' Clearing the panel alone does not dispose the removed control, so it is
                    ' disposed here first.
                    ucAberto.Dispose()
                    ucAberto = Nothing
                End If
                pnlControl.Controls.Clear()
                If (Not Me.nodoBefore Is Nothing) Then
                    nodoBefore.BackColor = Color.Transparent
                End If

                e.Node.BackColor = Color.CornflowerBlue
                nodoBefore = e.Node

                ' Node names must match these keys; any other name leaves ucAberto Nothing and the
                ' panel empty.
                Select Case e.Node.Name
                    Case "nodoInfCadastrais"

                        AbrirUcInfCadastrais()

                    Case "nodoProfissionais"

                        ucAberto = New ucProfissionais(moCafCredED)

                    Case "nodoVeiculos"

                        ucAberto = New ucVeiculos(moCafCredED)

                End Select

            End If

            If (Not ucAberto Is Nothing) Then
                ucAberto.Dock = DockStyle.Fill
                pnlControl.Controls.Add(ucAberto)
            End If
        Catch ex As Exception
            Call CFunGen.TrataErro(ex)
        End Try

    End Sub

    Private Sub AbrirUcInfCadastrais()
        Try
            ' Only the first call queries the penalty service; later calls reuse
            ' moLstPenalidadeED.
            If (Not mbPesquisouPenalidades) Then
                Dim oProfRN As New ProfissionalWS.ProfissionalRNImplClient(CCafGen.GetBind(), CCafGen.GetEndpointAddress("Profissional"))
                CCafGen.gSubSetaDadosSessao(oProfRN)
                If TypeOf (moCredenED) Is FiscalizacaoWS.credenciadoED Or TypeOf (moCredenED) Is CafProcessoAdministrativoWS.credenciadoED Then
                    Dim oCredenED As New ProfissionalWS.credenciadoED
                    oCredenED.k200CodCliente = moCredenED.k200CodCliente
                    moLstPenalidadeED = oProfRN.listaPenalidadesCredenciado(oCredenED)
                ElseIf TypeOf (moCredenED) Is FiscalizacaoWS.credenciadoProfissionalED Or TypeOf (moCredenED) Is CafProcessoAdministrativoWS.credenciadoProfissionalED Then
                    Dim oCredenProfissionalED As New ProfissionalWS.credenciadoProfissionalED
                    oCredenProfissionalED.k205DocIdent = moCredenED.k205DocIdent
                    oCredenProfissionalED.k205UfDocIdent = moCredenED.k205UfDocIdent
                    moLstPenalidadeED = oProfRN.listaPenalidadesCredenciadoProfissional(oCredenProfissionalED)
                End If
                oProfRN.Close()
            End If
            ' Set even when no type matched, so an empty result is not queried again.
            mbPesquisouPenalidades = True
            ucAberto = New ucInfCadastrais(moCafCredED, moLstPenalidadeED)

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

   
End Class
