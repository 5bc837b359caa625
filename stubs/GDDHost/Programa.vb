' Stand-in for the host program of the system: creates the module's Geral, logs on the user of
' the setting Usuario with the permissions that permissoes.txt lists for that user (lines
' usuario|janela|transacao|funcao), and shows a main window whose menu holds the module's items,
' each enabled by HabilitarItemMenu and opening what MenuClicado returns.

Module Programa

    Private ReadOnly ITENS_MENU As String(,) = {{"mnuMotCancProcessoAdmLista", "Motivos de Cancelamento de Processo Administrativo"},
                                               {"mnuProcessoAdministrativo", "Processo Administrativo"}}

    Sub Main()
        ' Under Mono the WCF client finishes its reply through this context, on the UI thread blocked in the call
        WindowsFormsSynchronizationContext.AutoInstall = False
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        Application.EnableVisualStyles()

        Dim oGeral As New TELNONIX.Geral
        Dim sUsuario As String = Configuration.ConfigurationManager.AppSettings("Usuario")
        Dim aPermissoes = From sLinha In IO.File.ReadAllLines(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "permissoes.txt"))
                          Let aCampos = sLinha.Split("|"c)
                          Where aCampos.Length = 4 AndAlso aCampos(0) = sUsuario
                          Select aCampos(1) & "/" & aCampos(2) & "/" & aCampos(3)
        oGeral.Logon(sUsuario, aPermissoes.ToList, "")

        Dim frmPrincipal As New Form With {.Text = oGeral.GDDModuloID & " - " & sUsuario, .Size = New Size(800, 500)}
        Dim mnuPrincipal As New MenuStrip
        Dim mnuModulo As New ToolStripMenuItem(oGeral.GDDModuloID)
        For i As Integer = 0 To ITENS_MENU.GetUpperBound(0)
            Dim oItem As New ToolStripMenuItem(ITENS_MENU(i, 1)) With {.Name = ITENS_MENU(i, 0), .Enabled = oGeral.HabilitarItemMenu(ITENS_MENU(i, 0))}
            AddHandler oItem.Click, Sub(sender As Object, e As EventArgs)
                                        Dim oForm As Object = oGeral.MenuClicado(DirectCast(sender, ToolStripItem).Name)
                                        If oForm IsNot Nothing Then oGeral.ShowForm(oForm, False)
                                    End Sub
            mnuModulo.DropDownItems.Add(oItem)
        Next
        mnuPrincipal.Items.Add(mnuModulo)
        frmPrincipal.MainMenuStrip = mnuPrincipal
        frmPrincipal.Controls.Add(mnuPrincipal)
        AddHandler frmPrincipal.FormClosing, Sub() oGeral.FecharJanelasAtivas()

        Application.Run(frmPrincipal)
    End Sub

End Module
