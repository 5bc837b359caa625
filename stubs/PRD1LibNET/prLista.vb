' Stand-in for the host framework's list control PRD1LibNET.prLista and its columns ColunaED and
' BaseColunaED: a grid whose rows each carry a record (ItemED), a right-click menu with the items
' btnNovo, btnEditar, btnExcluir and btnDetalhes, and side buttons for the items whose
' Botao*GerarBotao and Botao*Visible are both set. The form enables the items in
' HabilitaItensMenuLista and acts on them in MenuClick.

Namespace PRD1LibNET

    Public Enum enBotoesMovimentoItens
        Nenhum
        NenhumBotao = 0
        None = 0
    End Enum

    Public Enum enLarguraBotoesLaterais
        Padrao
        Normal = 0
        Tamanho075 = 75
    End Enum

    Public Enum enOrientacaoImpressao
        Retrato
        Liasacao
    End Enum

    Public Class BaseColunaED

        Public Enum enTypeTag
            Normal
            Nenhum
            [Date]
            DateTime
            Money
            ApenasData
            ttfData
            ttfTexto
        End Enum

        Public Enum enTypeColunm
            Texto
            ttfTexto
        End Enum

    End Class

    ''' <summary>
    ''' A list column. DataPropertyName says what AddElemento reads from each record: a property
    ''' path ("a.b.c"), or quoted paths with literal text between them ("'a'/'b'"). Mascara, when
    ''' set, formats a single value.
    ''' </summary>
    Public Class ColunaED
        Inherits BaseColunaED

        Public Property Alinhamento As DataGridViewContentAlignment
        Public Property ColunaFinal As Integer
        Public Property ColunaInicial As Integer
        Public Property ColunaPai As String
        Public Property DataPropertyName As String = ""
        Public Property HeaderText As String
        Public Property Historico_PRCombos As String
        Public Property Mascara As String = ""
        Public Property Mostrar_Codigo_Dominio As Boolean
        Public Property Name As String
        Public Property Nivel As Integer
        Public Property Ordenavel As Boolean
        Public Property [ReadOnly] As Boolean
        Public Property ReadOnly_ As Boolean
        Public Property Somatorio As Boolean
        Public Property Tabela_Dominio As String
        Public Property Tag As enTypeTag
        Public Property Type As enTypeColunm
        Public Property Visible As Boolean = True
        Public Property Width As Integer = 100

    End Class

    Public Class prLista
        Inherits UserControl

        Public Event HabilitaItensMenuLista()
        Public Event MenuClick(ByRef texto As String)

        Private WithEvents grdLista As New DataGridView
        Private WithEvents mnuLista As New ContextMenuStrip
        Private ReadOnly pnlBotoes As New FlowLayoutPanel With {.Dock = DockStyle.Right, .FlowDirection = FlowDirection.TopDown, .Visible = False}
        Private mbMontada As Boolean

        Public Sub New()
            grdLista.Dock = DockStyle.Fill
            grdLista.AllowUserToAddRows = False
            grdLista.AllowUserToDeleteRows = False
            grdLista.ReadOnly = True
            grdLista.RowHeadersVisible = False
            grdLista.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            grdLista.ContextMenuStrip = mnuLista
            For Each sItem As String In New String() {"btnNovo", "btnEditar", "btnExcluir", "btnDetalhes"}
                Dim sNome As String = sItem
                Dim oItem As New ToolStripMenuItem With {.Name = sNome, .Enabled = False}
                AddHandler oItem.Click, Sub() Dispara(sNome)
                mnuLista.Items.Add(oItem)
            Next
            Controls.Add(grdLista)
            Controls.Add(pnlBotoes)
        End Sub

        Public ReadOnly Property Colunas As New List(Of ColunaED)

        Public Property AlturaCriterio As Integer
        Public Property BarraCriteriosInfoMsg As String
        Public Property BarraCriteriosSSTab As Object
        Public Property BarraStatus As Boolean
        Public Property BotaoDetalhesAlturaBotao As Integer
        Public Property BotaoDetalhesGerarBotao As Boolean
        Public Property BotaoDetalhesTitulo As String = "Detalhes..."
        Public Property BotaoDetalhesTituloBotao As String
        Public Property BotaoDetalhesToolTip As String
        Public Property BotaoDetalhesVisible As Boolean
        Public Property BotaoEditarAlturaBotao As Integer
        Public Property BotaoEditarGerarBotao As Boolean
        Public Property BotaoEditarTitulo As String = "Editar..."
        Public Property BotaoEditarTituloBotao As String
        Public Property BotaoEditarToolTip As String
        Public Property BotaoEditarVisible As Boolean
        Public Property BotaoExcluirAlturaBotao As Integer
        Public Property BotaoExcluirGerarBotao As Boolean
        Public Property BotaoExcluirTitulo As String = "Excluir"
        Public Property BotaoExcluirTituloBotao As String
        Public Property BotaoExcluirToolTip As String
        Public Property BotaoExcluirVisible As Boolean
        Public Property BotaoImprimirEnable As Boolean
        Public Property BotaoImprimirText As String
        Public Property BotaoImprimirVisible As Boolean
        Public Property BotaoLimparVisible As Boolean
        Public Property BotaoLocalizarDefault As Boolean
        Public Property BotaoLocalizarEnable As Boolean
        Public Property BotaoLocalizarText As String
        Public Property BotaoLocalizarVisible As Boolean
        Public Property BotaoMovBaixo As Boolean
        Public Property BotaoMovCima As Boolean
        Public Property BotaoNovoAlturaBotao As Integer
        Public Property BotaoNovoGerarBotao As Boolean
        Public Property BotaoNovoTitulo As String = "Novo..."
        Public Property BotaoNovoTituloBotao As String
        Public Property BotaoNovoToolTip As String
        Public Property BotaoNovoVisible As Boolean
        Public Property BotaoOkEnabled As Boolean
        Public Property BotaoOkTitulo As String
        Public Property BotaoRodapeEnable As Boolean
        Public Property BotaoRodapeText As String
        Public Property BotaoRodapeVisible As Boolean
        Public Property BotoesAlinharAoTopoDoGrid As Boolean
        Public Property BotoesFecharAjuda As Boolean
        Public Property BotoesLaterais As Boolean
        Public Property BotoesMovimentoItens As enBotoesMovimentoItens
        Public Property CabecalhoMultiLinha As Boolean
        Public Property CabecalhoTituloImpressao As String
        Public Property ContadorPlural As String
        Public Property ContadorSingular As String
        Public Property Dialogo As Boolean
        Public Property ExecutaEventoMenuClick As Boolean = True
        Public Property GridLines As Boolean
        Public Property InfoStatus As String
        Public Property LaguraBotoesLaterais As enLarguraBotoesLaterais
        Public Property LinhaColunaBaseZERO As Boolean
        Public Property OrientacaoImpressao As enOrientacaoImpressao
        Public Property PermitirExclusaoLinhasPeloUsuario As Boolean
        Public Property PermitirInclusaoLinhasPeloUsuario As Boolean
        Public Property TemCriterios As Boolean
        Public Property TotalizacaoAtiva As Boolean

        Public Property MultiSelect As Boolean
            Get
                Return grdLista.MultiSelect
            End Get
            Set(ByVal value As Boolean)
                grdLista.MultiSelect = value
            End Set
        End Property

        ''' <summary>
        ''' A cell by column name and row. Setting it at row ContaItens appends a row.
        ''' </summary>
        Public Property Item(ByVal sColuna As String, ByVal iLinha As Integer) As Object
            Get
                Monta()
                Return grdLista.Rows(iLinha).Cells(sColuna).Value
            End Get
            Set(ByVal value As Object)
                Monta()
                If iLinha = grdLista.Rows.Count Then grdLista.Rows.Add()
                grdLista.Rows(iLinha).Cells(sColuna).Value = value
                AtualizaBotoes()
            End Set
        End Property

        ''' <summary>
        ''' The records of all rows, in row order.
        ''' </summary>
        Public ReadOnly Property ItemED() As List(Of Object)
            Get
                Return grdLista.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Tag).ToList
            End Get
        End Property

        Public Property ItemED(ByVal iLinha As Integer) As Object
            Get
                Return grdLista.Rows(iLinha).Tag
            End Get
            Set(ByVal value As Object)
                grdLista.Rows(iLinha).Tag = value
            End Set
        End Property

        Public Property ItemEDSelecionado As Object
            Get
                Return If(LinhaSelecionada < 0, Nothing, ItemED(LinhaSelecionada))
            End Get
            Set(ByVal value As Object)
                grdLista.ClearSelection()
                For Each oLinha As DataGridViewRow In grdLista.Rows
                    If value IsNot Nothing AndAlso oLinha.Tag Is value Then oLinha.Selected = True
                Next
            End Set
        End Property

        ''' <summary>
        ''' The current selected row, else the first selected one; -1 when none is selected.
        ''' </summary>
        Public ReadOnly Property LinhaSelecionada As Integer
            Get
                If grdLista.SelectedRows.Count = 0 Then Return -1
                If grdLista.CurrentRow IsNot Nothing AndAlso grdLista.CurrentRow.Selected Then Return grdLista.CurrentRow.Index
                Return grdLista.SelectedRows(0).Index
            End Get
        End Property

        Public ReadOnly Property LinhasSelecionadas As DataGridViewSelectedRowCollection
            Get
                Return grdLista.SelectedRows
            End Get
        End Property

        Public ReadOnly Property ContaItens As Integer
            Get
                Return grdLista.Rows.Count
            End Get
        End Property

        Public Function ItemMenu(ByVal sNome As String) As ToolStripItem
            Return mnuLista.Items(sNome)
        End Function

        Public Sub RemoveRegistro(ByVal iLinha As Integer)
            grdLista.Rows.RemoveAt(iLinha)
            AtualizaBotoes()
        End Sub

        ''' <summary>
        ''' Adds one row per record (a single record, an array of them or Nothing), each cell read
        ''' through its column's DataPropertyName; bLimpar first removes the rows there were.
        ''' </summary>
        Public Sub AddElemento(ByVal oRegistros As Object, ByVal bLimpar As Boolean)
            Monta()
            If bLimpar Then grdLista.Rows.Clear()
            If oRegistros IsNot Nothing Then
                Dim aRegistros As IEnumerable = If(TypeOf oRegistros Is IEnumerable, DirectCast(oRegistros, IEnumerable), New Object() {oRegistros})
                For Each oRegistro As Object In aRegistros
                    Dim oLinha As DataGridViewRow = grdLista.Rows(grdLista.Rows.Add())
                    oLinha.Tag = oRegistro
                    For Each oColuna As ColunaED In Colunas
                        oLinha.Cells(oColuna.Name).Value = FormataData(ValorColuna(oRegistro, oColuna), oColuna.Tag)
                    Next
                Next
            End If
            AtualizaBotoes()
        End Sub

        Public Sub AjustaColunas()
            grdLista.AutoResizeColumns()
        End Sub

        Private Function ValorColuna(ByVal oRegistro As Object, ByVal oColuna As ColunaED) As Object
            Dim sCaminho As String = If(oColuna.DataPropertyName, "")
            If Not sCaminho.Contains("'") Then
                Dim oValor As Object = LeCaminho(oRegistro, sCaminho)
                If oColuna.Mascara <> "" AndAlso TypeOf oValor Is IFormattable Then Return DirectCast(oValor, IFormattable).ToString(oColuna.Mascara, Nothing)
                Return oValor
            End If
            ' Odd parts are the quoted paths; the text between them stays as written.
            Dim aPartes() As String = sCaminho.Split("'"c)
            Dim sTexto As String = ""
            For i As Integer = 0 To aPartes.Length - 1
                sTexto &= If(i Mod 2 = 1, CStr(LeCaminho(oRegistro, aPartes(i))), aPartes(i))
            Next
            Return sTexto
        End Function

        ''' <summary>
        ''' In the date columns a date kept as YYYYMMDD (followed, in a DateTime column, by the time
        ''' as HHMMSS) shows as dd/MM/yyyy [HH:mm:ss], and zero as empty.
        ''' </summary>
        Private Shared Function FormataData(ByVal oValor As Object, ByVal eTag As BaseColunaED.enTypeTag) As Object
            Dim sValor As String = Convert.ToString(oValor)
            Dim dtData As Date

            Select Case eTag
                Case BaseColunaED.enTypeTag.Date, BaseColunaED.enTypeTag.ApenasData, BaseColunaED.enTypeTag.ttfData, BaseColunaED.enTypeTag.DateTime
                    If sValor = "0" Then Return ""
                    If sValor.Length >= 8 AndAlso Date.TryParseExact(sValor.Substring(0, 8), "yyyyMMdd", Nothing, Globalization.DateTimeStyles.None, dtData) Then
                        If sValor.Length = 8 Then Return dtData.ToString("dd/MM/yyyy")
                        Return dtData.ToString("dd/MM/yyyy") & " " & Format(CInt(sValor.Substring(8)), "00:00:00")
                    End If
            End Select
            Return oValor
        End Function

        Private Shared Function LeCaminho(ByVal oRegistro As Object, ByVal sCaminho As String) As Object
            If sCaminho = "" Then Return Nothing
            Dim oValor As Object = oRegistro
            For Each sMembro As String In sCaminho.Split("."c)
                If oValor Is Nothing Then Return Nothing
                oValor = CallByName(oValor, sMembro, CallType.Get)
            Next
            Return oValor
        End Function

        ''' <summary>
        ''' Builds the grid's columns, the menu texts and the side buttons, once the designer has
        ''' set the properties.
        ''' </summary>
        Private Sub Monta()
            If mbMontada Then Return
            mbMontada = True
            For Each oColuna As ColunaED In Colunas
                grdLista.Columns.Add(New DataGridViewTextBoxColumn With {.Name = oColuna.Name, .HeaderText = oColuna.HeaderText, .Width = oColuna.Width, .Visible = oColuna.Visible, .SortMode = DataGridViewColumnSortMode.NotSortable})
            Next
            CriaBotao("btnNovo", BotaoNovoTitulo, BotaoNovoTituloBotao, BotaoNovoGerarBotao AndAlso BotaoNovoVisible)
            CriaBotao("btnEditar", BotaoEditarTitulo, BotaoEditarTituloBotao, BotaoEditarGerarBotao AndAlso BotaoEditarVisible)
            CriaBotao("btnExcluir", BotaoExcluirTitulo, BotaoExcluirTituloBotao, BotaoExcluirGerarBotao AndAlso BotaoExcluirVisible)
            CriaBotao("btnDetalhes", BotaoDetalhesTitulo, BotaoDetalhesTituloBotao, BotaoDetalhesGerarBotao AndAlso BotaoDetalhesVisible)
            pnlBotoes.Width = If(LaguraBotoesLaterais > 0, CInt(LaguraBotoesLaterais), 75) + 8
            pnlBotoes.Visible = BotoesLaterais AndAlso pnlBotoes.Controls.Count > 0
        End Sub

        Private Sub CriaBotao(ByVal sNome As String, ByVal sTitulo As String, ByVal sTituloBotao As String, ByVal bGerar As Boolean)
            mnuLista.Items(sNome).Text = sTitulo
            If bGerar Then
                Dim btnItem As New Button With {.Name = sNome, .Text = If(String.IsNullOrEmpty(sTituloBotao), sTitulo, sTituloBotao), .Enabled = False}
                btnItem.Width = If(LaguraBotoesLaterais > 0, CInt(LaguraBotoesLaterais), 75)
                AddHandler btnItem.Click, Sub()
                                              RaiseEvent HabilitaItensMenuLista()
                                              If mnuLista.Items(sNome).Enabled Then Dispara(sNome)
                                          End Sub
                pnlBotoes.Controls.Add(btnItem)
            End If
        End Sub

        ''' <summary>
        ''' Asks the form which items are enabled and enables the side buttons alike.
        ''' </summary>
        Private Sub AtualizaBotoes()
            RaiseEvent HabilitaItensMenuLista()
            For Each btnItem As Control In pnlBotoes.Controls
                btnItem.Enabled = mnuLista.Items(btnItem.Name).Enabled
            Next
        End Sub

        Private Sub Dispara(ByVal sNome As String)
            Dim sTexto As String = sNome
            If ExecutaEventoMenuClick Then RaiseEvent MenuClick(sTexto)
            AtualizaBotoes()
        End Sub

        Private Sub mnuLista_Opening(ByVal sender As Object, ByVal e As ComponentModel.CancelEventArgs) Handles mnuLista.Opening
            Monta()
            RaiseEvent HabilitaItensMenuLista()
        End Sub

        Private Sub grdLista_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles grdLista.SelectionChanged
            AtualizaBotoes()
        End Sub

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            Monta()
            AtualizaBotoes()
            MyBase.OnLoad(e)
        End Sub

    End Class

End Namespace
