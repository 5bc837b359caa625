''' <summary>
''' Controls and list columns come from InitializeComponent; the constructor fills them from the
''' credenciado and its penalties.
''' </summary>
Public Class ucInfCadastrais

    ''' <summary>
    ''' oCafCredenED is late bound, like in ucProfissionais: a company in credenciadoGidED or a
    ''' person in credenciadoProfissionalED. aPenalidades may be Nothing, which leaves the list
    ''' empty.
    ''' </summary>
    Public Sub New(ByVal oCafCredenED As Object, ByVal aPenalidades As Object)

        ' This call is required by the designer.
        InitializeComponent()

        Try
            Dim lTelefones As New List(Of String)

            If Not oCafCredenED.credenciadoGidED Is Nothing Then
                'Pessoa Jurídica
                With oCafCredenED.credenciadoGidED
                    txtCodCreden.Text = .k200CodCliente
                    txtNome.Text = .k200RzSocial
                    txtNomeFantasia.Text = .k200NomeAbrev
                    txtEndereco.Text = Endereco(.k200CodLogr, .k200Nro, .k200Compl)
                    txtCEP.Text = Format(.k200Cep, "00000-000")
                    If Not .municipioED Is Nothing Then txtCidade.Text = .municipioED.nome
                    If Not .telefoneED Is Nothing Then
                        For Each oTelefone As Object In .telefoneED
                            lTelefones.Add("(" & oTelefone.k193Ddd & ") " & oTelefone.k193NroFone)
                        Next
                    End If
                    txtValidade.Text = Data(.k200SamVencto)
                End With
            Else
                'Pessoa Física
                With oCafCredenED.credenciadoProfissionalED
                    txtCodCreden.Text = .k205DocIdent & "/" & .k205UfDocIdent
                    txtNome.Text = .k205Nome
                    txtEndereco.Text = Endereco(.k205CodLogr, .k205Nro, .k205Compl)
                    txtCEP.Text = Format(.k205Cep, "00000-000")
                    If Not .municipioED Is Nothing Then txtCidade.Text = .municipioED.nome
                    If Not String.IsNullOrEmpty(.k205NroFone) Then lTelefones.Add("(" & .k205Ddd & ") " & .k205NroFone)
                    txtValidade.Text = Data(.k205DtValCnh)
                End With
            End If
            txtTelefones.Text = String.Join("; ", lTelefones)

            If Not aPenalidades Is Nothing Then
                prlPenalidades.AddElemento(aPenalidades, True)
                prlPenalidades.AjustaColunas()
            End If

        Catch ex As Exception
            ' The original exception is kept as InnerException.
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    Private Shared Function Endereco(ByVal iCodLogr As Integer, ByVal sNro As String, ByVal sCompl As String) As String
        Return iCodLogr & ", " & sNro & If(String.IsNullOrEmpty(sCompl), "", " - " & sCompl)
    End Function

    ''' <summary>
    ''' A date kept as YYYYMMDD, as dd/MM/yyyy; zero gives an empty text.
    ''' </summary>
    Private Shared Function Data(ByVal iSamd As Integer) As String
        Return If(iSamd = 0, "", FormataDataYYYYMMDD(iSamd).ToString("dd/MM/yyyy"))
    End Function

End Class
