<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucInfCadastrais
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim ColunaED1 As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim ColunaED2 As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim ColunaED3 As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim ColunaED4 As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim ColunaED5 As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim ColunaED6 As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim ColunaED7 As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Me.prOK = New PRD1LibNET.prOkCancelarAjuda
        Me.gprIdentificacao = New System.Windows.Forms.GroupBox
        Me.txtValidade = New PRD1LibNET.prTextBox
        Me.txtTelefones = New PRD1LibNET.prTextBox
        Me.txtCidade = New PRD1LibNET.prTextBox
        Me.txtCEP = New PRD1LibNET.prTextBox
        Me.txtEndereco = New PRD1LibNET.prTextBox
        Me.txtNomeFantasia = New PRD1LibNET.prTextBox
        Me.txtNome = New PRD1LibNET.prTextBox
        Me.txtCodCreden = New PRD1LibNET.prTextBox
        Me.gprPenalidade = New System.Windows.Forms.GroupBox
        Me.prlPenalidades = New PRD1LibNET.prLista
        Me.gprIdentificacao.SuspendLayout()
        Me.gprPenalidade.SuspendLayout()
        Me.SuspendLayout()
        '
        'prOK
        '
        Me.prOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prOK.BackColor = System.Drawing.Color.Transparent
        Me.prOK.CancelarEnabled = True
        Me.prOK.CancelarText = "Fechar"
        Me.prOK.Location = New System.Drawing.Point(650, 3)
        Me.prOK.Name = "prOK"
        Me.prOK.OKEnabled = True
        Me.prOK.OKText = "OK"
        Me.prOK.ReadOnly = True
        Me.prOK.Size = New System.Drawing.Size(77, 53)
        Me.prOK.TabIndex = 3
        '
        'gprIdentificacao
        '
        Me.gprIdentificacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gprIdentificacao.Controls.Add(Me.txtValidade)
        Me.gprIdentificacao.Controls.Add(Me.txtTelefones)
        Me.gprIdentificacao.Controls.Add(Me.txtCidade)
        Me.gprIdentificacao.Controls.Add(Me.txtCEP)
        Me.gprIdentificacao.Controls.Add(Me.txtEndereco)
        Me.gprIdentificacao.Controls.Add(Me.txtNomeFantasia)
        Me.gprIdentificacao.Controls.Add(Me.txtNome)
        Me.gprIdentificacao.Controls.Add(Me.txtCodCreden)
        Me.gprIdentificacao.Location = New System.Drawing.Point(3, 3)
        Me.gprIdentificacao.Name = "gprIdentificacao"
        Me.gprIdentificacao.Size = New System.Drawing.Size(641, 204)
        Me.gprIdentificacao.TabIndex = 2
        Me.gprIdentificacao.TabStop = False
        Me.gprIdentificacao.Text = "Identificação"
        '
        'txtValidade
        '
        Me.txtValidade.AccessibleRole = Nothing
        Me.txtValidade.AceitaAcentos = False
        Me.txtValidade.AutoScrollMargin = Nothing
        Me.txtValidade.AutoScrollMinSize = Nothing
        Me.txtValidade.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtValidade.BackColor = System.Drawing.Color.Transparent
        Me.txtValidade.BackgroundImage = Nothing
        Me.txtValidade.BackgroundImageLayout = Nothing
        Me.txtValidade.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtValidade.BorderStyle = Nothing
        Me.txtValidade.CausesValidation = Nothing
        Me.txtValidade.ComMascara = False
        Me.txtValidade.LabelText = "Data Validade do Credenciado:"
        Me.txtValidade.LeftControl = 160
        Me.txtValidade.Location = New System.Drawing.Point(6, 175)
        Me.txtValidade.Mask = ""
        Me.txtValidade.MaxLenght = 0
        Me.txtValidade.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtValidade.Multiline = False
        Me.txtValidade.Name = "txtValidade"
        Me.txtValidade.NoBorderReadOnly = True
        Me.txtValidade.ReadOnly = True
        Me.txtValidade.ReadOnly_ = True
        Me.txtValidade.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtValidade.SelectedText = ""
        Me.txtValidade.SelectionLength = 0
        Me.txtValidade.SelectionStart = 0
        Me.txtValidade.Size = New System.Drawing.Size(264, 20)
        Me.txtValidade.SomenteMaiusculas = False
        Me.txtValidade.TabelaAceitos = ""
        Me.txtValidade.TabelaNaoAceitos = ""
        Me.txtValidade.TabIndex = 7
        Me.txtValidade.Tipo = PRD1LibNET.prTextBase.enTipo.Normal
        Me.txtValidade.UsarAceitosNaoAceitos = False
        Me.txtValidade.UseWaitCursor = Nothing
        '
        'txtTelefones
        '
        Me.txtTelefones.AccessibleRole = Nothing
        Me.txtTelefones.AceitaAcentos = False
        Me.txtTelefones.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTelefones.AutoScrollMargin = Nothing
        Me.txtTelefones.AutoScrollMinSize = Nothing
        Me.txtTelefones.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtTelefones.BackColor = System.Drawing.Color.Transparent
        Me.txtTelefones.BackgroundImage = Nothing
        Me.txtTelefones.BackgroundImageLayout = Nothing
        Me.txtTelefones.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTelefones.BorderStyle = Nothing
        Me.txtTelefones.CausesValidation = Nothing
        Me.txtTelefones.ComMascara = False
        Me.txtTelefones.LabelText = "Telefones:"
        Me.txtTelefones.LeftControl = 100
        Me.txtTelefones.Location = New System.Drawing.Point(6, 149)
        Me.txtTelefones.Mask = ""
        Me.txtTelefones.MaxLenght = 0
        Me.txtTelefones.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtTelefones.Multiline = False
        Me.txtTelefones.Name = "txtTelefones"
        Me.txtTelefones.NoBorderReadOnly = True
        Me.txtTelefones.ReadOnly = True
        Me.txtTelefones.ReadOnly_ = True
        Me.txtTelefones.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTelefones.SelectedText = ""
        Me.txtTelefones.SelectionLength = 0
        Me.txtTelefones.SelectionStart = 0
        Me.txtTelefones.Size = New System.Drawing.Size(629, 20)
        Me.txtTelefones.SomenteMaiusculas = False
        Me.txtTelefones.TabelaAceitos = ""
        Me.txtTelefones.TabelaNaoAceitos = ""
        Me.txtTelefones.TabIndex = 6
        Me.txtTelefones.Tipo = PRD1LibNET.prTextBase.enTipo.Normal
        Me.txtTelefones.UsarAceitosNaoAceitos = False
        Me.txtTelefones.UseWaitCursor = Nothing
        '
        'txtCidade
        '
        Me.txtCidade.AccessibleRole = Nothing
        Me.txtCidade.AceitaAcentos = False
        Me.txtCidade.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCidade.AutoScrollMargin = Nothing
        Me.txtCidade.AutoScrollMinSize = Nothing
        Me.txtCidade.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCidade.BackColor = System.Drawing.Color.Transparent
        Me.txtCidade.BackgroundImage = Nothing
        Me.txtCidade.BackgroundImageLayout = Nothing
        Me.txtCidade.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCidade.BorderStyle = Nothing
        Me.txtCidade.CausesValidation = Nothing
        Me.txtCidade.ComMascara = False
        Me.txtCidade.LabelText = "Cidade:"
        Me.txtCidade.LeftControl = 50
        Me.txtCidade.Location = New System.Drawing.Point(213, 123)
        Me.txtCidade.Mask = ""
        Me.txtCidade.MaxLenght = 0
        Me.txtCidade.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCidade.Multiline = False
        Me.txtCidade.Name = "txtCidade"
        Me.txtCidade.NoBorderReadOnly = True
        Me.txtCidade.ReadOnly = True
        Me.txtCidade.ReadOnly_ = True
        Me.txtCidade.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCidade.SelectedText = ""
        Me.txtCidade.SelectionLength = 0
        Me.txtCidade.SelectionStart = 0
        Me.txtCidade.Size = New System.Drawing.Size(422, 20)
        Me.txtCidade.SomenteMaiusculas = False
        Me.txtCidade.TabelaAceitos = ""
        Me.txtCidade.TabelaNaoAceitos = ""
        Me.txtCidade.TabIndex = 5
        Me.txtCidade.Tipo = PRD1LibNET.prTextBase.enTipo.Normal
        Me.txtCidade.UsarAceitosNaoAceitos = False
        Me.txtCidade.UseWaitCursor = Nothing
        '
        'txtCEP
        '
        Me.txtCEP.AccessibleRole = Nothing
        Me.txtCEP.AceitaAcentos = False
        Me.txtCEP.AutoScrollMargin = Nothing
        Me.txtCEP.AutoScrollMinSize = Nothing
        Me.txtCEP.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCEP.BackColor = System.Drawing.Color.Transparent
        Me.txtCEP.BackgroundImage = Nothing
        Me.txtCEP.BackgroundImageLayout = Nothing
        Me.txtCEP.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCEP.BorderStyle = Nothing
        Me.txtCEP.CausesValidation = Nothing
        Me.txtCEP.ComMascara = False
        Me.txtCEP.LabelText = "CEP:"
        Me.txtCEP.LeftControl = 100
        Me.txtCEP.Location = New System.Drawing.Point(6, 123)
        Me.txtCEP.Mask = ""
        Me.txtCEP.MaxLenght = 0
        Me.txtCEP.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCEP.Multiline = False
        Me.txtCEP.Name = "txtCEP"
        Me.txtCEP.NoBorderReadOnly = True
        Me.txtCEP.ReadOnly = True
        Me.txtCEP.ReadOnly_ = True
        Me.txtCEP.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCEP.SelectedText = ""
        Me.txtCEP.SelectionLength = 0
        Me.txtCEP.SelectionStart = 0
        Me.txtCEP.Size = New System.Drawing.Size(201, 20)
        Me.txtCEP.SomenteMaiusculas = False
        Me.txtCEP.TabelaAceitos = ""
        Me.txtCEP.TabelaNaoAceitos = ""
        Me.txtCEP.TabIndex = 4
        Me.txtCEP.Tipo = PRD1LibNET.prTextBase.enTipo.Normal
        Me.txtCEP.UsarAceitosNaoAceitos = False
        Me.txtCEP.UseWaitCursor = Nothing
        '
        'txtEndereco
        '
        Me.txtEndereco.AccessibleRole = Nothing
        Me.txtEndereco.AceitaAcentos = False
        Me.txtEndereco.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEndereco.AutoScrollMargin = Nothing
        Me.txtEndereco.AutoScrollMinSize = Nothing
        Me.txtEndereco.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtEndereco.BackColor = System.Drawing.Color.Transparent
        Me.txtEndereco.BackgroundImage = Nothing
        Me.txtEndereco.BackgroundImageLayout = Nothing
        Me.txtEndereco.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtEndereco.BorderStyle = Nothing
        Me.txtEndereco.CausesValidation = Nothing
        Me.txtEndereco.ComMascara = False
        Me.txtEndereco.LabelText = "Endereço:"
        Me.txtEndereco.LeftControl = 100
        Me.txtEndereco.Location = New System.Drawing.Point(6, 97)
        Me.txtEndereco.Mask = ""
        Me.txtEndereco.MaxLenght = 0
        Me.txtEndereco.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtEndereco.Multiline = False
        Me.txtEndereco.Name = "txtEndereco"
        Me.txtEndereco.NoBorderReadOnly = True
        Me.txtEndereco.ReadOnly = True
        Me.txtEndereco.ReadOnly_ = True
        Me.txtEndereco.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtEndereco.SelectedText = ""
        Me.txtEndereco.SelectionLength = 0
        Me.txtEndereco.SelectionStart = 0
        Me.txtEndereco.Size = New System.Drawing.Size(629, 20)
        Me.txtEndereco.SomenteMaiusculas = False
        Me.txtEndereco.TabelaAceitos = ""
        Me.txtEndereco.TabelaNaoAceitos = ""
        Me.txtEndereco.TabIndex = 3
        Me.txtEndereco.Tipo = PRD1LibNET.prTextBase.enTipo.Normal
        Me.txtEndereco.UsarAceitosNaoAceitos = False
        Me.txtEndereco.UseWaitCursor = Nothing
        '
        'txtNomeFantasia
        '
        Me.txtNomeFantasia.AccessibleRole = Nothing
        Me.txtNomeFantasia.AceitaAcentos = False
        Me.txtNomeFantasia.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNomeFantasia.AutoScrollMargin = Nothing
        Me.txtNomeFantasia.AutoScrollMinSize = Nothing
        Me.txtNomeFantasia.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtNomeFantasia.BackColor = System.Drawing.Color.Transparent
        Me.txtNomeFantasia.BackgroundImage = Nothing
        Me.txtNomeFantasia.BackgroundImageLayout = Nothing
        Me.txtNomeFantasia.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNomeFantasia.BorderStyle = Nothing
        Me.txtNomeFantasia.CausesValidation = Nothing
        Me.txtNomeFantasia.ComMascara = False
        Me.txtNomeFantasia.LabelText = "Nome Fantasia:"
        Me.txtNomeFantasia.LeftControl = 100
        Me.txtNomeFantasia.Location = New System.Drawing.Point(6, 71)
        Me.txtNomeFantasia.Mask = ""
        Me.txtNomeFantasia.MaxLenght = 0
        Me.txtNomeFantasia.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNomeFantasia.Multiline = False
        Me.txtNomeFantasia.Name = "txtNomeFantasia"
        Me.txtNomeFantasia.NoBorderReadOnly = True
        Me.txtNomeFantasia.ReadOnly = True
        Me.txtNomeFantasia.ReadOnly_ = True
        Me.txtNomeFantasia.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNomeFantasia.SelectedText = ""
        Me.txtNomeFantasia.SelectionLength = 0
        Me.txtNomeFantasia.SelectionStart = 0
        Me.txtNomeFantasia.Size = New System.Drawing.Size(629, 20)
        Me.txtNomeFantasia.SomenteMaiusculas = False
        Me.txtNomeFantasia.TabelaAceitos = ""
        Me.txtNomeFantasia.TabelaNaoAceitos = ""
        Me.txtNomeFantasia.TabIndex = 2
        Me.txtNomeFantasia.Tipo = PRD1LibNET.prTextBase.enTipo.Normal
        Me.txtNomeFantasia.UsarAceitosNaoAceitos = False
        Me.txtNomeFantasia.UseWaitCursor = Nothing
        '
        'txtNome
        '
        Me.txtNome.AccessibleRole = Nothing
        Me.txtNome.AceitaAcentos = False
        Me.txtNome.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNome.AutoScrollMargin = Nothing
        Me.txtNome.AutoScrollMinSize = Nothing
        Me.txtNome.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtNome.BackColor = System.Drawing.Color.Transparent
        Me.txtNome.BackgroundImage = Nothing
        Me.txtNome.BackgroundImageLayout = Nothing
        Me.txtNome.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNome.BorderStyle = Nothing
        Me.txtNome.CausesValidation = Nothing
        Me.txtNome.ComMascara = False
        Me.txtNome.LabelText = "Nome:"
        Me.txtNome.LeftControl = 100
        Me.txtNome.Location = New System.Drawing.Point(6, 19)
        Me.txtNome.Mask = ""
        Me.txtNome.MaxLenght = 0
        Me.txtNome.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNome.Multiline = False
        Me.txtNome.Name = "txtNome"
        Me.txtNome.NoBorderReadOnly = True
        Me.txtNome.ReadOnly = True
        Me.txtNome.ReadOnly_ = True
        Me.txtNome.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNome.SelectedText = ""
        Me.txtNome.SelectionLength = 0
        Me.txtNome.SelectionStart = 0
        Me.txtNome.Size = New System.Drawing.Size(629, 20)
        Me.txtNome.SomenteMaiusculas = False
        Me.txtNome.TabelaAceitos = ""
        Me.txtNome.TabelaNaoAceitos = ""
        Me.txtNome.TabIndex = 0
        Me.txtNome.Tipo = PRD1LibNET.prTextBase.enTipo.Normal
        Me.txtNome.UsarAceitosNaoAceitos = False
        Me.txtNome.UseWaitCursor = Nothing
        '
        'txtCodCreden
        '
        Me.txtCodCreden.AccessibleRole = Nothing
        Me.txtCodCreden.AceitaAcentos = False
        Me.txtCodCreden.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCodCreden.AutoScrollMargin = Nothing
        Me.txtCodCreden.AutoScrollMinSize = Nothing
        Me.txtCodCreden.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCodCreden.BackColor = System.Drawing.Color.Transparent
        Me.txtCodCreden.BackgroundImage = Nothing
        Me.txtCodCreden.BackgroundImageLayout = Nothing
        Me.txtCodCreden.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCodCreden.BorderStyle = Nothing
        Me.txtCodCreden.CausesValidation = Nothing
        Me.txtCodCreden.ComMascara = False
        Me.txtCodCreden.LabelText = "Cód. Credenciado:"
        Me.txtCodCreden.LeftControl = 100
        Me.txtCodCreden.Location = New System.Drawing.Point(6, 45)
        Me.txtCodCreden.Mask = ""
        Me.txtCodCreden.MaxLenght = 0
        Me.txtCodCreden.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCodCreden.Multiline = False
        Me.txtCodCreden.Name = "txtCodCreden"
        Me.txtCodCreden.NoBorderReadOnly = True
        Me.txtCodCreden.ReadOnly = True
        Me.txtCodCreden.ReadOnly_ = True
        Me.txtCodCreden.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCodCreden.SelectedText = ""
        Me.txtCodCreden.SelectionLength = 0
        Me.txtCodCreden.SelectionStart = 0
        Me.txtCodCreden.Size = New System.Drawing.Size(629, 20)
        Me.txtCodCreden.SomenteMaiusculas = False
        Me.txtCodCreden.TabelaAceitos = ""
        Me.txtCodCreden.TabelaNaoAceitos = ""
        Me.txtCodCreden.TabIndex = 1
        Me.txtCodCreden.Tipo = PRD1LibNET.prTextBase.enTipo.Normal
        Me.txtCodCreden.UsarAceitosNaoAceitos = False
        Me.txtCodCreden.UseWaitCursor = Nothing
        '
        'gprPenalidade
        '
        Me.gprPenalidade.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gprPenalidade.Controls.Add(Me.prlPenalidades)
        Me.gprPenalidade.Location = New System.Drawing.Point(9, 213)
        Me.gprPenalidade.Name = "gprPenalidade"
        Me.gprPenalidade.Size = New System.Drawing.Size(635, 299)
        Me.gprPenalidade.TabIndex = 4
        Me.gprPenalidade.TabStop = False
        Me.gprPenalidade.Text = "Penalidades:"
        '
        'prlPenalidades
        '
        Me.prlPenalidades.AccessibleRole = Nothing
        Me.prlPenalidades.AlturaCriterio = 88
        Me.prlPenalidades.AutoScrollMargin = Nothing
        Me.prlPenalidades.AutoScrollMinSize = Nothing
        Me.prlPenalidades.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prlPenalidades.BackgroundImage = Nothing
        Me.prlPenalidades.BackgroundImageLayout = Nothing
        Me.prlPenalidades.BarraCriteriosInfoMsg = Nothing
        Me.prlPenalidades.BarraCriteriosSSTab = Nothing
        Me.prlPenalidades.BarraStatus = False
        Me.prlPenalidades.BorderStyle = Nothing
        Me.prlPenalidades.BotaoDetalhesAlturaBotao = 23
        Me.prlPenalidades.BotaoDetalhesGerarBotao = True
        Me.prlPenalidades.BotaoDetalhesTitulo = "Detalhes..."
        Me.prlPenalidades.BotaoDetalhesToolTip = "Detalhes"
        Me.prlPenalidades.BotaoDetalhesVisible = False
        Me.prlPenalidades.BotaoEditarAlturaBotao = 23
        Me.prlPenalidades.BotaoEditarGerarBotao = True
        Me.prlPenalidades.BotaoEditarTitulo = "Editar..."
        Me.prlPenalidades.BotaoEditarToolTip = "Editar"
        Me.prlPenalidades.BotaoEditarVisible = False
        Me.prlPenalidades.BotaoExcluirAlturaBotao = 23
        Me.prlPenalidades.BotaoExcluirGerarBotao = True
        Me.prlPenalidades.BotaoExcluirTitulo = "Excluir"
        Me.prlPenalidades.BotaoExcluirToolTip = "Excluir"
        Me.prlPenalidades.BotaoExcluirVisible = False
        Me.prlPenalidades.BotaoImprimirEnable = False
        Me.prlPenalidades.BotaoImprimirText = "Imprimir"
        Me.prlPenalidades.BotaoImprimirVisible = False
        Me.prlPenalidades.BotaoLimparVisible = True
        Me.prlPenalidades.BotaoLocalizarDefault = False
        Me.prlPenalidades.BotaoLocalizarEnable = True
        Me.prlPenalidades.BotaoLocalizarText = "Localizar"
        Me.prlPenalidades.BotaoLocalizarVisible = False
        Me.prlPenalidades.BotaoMovBaixo = True
        Me.prlPenalidades.BotaoMovCima = True
        Me.prlPenalidades.BotaoNovoAlturaBotao = 23
        Me.prlPenalidades.BotaoNovoGerarBotao = True
        Me.prlPenalidades.BotaoNovoTitulo = "Novo..."
        Me.prlPenalidades.BotaoNovoToolTip = "Novo"
        Me.prlPenalidades.BotaoNovoVisible = False
        Me.prlPenalidades.BotaoRodapeEnable = True
        Me.prlPenalidades.BotaoRodapeText = "Mais"
        Me.prlPenalidades.BotaoRodapeVisible = False
        Me.prlPenalidades.BotoesFecharAjuda = False
        Me.prlPenalidades.BotoesLaterais = False
        Me.prlPenalidades.BotoesMovimentoItens = PRD1LibNET.enBotoesMovimentoItens.NenhumBotao
        Me.prlPenalidades.CabecalhoMultiLinha = False
        Me.prlPenalidades.CabecalhoTituloImpressao = Nothing
        Me.prlPenalidades.CausesValidation = Nothing
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "cafPenalidadeTextoKgid260"
        ColunaED1.HeaderText = "Motivo Penalidade"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "MotivoPenalidade"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.ReadOnly_ = True
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = PRD1LibNET.BaseColunaED.enTypeTag.Normal
        ColunaED1.Type = PRD1LibNET.BaseColunaED.enTypeColunm.Texto
        ColunaED1.Visible = True
        ColunaED1.Width = 100
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "cafPenalidadeDescricao"
        ColunaED2.HeaderText = "Tipo Penalidade"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "TipoPenalidade"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.ReadOnly_ = True
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = PRD1LibNET.BaseColunaED.enTypeTag.Normal
        ColunaED2.Type = PRD1LibNET.BaseColunaED.enTypeColunm.Texto
        ColunaED2.Visible = True
        ColunaED2.Width = 100
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = "'k228SamdTrans''k228HmsTrans'"
        ColunaED3.HeaderText = "Data/Hora"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "DataHora"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.ReadOnly_ = True
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = PRD1LibNET.BaseColunaED.enTypeTag.DateTime
        ColunaED3.Type = PRD1LibNET.BaseColunaED.enTypeColunm.Texto
        ColunaED3.Visible = True
        ColunaED3.Width = 100
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = "k228SamdImposic"
        ColunaED4.HeaderText = "Data Imposição"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "DataImposicao"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.ReadOnly_ = True
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = PRD1LibNET.BaseColunaED.enTypeTag.Date
        ColunaED4.Type = PRD1LibNET.BaseColunaED.enTypeColunm.Texto
        ColunaED4.Visible = True
        ColunaED4.Width = 100
        ColunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED5.ColunaFinal = -1
        ColunaED5.ColunaInicial = -1
        ColunaED5.ColunaPai = ""
        ColunaED5.DataPropertyName = "k228ValorMulta"
        ColunaED5.HeaderText = "Valor Multa"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "ValorMulta"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = True
        ColunaED5.ReadOnly_ = True
        ColunaED5.Tabela_Dominio = ""
        ColunaED5.Tag = PRD1LibNET.BaseColunaED.enTypeTag.Money
        ColunaED5.Type = PRD1LibNET.BaseColunaED.enTypeColunm.Texto
        ColunaED5.Visible = True
        ColunaED5.Width = 100
        ColunaED6.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED6.ColunaFinal = -1
        ColunaED6.ColunaInicial = -1
        ColunaED6.ColunaPai = ""
        ColunaED6.DataPropertyName = "k228SamdEncvinc"
        ColunaED6.HeaderText = "Data Início Suspensão"
        ColunaED6.Historico_PRCombos = ""
        ColunaED6.Mascara = ""
        ColunaED6.Mostrar_Codigo_Dominio = False
        ColunaED6.Name = "DataInicioSuspensao"
        ColunaED6.Nivel = 0
        ColunaED6.Ordenavel = True
        ColunaED6.ReadOnly = True
        ColunaED6.ReadOnly_ = True
        ColunaED6.Tabela_Dominio = ""
        ColunaED6.Tag = PRD1LibNET.BaseColunaED.enTypeTag.Date
        ColunaED6.Type = PRD1LibNET.BaseColunaED.enTypeColunm.Texto
        ColunaED6.Visible = True
        ColunaED6.Width = 100
        ColunaED7.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED7.ColunaFinal = -1
        ColunaED7.ColunaInicial = -1
        ColunaED7.ColunaPai = ""
        ColunaED7.DataPropertyName = "k228SamdValid"
        ColunaED7.HeaderText = "Data Fim Suspensão"
        ColunaED7.Historico_PRCombos = ""
        ColunaED7.Mascara = ""
        ColunaED7.Mostrar_Codigo_Dominio = False
        ColunaED7.Name = "DataFimSuspensao"
        ColunaED7.Nivel = 0
        ColunaED7.Ordenavel = True
        ColunaED7.ReadOnly = True
        ColunaED7.ReadOnly_ = True
        ColunaED7.Tabela_Dominio = ""
        ColunaED7.Tag = PRD1LibNET.BaseColunaED.enTypeTag.Date
        ColunaED7.Type = PRD1LibNET.BaseColunaED.enTypeColunm.Texto
        ColunaED7.Visible = True
        ColunaED7.Width = 100
        Me.prlPenalidades.Colunas.AddRange(New PRD1LibNET.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4, ColunaED5, ColunaED6, ColunaED7})
        Me.prlPenalidades.ContadorPlural = "itens listados"
        Me.prlPenalidades.ContadorSingular = "item listado"
        Me.prlPenalidades.Dialogo = False
        Me.prlPenalidades.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prlPenalidades.ExecutaEventoMenuClick = True
        Me.prlPenalidades.InfoStatus = ""
        Me.prlPenalidades.ItemEDSelecionado = Nothing
        Me.prlPenalidades.LaguraBotoesLaterais = PRD1LibNET.enLarguraBotoesLaterais.Padrao
        Me.prlPenalidades.LinhaColunaBaseZERO = True
        Me.prlPenalidades.Location = New System.Drawing.Point(3, 16)
        Me.prlPenalidades.MultiSelect = True
        Me.prlPenalidades.Name = "prlPenalidades"
        Me.prlPenalidades.OrientacaoImpressao = PRD1LibNET.enOrientacaoImpressao.Liasacao
        Me.prlPenalidades.PermitirExclusaoLinhasPeloUsuario = False
        Me.prlPenalidades.PermitirInclusaoLinhasPeloUsuario = False
        Me.prlPenalidades.Size = New System.Drawing.Size(629, 280)
        Me.prlPenalidades.TabIndex = 0
        Me.prlPenalidades.TemCriterios = False
        Me.prlPenalidades.UseWaitCursor = Nothing
        '
        'ucInfCadastrais
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gprPenalidade)
        Me.Controls.Add(Me.prOK)
        Me.Controls.Add(Me.gprIdentificacao)
        Me.Name = "ucInfCadastrais"
        Me.Size = New System.Drawing.Size(730, 515)
        Me.gprIdentificacao.ResumeLayout(False)
        Me.gprPenalidade.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prOK As PRD1LibNET.prOkCancelarAjuda
    Friend WithEvents gprIdentificacao As System.Windows.Forms.GroupBox
    Friend WithEvents txtCodCreden As PRD1LibNET.prTextBox
    Friend WithEvents txtEndereco As PRD1LibNET.prTextBox
    Friend WithEvents txtNomeFantasia As PRD1LibNET.prTextBox
    Friend WithEvents txtNome As PRD1LibNET.prTextBox
    Friend WithEvents txtCidade As PRD1LibNET.prTextBox
    Friend WithEvents txtCEP As PRD1LibNET.prTextBox
    Friend WithEvents txtValidade As PRD1LibNET.prTextBox
    Friend WithEvents txtTelefones As PRD1LibNET.prTextBox
    Friend WithEvents gprPenalidade As System.Windows.Forms.GroupBox
    Friend WithEvents prlPenalidades As PRD1LibNET.prLista

End Class
