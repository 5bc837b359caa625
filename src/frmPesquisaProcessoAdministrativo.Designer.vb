<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPesquisaProcessoAdministrativo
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
        Dim CodProcesso1 As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim Portaria1 As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim DataAbertura1 As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim Corregedor1 As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.prCodProcesso = New PRD1LibNET.prTextBox
        Me.txtNroPortaria = New PRD1LibNET.prTextBox
        Me.btnLocalizar = New System.Windows.Forms.Button
        Me.prLista = New PRD1LibNET.prLista
        Me.prOK = New PRD1LibNET.prOkCancelarAjuda
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.prCodProcesso)
        Me.GroupBox1.Controls.Add(Me.txtNroPortaria)
        Me.GroupBox1.Controls.Add(Me.btnLocalizar)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(560, 50)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Critérios"
        '
        'prCodProcesso
        '
        Me.prCodProcesso.ComMascara = True
        Me.prCodProcesso.LabelText = "Cód. Processo: "
        Me.prCodProcesso.LeftControl = 90
        Me.prCodProcesso.Location = New System.Drawing.Point(6, 19)
        Me.prCodProcesso.Mask = "0000/000000"
        Me.prCodProcesso.Name = "prCodProcesso"
        Me.prCodProcesso.Size = New System.Drawing.Size(190, 20)
        Me.prCodProcesso.TabIndex = 1
        '
        'txtNroPortaria
        '
        Me.txtNroPortaria.ComMascara = False
        Me.txtNroPortaria.LabelText = "Nº Portaria: "
        Me.txtNroPortaria.LeftControl = 80
        Me.txtNroPortaria.Location = New System.Drawing.Point(210, 19)
        Me.txtNroPortaria.MaxLenght = 4
        Me.txtNroPortaria.Name = "txtNroPortaria"
        Me.txtNroPortaria.Size = New System.Drawing.Size(150, 20)
        Me.txtNroPortaria.TabIndex = 2
        Me.txtNroPortaria.Tipo = PRD1LibNET.prTextBase.enTipo.inteiro
        '
        'btnLocalizar
        '
        Me.btnLocalizar.Location = New System.Drawing.Point(470, 17)
        Me.btnLocalizar.Name = "btnLocalizar"
        Me.btnLocalizar.Size = New System.Drawing.Size(75, 23)
        Me.btnLocalizar.TabIndex = 3
        Me.btnLocalizar.Text = "Localizar"
        '
        'prLista
        '
        Me.prLista.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prLista.BotaoDetalhesGerarBotao = True
        Me.prLista.BotaoDetalhesTitulo = "Detalhes..."
        Me.prLista.BotaoDetalhesVisible = True
        Me.prLista.BotaoEditarGerarBotao = True
        Me.prLista.BotaoEditarTitulo = "Editar..."
        Me.prLista.BotaoEditarVisible = True
        Me.prLista.BotaoNovoGerarBotao = True
        Me.prLista.BotaoNovoTitulo = "Incluir..."
        Me.prLista.BotaoNovoVisible = True
        Me.prLista.BotoesLaterais = True
        CodProcesso1.DataPropertyName = "'anoNroProcManual'/'seqCodProcManual'"
        CodProcesso1.HeaderText = "Cód. Processo"
        CodProcesso1.Name = "CodProcesso"
        CodProcesso1.Width = 100
        Portaria1.DataPropertyName = "'nroPortaria'/'anoPortaria'"
        Portaria1.HeaderText = "Portaria"
        Portaria1.Name = "Portaria"
        Portaria1.Width = 80
        DataAbertura1.DataPropertyName = "dthAbertura"
        DataAbertura1.HeaderText = "Data Abertura"
        DataAbertura1.Mascara = "dd/MM/yyyy"
        DataAbertura1.Name = "DataAbertura"
        DataAbertura1.Width = 90
        Corregedor1.DataPropertyName = "servidorED.nome"
        Corregedor1.HeaderText = "Corregedor"
        Corregedor1.Name = "Corregedor"
        Corregedor1.Width = 180
        Me.prLista.Colunas.AddRange(New PRD1LibNET.ColunaED() {CodProcesso1, Portaria1, DataAbertura1, Corregedor1})
        Me.prLista.LaguraBotoesLaterais = PRD1LibNET.enLarguraBotoesLaterais.Tamanho075
        Me.prLista.Location = New System.Drawing.Point(6, 59)
        Me.prLista.MultiSelect = False
        Me.prLista.Name = "prLista"
        Me.prLista.Size = New System.Drawing.Size(560, 280)
        Me.prLista.TabIndex = 4
        '
        'prOK
        '
        Me.prOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prOK.CancelarText = "Fechar"
        Me.prOK.Location = New System.Drawing.Point(572, 9)
        Me.prOK.Name = "prOK"
        Me.prOK.ReadOnly = True
        Me.prOK.Size = New System.Drawing.Size(75, 53)
        Me.prOK.TabIndex = 5
        '
        'frmPesquisaProcessoAdministrativo
        '
        Me.AcceptButton = Me.btnLocalizar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(654, 345)
        Me.Controls.Add(Me.prOK)
        Me.Controls.Add(Me.prLista)
        Me.Controls.Add(Me.GroupBox1)
        Me.MinimumSize = New System.Drawing.Size(500, 250)
        Me.Name = "frmPesquisaProcessoAdministrativo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Processo Administrativo"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents prCodProcesso As PRD1LibNET.prTextBox
    Friend WithEvents txtNroPortaria As PRD1LibNET.prTextBox
    Friend WithEvents btnLocalizar As System.Windows.Forms.Button
    Friend WithEvents prLista As PRD1LibNET.prLista
    Friend WithEvents prOK As PRD1LibNET.prOkCancelarAjuda
End Class
