<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Web = New System.Windows.Forms.WebBrowser()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.CategoriasDosCanaisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Adultos18ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ReportarCanalOFFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator()
        Me.YoutubeOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripSeparator()
        Me.CanaisExtrasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CanaisExtrasToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComoBurlarOs72MinutosDeFilmesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VideoAulaDeComoBurlarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuiaDeCanaisToolStripMenuItem = New System.Windows.Forms.ToolStripSeparator()
        Me.GuiaDeCanaisToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FunçõesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JanelaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FixarTelaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DesfixarTelaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GravarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GravarToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BaixarOATubeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestarVelocidadeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PararATransmiçãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MiniPlayerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.VerificarAtualizaçõesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FinalizadorIEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OqueÉOFinalizadorIEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.OcultarTudoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AtivarTudoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MaisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LinksDoMultTVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TwitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FacebookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SiteOficialToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.AjudaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OQueÉOMultTVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CriadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.XatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RequesitosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ParceirosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CanaisNãoAbremToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.Web2 = New System.Windows.Forms.WebBrowser()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.RádioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.GroupBox1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Web
        '
        Me.Web.Location = New System.Drawing.Point(26, 13)
        Me.Web.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Web.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Web.Name = "Web"
        Me.Web.ScriptErrorsSuppressed = True
        Me.Web.Size = New System.Drawing.Size(487, 394)
        Me.Web.TabIndex = 0
        Me.Web.WebBrowserShortcutsEnabled = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(341, 415)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(172, 36)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        '
        'Button4
        '
        Me.Button4.Image = Global.Mult_TV.My.Resources.Resources.atualizar
        Me.Button4.Location = New System.Drawing.Point(129, 10)
        Me.Button4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(37, 22)
        Me.Button4.TabIndex = 3
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Image = Global.Mult_TV.My.Resources.Resources.setadireta
        Me.Button3.Location = New System.Drawing.Point(87, 9)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(36, 22)
        Me.Button3.TabIndex = 2
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Image = Global.Mult_TV.My.Resources.Resources.download
        Me.Button2.Location = New System.Drawing.Point(48, 9)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(33, 22)
        Me.Button2.TabIndex = 1
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Image = Global.Mult_TV.My.Resources.Resources.setaesquerda
        Me.Button1.Location = New System.Drawing.Point(6, 9)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(36, 22)
        Me.Button1.TabIndex = 0
        Me.Button1.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Black
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CategoriasDosCanaisToolStripMenuItem, Me.FunçõesToolStripMenuItem, Me.MaisToolStripMenuItem, Me.XatToolStripMenuItem, Me.RequesitosToolStripMenuItem, Me.ParceirosToolStripMenuItem, Me.CanaisNãoAbremToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 470)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(540, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'CategoriasDosCanaisToolStripMenuItem
        '
        Me.CategoriasDosCanaisToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.CategoriasDosCanaisToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Adultos18ToolStripMenuItem, Me.ToolStripMenuItem4, Me.ReportarCanalOFFToolStripMenuItem, Me.ToolStripMenuItem7, Me.YoutubeOToolStripMenuItem, Me.ToolStripMenuItem8, Me.CanaisExtrasToolStripMenuItem, Me.GuiaDeCanaisToolStripMenuItem, Me.GuiaDeCanaisToolStripMenuItem1, Me.ToolStripMenuItem1, Me.RádioToolStripMenuItem})
        Me.CategoriasDosCanaisToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.CategoriasDosCanaisToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.CategoriasDosCanaisToolStripMenuItem.Name = "CategoriasDosCanaisToolStripMenuItem"
        Me.CategoriasDosCanaisToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.CategoriasDosCanaisToolStripMenuItem.Text = "Extras "
        '
        'Adultos18ToolStripMenuItem
        '
        Me.Adultos18ToolStripMenuItem.Name = "Adultos18ToolStripMenuItem"
        Me.Adultos18ToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.Adultos18ToolStripMenuItem.Text = "Adultos + 18"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(173, 6)
        '
        'ReportarCanalOFFToolStripMenuItem
        '
        Me.ReportarCanalOFFToolStripMenuItem.Name = "ReportarCanalOFFToolStripMenuItem"
        Me.ReportarCanalOFFToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.ReportarCanalOFFToolStripMenuItem.Text = "Reportar Canal OFF"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(173, 6)
        '
        'YoutubeOToolStripMenuItem
        '
        Me.YoutubeOToolStripMenuItem.Name = "YoutubeOToolStripMenuItem"
        Me.YoutubeOToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.YoutubeOToolStripMenuItem.Text = "Youtube o/"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(173, 6)
        '
        'CanaisExtrasToolStripMenuItem
        '
        Me.CanaisExtrasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CanaisExtrasToolStripMenuItem1, Me.ComoBurlarOs72MinutosDeFilmesToolStripMenuItem, Me.VideoAulaDeComoBurlarToolStripMenuItem})
        Me.CanaisExtrasToolStripMenuItem.Name = "CanaisExtrasToolStripMenuItem"
        Me.CanaisExtrasToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.CanaisExtrasToolStripMenuItem.Text = "Canais Extras"
        '
        'CanaisExtrasToolStripMenuItem1
        '
        Me.CanaisExtrasToolStripMenuItem1.Name = "CanaisExtrasToolStripMenuItem1"
        Me.CanaisExtrasToolStripMenuItem1.Size = New System.Drawing.Size(271, 22)
        Me.CanaisExtrasToolStripMenuItem1.Text = "Canais Extras !"
        '
        'ComoBurlarOs72MinutosDeFilmesToolStripMenuItem
        '
        Me.ComoBurlarOs72MinutosDeFilmesToolStripMenuItem.Name = "ComoBurlarOs72MinutosDeFilmesToolStripMenuItem"
        Me.ComoBurlarOs72MinutosDeFilmesToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
        Me.ComoBurlarOs72MinutosDeFilmesToolStripMenuItem.Text = "Como Burlar os 72 minutos de Filmes"
        '
        'VideoAulaDeComoBurlarToolStripMenuItem
        '
        Me.VideoAulaDeComoBurlarToolStripMenuItem.Name = "VideoAulaDeComoBurlarToolStripMenuItem"
        Me.VideoAulaDeComoBurlarToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
        Me.VideoAulaDeComoBurlarToolStripMenuItem.Text = "Video - Aula de como Burlar !"
        '
        'GuiaDeCanaisToolStripMenuItem
        '
        Me.GuiaDeCanaisToolStripMenuItem.Name = "GuiaDeCanaisToolStripMenuItem"
        Me.GuiaDeCanaisToolStripMenuItem.Size = New System.Drawing.Size(173, 6)
        '
        'GuiaDeCanaisToolStripMenuItem1
        '
        Me.GuiaDeCanaisToolStripMenuItem1.Name = "GuiaDeCanaisToolStripMenuItem1"
        Me.GuiaDeCanaisToolStripMenuItem1.Size = New System.Drawing.Size(176, 22)
        Me.GuiaDeCanaisToolStripMenuItem1.Text = "Guia de Canais "
        '
        'FunçõesToolStripMenuItem
        '
        Me.FunçõesToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.FunçõesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.JanelaToolStripMenuItem, Me.GravarToolStripMenuItem, Me.TestarVelocidadeToolStripMenuItem, Me.PararATransmiçãoToolStripMenuItem, Me.MiniPlayerToolStripMenuItem, Me.ToolStripMenuItem2, Me.VerificarAtualizaçõesToolStripMenuItem, Me.FinalizadorIEToolStripMenuItem, Me.OqueÉOFinalizadorIEToolStripMenuItem, Me.ToolStripMenuItem5, Me.OcultarTudoToolStripMenuItem, Me.AtivarTudoToolStripMenuItem})
        Me.FunçõesToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.FunçõesToolStripMenuItem.Name = "FunçõesToolStripMenuItem"
        Me.FunçõesToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.FunçõesToolStripMenuItem.Text = "Funções"
        '
        'JanelaToolStripMenuItem
        '
        Me.JanelaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FixarTelaToolStripMenuItem, Me.DesfixarTelaToolStripMenuItem})
        Me.JanelaToolStripMenuItem.Name = "JanelaToolStripMenuItem"
        Me.JanelaToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.JanelaToolStripMenuItem.Text = "Janela"
        '
        'FixarTelaToolStripMenuItem
        '
        Me.FixarTelaToolStripMenuItem.Name = "FixarTelaToolStripMenuItem"
        Me.FixarTelaToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.FixarTelaToolStripMenuItem.Text = "Fixar Tela "
        '
        'DesfixarTelaToolStripMenuItem
        '
        Me.DesfixarTelaToolStripMenuItem.Name = "DesfixarTelaToolStripMenuItem"
        Me.DesfixarTelaToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.DesfixarTelaToolStripMenuItem.Text = "Desfixar Tela"
        '
        'GravarToolStripMenuItem
        '
        Me.GravarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GravarToolStripMenuItem1, Me.BaixarOATubeToolStripMenuItem})
        Me.GravarToolStripMenuItem.Name = "GravarToolStripMenuItem"
        Me.GravarToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.GravarToolStripMenuItem.Text = "Gravar "
        '
        'GravarToolStripMenuItem1
        '
        Me.GravarToolStripMenuItem1.Name = "GravarToolStripMenuItem1"
        Me.GravarToolStripMenuItem1.Size = New System.Drawing.Size(151, 22)
        Me.GravarToolStripMenuItem1.Text = "Como Gravar"
        '
        'BaixarOATubeToolStripMenuItem
        '
        Me.BaixarOATubeToolStripMenuItem.Name = "BaixarOATubeToolStripMenuItem"
        Me.BaixarOATubeToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.BaixarOATubeToolStripMenuItem.Text = "Baixar o aTube"
        '
        'TestarVelocidadeToolStripMenuItem
        '
        Me.TestarVelocidadeToolStripMenuItem.Name = "TestarVelocidadeToolStripMenuItem"
        Me.TestarVelocidadeToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.TestarVelocidadeToolStripMenuItem.Text = "Velocidade"
        '
        'PararATransmiçãoToolStripMenuItem
        '
        Me.PararATransmiçãoToolStripMenuItem.Name = "PararATransmiçãoToolStripMenuItem"
        Me.PararATransmiçãoToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.PararATransmiçãoToolStripMenuItem.Text = "Parar a Transmição"
        '
        'MiniPlayerToolStripMenuItem
        '
        Me.MiniPlayerToolStripMenuItem.Name = "MiniPlayerToolStripMenuItem"
        Me.MiniPlayerToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.MiniPlayerToolStripMenuItem.Text = "Mini-Player"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(191, 6)
        '
        'VerificarAtualizaçõesToolStripMenuItem
        '
        Me.VerificarAtualizaçõesToolStripMenuItem.Name = "VerificarAtualizaçõesToolStripMenuItem"
        Me.VerificarAtualizaçõesToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.VerificarAtualizaçõesToolStripMenuItem.Text = "Verificar Atualizações"
        '
        'FinalizadorIEToolStripMenuItem
        '
        Me.FinalizadorIEToolStripMenuItem.Name = "FinalizadorIEToolStripMenuItem"
        Me.FinalizadorIEToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.FinalizadorIEToolStripMenuItem.Text = "Finalizador IE"
        '
        'OqueÉOFinalizadorIEToolStripMenuItem
        '
        Me.OqueÉOFinalizadorIEToolStripMenuItem.Name = "OqueÉOFinalizadorIEToolStripMenuItem"
        Me.OqueÉOFinalizadorIEToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.OqueÉOFinalizadorIEToolStripMenuItem.Text = "Oque é o Finalizador IE"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(191, 6)
        '
        'OcultarTudoToolStripMenuItem
        '
        Me.OcultarTudoToolStripMenuItem.Name = "OcultarTudoToolStripMenuItem"
        Me.OcultarTudoToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.OcultarTudoToolStripMenuItem.Text = "Ocultar Tudo !"
        '
        'AtivarTudoToolStripMenuItem
        '
        Me.AtivarTudoToolStripMenuItem.Name = "AtivarTudoToolStripMenuItem"
        Me.AtivarTudoToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.AtivarTudoToolStripMenuItem.Text = "Ativar Tudo !"
        '
        'MaisToolStripMenuItem
        '
        Me.MaisToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LinksDoMultTVToolStripMenuItem, Me.ToolStripMenuItem3, Me.AjudaToolStripMenuItem, Me.OQueÉOMultTVToolStripMenuItem, Me.CriadToolStripMenuItem})
        Me.MaisToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.MaisToolStripMenuItem.Name = "MaisToolStripMenuItem"
        Me.MaisToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.MaisToolStripMenuItem.Text = "Mais"
        '
        'LinksDoMultTVToolStripMenuItem
        '
        Me.LinksDoMultTVToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TwitterToolStripMenuItem, Me.FacebookToolStripMenuItem, Me.SiteOficialToolStripMenuItem1})
        Me.LinksDoMultTVToolStripMenuItem.Name = "LinksDoMultTVToolStripMenuItem"
        Me.LinksDoMultTVToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.LinksDoMultTVToolStripMenuItem.Text = "Link´s do Mult-TV"
        '
        'TwitterToolStripMenuItem
        '
        Me.TwitterToolStripMenuItem.Name = "TwitterToolStripMenuItem"
        Me.TwitterToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.TwitterToolStripMenuItem.Text = "Twitter"
        '
        'FacebookToolStripMenuItem
        '
        Me.FacebookToolStripMenuItem.Name = "FacebookToolStripMenuItem"
        Me.FacebookToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.FacebookToolStripMenuItem.Text = "Facebook"
        '
        'SiteOficialToolStripMenuItem1
        '
        Me.SiteOficialToolStripMenuItem1.Name = "SiteOficialToolStripMenuItem1"
        Me.SiteOficialToolStripMenuItem1.Size = New System.Drawing.Size(130, 22)
        Me.SiteOficialToolStripMenuItem1.Text = "Site Oficial"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(165, 6)
        '
        'AjudaToolStripMenuItem
        '
        Me.AjudaToolStripMenuItem.Name = "AjudaToolStripMenuItem"
        Me.AjudaToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.AjudaToolStripMenuItem.Text = "Ajuda"
        '
        'OQueÉOMultTVToolStripMenuItem
        '
        Me.OQueÉOMultTVToolStripMenuItem.Name = "OQueÉOMultTVToolStripMenuItem"
        Me.OQueÉOMultTVToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.OQueÉOMultTVToolStripMenuItem.Text = "Sobre"
        '
        'CriadToolStripMenuItem
        '
        Me.CriadToolStripMenuItem.Name = "CriadToolStripMenuItem"
        Me.CriadToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.CriadToolStripMenuItem.Text = "Criador"
        '
        'XatToolStripMenuItem
        '
        Me.XatToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.XatToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.XatToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.XatToolStripMenuItem.Name = "XatToolStripMenuItem"
        Me.XatToolStripMenuItem.Size = New System.Drawing.Size(47, 20)
        Me.XatToolStripMenuItem.Text = "Chat "
        '
        'RequesitosToolStripMenuItem
        '
        Me.RequesitosToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.RequesitosToolStripMenuItem.Name = "RequesitosToolStripMenuItem"
        Me.RequesitosToolStripMenuItem.Size = New System.Drawing.Size(76, 20)
        Me.RequesitosToolStripMenuItem.Text = "Requesitos"
        '
        'ParceirosToolStripMenuItem
        '
        Me.ParceirosToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.ParceirosToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.ParceirosToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.ParceirosToolStripMenuItem.Name = "ParceirosToolStripMenuItem"
        Me.ParceirosToolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.ParceirosToolStripMenuItem.Text = "Parceiros"
        '
        'CanaisNãoAbremToolStripMenuItem
        '
        Me.CanaisNãoAbremToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.CanaisNãoAbremToolStripMenuItem.Name = "CanaisNãoAbremToolStripMenuItem"
        Me.CanaisNãoAbremToolStripMenuItem.Size = New System.Drawing.Size(124, 20)
        Me.CanaisNãoAbremToolStripMenuItem.Text = "Canais Não Abrem !"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(115, 419)
        Me.Button5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(93, 22)
        Me.Button5.TabIndex = 6
        Me.Button5.Text = "Comente"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(214, 419)
        Me.Button6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(93, 22)
        Me.Button6.TabIndex = 7
        Me.Button6.Text = "Ajude o Mult-TV"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel4.ForeColor = System.Drawing.Color.Transparent
        Me.LinkLabel4.LinkColor = System.Drawing.Color.White
        Me.LinkLabel4.Location = New System.Drawing.Point(467, 457)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(58, 13)
        Me.LinkLabel4.TabIndex = 15
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "Versão 3.4"
        '
        'Web2
        '
        Me.Web2.Location = New System.Drawing.Point(0, 407)
        Me.Web2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Web2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Web2.Name = "Web2"
        Me.Web2.ScriptErrorsSuppressed = True
        Me.Web2.ScrollBarsEnabled = False
        Me.Web2.Size = New System.Drawing.Size(98, 40)
        Me.Web2.TabIndex = 19
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.ForeColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(-3, 407)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(117, 13)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Pessoas Online Agora :"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(115, 444)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(192, 23)
        Me.Button7.TabIndex = 21
        Me.Button7.Text = "Não gostou do Visual do Mult-TV ?"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'RádioToolStripMenuItem
        '
        Me.RádioToolStripMenuItem.Name = "RádioToolStripMenuItem"
        Me.RádioToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.RádioToolStripMenuItem.Text = "Rádio"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(173, 6)
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BackgroundImage = Global.Mult_TV.My.Resources.Resources.laser
        Me.ClientSize = New System.Drawing.Size(540, 494)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Web2)
        Me.Controls.Add(Me.LinkLabel4)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Web)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mult-TV - O melhor da TV para Você ! "
        Me.GroupBox1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Web As System.Windows.Forms.WebBrowser
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents CategoriasDosCanaisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CanaisExtrasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FunçõesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MaisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RequesitosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents XatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ParceirosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JanelaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FixarTelaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DesfixarTelaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GravarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestarVelocidadeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AjudaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuiaDeCanaisToolStripMenuItem As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GuiaDeCanaisToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PararATransmiçãoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GravarToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BaixarOATubeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MiniPlayerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OQueÉOMultTVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents VerificarAtualizaçõesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportarCanalOFFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents OqueÉOFinalizadorIEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FinalizadorIEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OcultarTudoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AtivarTudoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LinksDoMultTVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TwitterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FacebookToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SiteOficialToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YoutubeOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Adultos18ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CanaisExtrasToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComoBurlarOs72MinutosDeFilmesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VideoAulaDeComoBurlarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CriadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents Web2 As System.Windows.Forms.WebBrowser
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CanaisNãoAbremToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RádioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
