''' <summary>
''' Shows a credentialed party's linked and unlinked professionals in two lists, filling each list
''' only when its array is present and non-empty.
''' </summary>
Public Class ucProfissionais

    ''' <summary>
    ''' The argument is typed Object, so its members are resolved late, at run time.
    ''' </summary>
    Public Sub New(oCafCredenED As Object)

        ' This call is required by the designer.
        InitializeComponent()

        Try

            'Coloca os dados do credenciado
            If Not oCafCredenED.credenciadoGidED.profissionaisVinculados Is Nothing Then
                If oCafCredenED.credenciadoGidED.profissionaisVinculados.Length > 0 Then
                    prlProfisVinc.AddElemento(oCafCredenED.credenciadoGidED.profissionaisVinculados, True)
                    prlProfisVinc.AjustaColunas()
                End If
            End If

            If Not oCafCredenED.credenciadoGidED.profissionaisDesvinculados Is Nothing Then
                If oCafCredenED.credenciadoGidED.profissionaisDesvinculados.Length > 0 Then
                    prlProfisDesvinc.AddElemento(oCafCredenED.credenciadoGidED.profissionaisDesvinculados, True)
                    prlProfisDesvinc.AjustaColunas()
                End If
            End If


        Catch ex As Exception
            ' Any failure, a Nothing argument included, is rethrown with the same message and with
            ' the original exception kept as InnerException.
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

End Class
