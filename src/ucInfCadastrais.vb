''' <summary>
''' Adds no behavior; all controls and list columns come from InitializeComponent.
''' </summary>
Public Class ucInfCadastrais

End Class
