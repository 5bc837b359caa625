<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucVeiculos
    Inherits System.Windows.Forms.UserControl

    'UserControl1 overrides dispose to clean up the component list.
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
        Dim ColunaED2 As PRD1LibNET.ColunaED
        Dim ColunaED3 As PRD1LibNET.ColunaED
        Dim ColunaED4 As PRD1LibNET.ColunaED
        Dim ColunaED5 As PRD1LibNET.ColunaED
        Dim ColunaED6 As PRD1LibNET.ColunaED
        Dim ColunaED7 As PRD1LibNET.ColunaED
        Dim ColunaED8 As PRD1LibNET.ColunaED
        Dim ColunaED9 As PRD1LibNET.ColunaED
        Dim ColunaED10 As PRD1LibNET.ColunaED
        Dim ColunaED11 As PRD1LibNET.ColunaED
        Dim ColunaED12 As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim ColunaED13 As PRD1LibNET.ColunaED
        Dim ColunaED14 As PRD1LibNET.ColunaED
        Dim ColunaED15 As PRD1LibNET.ColunaED
        Dim ColunaED16 As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim ColunaED17 As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim ColunaED18 As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim ColunaED19 As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim ColunaED20 As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim ColunaED21 As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        Dim ColunaED22 As PRD1LibNET.ColunaED = New PRD1LibNET.ColunaED
        ColunaED2 = New PRD1LibNET.ColunaED
        ColunaED3 = New PRD1LibNET.ColunaED
        ColunaED4 = New PRD1LibNET.ColunaED
        ColunaED5 = New PRD1LibNET.ColunaED
        ColunaED6 = New PRD1LibNET.ColunaED
        ColunaED7 = New PRD1LibNET.ColunaED
        ColunaED8 = New PRD1LibNET.ColunaED
        ColunaED9 = New PRD1LibNET.ColunaED
        ColunaED10 = New PRD1LibNET.ColunaED
        ColunaED11 = New PRD1LibNET.ColunaED
        ColunaED13 = New PRD1LibNET.ColunaED
        ColunaED14 = New PRD1LibNET.ColunaED
        ColunaED15 = New PRD1LibNET.ColunaED
        Me.prlVeicVinc = New PRD1LibNET.prLista
        Me.prlVeicDesvinc = New PRD1LibNET.prLista
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Label3 = New System.Windows.Forms.Label
        Me.PrOkCancelarAjuda1 = New PRD1LibNET.prOkCancelarAjuda
        Me.Label1 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'prlVeicVinc
        '
        Me.prlVeicVinc.AccessibleRole = Nothing
        Me.prlVeicVinc.AlturaCriterio = 88
        Me.prlVeicVinc.AutoScrollMargin = Nothing
        Me.prlVeicVinc.AutoScrollMinSize = Nothing
        Me.prlVeicVinc.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prlVeicVinc.BackgroundImage = Nothing
        Me.prlVeicVinc.BackgroundImageLayout = Nothing
        Me.prlVeicVinc.BarraCriteriosInfoMsg = Nothing
        Me.prlVeicVinc.BarraCriteriosSSTab = Nothing
        Me.prlVeicVinc.BarraStatus = False
        Me.prlVeicVinc.BorderStyle = Nothing
        Me.prlVeicVinc.BotaoDetalhesAlturaBotao = 23
        Me.prlVeicVinc.BotaoDetalhesGerarBotao = True
        Me.prlVeicVinc.BotaoDetalhesTitulo = "Detalhes..."
        Me.prlVeicVinc.BotaoDetalhesToolTip = "Detalhes"
        Me.prlVeicVinc.BotaoDetalhesVisible = False
        Me.prlVeicVinc.BotaoEditarAlturaBotao = 23
        Me.prlVeicVinc.BotaoEditarGerarBotao = True
        Me.prlVeicVinc.BotaoEditarTitulo = "Editar..."
        Me.prlVeicVinc.BotaoEditarToolTip = "Editar"
        Me.prlVeicVinc.BotaoEditarVisible = False
        Me.prlVeicVinc.BotaoExcluirAlturaBotao = 23
        Me.prlVeicVinc.BotaoExcluirGerarBotao = True
        Me.prlVeicVinc.BotaoExcluirTitulo = "Excluir"
        Me.prlVeicVinc.BotaoExcluirToolTip = "Excluir"
        Me.prlVeicVinc.BotaoExcluirVisible = False
        Me.prlVeicVinc.BotaoImprimirEnable = False
        Me.prlVeicVinc.BotaoImprimirText = "Imprimir"
        Me.prlVeicVinc.BotaoImprimirVisible = False
        Me.prlVeicVinc.BotaoLimparVisible = True
        Me.prlVeicVinc.BotaoLocalizarDefault = False
        Me.prlVeicVinc.BotaoLocalizarEnable = True
        Me.prlVeicVinc.BotaoLocalizarText = "Localizar"
        Me.prlVeicVinc.BotaoLocalizarVisible = False
        Me.prlVeicVinc.BotaoMovBaixo = True
        Me.prlVeicVinc.BotaoMovCima = True
        Me.prlVeicVinc.BotaoNovoAlturaBotao = 23
        Me.prlVeicVinc.BotaoNovoGerarBotao = True
        Me.prlVeicVinc.BotaoNovoTitulo = "Novo..."
        Me.prlVeicVinc.BotaoNovoToolTip = "Novo"
        Me.prlVeicVinc.BotaoNovoVisible = False
        Me.prlVeicVinc.BotaoRodapeEnable = True
        Me.prlVeicVinc.BotaoRodapeText = "Mais"
        Me.prlVeicVinc.BotaoRodapeVisible = False
        Me.prlVeicVinc.BotoesFecharAjuda = False
        Me.prlVeicVinc.BotoesLaterais = False
        Me.prlVeicVinc.BotoesMovimentoItens = PRD1LibNET.enBotoesMovimentoItens.None
        Me.prlVeicVinc.CabecalhoMultiLinha = False
        Me.prlVeicVinc.CabecalhoTituloImpressao = Nothing
        Me.prlVeicVinc.CausesValidation = Nothing
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "k230Placa"
        ColunaED1.HeaderText = "Placa"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "Placa"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.ReadOnly_ = True
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = PRD1LibNET.BaseColunaED.enTypeTag.Nenhum
        ColunaED1.Type = PRD1LibNET.BaseColunaED.enTypeColunm.Texto
        ColunaED1.Visible = True
        ColunaED1.Width = 100
        ColunaED12.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED12.ColunaFinal = -1
        ColunaED12.ColunaInicial = -1
        ColunaED12.ColunaPai = ""
        ColunaED12.DataPropertyName = "k230TpVeiculo"
        ColunaED12.HeaderText = "Tipo"
        ColunaED12.Historico_PRCombos = ""
        ColunaED12.Mascara = ""
        ColunaED12.Mostrar_Codigo_Dominio = False
        ColunaED12.Name = "Tipo"
        ColunaED12.Nivel = 0
        ColunaED12.Ordenavel = True
        ColunaED12.ReadOnly = True
        ColunaED12.ReadOnly_ = True
        ColunaED12.Tabela_Dominio = ""
        ColunaED12.Tag = PRD1LibNET.BaseColunaED.enTypeTag.Nenhum
        ColunaED12.Type = PRD1LibNET.BaseColunaED.enTypeColunm.Texto
        ColunaED12.Visible = True
        ColunaED12.Width = 100
        ColunaED16.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED16.ColunaFinal = -1
        ColunaED16.ColunaInicial = -1
        ColunaED16.ColunaPai = ""
        ColunaED16.DataPropertyName = "k230Marca"
        ColunaED16.HeaderText = "Marca"
        ColunaED16.Historico_PRCombos = ""
        ColunaED16.Mascara = ""
        ColunaED16.Mostrar_Codigo_Dominio = False
        ColunaED16.Name = "Marca"
        ColunaED16.Nivel = 0
        ColunaED16.Ordenavel = True
        ColunaED16.ReadOnly = True
        ColunaED16.ReadOnly_ = True
        ColunaED16.Tabela_Dominio = ""
        ColunaED16.Tag = PRD1LibNET.BaseColunaED.enTypeTag.Nenhum
        ColunaED16.Type = PRD1LibNET.BaseColunaED.enTypeColunm.Texto
        ColunaED16.Visible = True
        ColunaED16.Width = 100
        ColunaED17.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED17.ColunaFinal = -1
        ColunaED17.ColunaInicial = -1
        ColunaED17.ColunaPai = ""
        ColunaED17.DataPropertyName = "k230AnoFab"
        ColunaED17.HeaderText = "Ano"
        ColunaED17.Historico_PRCombos = ""
        ColunaED17.Mascara = ""
        ColunaED17.Mostrar_Codigo_Dominio = False
        ColunaED17.Name = "Ano"
        ColunaED17.Nivel = 0
        ColunaED17.Ordenavel = True
        ColunaED17.ReadOnly = True
        ColunaED17.ReadOnly_ = True
        ColunaED17.Tabela_Dominio = ""
        ColunaED17.Tag = PRD1LibNET.BaseColunaED.enTypeTag.Nenhum
        ColunaED17.Type = PRD1LibNET.BaseColunaED.enTypeColunm.Texto
        ColunaED17.Visible = True
        ColunaED17.Width = 100
        ColunaED18.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED18.ColunaFinal = -1
        ColunaED18.ColunaInicial = -1
        ColunaED18.ColunaPai = ""
        ColunaED18.DataPropertyName = "txtCategoria"
        ColunaED18.HeaderText = "Categoria"
        ColunaED18.Historico_PRCombos = ""
        ColunaED18.Mascara = ""
        ColunaED18.Mostrar_Codigo_Dominio = False
        ColunaED18.Name = "Categoria"
        ColunaED18.Nivel = 0
        ColunaED18.Ordenavel = True
        ColunaED18.ReadOnly = True
        ColunaED18.ReadOnly_ = True
        ColunaED18.Tabela_Dominio = ""
        ColunaED18.Tag = PRD1LibNET.BaseColunaED.enTypeTag.Nenhum
        ColunaED18.Type = PRD1LibNET.BaseColunaED.enTypeColunm.Texto
        ColunaED18.Visible = True
        ColunaED18.Width = 100
        ColunaED19.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED19.ColunaFinal = -1
        ColunaED19.ColunaInicial = -1
        ColunaED19.ColunaPai = ""
        ColunaED19.DataPropertyName = "ensinaCNH"
        ColunaED19.HeaderText = "Ensina CNH"
        ColunaED19.Historico_PRCombos = ""
        ColunaED19.Mascara = ""
        ColunaED19.Mostrar_Codigo_Dominio = False
        ColunaED19.Name = "EnsinaCNH"
        ColunaED19.Nivel = 0
        ColunaED19.Ordenavel = True
        ColunaED19.ReadOnly = True
        ColunaED19.ReadOnly_ = True
        ColunaED19.Tabela_Dominio = ""
        ColunaED19.Tag = PRD1LibNET.BaseColunaED.enTypeTag.Nenhum
        ColunaED19.Type = PRD1LibNET.BaseColunaED.enTypeColunm.Texto
        ColunaED19.Visible = True
        ColunaED19.Width = 100
        ColunaED20.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED20.ColunaFinal = -1
        ColunaED20.ColunaInicial = -1
        ColunaED20.ColunaPai = ""
        ColunaED20.DataPropertyName = "vencimentoLicenciamento"
        ColunaED20.HeaderText = "Vencto. Lic."
        ColunaED20.Historico_PRCombos = ""
        ColunaED20.Mascara = ""
        ColunaED20.Mostrar_Codigo_Dominio = False
        ColunaED20.Name = "VenctoLic"
        ColunaED20.Nivel = 0
        ColunaED20.Ordenavel = True
        ColunaED20.ReadOnly = True
        ColunaED20.ReadOnly_ = True
        ColunaED20.Tabela_Dominio = ""
        ColunaED20.Tag = PRD1LibNET.BaseColunaED.enTypeTag.ApenasData
        ColunaED20.Type = PRD1LibNET.BaseColunaED.enTypeColunm.Texto
        ColunaED20.Visible = True
        ColunaED20.Width = 100
        ColunaED21.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED21.ColunaFinal = -1
        ColunaED21.ColunaInicial = -1
        ColunaED21.ColunaPai = ""
        ColunaED21.DataPropertyName = "vinculacao"
        ColunaED21.HeaderText = Global.Microsoft.VisualBasic.ChrW(13) & "Vinculação"
        ColunaED21.Historico_PRCombos = ""
        ColunaED21.Mascara = ""
        ColunaED21.Mostrar_Codigo_Dominio = False
        ColunaED21.Name = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Vinculacao"
        ColunaED21.Nivel = 0
        ColunaED21.Ordenavel = True
        ColunaED21.ReadOnly = True
        ColunaED21.ReadOnly_ = True
        ColunaED21.Tabela_Dominio = ""
        ColunaED21.Tag = PRD1LibNET.BaseColunaED.enTypeTag.Nenhum
        ColunaED21.Type = PRD1LibNET.BaseColunaED.enTypeColunm.Texto
        ColunaED21.Visible = True
        ColunaED21.Width = 100
        ColunaED22.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED22.ColunaFinal = -1
        ColunaED22.ColunaInicial = -1
        ColunaED22.ColunaPai = ""
        ColunaED22.DataPropertyName = "k230SamdVinc"
        ColunaED22.HeaderText = "Data Vinculação"
        ColunaED22.Historico_PRCombos = ""
        ColunaED22.Mascara = ""
        ColunaED22.Mostrar_Codigo_Dominio = False
        ColunaED22.Name = "DataVinculacao"
        ColunaED22.Nivel = 0
        ColunaED22.Ordenavel = True
        ColunaED22.ReadOnly = True
        ColunaED22.ReadOnly_ = True
        ColunaED22.Tabela_Dominio = ""
        ColunaED22.Tag = PRD1LibNET.BaseColunaED.enTypeTag.ApenasData
        ColunaED22.Type = PRD1LibNET.BaseColunaED.enTypeColunm.Texto
        ColunaED22.Visible = True
        ColunaED22.Width = 100
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "k230SamdDesvinc"
        ColunaED2.HeaderText = "Desvinculação"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Desvinculacao"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.ReadOnly_ = True
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = PRD1LibNET.BaseColunaED.enTypeTag.ApenasData
        ColunaED2.Type = PRD1LibNET.BaseColunaED.enTypeColunm.Texto
        ColunaED2.Visible = True
        ColunaED2.Width = 100
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = "k230KmAtual"
        ColunaED3.HeaderText = "KM Atual"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "KMAtual"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.ReadOnly_ = True
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = PRD1LibNET.BaseColunaED.enTypeTag.Nenhum
        ColunaED3.Type = PRD1LibNET.BaseColunaED.enTypeColunm.Texto
        ColunaED3.Visible = True
        ColunaED3.Width = 100
        Me.prlVeicVinc.Colunas.AddRange(New PRD1LibNET.ColunaED() {ColunaED1, ColunaED12, ColunaED16, ColunaED17, ColunaED18, ColunaED19, ColunaED20, ColunaED21, ColunaED22, ColunaED2, ColunaED3})
        Me.prlVeicVinc.ContadorPlural = "itens listados"
        Me.prlVeicVinc.ContadorSingular = "item listado"
        Me.prlVeicVinc.Dialogo = False
        Me.prlVeicVinc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prlVeicVinc.ExecutaEventoMenuClick = True
        Me.prlVeicVinc.InfoStatus = ""
        Me.prlVeicVinc.ItemEDSelecionado = Nothing
        Me.prlVeicVinc.LaguraBotoesLaterais = PRD1LibNET.enLarguraBotoesLaterais.Tamanho075
        Me.prlVeicVinc.LinhaColunaBaseZERO = True
        Me.prlVeicVinc.Location = New System.Drawing.Point(3, 23)
        Me.prlVeicVinc.MultiSelect = True
        Me.prlVeicVinc.Name = "prlVeicVinc"
        Me.prlVeicVinc.OrientacaoImpressao = PRD1LibNET.enOrientacaoImpressao.Retrato
        Me.prlVeicVinc.PermitirExclusaoLinhasPeloUsuario = False
        Me.prlVeicVinc.PermitirInclusaoLinhasPeloUsuario = False
        Me.prlVeicVinc.Size = New System.Drawing.Size(614, 224)
        Me.prlVeicVinc.TabIndex = 1
        Me.prlVeicVinc.TemCriterios = False
        Me.prlVeicVinc.UseWaitCursor = Nothing
        '
        'prlVeicDesvinc
        '
        Me.prlVeicDesvinc.AccessibleRole = Nothing
        Me.prlVeicDesvinc.AlturaCriterio = 88
        Me.prlVeicDesvinc.AutoScrollMargin = Nothing
        Me.prlVeicDesvinc.AutoScrollMinSize = Nothing
        Me.prlVeicDesvinc.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prlVeicDesvinc.BackgroundImage = Nothing
        Me.prlVeicDesvinc.BackgroundImageLayout = Nothing
        Me.prlVeicDesvinc.BarraCriteriosInfoMsg = Nothing
        Me.prlVeicDesvinc.BarraCriteriosSSTab = Nothing
        Me.prlVeicDesvinc.BarraStatus = False
        Me.prlVeicDesvinc.BorderStyle = Nothing
        Me.prlVeicDesvinc.BotaoDetalhesAlturaBotao = 23
        Me.prlVeicDesvinc.BotaoDetalhesGerarBotao = True
        Me.prlVeicDesvinc.BotaoDetalhesTitulo = "Detalhes..."
        Me.prlVeicDesvinc.BotaoDetalhesToolTip = "Detalhes"
        Me.prlVeicDesvinc.BotaoDetalhesVisible = False
        Me.prlVeicDesvinc.BotaoEditarAlturaBotao = 23
        Me.prlVeicDesvinc.BotaoEditarGerarBotao = True
        Me.prlVeicDesvinc.BotaoEditarTitulo = "Editar..."
        Me.prlVeicDesvinc.BotaoEditarToolTip = "Editar"
        Me.prlVeicDesvinc.BotaoEditarVisible = False
        Me.prlVeicDesvinc.BotaoExcluirAlturaBotao = 23
        Me.prlVeicDesvinc.BotaoExcluirGerarBotao = True
        Me.prlVeicDesvinc.BotaoExcluirTitulo = "Excluir"
        Me.prlVeicDesvinc.BotaoExcluirToolTip = "Excluir"
        Me.prlVeicDesvinc.BotaoExcluirVisible = False
        Me.prlVeicDesvinc.BotaoImprimirEnable = False
        Me.prlVeicDesvinc.BotaoImprimirText = "Imprimir"
        Me.prlVeicDesvinc.BotaoImprimirVisible = False
        Me.prlVeicDesvinc.BotaoLimparVisible = True
        Me.prlVeicDesvinc.BotaoLocalizarDefault = False
        Me.prlVeicDesvinc.BotaoLocalizarEnable = True
        Me.prlVeicDesvinc.BotaoLocalizarText = "Localizar"
        Me.prlVeicDesvinc.BotaoLocalizarVisible = False
        Me.prlVeicDesvinc.BotaoMovBaixo = True
        Me.prlVeicDesvinc.BotaoMovCima = True
        Me.prlVeicDesvinc.BotaoNovoAlturaBotao = 23
        Me.prlVeicDesvinc.BotaoNovoGerarBotao = True
        Me.prlVeicDesvinc.BotaoNovoTitulo = "Novo..."
        Me.prlVeicDesvinc.BotaoNovoToolTip = "Novo"
        Me.prlVeicDesvinc.BotaoNovoVisible = False
        Me.prlVeicDesvinc.BotaoRodapeEnable = True
        Me.prlVeicDesvinc.BotaoRodapeText = "Mais"
        Me.prlVeicDesvinc.BotaoRodapeVisible = False
        Me.prlVeicDesvinc.BotoesFecharAjuda = False
        Me.prlVeicDesvinc.BotoesLaterais = False
        Me.prlVeicDesvinc.BotoesMovimentoItens = PRD1LibNET.enBotoesMovimentoItens.None
        Me.prlVeicDesvinc.CabecalhoMultiLinha = False
        Me.prlVeicDesvinc.CabecalhoTituloImpressao = Nothing
        Me.prlVeicDesvinc.CausesValidation = Nothing
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = "k230Placa"
        ColunaED4.HeaderText = "Placa"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "Placa"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.ReadOnly_ = True
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = PRD1LibNET.BaseColunaED.enTypeTag.Nenhum
        ColunaED4.Type = PRD1LibNET.BaseColunaED.enTypeColunm.Texto
        ColunaED4.Visible = True
        ColunaED4.Width = 100
        ColunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED5.ColunaFinal = -1
        ColunaED5.ColunaInicial = -1
        ColunaED5.ColunaPai = ""
        ColunaED5.DataPropertyName = "k230TpVeiculo"
        ColunaED5.HeaderText = "Tipo"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "Tipo"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = True
        ColunaED5.ReadOnly_ = True
        ColunaED5.Tabela_Dominio = ""
        ColunaED5.Tag = PRD1LibNET.BaseColunaED.enTypeTag.Nenhum
        ColunaED5.Type = PRD1LibNET.BaseColunaED.enTypeColunm.Texto
        ColunaED5.Visible = True
        ColunaED5.Width = 100
        ColunaED6.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED6.ColunaFinal = -1
        ColunaED6.ColunaInicial = -1
        ColunaED6.ColunaPai = ""
        ColunaED6.DataPropertyName = "k230Marca"
        ColunaED6.HeaderText = "Marca"
        ColunaED6.Historico_PRCombos = ""
        ColunaED6.Mascara = ""
        ColunaED6.Mostrar_Codigo_Dominio = False
        ColunaED6.Name = "Marca"
        ColunaED6.Nivel = 0
        ColunaED6.Ordenavel = True
        ColunaED6.ReadOnly = True
        ColunaED6.ReadOnly_ = True
        ColunaED6.Tabela_Dominio = ""
        ColunaED6.Tag = PRD1LibNET.BaseColunaED.enTypeTag.Nenhum
        ColunaED6.Type = PRD1LibNET.BaseColunaED.enTypeColunm.Texto
        ColunaED6.Visible = True
        ColunaED6.Width = 100
        ColunaED7.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED7.ColunaFinal = -1
        ColunaED7.ColunaInicial = -1
        ColunaED7.ColunaPai = ""
        ColunaED7.DataPropertyName = "k230AnoFab"
        ColunaED7.HeaderText = "Ano"
        ColunaED7.Historico_PRCombos = ""
        ColunaED7.Mascara = ""
        ColunaED7.Mostrar_Codigo_Dominio = False
        ColunaED7.Name = "Ano"
        ColunaED7.Nivel = 0
        ColunaED7.Ordenavel = True
        ColunaED7.ReadOnly = True
        ColunaED7.ReadOnly_ = True
        ColunaED7.Tabela_Dominio = ""
        ColunaED7.Tag = PRD1LibNET.BaseColunaED.enTypeTag.Nenhum
        ColunaED7.Type = PRD1LibNET.BaseColunaED.enTypeColunm.Texto
        ColunaED7.Visible = True
        ColunaED7.Width = 100
        ColunaED8.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED8.ColunaFinal = -1
        ColunaED8.ColunaInicial = -1
        ColunaED8.ColunaPai = ""
        ColunaED8.DataPropertyName = "txtCategoria"
        ColunaED8.HeaderText = "Categoria"
        ColunaED8.Historico_PRCombos = ""
        ColunaED8.Mascara = ""
        ColunaED8.Mostrar_Codigo_Dominio = False
        ColunaED8.Name = "Categoria"
        ColunaED8.Nivel = 0
        ColunaED8.Ordenavel = True
        ColunaED8.ReadOnly = True
        ColunaED8.ReadOnly_ = True
        ColunaED8.Tabela_Dominio = ""
        ColunaED8.Tag = PRD1LibNET.BaseColunaED.enTypeTag.Nenhum
        ColunaED8.Type = PRD1LibNET.BaseColunaED.enTypeColunm.Texto
        ColunaED8.Visible = True
        ColunaED8.Width = 100
        ColunaED9.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED9.ColunaFinal = -1
        ColunaED9.ColunaInicial = -1
        ColunaED9.ColunaPai = ""
        ColunaED9.DataPropertyName = "ensinaCNH"
        ColunaED9.HeaderText = "Ensina CNH"
        ColunaED9.Historico_PRCombos = ""
        ColunaED9.Mascara = ""
        ColunaED9.Mostrar_Codigo_Dominio = False
        ColunaED9.Name = "EnsinaCNH"
        ColunaED9.Nivel = 0
        ColunaED9.Ordenavel = True
        ColunaED9.ReadOnly = True
        ColunaED9.ReadOnly_ = True
        ColunaED9.Tabela_Dominio = ""
        ColunaED9.Tag = PRD1LibNET.BaseColunaED.enTypeTag.Nenhum
        ColunaED9.Type = PRD1LibNET.BaseColunaED.enTypeColunm.Texto
        ColunaED9.Visible = True
        ColunaED9.Width = 100
        ColunaED10.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED10.ColunaFinal = -1
        ColunaED10.ColunaInicial = -1
        ColunaED10.ColunaPai = ""
        ColunaED10.DataPropertyName = "vencimentoLicenciamento"
        ColunaED10.HeaderText = "Vencto. Lic."
        ColunaED10.Historico_PRCombos = ""
        ColunaED10.Mascara = ""
        ColunaED10.Mostrar_Codigo_Dominio = False
        ColunaED10.Name = "VenctoLic"
        ColunaED10.Nivel = 0
        ColunaED10.Ordenavel = True
        ColunaED10.ReadOnly = True
        ColunaED10.ReadOnly_ = True
        ColunaED10.Tabela_Dominio = ""
        ColunaED10.Tag = PRD1LibNET.BaseColunaED.enTypeTag.ApenasData
        ColunaED10.Type = PRD1LibNET.BaseColunaED.enTypeColunm.Texto
        ColunaED10.Visible = True
        ColunaED10.Width = 100
        ColunaED11.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED11.ColunaFinal = -1
        ColunaED11.ColunaInicial = -1
        ColunaED11.ColunaPai = ""
        ColunaED11.DataPropertyName = "vinculacao"
        ColunaED11.HeaderText = Global.Microsoft.VisualBasic.ChrW(13) & "Vinculação"
        ColunaED11.Historico_PRCombos = ""
        ColunaED11.Mascara = ""
        ColunaED11.Mostrar_Codigo_Dominio = False
        ColunaED11.Name = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Vinculacao"
        ColunaED11.Nivel = 0
        ColunaED11.Ordenavel = True
        ColunaED11.ReadOnly = True
        ColunaED11.ReadOnly_ = True
        ColunaED11.Tabela_Dominio = ""
        ColunaED11.Tag = PRD1LibNET.BaseColunaED.enTypeTag.Nenhum
        ColunaED11.Type = PRD1LibNET.BaseColunaED.enTypeColunm.Texto
        ColunaED11.Visible = True
        ColunaED11.Width = 100
        ColunaED13.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED13.ColunaFinal = -1
        ColunaED13.ColunaInicial = -1
        ColunaED13.ColunaPai = ""
        ColunaED13.DataPropertyName = "k230SamdVinc"
        ColunaED13.HeaderText = "Data Vinculação"
        ColunaED13.Historico_PRCombos = ""
        ColunaED13.Mascara = ""
        ColunaED13.Mostrar_Codigo_Dominio = False
        ColunaED13.Name = "DataVinculacao"
        ColunaED13.Nivel = 0
        ColunaED13.Ordenavel = True
        ColunaED13.ReadOnly = True
        ColunaED13.ReadOnly_ = True
        ColunaED13.Tabela_Dominio = ""
        ColunaED13.Tag = PRD1LibNET.BaseColunaED.enTypeTag.ApenasData
        ColunaED13.Type = PRD1LibNET.BaseColunaED.enTypeColunm.Texto
        ColunaED13.Visible = True
        ColunaED13.Width = 100
        ColunaED14.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED14.ColunaFinal = -1
        ColunaED14.ColunaInicial = -1
        ColunaED14.ColunaPai = ""
        ColunaED14.DataPropertyName = "k230SamdDesvinc"
        ColunaED14.HeaderText = Global.Microsoft.VisualBasic.ChrW(13) & "Desvinculação"
        ColunaED14.Historico_PRCombos = ""
        ColunaED14.Mascara = ""
        ColunaED14.Mostrar_Codigo_Dominio = False
        ColunaED14.Name = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Desvinculacao"
        ColunaED14.Nivel = 0
        ColunaED14.Ordenavel = True
        ColunaED14.ReadOnly = True
        ColunaED14.ReadOnly_ = True
        ColunaED14.Tabela_Dominio = ""
        ColunaED14.Tag = PRD1LibNET.BaseColunaED.enTypeTag.ApenasData
        ColunaED14.Type = PRD1LibNET.BaseColunaED.enTypeColunm.Texto
        ColunaED14.Visible = True
        ColunaED14.Width = 100
        ColunaED15.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED15.ColunaFinal = -1
        ColunaED15.ColunaInicial = -1
        ColunaED15.ColunaPai = ""
        ColunaED15.DataPropertyName = "k230KmAtual"
        ColunaED15.HeaderText = Global.Microsoft.VisualBasic.ChrW(13) & "KM Atual"
        ColunaED15.Historico_PRCombos = ""
        ColunaED15.Mascara = ""
        ColunaED15.Mostrar_Codigo_Dominio = False
        ColunaED15.Name = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "KMAtual"
        ColunaED15.Nivel = 0
        ColunaED15.Ordenavel = True
        ColunaED15.ReadOnly = True
        ColunaED15.ReadOnly_ = True
        ColunaED15.Tabela_Dominio = ""
        ColunaED15.Tag = PRD1LibNET.BaseColunaED.enTypeTag.Nenhum
        ColunaED15.Type = PRD1LibNET.BaseColunaED.enTypeColunm.Texto
        ColunaED15.Visible = True
        ColunaED15.Width = 100
        Me.prlVeicDesvinc.Colunas.AddRange(New PRD1LibNET.ColunaED() {ColunaED4, ColunaED5, ColunaED6, ColunaED7, ColunaED8, ColunaED9, ColunaED10, ColunaED11, ColunaED13, ColunaED14, ColunaED15})
        Me.prlVeicDesvinc.ContadorPlural = "itens listados"
        Me.prlVeicDesvinc.ContadorSingular = "item listado"
        Me.prlVeicDesvinc.Dialogo = False
        Me.prlVeicDesvinc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prlVeicDesvinc.ExecutaEventoMenuClick = True
        Me.prlVeicDesvinc.InfoStatus = ""
        Me.prlVeicDesvinc.ItemEDSelecionado = Nothing
        Me.prlVeicDesvinc.LaguraBotoesLaterais = PRD1LibNET.enLarguraBotoesLaterais.Tamanho075
        Me.prlVeicDesvinc.LinhaColunaBaseZERO = True
        Me.prlVeicDesvinc.Location = New System.Drawing.Point(3, 273)
        Me.prlVeicDesvinc.MultiSelect = True
        Me.prlVeicDesvinc.Name = "prlVeicDesvinc"
        Me.prlVeicDesvinc.OrientacaoImpressao = PRD1LibNET.enOrientacaoImpressao.Retrato
        Me.prlVeicDesvinc.PermitirExclusaoLinhasPeloUsuario = False
        Me.prlVeicDesvinc.PermitirInclusaoLinhasPeloUsuario = False
        Me.prlVeicDesvinc.Size = New System.Drawing.Size(614, 224)
        Me.prlVeicDesvinc.TabIndex = 2
        Me.prlVeicDesvinc.TemCriterios = False
        Me.prlVeicDesvinc.UseWaitCursor = Nothing
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.prlVeicVinc, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PrOkCancelarAjuda1, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.prlVeicDesvinc, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(700, 500)
        Me.TableLayoutPanel1.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 250)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(158, 15)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Veículos Desvinculados"
        '
        'PrOkCancelarAjuda1
        '
        Me.PrOkCancelarAjuda1.BackColor = System.Drawing.Color.Transparent
        Me.PrOkCancelarAjuda1.CancelarEnabled = True
        Me.PrOkCancelarAjuda1.CancelarText = "Fechar"
        Me.PrOkCancelarAjuda1.Location = New System.Drawing.Point(623, 23)
        Me.PrOkCancelarAjuda1.Name = "PrOkCancelarAjuda1"
        Me.PrOkCancelarAjuda1.OKEnabled = True
        Me.PrOkCancelarAjuda1.OKText = "OK"
        Me.PrOkCancelarAjuda1.ReadOnly = True
        Me.PrOkCancelarAjuda1.Size = New System.Drawing.Size(74, 53)
        Me.PrOkCancelarAjuda1.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(135, 15)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Veículos Vinculados"
        '
        'ucVeiculos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "ucVeiculos"
        Me.Size = New System.Drawing.Size(700, 500)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prlVeicVinc As PRD1LibNET.prLista
    Friend WithEvents prlVeicDesvinc As PRD1LibNET.prLista
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PrOkCancelarAjuda1 As PRD1LibNET.prOkCancelarAjuda
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
