' Builds a user control that fills one list with linked vehicles and another with unlinked
' vehicles, each only when its array is present and non-empty.
Imports PRD1LibNET


Public Class ucVeiculos
    Sub New(ByVal oCafCredenED)
        InitializeComponent()
        Try
            ' A null or empty array is skipped, so that list stays blank.
            If oCafCredenED.credenciadoGidED.veiculosVinculados Is Nothing = False Then
                If oCafCredenED.credenciadoGidED.veiculosVinculados.Length > 0 Then
                    prlVeicVinc.AddElemento(oCafCredenED.credenciadoGidED.veiculosVinculados, True)
                    prlVeicVinc.AjustaColunas()
                End If
            End If

            If oCafCredenED.credenciadoGidED.veiculosDesvinculados Is Nothing = False Then
                If oCafCredenED.credenciadoGidED.veiculosDesvinculados.Length > 0 Then
                    prlVeicDesvinc.AddElemento(oCafCredenED.credenciadoGidED.veiculosDesvinculados, True)
                    prlVeicDesvinc.AjustaColunas()
                End If
            End If

        Catch ex As Exception
            ' Any failure is rethrown with the same message, and the original exception is kept as
            ' the inner exception.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

   
End Class
