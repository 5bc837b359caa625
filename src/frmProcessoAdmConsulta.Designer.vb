<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProcessoAdmConsulta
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
        Dim Codigo1 As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim Nome1 As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.prCodProcesso = New PRD1LibNET.prTextBox
        Me.prDataAbertura = New PRD1LibNET.prDataHora
        Me.txtNroPortaria = New PRD1LibNET.prTextBox
        Me.txtAnoPortaria = New PRD1LibNET.prTextBox
        Me.cboTipoProtocolo = New PRD1LibNET.prCombo
        Me.txtNroProtocolo = New PRD1LibNET.prTextBox
        Me.txtCorregedor = New PRD1LibNET.prTextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.prLista = New PRD1LibNET.prLista
        Me.prOK = New PRD1LibNET.prOkCancelarAjuda
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.prCodProcesso)
        Me.GroupBox1.Controls.Add(Me.prDataAbertura)
        Me.GroupBox1.Controls.Add(Me.txtNroPortaria)
        Me.GroupBox1.Controls.Add(Me.txtAnoPortaria)
        Me.GroupBox1.Controls.Add(Me.cboTipoProtocolo)
        Me.GroupBox1.Controls.Add(Me.txtNroProtocolo)
        Me.GroupBox1.Controls.Add(Me.txtCorregedor)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.prLista)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(459, 300)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'prCodProcesso
        '
        Me.prCodProcesso.ComMascara = True
        Me.prCodProcesso.LabelText = "Cód. Processo: "
        Me.prCodProcesso.LeftControl = 90
        Me.prCodProcesso.Location = New System.Drawing.Point(6, 19)
        Me.prCodProcesso.Mask = "0000/000000"
        Me.prCodProcesso.Name = "prCodProcesso"
        Me.prCodProcesso.ReadOnly = True
        Me.prCodProcesso.Size = New System.Drawing.Size(190, 20)
        Me.prCodProcesso.TabIndex = 1
        '
        'prDataAbertura
        '
        Me.prDataAbertura.LabelText = "Data Abertura:"
        Me.prDataAbertura.LeftControl = 80
        Me.prDataAbertura.Location = New System.Drawing.Point(215, 19)
        Me.prDataAbertura.Name = "prDataAbertura"
        Me.prDataAbertura.ReadOnly = True
        Me.prDataAbertura.Size = New System.Drawing.Size(150, 20)
        Me.prDataAbertura.TabIndex = 2
        '
        'txtNroPortaria
        '
        Me.txtNroPortaria.LabelText = "Nº Portaria: "
        Me.txtNroPortaria.LeftControl = 90
        Me.txtNroPortaria.Location = New System.Drawing.Point(6, 45)
        Me.txtNroPortaria.Name = "txtNroPortaria"
        Me.txtNroPortaria.ReadOnly = True
        Me.txtNroPortaria.Size = New System.Drawing.Size(190, 20)
        Me.txtNroPortaria.TabIndex = 3
        '
        'txtAnoPortaria
        '
        Me.txtAnoPortaria.LabelText = "Ano Portaria: "
        Me.txtAnoPortaria.LeftControl = 80
        Me.txtAnoPortaria.Location = New System.Drawing.Point(215, 45)
        Me.txtAnoPortaria.Name = "txtAnoPortaria"
        Me.txtAnoPortaria.ReadOnly = True
        Me.txtAnoPortaria.Size = New System.Drawing.Size(150, 20)
        Me.txtAnoPortaria.TabIndex = 4
        '
        'cboTipoProtocolo
        '
        Me.cboTipoProtocolo.LabelText = "Tipo Protocolo: "
        Me.cboTipoProtocolo.LeftControl = 90
        Me.cboTipoProtocolo.Location = New System.Drawing.Point(6, 71)
        Me.cboTipoProtocolo.Name = "cboTipoProtocolo"
        Me.cboTipoProtocolo.ReadOnly = True
        Me.cboTipoProtocolo.Size = New System.Drawing.Size(190, 21)
        Me.cboTipoProtocolo.TabIndex = 5
        Me.cboTipoProtocolo.ValueCol = 1
        '
        'txtNroProtocolo
        '
        Me.txtNroProtocolo.LabelText = "Nº Protocolo:"
        Me.txtNroProtocolo.LeftControl = 80
        Me.txtNroProtocolo.Location = New System.Drawing.Point(215, 71)
        Me.txtNroProtocolo.Name = "txtNroProtocolo"
        Me.txtNroProtocolo.ReadOnly = True
        Me.txtNroProtocolo.Size = New System.Drawing.Size(230, 20)
        Me.txtNroProtocolo.TabIndex = 6
        '
        'txtCorregedor
        '
        Me.txtCorregedor.LabelText = "Corregedor: "
        Me.txtCorregedor.LeftControl = 90
        Me.txtCorregedor.Location = New System.Drawing.Point(6, 98)
        Me.txtCorregedor.Name = "txtCorregedor"
        Me.txtCorregedor.ReadOnly = True
        Me.txtCorregedor.Size = New System.Drawing.Size(439, 20)
        Me.txtCorregedor.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 126)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Credenciados:"
        '
        'prLista
        '
        Me.prLista.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prLista.BotaoDetalhesGerarBotao = True
        Me.prLista.BotaoDetalhesTitulo = "Detalhes..."
        Me.prLista.BotaoDetalhesVisible = True
        Me.prLista.BotoesLaterais = True
        Codigo1.DataPropertyName = "'codClienteKgid200''docIdentKgid205'"
        Codigo1.HeaderText = "Código/Documento"
        Codigo1.Name = "Codigo"
        Codigo1.Width = 120
        Nome1.DataPropertyName = "'credenciadoGidED.k200NomeAbrev''credenciadoProfissionalED.k205Nome'"
        Nome1.HeaderText = "Credenciado"
        Nome1.Name = "Credenciado"
        Nome1.Width = 220
        Me.prLista.Colunas.AddRange(New PRD1LibNET.ColunaED() {Codigo1, Nome1})
        Me.prLista.LaguraBotoesLaterais = PRD1LibNET.enLarguraBotoesLaterais.Tamanho075
        Me.prLista.Location = New System.Drawing.Point(3, 142)
        Me.prLista.MultiSelect = False
        Me.prLista.Name = "prLista"
        Me.prLista.Size = New System.Drawing.Size(450, 152)
        Me.prLista.TabIndex = 9
        '
        'prOK
        '
        Me.prOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prOK.CancelarText = "Fechar"
        Me.prOK.Location = New System.Drawing.Point(471, 12)
        Me.prOK.Name = "prOK"
        Me.prOK.ReadOnly = True
        Me.prOK.Size = New System.Drawing.Size(75, 53)
        Me.prOK.TabIndex = 10
        '
        'frmProcessoAdmConsulta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(555, 309)
        Me.Controls.Add(Me.prOK)
        Me.Controls.Add(Me.GroupBox1)
        Me.MinimumSize = New System.Drawing.Size(571, 300)
        Me.Name = "frmProcessoAdmConsulta"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Detalhes do Processo Administrativo"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents prCodProcesso As PRD1LibNET.prTextBox
    Friend WithEvents prDataAbertura As PRD1LibNET.prDataHora
    Friend WithEvents txtNroPortaria As PRD1LibNET.prTextBox
    Friend WithEvents txtAnoPortaria As PRD1LibNET.prTextBox
    Friend WithEvents cboTipoProtocolo As PRD1LibNET.prCombo
    Friend WithEvents txtNroProtocolo As PRD1LibNET.prTextBox
    Friend WithEvents txtCorregedor As PRD1LibNET.prTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents prLista As PRD1LibNET.prLista
    Friend WithEvents prOK As PRD1LibNET.prOkCancelarAjuda
End Class
