''' <summary>
''' Geral as the host uses it: menu enabling, menu clicks, and Modulo reading the last Geral.
''' </summary>
Public Class GeralTests

    <Fact>
    Public Sub HabilitarItemMenu_SegueLogonEPermissoes()
        ' A new Geral that has not logged on is expected to enable neither item; both names are
        ' only enabled after a Logon with the matching permissions.
        Dim oGeral As New Geral
        Assert.False(oGeral.HabilitarItemMenu("mnuMotCancProcessoAdmLista"))
        Assert.False(oGeral.HabilitarItemMenu("mnuProcessoAdministrativo"))

        ' Each permission reads as system/window/function. With the L function on both CAF
        ' windows, both items are expected on, while a name that is not a known item stays off.
        oGeral.Logon("admin", New String() {"CAF/MOT-CAN-PROCADM/L", "CAF/PROCESSO-ADM/L"}, "")
        Assert.True(oGeral.HabilitarItemMenu("mnuMotCancProcessoAdmLista"))
        Assert.True(oGeral.HabilitarItemMenu("mnuProcessoAdministrativo"))
        Assert.False(oGeral.HabilitarItemMenu("mnuOutro"))

        ' A second Logon on the same Geral is expected to replace the first user's permissions,
        ' not add to them. Without CAF/MOT-CAN-PROCADM/L the reasons list turns off, while the
        ' process search stays on.
        oGeral.Logon("consulta", New String() {"CAF/PROCESSO-ADM/L"}, "")
        Assert.False(oGeral.HabilitarItemMenu("mnuMotCancProcessoAdmLista"))
        Assert.True(oGeral.HabilitarItemMenu("mnuProcessoAdministrativo"))
    End Sub

    <Fact>
    Public Sub HabilitarItemMenu_ExigeAFuncaoLNaJanelaCAF()
        Dim oGeral As New Geral
        ' Function A instead of L on the reasons window, and L under GDD rather than CAF on the
        ' process window, are expected to enable neither item. Both the system and the function
        ' must match.
        oGeral.Logon("outro", New String() {"CAF/MOT-CAN-PROCADM/A", "GDD/PROCESSO-ADM/L"}, "")
        Assert.False(oGeral.HabilitarItemMenu("mnuMotCancProcessoAdmLista"))
        Assert.False(oGeral.HabilitarItemMenu("mnuProcessoAdministrativo"))
    End Sub

    <Fact>
    Public Sub MenuClicado_DevolveOFormDeCadaItemENothingParaOutros()
        Dim oGeral As New Geral
        ' Using disposes both returned forms. DirectCast throws if an item gives a form of another
        ' type, and turns Nothing into Nothing, so the NotNull asserts are what check that a form
        ' came back.
        Using oLista = DirectCast(oGeral.MenuClicado("mnuMotCancProcessoAdmLista"), frmMotCancProcessoAdmLista),
              oPesquisa = DirectCast(oGeral.MenuClicado("mnuProcessoAdministrativo"), frmPesquisaProcessoAdministrativo)
            Assert.NotNull(oLista)
            Assert.NotNull(oPesquisa)
        End Using
        Assert.Null(oGeral.MenuClicado("mnuOutro"))
    End Sub

    <Fact>
    Public Sub Modulo_LeOUltimoGeralCriado()
        ' Logado and PossuiPerm are expected to follow goGeral, which each new Geral replaces.
        ' Once oSegundo exists without a Logon, they answer False even though oPrimeiro is still
        ' logged on.
        Dim oPrimeiro As New Geral
        oPrimeiro.Logon("admin", New String() {"CAF/PROCESSO-ADM/L"}, "")
        Assert.True(Logado())
        Assert.True(PossuiPerm("CAF", "PROCESSO-ADM", "L"))

        Dim oSegundo As New Geral
        Assert.Same(oSegundo, goGeral)
        Assert.False(Logado())
        Assert.False(PossuiPerm("CAF", "PROCESSO-ADM", "L"))
    End Sub

End Class
