<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMotCancProcessoAdmLista
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Descricao1 As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Me.prLista = New PRD1LibNET.prLista
        Me.prOK = New PRD1LibNET.prOkCancelarAjuda
        Me.SuspendLayout()
        '
        'prLista
        '
        Me.prLista.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prLista.BotaoEditarGerarBotao = True
        Me.prLista.BotaoEditarTitulo = "Editar..."
        Me.prLista.BotaoEditarVisible = True
        Me.prLista.BotaoExcluirGerarBotao = True
        Me.prLista.BotaoExcluirTitulo = "Excluir"
        Me.prLista.BotaoExcluirVisible = True
        Me.prLista.BotaoNovoGerarBotao = True
        Me.prLista.BotaoNovoTitulo = "Incluir..."
        Me.prLista.BotaoNovoVisible = True
        Me.prLista.BotoesLaterais = True
        Descricao1.DataPropertyName = "descricao"
        Descricao1.HeaderText = "Descrição"
        Descricao1.Name = "Descricao"
        Descricao1.ReadOnly = True
        Descricao1.Width = 360
        Me.prLista.Colunas.AddRange(New PRD1LibNET.ColunaED() {Descricao1})
        Me.prLista.LaguraBotoesLaterais = PRD1LibNET.enLarguraBotoesLaterais.Tamanho075
        Me.prLista.Location = New System.Drawing.Point(6, 6)
        Me.prLista.MultiSelect = True
        Me.prLista.Name = "prLista"
        Me.prLista.Size = New System.Drawing.Size(480, 300)
        Me.prLista.TabIndex = 0
        '
        'prOK
        '
        Me.prOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prOK.CancelarText = "Fechar"
        Me.prOK.Location = New System.Drawing.Point(492, 6)
        Me.prOK.Name = "prOK"
        Me.prOK.ReadOnly = True
        Me.prOK.Size = New System.Drawing.Size(75, 53)
        Me.prOK.TabIndex = 1
        '
        'frmMotCancProcessoAdmLista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(574, 312)
        Me.Controls.Add(Me.prOK)
        Me.Controls.Add(Me.prLista)
        Me.MinimumSize = New System.Drawing.Size(400, 200)
        Me.Name = "frmMotCancProcessoAdmLista"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Motivos de Cancelamento de Processo Administrativo"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prLista As PRD1LibNET.prLista
    Friend WithEvents prOK As PRD1LibNET.prOkCancelarAjuda
End Class
