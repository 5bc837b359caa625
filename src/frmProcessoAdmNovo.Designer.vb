<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProcessoAdmNovo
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
        Dim Credenciado1 As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProcessoAdmNovo))
        Me.Label2 = New System.Windows.Forms.Label
        Me.prLista = New PRD1LibNET.prLista
        Me.txtNroPortaria = New PRD1LibNET.prTextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtNroProtocolo = New PRD1LibNET.prTextBox
        Me.cboCorregedor = New PRD1LibNET.prCombo
        Me.cboTipoProtocolo = New PRD1LibNET.prCombo
        Me.prCodProcesso = New PRD1LibNET.prTextBox
        Me.prDataAbertura = New PRD1LibNET.prDataHora
        Me.txtAnoPortaria = New PRD1LibNET.prTextBox
        Me.prOK = New PRD1LibNET.prOkCancelarAjuda
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Credenciados:"
        '
        'prLista
        '
        Me.prLista.AccessibleRole = Nothing
        Me.prLista.AlturaCriterio = 88
        Me.prLista.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.prLista.AutoScrollMargin = Nothing
        Me.prLista.AutoScrollMinSize = Nothing
        Me.prLista.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prLista.BackgroundImage = Nothing
        Me.prLista.BackgroundImageLayout = Nothing
        Me.prLista.BarraCriteriosInfoMsg = Nothing
        Me.prLista.BarraCriteriosSSTab = Nothing
        Me.prLista.BarraStatus = False
        Me.prLista.BorderStyle = Nothing
        Me.prLista.BotaoDetalhesAlturaBotao = 23
        Me.prLista.BotaoDetalhesGerarBotao = True
        Me.prLista.BotaoDetalhesTitulo = "Detalhes..."
        Me.prLista.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.prLista.BotaoDetalhesToolTip = "Detalhes"
        Me.prLista.BotaoDetalhesVisible = True
        Me.prLista.BotaoEditarAlturaBotao = 23
        Me.prLista.BotaoEditarGerarBotao = True
        Me.prLista.BotaoEditarTitulo = "Editar..."
        Me.prLista.BotaoEditarTituloBotao = "Editar..."
        Me.prLista.BotaoEditarToolTip = "Editar"
        Me.prLista.BotaoEditarVisible = False
        Me.prLista.BotaoExcluirAlturaBotao = 23
        Me.prLista.BotaoExcluirGerarBotao = False
        Me.prLista.BotaoExcluirTitulo = "Excluir"
        Me.prLista.BotaoExcluirTituloBotao = "Excluir"
        Me.prLista.BotaoExcluirToolTip = "Excluir"
        Me.prLista.BotaoExcluirVisible = False
        Me.prLista.BotaoImprimirEnable = False
        Me.prLista.BotaoImprimirText = "Imprimir"
        Me.prLista.BotaoImprimirVisible = False
        Me.prLista.BotaoLimparVisible = True
        Me.prLista.BotaoLocalizarDefault = False
        Me.prLista.BotaoLocalizarEnable = True
        Me.prLista.BotaoLocalizarText = "Localizar"
        Me.prLista.BotaoLocalizarVisible = True
        Me.prLista.BotaoMovBaixo = True
        Me.prLista.BotaoMovCima = True
        Me.prLista.BotaoNovoAlturaBotao = 23
        Me.prLista.BotaoNovoGerarBotao = False
        Me.prLista.BotaoNovoTitulo = "Incluir..."
        Me.prLista.BotaoNovoTituloBotao = "Incluir..."
        Me.prLista.BotaoNovoToolTip = "Incluir"
        Me.prLista.BotaoNovoVisible = False
        Me.prLista.BotaoOkEnabled = True
        Me.prLista.BotaoOkTitulo = "OK"
        Me.prLista.BotaoRodapeEnable = True
        Me.prLista.BotaoRodapeText = "Mais"
        Me.prLista.BotaoRodapeVisible = False
        Me.prLista.BotoesAlinharAoTopoDoGrid = True
        Me.prLista.BotoesFecharAjuda = False
        Me.prLista.BotoesLaterais = True
        Me.prLista.BotoesMovimentoItens = CType(0, PRD1LibNET.enBotoesMovimentoItens)
        Me.prLista.CabecalhoMultiLinha = False
        Me.prLista.CabecalhoTituloImpressao = Nothing
        Me.prLista.CausesValidation = Nothing
        Credenciado1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Credenciado1.ColunaFinal = -1
        Credenciado1.ColunaInicial = -1
        Credenciado1.ColunaPai = ""
        Credenciado1.DataPropertyName = ""
        Credenciado1.HeaderText = "Credenciado"
        Credenciado1.Historico_PRCombos = ""
        Credenciado1.Mascara = ""
        Credenciado1.Mostrar_Codigo_Dominio = False
        Credenciado1.Name = "Credenciado"
        Credenciado1.Nivel = 0
        Credenciado1.Ordenavel = True
        Credenciado1.ReadOnly = True
        Credenciado1.ReadOnly_ = True
        Credenciado1.Somatorio = False
        Credenciado1.Tabela_Dominio = ""
        Credenciado1.Tag = CType(0, PRD1LibNET.BaseColunaED.enTypeTag)
        Credenciado1.Type = CType(1, PRD1LibNET.BaseColunaED.enTypeColunm)
        Credenciado1.Visible = True
        Credenciado1.Width = 280
        Me.prLista.Colunas.AddRange(New PRD1LibNET.ColunaED() {Credenciado1})
        Me.prLista.ContadorPlural = "itens listados"
        Me.prLista.ContadorSingular = "item listado"
        Me.prLista.Dialogo = False
        Me.prLista.ExecutaEventoMenuClick = True
        Me.prLista.GridLines = False
        Me.prLista.InfoStatus = ""
        Me.prLista.ItemEDSelecionado = Nothing
        Me.prLista.LaguraBotoesLaterais = CType(75, PRD1LibNET.enLarguraBotoesLaterais)
        Me.prLista.LinhaColunaBaseZERO = True
        Me.prLista.Location = New System.Drawing.Point(3, 66)
        Me.prLista.MultiSelect = True
        Me.prLista.Name = "prLista"
        Me.prLista.OrientacaoImpressao = CType(0, PRD1LibNET.enOrientacaoImpressao)
        Me.prLista.PermitirExclusaoLinhasPeloUsuario = False
        Me.prLista.PermitirInclusaoLinhasPeloUsuario = False
        Me.prLista.Size = New System.Drawing.Size(450, 98)
        Me.prLista.TabIndex = 3
        Me.prLista.TemCriterios = False
        Me.prLista.TotalizacaoAtiva = False
        Me.prLista.UseWaitCursor = Nothing
        '
        'txtNroPortaria
        '
        Me.txtNroPortaria.AccessibleRole = Nothing
        Me.txtNroPortaria.AceitaAcentos = False
        Me.txtNroPortaria.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtNroPortaria.AutoScrollMargin = Nothing
        Me.txtNroPortaria.AutoScrollMinSize = Nothing
        Me.txtNroPortaria.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtNroPortaria.BackColor = System.Drawing.Color.Transparent
        Me.txtNroPortaria.BackgroundImage = Nothing
        Me.txtNroPortaria.BackgroundImageLayout = Nothing
        Me.txtNroPortaria.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNroPortaria.BorderStyle = Nothing
        Me.txtNroPortaria.CausesValidation = Nothing
        Me.txtNroPortaria.ComMascara = False
        Me.txtNroPortaria.LabelText = "Nº Portaria: "
        Me.txtNroPortaria.LeftControl = 90
        Me.txtNroPortaria.Location = New System.Drawing.Point(9, 223)
        Me.txtNroPortaria.Mask = ""
        Me.txtNroPortaria.MaxLenght = 4
        Me.txtNroPortaria.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNroPortaria.Multiline = False
        Me.txtNroPortaria.Name = "txtNroPortaria"
        Me.txtNroPortaria.NoBorderReadOnly = False
        Me.txtNroPortaria.ReadOnly = False
        Me.txtNroPortaria.ReadOnly_ = False
        Me.txtNroPortaria.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNroPortaria.SelectedText = ""
        Me.txtNroPortaria.SelectionLength = 0
        Me.txtNroPortaria.SelectionStart = 0
        Me.txtNroPortaria.Size = New System.Drawing.Size(190, 20)
        Me.txtNroPortaria.SomenteMaiusculas = False
        Me.txtNroPortaria.TabelaAceitos = ""
        Me.txtNroPortaria.TabelaNaoAceitos = ""
        Me.txtNroPortaria.TabIndex = 4
        Me.txtNroPortaria.Text = "0"
        Me.txtNroPortaria.TextValor = 0
        Me.txtNroPortaria.Tipo = PRD1LibNET.prTextBase.enTipo.inteiro
        Me.txtNroPortaria.UsarAceitosNaoAceitos = False
        Me.txtNroPortaria.UseWaitCursor = Nothing
        Me.txtNroPortaria.VlrMaxDecimais = CType(0, Short)
        Me.txtNroPortaria.VlrMaxTamanho = CType(0, Short)
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.txtNroProtocolo)
        Me.GroupBox1.Controls.Add(Me.cboCorregedor)
        Me.GroupBox1.Controls.Add(Me.cboTipoProtocolo)
        Me.GroupBox1.Controls.Add(Me.prCodProcesso)
        Me.GroupBox1.Controls.Add(Me.prDataAbertura)
        Me.GroupBox1.Controls.Add(Me.txtAnoPortaria)
        Me.GroupBox1.Controls.Add(Me.txtNroPortaria)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.prLista)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(459, 276)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        '
        'txtNroProtocolo
        '
        Me.txtNroProtocolo.AccessibleRole = Nothing
        Me.txtNroProtocolo.AceitaAcentos = True
        Me.txtNroProtocolo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtNroProtocolo.AutoScrollMargin = Nothing
        Me.txtNroProtocolo.AutoScrollMinSize = Nothing
        Me.txtNroProtocolo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtNroProtocolo.BackColor = System.Drawing.Color.Transparent
        Me.txtNroProtocolo.BackgroundImage = Nothing
        Me.txtNroProtocolo.BackgroundImageLayout = Nothing
        Me.txtNroProtocolo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNroProtocolo.BorderStyle = Nothing
        Me.txtNroProtocolo.CausesValidation = Nothing
        Me.txtNroProtocolo.ComMascara = False
        Me.txtNroProtocolo.LabelText = "Nº Protocolo:"
        Me.txtNroProtocolo.LeftControl = 90
        Me.txtNroProtocolo.Location = New System.Drawing.Point(9, 197)
        Me.txtNroProtocolo.Mask = ""
        Me.txtNroProtocolo.MaxLenght = 13
        Me.txtNroProtocolo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNroProtocolo.Multiline = False
        Me.txtNroProtocolo.Name = "txtNroProtocolo"
        Me.txtNroProtocolo.NoBorderReadOnly = False
        Me.txtNroProtocolo.ReadOnly = False
        Me.txtNroProtocolo.ReadOnly_ = False
        Me.txtNroProtocolo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNroProtocolo.SelectedText = ""
        Me.txtNroProtocolo.SelectionLength = 0
        Me.txtNroProtocolo.SelectionStart = 0
        Me.txtNroProtocolo.Size = New System.Drawing.Size(190, 20)
        Me.txtNroProtocolo.SomenteMaiusculas = False
        Me.txtNroProtocolo.TabelaAceitos = ""
        Me.txtNroProtocolo.TabelaNaoAceitos = ""
        Me.txtNroProtocolo.TabIndex = 15
        Me.txtNroProtocolo.Text = "0"
        Me.txtNroProtocolo.TextValor = 0
        Me.txtNroProtocolo.Tipo = PRD1LibNET.prTextBase.enTipo.inteiro
        Me.txtNroProtocolo.UsarAceitosNaoAceitos = False
        Me.txtNroProtocolo.UseWaitCursor = Nothing
        Me.txtNroProtocolo.VlrMaxDecimais = CType(0, Short)
        Me.txtNroProtocolo.VlrMaxTamanho = CType(0, Short)
        '
        'cboCorregedor
        '
        Me.cboCorregedor.AceitaAcentos = True
        Me.cboCorregedor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboCorregedor.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboCorregedor.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboCorregedor.ChaveHistorico = ""
        Me.cboCorregedor.ColDelim = "|"
        Me.cboCorregedor.DisplayMember = ""
        Me.cboCorregedor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCorregedor.LabelText = "Corregedor: "
        Me.cboCorregedor.LeftControl = 90
        Me.cboCorregedor.ListIndex = -1
        Me.cboCorregedor.Location = New System.Drawing.Point(9, 249)
        Me.cboCorregedor.MaxLength = 0
        Me.cboCorregedor.Name = "cboCorregedor"
        Me.cboCorregedor.ReadOnly = False
        Me.cboCorregedor.ReadOnly_ = False
        Me.cboCorregedor.SelectedIndex = -1
        Me.cboCorregedor.SelectedItem = Nothing
        Me.cboCorregedor.SelectionLength = -1
        Me.cboCorregedor.SelectionStart = -1
        Me.cboCorregedor.Size = New System.Drawing.Size(444, 21)
        Me.cboCorregedor.Sorted = True
        Me.cboCorregedor.TabIndex = 9
        Me.cboCorregedor.Tipo = PRD1LibNET.CFunGen.enTipo.Texto
        Me.cboCorregedor.UsarHistorico = False
        Me.cboCorregedor.Value = Nothing
        Me.cboCorregedor.ValueCol = 0
        Me.cboCorregedor.ValueMember = ""
        '
        'cboTipoProtocolo
        '
        Me.cboTipoProtocolo.AceitaAcentos = True
        Me.cboTipoProtocolo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboTipoProtocolo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboTipoProtocolo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboTipoProtocolo.ChaveHistorico = ""
        Me.cboTipoProtocolo.ColDelim = "|"
        Me.cboTipoProtocolo.DisplayMember = ""
        Me.cboTipoProtocolo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTipoProtocolo.LabelText = "Tipo Protocolo: "
        Me.cboTipoProtocolo.LeftControl = 90
        Me.cboTipoProtocolo.ListIndex = -1
        Me.cboTipoProtocolo.Location = New System.Drawing.Point(9, 170)
        Me.cboTipoProtocolo.MaxLength = 0
        Me.cboTipoProtocolo.Name = "cboTipoProtocolo"
        Me.cboTipoProtocolo.ReadOnly = False
        Me.cboTipoProtocolo.ReadOnly_ = False
        Me.cboTipoProtocolo.SelectedIndex = -1
        Me.cboTipoProtocolo.SelectedItem = Nothing
        Me.cboTipoProtocolo.SelectionLength = -1
        Me.cboTipoProtocolo.SelectionStart = -1
        Me.cboTipoProtocolo.Size = New System.Drawing.Size(190, 21)
        Me.cboTipoProtocolo.Sorted = False
        Me.cboTipoProtocolo.TabIndex = 14
        Me.cboTipoProtocolo.Tipo = PRD1LibNET.CFunGen.enTipo.Texto
        Me.cboTipoProtocolo.UsarHistorico = False
        Me.cboTipoProtocolo.Value = Nothing
        Me.cboTipoProtocolo.ValueCol = 1
        Me.cboTipoProtocolo.ValueMember = ""
        '
        'prCodProcesso
        '
        Me.prCodProcesso.AccessibleRole = Nothing
        Me.prCodProcesso.AceitaAcentos = False
        Me.prCodProcesso.AutoScrollMargin = Nothing
        Me.prCodProcesso.AutoScrollMinSize = Nothing
        Me.prCodProcesso.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prCodProcesso.BackColor = System.Drawing.Color.Transparent
        Me.prCodProcesso.BackgroundImage = Nothing
        Me.prCodProcesso.BackgroundImageLayout = Nothing
        Me.prCodProcesso.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prCodProcesso.BorderStyle = Nothing
        Me.prCodProcesso.CausesValidation = Nothing
        Me.prCodProcesso.ComMascara = True
        Me.prCodProcesso.LabelText = "Cód. Processo: "
        Me.prCodProcesso.LeftControl = 90
        Me.prCodProcesso.Location = New System.Drawing.Point(6, 19)
        Me.prCodProcesso.Mask = "0000/000000"
        Me.prCodProcesso.MaxLenght = 0
        Me.prCodProcesso.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prCodProcesso.Multiline = False
        Me.prCodProcesso.Name = "prCodProcesso"
        Me.prCodProcesso.NoBorderReadOnly = False
        Me.prCodProcesso.ReadOnly = False
        Me.prCodProcesso.ReadOnly_ = False
        Me.prCodProcesso.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prCodProcesso.SelectedText = ""
        Me.prCodProcesso.SelectionLength = 0
        Me.prCodProcesso.SelectionStart = 0
        Me.prCodProcesso.Size = New System.Drawing.Size(190, 20)
        Me.prCodProcesso.SomenteMaiusculas = False
        Me.prCodProcesso.TabelaAceitos = ""
        Me.prCodProcesso.TabelaNaoAceitos = ""
        Me.prCodProcesso.TabIndex = 1
        Me.prCodProcesso.TextValor = 0
        Me.prCodProcesso.Tipo = PRD1LibNET.prTextBase.enTipo.Texto
        Me.prCodProcesso.UsarAceitosNaoAceitos = False
        Me.prCodProcesso.UseWaitCursor = Nothing
        Me.prCodProcesso.VlrMaxDecimais = CType(0, Short)
        Me.prCodProcesso.VlrMaxTamanho = CType(0, Short)
        '
        'prDataAbertura
        '
        Me.prDataAbertura.AccessibleRole = Nothing
        Me.prDataAbertura.AceitaAcentos = False
        Me.prDataAbertura.AutoScrollMargin = Nothing
        Me.prDataAbertura.AutoScrollMinSize = Nothing
        Me.prDataAbertura.BackgroundImage = Nothing
        Me.prDataAbertura.BackgroundImageLayout = Nothing
        Me.prDataAbertura.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDataAbertura.BorderStyle = Nothing
        Me.prDataAbertura.CausesValidation = Nothing
        Me.prDataAbertura.ComMascara = True
        Me.prDataAbertura.DataMaxima = ""
        Me.prDataAbertura.DataMinima = ""
        Me.prDataAbertura.Estilo = PRD1LibNET.prDataHora.TipoEstilo.DiaMesAno
        Me.prDataAbertura.ExibeCalendario = False
        Me.prDataAbertura.HM = "0000"
        Me.prDataAbertura.HMS = "000000"
        Me.prDataAbertura.LabelText = "Data Abertura:"
        Me.prDataAbertura.LeftControl = 80
        Me.prDataAbertura.Location = New System.Drawing.Point(215, 19)
        Me.prDataAbertura.Mask = "00/00/0000"
        Me.prDataAbertura.MaxLenght = 0
        Me.prDataAbertura.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDataAbertura.Multiline = False
        Me.prDataAbertura.Name = "prDataAbertura"
        Me.prDataAbertura.NoBorderReadOnly = False
        Me.prDataAbertura.ReadOnly = False
        Me.prDataAbertura.ReadOnly_ = False
        Me.prDataAbertura.SAMD = "00000000"
        Me.prDataAbertura.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDataAbertura.SelectedText = ""
        Me.prDataAbertura.SelectionLength = 0
        Me.prDataAbertura.SelectionStart = 0
        Me.prDataAbertura.Size = New System.Drawing.Size(150, 20)
        Me.prDataAbertura.SomenteMaiusculas = False
        Me.prDataAbertura.TabelaAceitos = ""
        Me.prDataAbertura.TabelaNaoAceitos = ""
        Me.prDataAbertura.TabIndex = 2
        Me.prDataAbertura.Tipo = PRD1LibNET.prTextBase.enTipo.Texto
        Me.prDataAbertura.UsarAceitosNaoAceitos = False
        Me.prDataAbertura.UseWaitCursor = Nothing
        Me.prDataAbertura.ValorObrigatorio = False
        '
        'txtAnoPortaria
        '
        Me.txtAnoPortaria.AccessibleRole = Nothing
        Me.txtAnoPortaria.AceitaAcentos = False
        Me.txtAnoPortaria.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtAnoPortaria.AutoScrollMargin = Nothing
        Me.txtAnoPortaria.AutoScrollMinSize = Nothing
        Me.txtAnoPortaria.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtAnoPortaria.BackColor = System.Drawing.Color.Transparent
        Me.txtAnoPortaria.BackgroundImage = Nothing
        Me.txtAnoPortaria.BackgroundImageLayout = Nothing
        Me.txtAnoPortaria.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAnoPortaria.BorderStyle = Nothing
        Me.txtAnoPortaria.CausesValidation = Nothing
        Me.txtAnoPortaria.ComMascara = False
        Me.txtAnoPortaria.LabelText = "Ano Portaria: "
        Me.txtAnoPortaria.LeftControl = 80
        Me.txtAnoPortaria.Location = New System.Drawing.Point(203, 223)
        Me.txtAnoPortaria.Mask = ""
        Me.txtAnoPortaria.MaxLenght = 4
        Me.txtAnoPortaria.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtAnoPortaria.Multiline = False
        Me.txtAnoPortaria.Name = "txtAnoPortaria"
        Me.txtAnoPortaria.NoBorderReadOnly = False
        Me.txtAnoPortaria.ReadOnly = False
        Me.txtAnoPortaria.ReadOnly_ = False
        Me.txtAnoPortaria.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtAnoPortaria.SelectedText = ""
        Me.txtAnoPortaria.SelectionLength = 0
        Me.txtAnoPortaria.SelectionStart = 0
        Me.txtAnoPortaria.Size = New System.Drawing.Size(136, 20)
        Me.txtAnoPortaria.SomenteMaiusculas = False
        Me.txtAnoPortaria.TabelaAceitos = ""
        Me.txtAnoPortaria.TabelaNaoAceitos = ""
        Me.txtAnoPortaria.TabIndex = 5
        Me.txtAnoPortaria.Text = "0"
        Me.txtAnoPortaria.TextValor = 0
        Me.txtAnoPortaria.Tipo = PRD1LibNET.prTextBase.enTipo.inteiro
        Me.txtAnoPortaria.UsarAceitosNaoAceitos = False
        Me.txtAnoPortaria.UseWaitCursor = Nothing
        Me.txtAnoPortaria.VlrMaxDecimais = CType(0, Short)
        Me.txtAnoPortaria.VlrMaxTamanho = CType(0, Short)
        '
        'prOK
        '
        Me.prOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prOK.BackColor = System.Drawing.Color.Transparent
        Me.prOK.CancelarEnabled = True
        Me.prOK.CancelarText = "Cancelar"
        Me.prOK.Location = New System.Drawing.Point(471, 12)
        Me.prOK.Name = "prOK"
        Me.prOK.OKEnabled = True
        Me.prOK.OKText = "OK"
        Me.prOK.ReadOnly = False
        Me.prOK.Size = New System.Drawing.Size(75, 81)
        Me.prOK.TabIndex = 6
        '
        'frmProcessoAdmNovo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(555, 291)
        Me.Controls.Add(Me.prOK)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(571, 244)
        Me.Name = "frmProcessoAdmNovo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Novo Processo Administrativo"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents prLista As PRD1LibNET.prLista
    Friend WithEvents txtNroPortaria As PRD1LibNET.prTextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents prOK As PRD1LibNET.prOkCancelarAjuda
    Friend WithEvents txtAnoPortaria As PRD1LibNET.prTextBox
    Friend WithEvents prCodProcesso As PRD1LibNET.prTextBox
    Friend WithEvents prDataAbertura As PRD1LibNET.prDataHora
    Friend WithEvents cboCorregedor As PRD1LibNET.prCombo
    Friend WithEvents txtNroProtocolo As PRD1LibNET.prTextBox
    Friend WithEvents cboTipoProtocolo As PRD1LibNET.prCombo
End Class
