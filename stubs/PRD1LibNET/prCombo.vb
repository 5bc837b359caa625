' Stand-in for the host framework's PRD1LibNET.prCombo: a labelled combo whose items are records
' (shown by DisplayMember, valued by ValueMember) or text items "col0|col1" (valued by column ValueCol).

Namespace PRD1LibNET

    Public Class prCombo
        Inherits UserControl

        Public Event Changed(ByVal sender As Object, ByVal e As EventArgs)

        Private ReadOnly lblTexto As New Label With {.AutoSize = True}
        Private WithEvents cboItens As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList}
        Private ReadOnly mlItens As New List(Of Object)
        Private msDisplayMember As String = ""
        Private mbSorted As Boolean
        Private mbRecarregando As Boolean
        Private miLeftControl As Integer = 100

        Public Sub New()
            Controls.AddRange(New Control() {cboItens, lblTexto})
        End Sub

        Public Property AceitaAcentos As Boolean
        Public Property AutoCompleteMode As AutoCompleteMode
        Public Property AutoCompleteSource As AutoCompleteSource
        Public Property ChaveHistorico As String
        Public Property ColDelim As String = "|"
        Public Property MaxLength As Integer
        Public Property ReadOnly_ As Boolean
        Public Property SelectionLength As Integer
        Public Property SelectionStart As Integer
        Public Property Tipo As CFunGen.enTipo
        Public Property UsarHistorico As Boolean
        Public Property ValueCol As Integer
        Public Property ValueMember As String = ""

        Public Property LabelText As String
            Get
                Return lblTexto.Text
            End Get
            Set(ByVal value As String)
                lblTexto.Text = value
            End Set
        End Property

        Public Property LeftControl As Integer
            Get
                Return miLeftControl
            End Get
            Set(ByVal value As Integer)
                miLeftControl = value
                PerformLayout()
            End Set
        End Property

        Public Property DropDownStyle As ComboBoxStyle
            Get
                Return cboItens.DropDownStyle
            End Get
            Set(ByVal value As ComboBoxStyle)
                cboItens.DropDownStyle = value
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return Not cboItens.Enabled
            End Get
            Set(ByVal value As Boolean)
                cboItens.Enabled = Not value
            End Set
        End Property

        Public Property DisplayMember As String
            Get
                Return msDisplayMember
            End Get
            Set(ByVal value As String)
                msDisplayMember = value
                Recarrega()
            End Set
        End Property

        Public Property Sorted As Boolean
            Get
                Return mbSorted
            End Get
            Set(ByVal value As Boolean)
                mbSorted = value
                Recarrega()
            End Set
        End Property

        Public Property ListIndex As Integer
            Get
                Return cboItens.SelectedIndex
            End Get
            Set(ByVal value As Integer)
                cboItens.SelectedIndex = value
            End Set
        End Property

        Public Property SelectedIndex As Integer
            Get
                Return ListIndex
            End Get
            Set(ByVal value As Integer)
                ListIndex = value
            End Set
        End Property

        Public Property SelectedItem As Object
            Get
                Return If(ListIndex < 0, Nothing, mlItens(ListIndex))
            End Get
            Set(ByVal value As Object)
                ListIndex = mlItens.IndexOf(value)
            End Set
        End Property

        ''' <summary>
        ''' The selected item's value; Nothing with no selection. Setting a value that no item has
        ''' throws.
        ''' </summary>
        Public Property Value As Object
            Get
                Return If(ListIndex < 0, Nothing, ValorDe(mlItens(ListIndex)))
            End Get
            Set(ByVal value As Object)
                If value Is Nothing Then
                    ListIndex = -1
                    Return
                End If
                For i As Integer = 0 To mlItens.Count - 1
                    Dim oValor As Object = ValorDe(mlItens(i))
                    If oValor IsNot Nothing AndAlso CStr(oValor) = CStr(value) Then
                        ListIndex = i
                        Return
                    End If
                Next
                Throw New ArgumentException("O valor " & CStr(value) & " não está entre os itens de " & Name & ".")
            End Set
        End Property

        ''' <summary>
        ''' Adds a record, a text item or, given an array, each of its items.
        ''' </summary>
        Public Sub AddItem(ByVal oItem As Object, Optional ByVal iIndex As Integer = -1)
            Dim lNovos As New List(Of Object)
            If TypeOf oItem Is IEnumerable AndAlso Not TypeOf oItem Is String Then
                For Each o As Object In DirectCast(oItem, IEnumerable)
                    lNovos.Add(o)
                Next
            Else
                lNovos.Add(oItem)
            End If
            mlItens.InsertRange(If(iIndex < 0, mlItens.Count, iIndex), lNovos)
            Recarrega()
        End Sub

        Public Sub Clear()
            ListIndex = -1
            mlItens.Clear()
            Recarrega()
        End Sub

        Private Function TextoDe(ByVal oItem As Object) As String
            If TypeOf oItem Is String Then Return CStr(oItem).Split(New String() {ColDelim}, StringSplitOptions.None)(0)
            If msDisplayMember = "" Then Return Convert.ToString(oItem)
            Return Convert.ToString(CallByName(oItem, msDisplayMember, CallType.Get))
        End Function

        Private Function ValorDe(ByVal oItem As Object) As Object
            If TypeOf oItem Is String Then
                Dim aColunas() As String = CStr(oItem).Split(New String() {ColDelim}, StringSplitOptions.None)
                Return If(ValueCol < aColunas.Length, aColunas(ValueCol), Nothing)
            End If
            If ValueMember = "" OrElse oItem Is Nothing Then Return oItem
            Return CallByName(oItem, ValueMember, CallType.Get)
        End Function

        ''' <summary>
        ''' Rebuilds the shown texts, sorted when Sorted is True, keeping the selected item.
        ''' </summary>
        Private Sub Recarrega()
            Dim oSelecionado As Object = SelectedItem
            mbRecarregando = True
            If mbSorted Then
                Dim aOrdenados = mlItens.OrderBy(Function(o) TextoDe(o), StringComparer.CurrentCulture).ToList
                mlItens.Clear()
                mlItens.AddRange(aOrdenados)
            End If
            cboItens.Items.Clear()
            For Each oItem As Object In mlItens
                cboItens.Items.Add(TextoDe(oItem))
            Next
            cboItens.SelectedIndex = If(oSelecionado Is Nothing, -1, mlItens.IndexOf(oSelecionado))
            mbRecarregando = False
        End Sub

        Private Sub cboItens_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboItens.SelectedIndexChanged
            If Not mbRecarregando Then RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            MyBase.OnLayout(e)
            lblTexto.Location = New Point(0, Math.Max((Height - lblTexto.Height) \ 2, 0))
            cboItens.SetBounds(miLeftControl, 0, Math.Max(Width - miLeftControl, 10), Height)
        End Sub

    End Class

End Namespace
