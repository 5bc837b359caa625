' Stand-in for the host framework's PRD1LibNET.CFunGen: error and warning messages.

Namespace PRD1LibNET

    Public Class CFunGen

        Public Enum enTipo
            Texto
        End Enum

        ''' <summary>
        ''' When True the messages are kept in Mensagens instead of shown, so a test can read them.
        ''' </summary>
        Public Shared Property RegistrarMensagens As Boolean

        Public Shared ReadOnly Property Mensagens As New List(Of String)

        Public Shared Sub TrataErro(ByVal ex As Exception)
            Mostra(ex.Message, MessageBoxIcon.Error)
        End Sub

        Public Sub TrataErro(ByVal sMsg As String, ByVal ex As Exception)
            Mostra(sMsg & vbCrLf & ex.Message, MessageBoxIcon.Error)
        End Sub

        ''' <summary>
        ''' Shows the warning and, given a control, puts the focus on it.
        ''' </summary>
        Public Sub Aviso(ByVal sMsg As String, ByVal oControl As Control)
            Mostra(sMsg, MessageBoxIcon.Exclamation)
            If oControl IsNot Nothing Then oControl.Focus()
        End Sub

        Private Shared Sub Mostra(ByVal sMsg As String, ByVal eIcone As MessageBoxIcon)
            If RegistrarMensagens Then
                Mensagens.Add(sMsg)
            Else
                MessageBox.Show(sMsg, "CAF", MessageBoxButtons.OK, eIcone)
            End If
        End Sub

    End Class

End Namespace
