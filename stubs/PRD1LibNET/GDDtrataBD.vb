' Stand-in for the host framework's PRD1LibC.GDDtrataBD: the domain tables, read from the plain
' data file dominios.txt beside this library (lines TABELA|CODIGO|DESCRICAO).

Namespace PRD1LibC

    Public Class GDDtrataBD

        ''' <summary>
        ''' Fills the combo with the domain table's items, each "DESCRICAO|CODIGO", so the combo's
        ''' ValueCol 1 gives the code. A blank item comes first when bLinhaEmBranco is True.
        ''' </summary>
        Public Sub MontaComboDominio(ByVal oCombo As PRD1LibNET.prCombo, ByVal sTabela As String, ByVal bMostraCodigo As Boolean, ByVal bLinhaEmBranco As Boolean)
            Dim sArquivo As String = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(GDDtrataBD).Assembly.Location), "dominios.txt")

            oCombo.Clear()
            If bLinhaEmBranco Then oCombo.AddItem("")
            For Each sLinha As String In IO.File.ReadAllLines(sArquivo, Text.Encoding.UTF8)
                Dim aCampos() As String = sLinha.Split("|"c)
                If aCampos.Length = 3 AndAlso aCampos(0) = sTabela Then
                    oCombo.AddItem(If(bMostraCodigo, aCampos(1) & " - ", "") & aCampos(2) & oCombo.ColDelim & aCampos(1))
                End If
            Next
        End Sub

    End Class

End Namespace
