Public Class Form1Tests

    Private ReadOnly Forms As Mult_TV.My.MyProject.MyForms = Mult_TV.My.MyProject.Forms
    Private ReadOnly Main As Mult_TV.Form1

    Public Sub New()
        Main = Forms.Form1
        Main.Show()
    End Sub

    <Fact>
    Public Sub JanelaPinsThenUnpinsTheWindow()
        Main.FixarTelaToolStripMenuItem.PerformClick()
        Assert.True(Main.TopMost)
        Main.DesfixarTelaToolStripMenuItem.PerformClick()
        Assert.False(Main.TopMost)
    End Sub

    <Fact>
    Public Sub OcultarTudoHidesThePartsAndAtivarTudoOrExtrasBringThemBack()
        Dim parts As Control() = {Main.Web, Main.Web2, Main.Label1, Main.LinkLabel4, Main.Button5, Main.Button6, Main.Button7, Main.GroupBox1}
        Main.OcultarTudoToolStripMenuItem.PerformClick()
        Assert.All(parts, Sub(part) Assert.False(part.Visible, part.Name))
        Assert.True(Main.MenuStrip1.Visible)

        Main.AtivarTudoToolStripMenuItem.PerformClick()
        Assert.All(parts, Sub(part) Assert.True(part.Visible, part.Name))

        Main.OcultarTudoToolStripMenuItem.PerformClick()
        Main.CategoriasDosCanaisToolStripMenuItem.PerformClick()
        Assert.Equal({"GroupBox1", "Web"}, parts.Where(Function(part) part.Visible).Select(Function(part) part.Name).OrderBy(Function(name) name))
        Main.AtivarTudoToolStripMenuItem.PerformClick()
    End Sub

    <Fact>
    Public Sub YoutubeTurnsScrollBarsOffAndTheOtherPagesTurnThemBackOn()
        Dim pages As Action() = {
            AddressOf Main.Button2.PerformClick,
            AddressOf Main.PararATransmiçãoToolStripMenuItem.PerformClick,
            AddressOf Main.RádioToolStripMenuItem.PerformClick,
            Sub() Shown(AddressOf Main.CanaisExtrasToolStripMenuItem1.PerformClick),
            Sub()
                Main.MiniPlayerToolStripMenuItem.PerformClick()
                Forms.Form3.Close()
            End Sub}
        For Each page In pages
            Main.YoutubeOToolStripMenuItem.PerformClick()
            Assert.False(Main.Web.ScrollBarsEnabled)
            page()
            Assert.True(Main.Web.ScrollBarsEnabled)
        Next
    End Sub

    <Fact>
    Public Sub MiniPlayerHidesTheMainWindowUntilItCloses()
        Main.MiniPlayerToolStripMenuItem.PerformClick()
        Assert.False(Main.Visible)
        Assert.True(Forms.Form3.Visible)
        Forms.Form3.Close()
        Assert.True(Main.Visible)
        Assert.Same(Main, Forms.Form1)
    End Sub

    <Fact>
    Public Sub EachItemOpensOneWindowWithItsTitle()
        Assert.True(Forms.Form8.Visible)
        Assert.Equal("Avisos", Forms.Form8.Text)
        Dim opens As (Item As Object, Window As Type, Title As String)() = {
            (Main.ParceirosToolStripMenuItem, GetType(Mult_TV.Form4), "Parceiros do Mult-TV"),
            (Main.AjudaToolStripMenuItem, GetType(Mult_TV.Form5), "Central de Ajuda"),
            (Main.OQueÉOMultTVToolStripMenuItem, GetType(Mult_TV.Form6), "Sobre"),
            (Main.RequesitosToolStripMenuItem, GetType(Mult_TV.Form7), "Requesitos"),
            (Main.Button5, GetType(Mult_TV.Form9), "Chat"),
            (Main.ReportarCanalOFFToolStripMenuItem, GetType(Mult_TV.Form9), "Chat"),
            (Main.XatToolStripMenuItem, GetType(Mult_TV.Form9), "Chat"),
            (Main.VerificarAtualizaçõesToolStripMenuItem, GetType(Mult_TV.Form10), "Verificar Atualizações"),
            (Main.Button6, GetType(Mult_TV.Form11), "Ajude o Mult-TV"),
            (Main.Adultos18ToolStripMenuItem, GetType(Mult_TV.Form12), "Adultos + 18"),
            (Main.GuiaDeCanaisToolStripMenuItem1, GetType(Mult_TV.Form13), "Guia de Canais")}
        For Each open In opens
            Shows(open.Window).ForEach(Sub(window) window.Close())
            open.Item.PerformClick()
            open.Item.PerformClick()
            Assert.Equal(open.Title, Assert.Single(Shows(open.Window)).Text)
        Next
        Main.Button5.PerformClick()
        Main.ReportarCanalOFFToolStripMenuItem.PerformClick()
        Assert.Single(Shows(GetType(Mult_TV.Form9)))
        Assert.Equal(Main.Text & vbCrLf & Main.LinkLabel4.Text, Forms.Form6.Label1.Text)
        Assert.Equal("Internet Explorer 8" & vbCrLf & "Adobe Flash Player instalado no Internet Explorer" & vbCrLf & "Coneção de no minimo de 500 kps", Forms.Form7.Label1.Text)
    End Sub

    Private Shared Function Shows(window As Type) As List(Of Form)
        Return Application.OpenForms.Cast(Of Form)().Where(Function(open) open.GetType() Is window AndAlso open.Visible).ToList()
    End Function

    <Fact>
    Public Sub MessagesShowTheirText()
        Assert.Equal({" Está função Finaliza todos os processos do Internet Explorer abertos em seu pc . Ele é ultil pra quem tem problemas com o Internet Explorer."},
                     Shown(AddressOf Main.OqueÉOFinalizadorIEToolStripMenuItem.PerformClick))
        Assert.Equal({"Se estiver um X no player deduso duas coisas : Que você não tem o Internet Explorer 8 , e nem o Adobe Flash Player instalado no Internet Explorer . ! Procure instalar e Reinicie o Mult-TV. !"},
                     Shown(AddressOf Main.CanaisNãoAbremToolStripMenuItem.PerformClick))
        Assert.Equal({"Programa Feito por Carlos Andrade "}, Shown(AddressOf Main.CriadToolStripMenuItem.PerformClick))
        Assert.Equal({"Faça uma Imagen 550x528 e nós mande ! E-mail : contato@tvhost.example As melhores vão ser o Fundo do Mult-TV v4 !! E com os créditos do Dono !"},
                     Shown(AddressOf Main.Button7.PerformClick))
        Dim burlar = Shown(AddressOf Main.ComoBurlarOs72MinutosDeFilmesToolStripMenuItem.PerformClick)
        Assert.Equal(2, burlar.Count)
        Assert.StartsWith("Para burlar basta", burlar(0))
        Assert.StartsWith("Só deixe o Filme aberto", burlar(1))
        Assert.Equal({"Deixe só o Mult-TV aberto para assistir este conteudo sem Travar."}, Shown(AddressOf Main.CanaisExtrasToolStripMenuItem1.PerformClick))
    End Sub

    <Fact>
    Public Sub FinalizadorIERunsItsBatchFile()
        Dim before = Environment.CurrentDirectory
        Environment.CurrentDirectory = Path.GetTempPath()
        Try
            Assert.Null(Record.Exception(AddressOf Main.FinalizadorIEToolStripMenuItem.PerformClick))
        Finally
            Environment.CurrentDirectory = before
        End Try
    End Sub

    <Fact>
    Public Sub BackWithNoEarlierPageDoesNothing()
        Assert.Null(Record.Exception(AddressOf Main.Button1.PerformClick))
        Assert.True(Main.Visible)
    End Sub
End Class
