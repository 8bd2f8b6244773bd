Public Class Form3Tests

    Private ReadOnly Mini As Mult_TV.Form3

    Public Sub New()
        Mini = Mult_TV.My.MyProject.Forms.Form3
        Mini.Show()
    End Sub

    <Fact>
    Public Sub DesativarMenuSwapsTheMenuForButton1AndBack()
        Mini.DesativarMenuToolStripMenuItem.PerformClick()
        Assert.False(Mini.MenuStrip1.Visible)
        Assert.True(Mini.Button1.Visible)
        Assert.Equal("Ativar Menu", Mini.Button1.Text)
        Mini.Button1.PerformClick()
        Assert.True(Mini.MenuStrip1.Visible)
        Assert.False(Mini.Button1.Visible)
    End Sub

    <Fact>
    Public Sub JanelaPinsThenUnpinsTheWindow()
        Mini.FixarTelaToolStripMenuItem1.PerformClick()
        Assert.True(Mini.TopMost)
        Mini.DesFixarToolStripMenuItem.PerformClick()
        Assert.False(Mini.TopMost)
    End Sub

    <Fact>
    Public Sub ScrollBarsTurnOffAndBackOnAndTheGuideTurnsThemOn()
        Mini.DesativarBarraDeRolagemToolStripMenuItem.PerformClick()
        Assert.False(Mini.Web.ScrollBarsEnabled)
        Mini.AtivarBarraDeRolagemToolStripMenuItem.PerformClick()
        Assert.True(Mini.Web.ScrollBarsEnabled)
        Mini.DesativarBarraDeRolagemToolStripMenuItem.PerformClick()
        Mini.GuiaDeCanaisToolStripMenuItem.PerformClick()
        Assert.True(Mini.Web.ScrollBarsEnabled)
    End Sub

    <Fact>
    Public Sub TopMenusShowTheHiddenBrowser()
        For Each menu In {Mini.BarraToolStripMenuItem, Mini.CanaisToolStripMenuItem}
            Mini.Web.Visible = False
            menu.PerformClick()
            Assert.True(Mini.Web.Visible, menu.Text)
        Next
    End Sub

    <Fact>
    Public Sub CanaisExtrasShowsItsMessage()
        Assert.Equal({"Deixe só o Mult-TV aberto para assistir este conteudo sem Travar."}, Shown(AddressOf Mini.CanaisExtrasToolStripMenuItem.PerformClick))
    End Sub
End Class
