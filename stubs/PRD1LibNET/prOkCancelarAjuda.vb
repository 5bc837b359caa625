' Stand-in for the host framework's PRD1LibNET.prOkCancelarAjuda: the OK and Cancelar buttons of a
' form. OK raises OKClick; Cancelar closes the form. ReadOnly leaves only Cancelar.

Namespace PRD1LibNET

    Public Class prOkCancelarAjuda
        Inherits UserControl

        Public Event OKClick(ByVal sender As Object, ByVal e As EventArgs)

        Private WithEvents btnOK As New Button With {.Name = "btnOK", .Text = "OK"}
        Private WithEvents btnCancelar As New Button With {.Name = "btnCancelar", .Text = "Cancelar"}
        Private mbReadOnly As Boolean

        Public Sub New()
            Controls.AddRange(New Control() {btnOK, btnCancelar})
        End Sub

        Public Property OKText As String
            Get
                Return btnOK.Text
            End Get
            Set(ByVal value As String)
                btnOK.Text = value
            End Set
        End Property

        Public Property CancelarText As String
            Get
                Return btnCancelar.Text
            End Get
            Set(ByVal value As String)
                btnCancelar.Text = value
            End Set
        End Property

        Public Property OKEnabled As Boolean
            Get
                Return btnOK.Enabled
            End Get
            Set(ByVal value As Boolean)
                btnOK.Enabled = value
            End Set
        End Property

        Public Property CancelarEnabled As Boolean
            Get
                Return btnCancelar.Enabled
            End Get
            Set(ByVal value As Boolean)
                btnCancelar.Enabled = value
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return mbReadOnly
            End Get
            Set(ByVal value As Boolean)
                mbReadOnly = value
                btnOK.Visible = Not value
                PerformLayout()
            End Set
        End Property

        Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
            RaiseEvent OKClick(Me, e)
        End Sub

        Private Sub btnCancelar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancelar.Click
            Dim oForm As Form = FindForm()
            If oForm IsNot Nothing Then oForm.Close()
        End Sub

        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            MyBase.OnLayout(e)
            btnOK.SetBounds(0, 0, Width, 23)
            btnCancelar.SetBounds(0, If(mbReadOnly, 0, 28), Width, 23)
        End Sub

    End Class

End Namespace
