<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucProfissionais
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
        Dim Nome As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim RG As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim Funcao As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim DataContratacao As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim DataEncerramento As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim CNH As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim ValidadeCNH As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim Categoria As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim VenctoGAD As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim Nome1 As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim RG1 As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim Funcao1 As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim DataContratacao1 As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim DataEncerramento1 As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim CNH1 As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim ValidadeCNH1 As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim Categoria1 As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim VenctoGAD1 As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Me.prlProfisDesvinc = New PRD1LibNET.prLista
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Label1 = New System.Windows.Forms.Label
        Me.prOK = New PRD1LibNET.prOkCancelarAjuda
        Me.prlProfisVinc = New PRD1LibNET.prLista
        Me.Label2 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'prlProfisDesvinc
        '
        Me.prlProfisDesvinc.AccessibleRole = Nothing
        Me.prlProfisDesvinc.AlturaCriterio = 88
        Me.prlProfisDesvinc.AutoScrollMargin = Nothing
        Me.prlProfisDesvinc.AutoScrollMinSize = Nothing
        Me.prlProfisDesvinc.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prlProfisDesvinc.BackgroundImage = Nothing
        Me.prlProfisDesvinc.BackgroundImageLayout = Nothing
        Me.prlProfisDesvinc.BarraCriteriosInfoMsg = Nothing
        Me.prlProfisDesvinc.BarraCriteriosSSTab = Nothing
        Me.prlProfisDesvinc.BarraStatus = False
        Me.prlProfisDesvinc.BorderStyle = Nothing
        Me.prlProfisDesvinc.BotaoDetalhesAlturaBotao = 23
        Me.prlProfisDesvinc.BotaoDetalhesGerarBotao = True
        Me.prlProfisDesvinc.BotaoDetalhesTitulo = "Detalhes..."
        Me.prlProfisDesvinc.BotaoDetalhesToolTip = "Detalhes"
        Me.prlProfisDesvinc.BotaoDetalhesVisible = False
        Me.prlProfisDesvinc.BotaoEditarAlturaBotao = 23
        Me.prlProfisDesvinc.BotaoEditarGerarBotao = True
        Me.prlProfisDesvinc.BotaoEditarTitulo = "Editar..."
        Me.prlProfisDesvinc.BotaoEditarToolTip = "Editar"
        Me.prlProfisDesvinc.BotaoEditarVisible = False
        Me.prlProfisDesvinc.BotaoExcluirAlturaBotao = 23
        Me.prlProfisDesvinc.BotaoExcluirGerarBotao = True
        Me.prlProfisDesvinc.BotaoExcluirTitulo = "Excluir"
        Me.prlProfisDesvinc.BotaoExcluirToolTip = "Excluir"
        Me.prlProfisDesvinc.BotaoExcluirVisible = False
        Me.prlProfisDesvinc.BotaoImprimirEnable = False
        Me.prlProfisDesvinc.BotaoImprimirText = "Imprimir"
        Me.prlProfisDesvinc.BotaoImprimirVisible = False
        Me.prlProfisDesvinc.BotaoLimparVisible = True
        Me.prlProfisDesvinc.BotaoLocalizarDefault = False
        Me.prlProfisDesvinc.BotaoLocalizarEnable = True
        Me.prlProfisDesvinc.BotaoLocalizarText = "Localizar"
        Me.prlProfisDesvinc.BotaoLocalizarVisible = False
        Me.prlProfisDesvinc.BotaoMovBaixo = True
        Me.prlProfisDesvinc.BotaoMovCima = True
        Me.prlProfisDesvinc.BotaoNovoAlturaBotao = 23
        Me.prlProfisDesvinc.BotaoNovoGerarBotao = True
        Me.prlProfisDesvinc.BotaoNovoTitulo = "Novo..."
        Me.prlProfisDesvinc.BotaoNovoToolTip = "Novo"
        Me.prlProfisDesvinc.BotaoNovoVisible = False
        Me.prlProfisDesvinc.BotaoRodapeEnable = True
        Me.prlProfisDesvinc.BotaoRodapeText = "Mais"
        Me.prlProfisDesvinc.BotaoRodapeVisible = False
        Me.prlProfisDesvinc.BotoesFecharAjuda = False
        Me.prlProfisDesvinc.BotoesLaterais = False
        Me.prlProfisDesvinc.BotoesMovimentoItens = PRD1LibNET.enBotoesMovimentoItens.Nenhum
        Me.prlProfisDesvinc.CabecalhoMultiLinha = False
        Me.prlProfisDesvinc.CabecalhoTituloImpressao = Nothing
        Me.prlProfisDesvinc.CausesValidation = Nothing
        Nome.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Nome.ColunaFinal = -1
        Nome.ColunaInicial = -1
        Nome.ColunaPai = ""
        Nome.DataPropertyName = "credenciadoProfissionalED.k205Nome"
        Nome.HeaderText = "Nome"
        Nome.Historico_PRCombos = ""
        Nome.Mascara = ""
        Nome.Mostrar_Codigo_Dominio = False
        Nome.Name = "Nome"
        Nome.Nivel = 0
        Nome.Ordenavel = True
        Nome.ReadOnly = True
        Nome.ReadOnly_ = True
        Nome.Tabela_Dominio = ""
        Nome.Tag = PRD1LibNET.BaseColunaED.enTypeTag.ttfTexto
        Nome.Type = PRD1LibNET.BaseColunaED.enTypeColunm.ttfTexto
        Nome.Visible = True
        Nome.Width = 100
        RG.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        RG.ColunaFinal = -1
        RG.ColunaInicial = -1
        RG.ColunaPai = ""
        RG.DataPropertyName = "'k228DocIdent'/'k228UfDocIdent'"
        RG.HeaderText = "RG"
        RG.Historico_PRCombos = ""
        RG.Mascara = ""
        RG.Mostrar_Codigo_Dominio = False
        RG.Name = "RG"
        RG.Nivel = 0
        RG.Ordenavel = True
        RG.ReadOnly = True
        RG.ReadOnly_ = True
        RG.Tabela_Dominio = ""
        RG.Tag = PRD1LibNET.BaseColunaED.enTypeTag.ttfTexto
        RG.Type = PRD1LibNET.BaseColunaED.enTypeColunm.ttfTexto
        RG.Visible = True
        RG.Width = 100
        Funcao.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Funcao.ColunaFinal = -1
        Funcao.ColunaInicial = -1
        Funcao.ColunaPai = ""
        Funcao.DataPropertyName = "tipoProfissionalED.atividadeProfissionalED.k208Nome"
        Funcao.HeaderText = "Função"
        Funcao.Historico_PRCombos = ""
        Funcao.Mascara = ""
        Funcao.Mostrar_Codigo_Dominio = False
        Funcao.Name = "Funcao"
        Funcao.Nivel = 0
        Funcao.Ordenavel = True
        Funcao.ReadOnly = True
        Funcao.ReadOnly_ = True
        Funcao.Tabela_Dominio = ""
        Funcao.Tag = PRD1LibNET.BaseColunaED.enTypeTag.ttfTexto
        Funcao.Type = PRD1LibNET.BaseColunaED.enTypeColunm.ttfTexto
        Funcao.Visible = True
        Funcao.Width = 100
        DataContratacao.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataContratacao.ColunaFinal = -1
        DataContratacao.ColunaInicial = -1
        DataContratacao.ColunaPai = ""
        DataContratacao.DataPropertyName = "k228SamdTrans"
        DataContratacao.HeaderText = "Data Contratação"
        DataContratacao.Historico_PRCombos = ""
        DataContratacao.Mascara = ""
        DataContratacao.Mostrar_Codigo_Dominio = False
        DataContratacao.Name = "DataContratacao"
        DataContratacao.Nivel = 0
        DataContratacao.Ordenavel = True
        DataContratacao.ReadOnly = True
        DataContratacao.ReadOnly_ = True
        DataContratacao.Tabela_Dominio = ""
        DataContratacao.Tag = PRD1LibNET.BaseColunaED.enTypeTag.ttfData
        DataContratacao.Type = PRD1LibNET.BaseColunaED.enTypeColunm.ttfTexto
        DataContratacao.Visible = True
        DataContratacao.Width = 100
        DataEncerramento.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataEncerramento.ColunaFinal = -1
        DataEncerramento.ColunaInicial = -1
        DataEncerramento.ColunaPai = ""
        DataEncerramento.DataPropertyName = "k228SamdEncvinc"
        DataEncerramento.HeaderText = "Data Encerramento"
        DataEncerramento.Historico_PRCombos = ""
        DataEncerramento.Mascara = ""
        DataEncerramento.Mostrar_Codigo_Dominio = False
        DataEncerramento.Name = "DataEncerramento"
        DataEncerramento.Nivel = 0
        DataEncerramento.Ordenavel = True
        DataEncerramento.ReadOnly = True
        DataEncerramento.ReadOnly_ = True
        DataEncerramento.Tabela_Dominio = ""
        DataEncerramento.Tag = PRD1LibNET.BaseColunaED.enTypeTag.ttfData
        DataEncerramento.Type = PRD1LibNET.BaseColunaED.enTypeColunm.ttfTexto
        DataEncerramento.Visible = True
        DataEncerramento.Width = 100
        CNH.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        CNH.ColunaFinal = -1
        CNH.ColunaInicial = -1
        CNH.ColunaPai = ""
        CNH.DataPropertyName = "credenciadoProfissionalED.k205Registro"
        CNH.HeaderText = "CNH"
        CNH.Historico_PRCombos = ""
        CNH.Mascara = ""
        CNH.Mostrar_Codigo_Dominio = False
        CNH.Name = "CNH"
        CNH.Nivel = 0
        CNH.Ordenavel = True
        CNH.ReadOnly = True
        CNH.ReadOnly_ = True
        CNH.Tabela_Dominio = ""
        CNH.Tag = PRD1LibNET.BaseColunaED.enTypeTag.ttfTexto
        CNH.Type = PRD1LibNET.BaseColunaED.enTypeColunm.ttfTexto
        CNH.Visible = True
        CNH.Width = 100
        ValidadeCNH.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ValidadeCNH.ColunaFinal = -1
        ValidadeCNH.ColunaInicial = -1
        ValidadeCNH.ColunaPai = ""
        ValidadeCNH.DataPropertyName = "credenciadoProfissionalED.individuoED.k251SamdValid"
        ValidadeCNH.HeaderText = "Validade CNH"
        ValidadeCNH.Historico_PRCombos = ""
        ValidadeCNH.Mascara = ""
        ValidadeCNH.Mostrar_Codigo_Dominio = False
        ValidadeCNH.Name = "ValidadeCNH"
        ValidadeCNH.Nivel = 0
        ValidadeCNH.Ordenavel = True
        ValidadeCNH.ReadOnly = True
        ValidadeCNH.ReadOnly_ = True
        ValidadeCNH.Tabela_Dominio = ""
        ValidadeCNH.Tag = PRD1LibNET.BaseColunaED.enTypeTag.ttfTexto
        ValidadeCNH.Type = PRD1LibNET.BaseColunaED.enTypeColunm.ttfTexto
        ValidadeCNH.Visible = True
        ValidadeCNH.Width = 100
        Categoria.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Categoria.ColunaFinal = -1
        Categoria.ColunaInicial = -1
        Categoria.ColunaPai = ""
        Categoria.DataPropertyName = "'credenciadoProfissionalED.k205Categ2r''credenciadoProfissionalED.k205Categ4r'"
        Categoria.HeaderText = "Categoria"
        Categoria.Historico_PRCombos = ""
        Categoria.Mascara = ""
        Categoria.Mostrar_Codigo_Dominio = False
        Categoria.Name = "Categoria"
        Categoria.Nivel = 0
        Categoria.Ordenavel = True
        Categoria.ReadOnly = True
        Categoria.ReadOnly_ = True
        Categoria.Tabela_Dominio = ""
        Categoria.Tag = PRD1LibNET.BaseColunaED.enTypeTag.ttfTexto
        Categoria.Type = PRD1LibNET.BaseColunaED.enTypeColunm.ttfTexto
        Categoria.Visible = True
        Categoria.Width = 100
        VenctoGAD.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        VenctoGAD.ColunaFinal = -1
        VenctoGAD.ColunaInicial = -1
        VenctoGAD.ColunaPai = ""
        VenctoGAD.DataPropertyName = "tipoProfissionalED.k206SamdVenGad"
        VenctoGAD.HeaderText = "Vencto. da GAD"
        VenctoGAD.Historico_PRCombos = ""
        VenctoGAD.Mascara = ""
        VenctoGAD.Mostrar_Codigo_Dominio = False
        VenctoGAD.Name = "VenctoGAD"
        VenctoGAD.Nivel = 0
        VenctoGAD.Ordenavel = True
        VenctoGAD.ReadOnly = True
        VenctoGAD.ReadOnly_ = True
        VenctoGAD.Tabela_Dominio = ""
        VenctoGAD.Tag = PRD1LibNET.BaseColunaED.enTypeTag.ttfData
        VenctoGAD.Type = PRD1LibNET.BaseColunaED.enTypeColunm.ttfTexto
        VenctoGAD.Visible = True
        VenctoGAD.Width = 100
        Me.prlProfisDesvinc.Colunas.AddRange(New PRD1LibNET.ColunaED() {Nome, RG, Funcao, DataContratacao, DataEncerramento, CNH, ValidadeCNH, Categoria, VenctoGAD})
        Me.prlProfisDesvinc.ContadorPlural = "itens listados"
        Me.prlProfisDesvinc.ContadorSingular = "item listado"
        Me.prlProfisDesvinc.Dialogo = False
        Me.prlProfisDesvinc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prlProfisDesvinc.ExecutaEventoMenuClick = True
        Me.prlProfisDesvinc.InfoStatus = ""
        Me.prlProfisDesvinc.ItemEDSelecionado = Nothing
        Me.prlProfisDesvinc.LaguraBotoesLaterais = PRD1LibNET.enLarguraBotoesLaterais.Normal
        Me.prlProfisDesvinc.LinhaColunaBaseZERO = True
        Me.prlProfisDesvinc.Location = New System.Drawing.Point(3, 273)
        Me.prlProfisDesvinc.MultiSelect = True
        Me.prlProfisDesvinc.Name = "prlProfisDesvinc"
        Me.prlProfisDesvinc.OrientacaoImpressao = PRD1LibNET.enOrientacaoImpressao.Retrato
        Me.prlProfisDesvinc.PermitirExclusaoLinhasPeloUsuario = False
        Me.prlProfisDesvinc.PermitirInclusaoLinhasPeloUsuario = False
        Me.prlProfisDesvinc.Size = New System.Drawing.Size(614, 224)
        Me.prlProfisDesvinc.TabIndex = 2
        Me.prlProfisDesvinc.TemCriterios = False
        Me.prlProfisDesvinc.UseWaitCursor = Nothing
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.prlProfisDesvinc, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.prOK, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.prlProfisVinc, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(700, 500)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(164, 15)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Profissionais Vinculados"
        '
        'prOK
        '
        Me.prOK.BackColor = System.Drawing.Color.Transparent
        Me.prOK.CancelarEnabled = True
        Me.prOK.CancelarText = "Fechar"
        Me.prOK.Location = New System.Drawing.Point(623, 23)
        Me.prOK.Name = "prOK"
        Me.prOK.OKEnabled = True
        Me.prOK.OKText = "OK"
        Me.prOK.ReadOnly = True
        Me.prOK.Size = New System.Drawing.Size(74, 53)
        Me.prOK.TabIndex = 5
        '
        'prlProfisVinc
        '
        Me.prlProfisVinc.AccessibleRole = Nothing
        Me.prlProfisVinc.AlturaCriterio = 88
        Me.prlProfisVinc.AutoScrollMargin = Nothing
        Me.prlProfisVinc.AutoScrollMinSize = Nothing
        Me.prlProfisVinc.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prlProfisVinc.BackgroundImage = Nothing
        Me.prlProfisVinc.BackgroundImageLayout = Nothing
        Me.prlProfisVinc.BarraCriteriosInfoMsg = Nothing
        Me.prlProfisVinc.BarraCriteriosSSTab = Nothing
        Me.prlProfisVinc.BarraStatus = False
        Me.prlProfisVinc.BorderStyle = Nothing
        Me.prlProfisVinc.BotaoDetalhesAlturaBotao = 23
        Me.prlProfisVinc.BotaoDetalhesGerarBotao = True
        Me.prlProfisVinc.BotaoDetalhesTitulo = "Detalhes..."
        Me.prlProfisVinc.BotaoDetalhesToolTip = "Detalhes"
        Me.prlProfisVinc.BotaoDetalhesVisible = False
        Me.prlProfisVinc.BotaoEditarAlturaBotao = 23
        Me.prlProfisVinc.BotaoEditarGerarBotao = True
        Me.prlProfisVinc.BotaoEditarTitulo = "Editar..."
        Me.prlProfisVinc.BotaoEditarToolTip = "Editar"
        Me.prlProfisVinc.BotaoEditarVisible = False
        Me.prlProfisVinc.BotaoExcluirAlturaBotao = 23
        Me.prlProfisVinc.BotaoExcluirGerarBotao = True
        Me.prlProfisVinc.BotaoExcluirTitulo = "Excluir"
        Me.prlProfisVinc.BotaoExcluirToolTip = "Excluir"
        Me.prlProfisVinc.BotaoExcluirVisible = False
        Me.prlProfisVinc.BotaoImprimirEnable = False
        Me.prlProfisVinc.BotaoImprimirText = "Imprimir"
        Me.prlProfisVinc.BotaoImprimirVisible = False
        Me.prlProfisVinc.BotaoLimparVisible = True
        Me.prlProfisVinc.BotaoLocalizarDefault = False
        Me.prlProfisVinc.BotaoLocalizarEnable = True
        Me.prlProfisVinc.BotaoLocalizarText = "Localizar"
        Me.prlProfisVinc.BotaoLocalizarVisible = False
        Me.prlProfisVinc.BotaoMovBaixo = True
        Me.prlProfisVinc.BotaoMovCima = True
        Me.prlProfisVinc.BotaoNovoAlturaBotao = 23
        Me.prlProfisVinc.BotaoNovoGerarBotao = True
        Me.prlProfisVinc.BotaoNovoTitulo = "Novo..."
        Me.prlProfisVinc.BotaoNovoToolTip = "Novo"
        Me.prlProfisVinc.BotaoNovoVisible = False
        Me.prlProfisVinc.BotaoRodapeEnable = True
        Me.prlProfisVinc.BotaoRodapeText = "Mais"
        Me.prlProfisVinc.BotaoRodapeVisible = False
        Me.prlProfisVinc.BotoesFecharAjuda = False
        Me.prlProfisVinc.BotoesLaterais = False
        Me.prlProfisVinc.BotoesMovimentoItens = PRD1LibNET.enBotoesMovimentoItens.Nenhum
        Me.prlProfisVinc.CabecalhoMultiLinha = False
        Me.prlProfisVinc.CabecalhoTituloImpressao = Nothing
        Me.prlProfisVinc.CausesValidation = Nothing
        Nome1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Nome1.ColunaFinal = -1
        Nome1.ColunaInicial = -1
        Nome1.ColunaPai = ""
        Nome1.DataPropertyName = "credenciadoProfissionalED.k205Nome"
        Nome1.HeaderText = "Nome"
        Nome1.Historico_PRCombos = ""
        Nome1.Mascara = ""
        Nome1.Mostrar_Codigo_Dominio = False
        Nome1.Name = "Nome"
        Nome1.Nivel = 0
        Nome1.Ordenavel = True
        Nome1.ReadOnly = True
        Nome1.ReadOnly_ = True
        Nome1.Tabela_Dominio = ""
        Nome1.Tag = PRD1LibNET.BaseColunaED.enTypeTag.ttfTexto
        Nome1.Type = PRD1LibNET.BaseColunaED.enTypeColunm.ttfTexto
        Nome1.Visible = True
        Nome1.Width = 100
        RG1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        RG1.ColunaFinal = -1
        RG1.ColunaInicial = -1
        RG1.ColunaPai = ""
        RG1.DataPropertyName = "'k228DocIdent'/'k228UfDocIdent'"
        RG1.HeaderText = "RG"
        RG1.Historico_PRCombos = ""
        RG1.Mascara = ""
        RG1.Mostrar_Codigo_Dominio = False
        RG1.Name = "RG"
        RG1.Nivel = 0
        RG1.Ordenavel = True
        RG1.ReadOnly = True
        RG1.ReadOnly_ = True
        RG1.Tabela_Dominio = ""
        RG1.Tag = PRD1LibNET.BaseColunaED.enTypeTag.ttfTexto
        RG1.Type = PRD1LibNET.BaseColunaED.enTypeColunm.ttfTexto
        RG1.Visible = True
        RG1.Width = 100
        Funcao1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Funcao1.ColunaFinal = -1
        Funcao1.ColunaInicial = -1
        Funcao1.ColunaPai = ""
        Funcao1.DataPropertyName = "tipoProfissionalED.atividadeProfissionalED.k208Nome"
        Funcao1.HeaderText = "Função"
        Funcao1.Historico_PRCombos = ""
        Funcao1.Mascara = ""
        Funcao1.Mostrar_Codigo_Dominio = False
        Funcao1.Name = "Funcao"
        Funcao1.Nivel = 0
        Funcao1.Ordenavel = True
        Funcao1.ReadOnly = True
        Funcao1.ReadOnly_ = True
        Funcao1.Tabela_Dominio = ""
        Funcao1.Tag = PRD1LibNET.BaseColunaED.enTypeTag.ttfTexto
        Funcao1.Type = PRD1LibNET.BaseColunaED.enTypeColunm.ttfTexto
        Funcao1.Visible = True
        Funcao1.Width = 100
        DataContratacao1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataContratacao1.ColunaFinal = -1
        DataContratacao1.ColunaInicial = -1
        DataContratacao1.ColunaPai = ""
        DataContratacao1.DataPropertyName = "k228SamdTrans"
        DataContratacao1.HeaderText = "Data Contratação"
        DataContratacao1.Historico_PRCombos = ""
        DataContratacao1.Mascara = ""
        DataContratacao1.Mostrar_Codigo_Dominio = False
        DataContratacao1.Name = "DataContratacao"
        DataContratacao1.Nivel = 0
        DataContratacao1.Ordenavel = True
        DataContratacao1.ReadOnly = True
        DataContratacao1.ReadOnly_ = True
        DataContratacao1.Tabela_Dominio = ""
        DataContratacao1.Tag = PRD1LibNET.BaseColunaED.enTypeTag.ttfData
        DataContratacao1.Type = PRD1LibNET.BaseColunaED.enTypeColunm.ttfTexto
        DataContratacao1.Visible = True
        DataContratacao1.Width = 100
        DataEncerramento1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataEncerramento1.ColunaFinal = -1
        DataEncerramento1.ColunaInicial = -1
        DataEncerramento1.ColunaPai = ""
        DataEncerramento1.DataPropertyName = "k228SamdEncvinc"
        DataEncerramento1.HeaderText = "Data Encerramento"
        DataEncerramento1.Historico_PRCombos = ""
        DataEncerramento1.Mascara = ""
        DataEncerramento1.Mostrar_Codigo_Dominio = False
        DataEncerramento1.Name = "DataEncerramento"
        DataEncerramento1.Nivel = 0
        DataEncerramento1.Ordenavel = True
        DataEncerramento1.ReadOnly = True
        DataEncerramento1.ReadOnly_ = True
        DataEncerramento1.Tabela_Dominio = ""
        DataEncerramento1.Tag = PRD1LibNET.BaseColunaED.enTypeTag.ttfData
        DataEncerramento1.Type = PRD1LibNET.BaseColunaED.enTypeColunm.ttfTexto
        DataEncerramento1.Visible = True
        DataEncerramento1.Width = 100
        CNH1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        CNH1.ColunaFinal = -1
        CNH1.ColunaInicial = -1
        CNH1.ColunaPai = ""
        CNH1.DataPropertyName = "credenciadoProfissionalED.k205Registro"
        CNH1.HeaderText = "CNH"
        CNH1.Historico_PRCombos = ""
        CNH1.Mascara = ""
        CNH1.Mostrar_Codigo_Dominio = False
        CNH1.Name = "CNH"
        CNH1.Nivel = 0
        CNH1.Ordenavel = True
        CNH1.ReadOnly = True
        CNH1.ReadOnly_ = True
        CNH1.Tabela_Dominio = ""
        CNH1.Tag = PRD1LibNET.BaseColunaED.enTypeTag.ttfTexto
        CNH1.Type = PRD1LibNET.BaseColunaED.enTypeColunm.ttfTexto
        CNH1.Visible = True
        CNH1.Width = 100
        ValidadeCNH1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ValidadeCNH1.ColunaFinal = -1
        ValidadeCNH1.ColunaInicial = -1
        ValidadeCNH1.ColunaPai = ""
        ValidadeCNH1.DataPropertyName = "credenciadoProfissionalED.individuoED.k251SamdValid"
        ValidadeCNH1.HeaderText = "Validade CNH"
        ValidadeCNH1.Historico_PRCombos = ""
        ValidadeCNH1.Mascara = ""
        ValidadeCNH1.Mostrar_Codigo_Dominio = False
        ValidadeCNH1.Name = "ValidadeCNH"
        ValidadeCNH1.Nivel = 0
        ValidadeCNH1.Ordenavel = True
        ValidadeCNH1.ReadOnly = True
        ValidadeCNH1.ReadOnly_ = True
        ValidadeCNH1.Tabela_Dominio = ""
        ValidadeCNH1.Tag = PRD1LibNET.BaseColunaED.enTypeTag.ttfTexto
        ValidadeCNH1.Type = PRD1LibNET.BaseColunaED.enTypeColunm.ttfTexto
        ValidadeCNH1.Visible = True
        ValidadeCNH1.Width = 100
        Categoria1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Categoria1.ColunaFinal = -1
        Categoria1.ColunaInicial = -1
        Categoria1.ColunaPai = ""
        Categoria1.DataPropertyName = "'credenciadoProfissionalED.k205Categ2r''credenciadoProfissionalED.k205Categ4r'"
        Categoria1.HeaderText = "Categoria"
        Categoria1.Historico_PRCombos = ""
        Categoria1.Mascara = ""
        Categoria1.Mostrar_Codigo_Dominio = False
        Categoria1.Name = "Categoria"
        Categoria1.Nivel = 0
        Categoria1.Ordenavel = True
        Categoria1.ReadOnly = True
        Categoria1.ReadOnly_ = True
        Categoria1.Tabela_Dominio = ""
        Categoria1.Tag = PRD1LibNET.BaseColunaED.enTypeTag.ttfTexto
        Categoria1.Type = PRD1LibNET.BaseColunaED.enTypeColunm.ttfTexto
        Categoria1.Visible = True
        Categoria1.Width = 100
        VenctoGAD1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        VenctoGAD1.ColunaFinal = -1
        VenctoGAD1.ColunaInicial = -1
        VenctoGAD1.ColunaPai = ""
        VenctoGAD1.DataPropertyName = "tipoProfissionalED.k206SamdVenGad"
        VenctoGAD1.HeaderText = "Vencto. da GAD"
        VenctoGAD1.Historico_PRCombos = ""
        VenctoGAD1.Mascara = ""
        VenctoGAD1.Mostrar_Codigo_Dominio = False
        VenctoGAD1.Name = "VenctoGAD"
        VenctoGAD1.Nivel = 0
        VenctoGAD1.Ordenavel = True
        VenctoGAD1.ReadOnly = True
        VenctoGAD1.ReadOnly_ = True
        VenctoGAD1.Tabela_Dominio = ""
        VenctoGAD1.Tag = PRD1LibNET.BaseColunaED.enTypeTag.ttfData
        VenctoGAD1.Type = PRD1LibNET.BaseColunaED.enTypeColunm.ttfTexto
        VenctoGAD1.Visible = True
        VenctoGAD1.Width = 100
        Me.prlProfisVinc.Colunas.AddRange(New PRD1LibNET.ColunaED() {Nome1, RG1, Funcao1, DataContratacao1, DataEncerramento1, CNH1, ValidadeCNH1, Categoria1, VenctoGAD1})
        Me.prlProfisVinc.ContadorPlural = "itens listados"
        Me.prlProfisVinc.ContadorSingular = "item listado"
        Me.prlProfisVinc.Dialogo = False
        Me.prlProfisVinc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prlProfisVinc.ExecutaEventoMenuClick = True
        Me.prlProfisVinc.InfoStatus = ""
        Me.prlProfisVinc.ItemEDSelecionado = Nothing
        Me.prlProfisVinc.LaguraBotoesLaterais = PRD1LibNET.enLarguraBotoesLaterais.Normal
        Me.prlProfisVinc.LinhaColunaBaseZERO = True
        Me.prlProfisVinc.Location = New System.Drawing.Point(3, 23)
        Me.prlProfisVinc.MultiSelect = True
        Me.prlProfisVinc.Name = "prlProfisVinc"
        Me.prlProfisVinc.OrientacaoImpressao = PRD1LibNET.enOrientacaoImpressao.Retrato
        Me.prlProfisVinc.PermitirExclusaoLinhasPeloUsuario = False
        Me.prlProfisVinc.PermitirInclusaoLinhasPeloUsuario = False
        Me.prlProfisVinc.Size = New System.Drawing.Size(614, 224)
        Me.prlProfisVinc.TabIndex = 6
        Me.prlProfisVinc.TemCriterios = False
        Me.prlProfisVinc.UseWaitCursor = Nothing
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 250)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(187, 15)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Profissionais Desvinculados"
        '
        'ucProfissionais
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "ucProfissionais"
        Me.Size = New System.Drawing.Size(700, 500)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prlProfisDesvinc As PRD1LibNET.prLista
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents prOK As PRD1LibNET.prOkCancelarAjuda
    Friend WithEvents prlProfisVinc As PRD1LibNET.prLista
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
