' Stand-in for the host framework's text controls PRD1LibNET.prTextBase, prTextBox and prDataHora:
' a labelled text box that, with ComMascara, becomes a masked box.

Namespace PRD1LibNET

    Public Class prTextBase
        Inherits UserControl

        Public Enum enTipo
            Normal
            Texto
            inteiro
        End Enum

        Private ReadOnly lblTexto As New Label With {.AutoSize = True}
        Private ReadOnly txtTexto As New TextBox
        Private ReadOnly mtbTexto As New MaskedTextBox With {.Visible = False}
        Private mbComMascara As Boolean
        Private miMaxLenght As Integer
        Private miLeftControl As Integer = 100

        Public Sub New()
            Controls.AddRange(New Control() {txtTexto, mtbTexto, lblTexto})
        End Sub

        Public Property AceitaAcentos As Boolean
        Public Property NoBorderReadOnly As Boolean
        Public Property ReadOnly_ As Boolean
        Public Property SelectedText As String
        Public Property SelectionLength As Integer
        Public Property SelectionStart As Integer
        Public Property TabelaAceitos As String
        Public Property TabelaNaoAceitos As String
        Public Property TextValor As Object
        Public Property Tipo As enTipo
        Public Property UsarAceitosNaoAceitos As Boolean
        Public Property VlrMaxDecimais As Short
        Public Property VlrMaxTamanho As Short

        Public Property LabelText As String
            Get
                Return lblTexto.Text
            End Get
            Set(ByVal value As String)
                lblTexto.Text = value
            End Set
        End Property

        ''' <summary>
        ''' Where the box starts; the label takes the width before it.
        ''' </summary>
        Public Property LeftControl As Integer
            Get
                Return miLeftControl
            End Get
            Set(ByVal value As Integer)
                miLeftControl = value
                PerformLayout()
            End Set
        End Property

        ''' <summary>
        ''' True shows the masked box, which follows Mask; False the plain box.
        ''' </summary>
        Public Property ComMascara As Boolean
            Get
                Return mbComMascara
            End Get
            Set(ByVal value As Boolean)
                mbComMascara = value
                mtbTexto.Visible = value
                txtTexto.Visible = Not value
            End Set
        End Property

        Public Property Mask As String
            Get
                Return mtbTexto.Mask
            End Get
            Set(ByVal value As String)
                mtbTexto.Mask = value
            End Set
        End Property

        Public Property MaxLenght As Integer
            Get
                Return miMaxLenght
            End Get
            Set(ByVal value As Integer)
                miMaxLenght = value
                txtTexto.MaxLength = If(value > 0, value, 32767)
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return txtTexto.ReadOnly
            End Get
            Set(ByVal value As Boolean)
                txtTexto.ReadOnly = value
                mtbTexto.ReadOnly = value
            End Set
        End Property

        Public Property Borda As BorderStyle
            Get
                Return txtTexto.BorderStyle
            End Get
            Set(ByVal value As BorderStyle)
                txtTexto.BorderStyle = value
                mtbTexto.BorderStyle = value
            End Set
        End Property

        Public Property Multiline As Boolean
            Get
                Return txtTexto.Multiline
            End Get
            Set(ByVal value As Boolean)
                txtTexto.Multiline = value
            End Set
        End Property

        Public Property ScrollBars As ScrollBars
            Get
                Return txtTexto.ScrollBars
            End Get
            Set(ByVal value As ScrollBars)
                txtTexto.ScrollBars = value
            End Set
        End Property

        Public Property SomenteMaiusculas As Boolean
            Get
                Return txtTexto.CharacterCasing = CharacterCasing.Upper
            End Get
            Set(ByVal value As Boolean)
                txtTexto.CharacterCasing = If(value, CharacterCasing.Upper, CharacterCasing.Normal)
            End Set
        End Property

        ''' <summary>
        ''' The input: with a mask, without its literals ("2015000123").
        ''' </summary>
        Public Overrides Property Text As String
            Get
                If Not mbComMascara Then Return txtTexto.Text
                mtbTexto.TextMaskFormat = MaskFormat.ExcludePromptAndLiterals
                Return mtbTexto.Text
            End Get
            Set(ByVal value As String)
                If mbComMascara Then
                    mtbTexto.Text = value
                Else
                    txtTexto.Text = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' The input with the mask's literals ("2015/000123"); unfilled positions are spaces.
        ''' </summary>
        Public ReadOnly Property TextMask As String
            Get
                If Not mbComMascara Then Return txtTexto.Text
                mtbTexto.TextMaskFormat = MaskFormat.IncludeLiterals
                Return mtbTexto.Text
            End Get
        End Property

        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            MyBase.OnLayout(e)
            lblTexto.Location = New Point(0, Math.Max((Height - lblTexto.Height) \ 2, 0))
            txtTexto.SetBounds(miLeftControl, 0, Math.Max(Width - miLeftControl, 10), Height)
            mtbTexto.SetBounds(miLeftControl, 0, Math.Max(Width - miLeftControl, 10), Height)
        End Sub

    End Class

    Public Class prTextBox
        Inherits prTextBase
    End Class

    ''' <summary>
    ''' A date box: masked "00/00/0000".
    ''' </summary>
    Public Class prDataHora
        Inherits prTextBase

        Public Enum TipoEstilo
            DiaMesAno
        End Enum

        Public Sub New()
            ComMascara = True
            Mask = "00/00/0000"
        End Sub

        Public Property DataMaxima As String
        Public Property DataMinima As String
        Public Property Estilo As TipoEstilo
        Public Property ExibeCalendario As Boolean
        Public Property HM As String
        Public Property HMS As String
        Public Property SAMD As String
        Public Property ValorObrigatorio As Boolean

    End Class

End Namespace
