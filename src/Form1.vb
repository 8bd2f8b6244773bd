''' <summary>
''' Main window of a web-based TV player. It shows pages in two embedded WebBrowser controls: Web
''' for the main content and Web2 for a second page. Menu items and buttons navigate Web, move
''' through its history, show or hide panels, pin the window on top, open other forms or external
''' pages, and run a local batch file. The only state the handlers share is the controls themselves:
''' Web's current page, its ScrollBarsEnabled setting and the Visible flags, each of which stays as
''' the last handler left it until another handler changes it. Other forms are reached through their
''' Visual Basic default instances, so repeated clicks reuse one window per form rather than
''' creating new ones.
''' </summary>
Public Class Form1


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CanaisDeDesenhosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub SiteOFicialToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CanaisExtrasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CanaisExtrasToolStripMenuItem.Click

    End Sub

    Private Sub GuiaDeCanaisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuiaDeCanaisToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Steps back through Web's own history only; Web2 keeps its page. WebBrowser.GoBack returns
    ''' False and changes nothing when there is no earlier page, so clicking on the start page is
    ''' harmless.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Web.GoBack()
    End Sub

    ''' <summary>
    ''' Mirrors Button1: moves Web forward only, and does nothing when there is no later page to
    ''' return to.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Web.GoForward()

    End Sub

    ''' <summary>
    ''' Reloads whatever each browser currently shows, not the start pages set in Form1_Load. After
    ''' a handler has moved Web to a channel or radio page, that page is what reloads.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click


        Web.Refresh()
        Web2.Refresh()


    End Sub

    Private Sub CanaisOFFToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RádioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CriadorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Show on a default instance brings up the same Form4 object each time. If that form was
    ''' closed and disposed, the next access creates a fresh instance, so its earlier state is not
    ''' kept.
    ''' </summary>
    Private Sub ParceirosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ParceirosToolStripMenuItem.Click

        Form4.Show()

    End Sub

    Private Sub ToolStripDropDownButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Form8 is shown before the navigations start. Navigate only begins loading and returns at
    ''' once, so this form appears while both pages are still downloading. Web gets the start page
    ''' that the reset handlers below also use, and Web2 gets a separate page.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Form8.Show()
        Web.Navigate("http://tvhost.example/inicio3.4.htm")
        Web2.Navigate("http://tvhost.example/contador.htm")

    End Sub

    Private Sub CanaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CanaisDeSéries24HorasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CanaisAbertosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    Private Sub FunçõesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FunçõesToolStripMenuItem.Click

    End Sub

    Private Sub Web_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles Web.DocumentCompleted

    End Sub

    Private Sub JanelaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JanelaToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' TopMost keeps this window above other non-topmost windows until the unpin item sets it back
    ''' to False. Forms opened from here are not affected.
    ''' </summary>
    Private Sub FixarTelaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FixarTelaToolStripMenuItem.Click

        Me.TopMost = True

    End Sub

    ''' <summary>
    ''' Undoes the pin item. Setting False when the window is not pinned has no visible effect.
    ''' </summary>
    Private Sub DesfixarTelaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DesfixarTelaToolStripMenuItem.Click

        Me.TopMost = False

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    ''' <summary>
    ''' Opens the channel guide window through its default instance, reusing the same object on
    ''' repeat clicks.
    ''' </summary>
    Private Sub GuiaDeCanaisToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuiaDeCanaisToolStripMenuItem1.Click

        Form13.Show()


    End Sub
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click

    End Sub


    Private Sub AjudaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AjudaToolStripMenuItem.Click
        Form5.Show()

    End Sub

    ''' <summary>
    ''' Process.Start with a URL opens the user's default browser, not the embedded Web control.
    ''' Nothing on this form changes.
    ''' </summary>
    Private Sub TestarVelocidadeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestarVelocidadeToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.rjnet.com.br/1velocimetro.php")


    End Sub

    Private Sub MaisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaisToolStripMenuItem.Click

    End Sub

    Private Sub GravarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GravarToolStripMenuItem.Click


    End Sub

    ''' <summary>
    ''' Like the other link items, this hands the address to the system's default browser and
    ''' returns immediately.
    ''' </summary>
    Private Sub GravarToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GravarToolStripMenuItem1.Click
        System.Diagnostics.Process.Start("http://www.youtube.com/watch?v=fMoaL_NtK8E")


    End Sub

    Private Sub BaixarOATubeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BaixarOATubeToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.baixaki.com.br/download/atube-catcher.htm")


    End Sub

    ''' <summary>
    ''' Resets Web to the start page before hiding, which replaces whatever was playing in it. Hide
    ''' keeps this form and its controls alive rather than closing them, so Web's history and the
    ''' Visible flags are still there when the form is shown again. Form3 is then opened through its
    ''' default instance. ScrollBarsEnabled is set back to True because the YoutubeO item turns it
    ''' off and the setting persists on the control.
    ''' </summary>
    Private Sub MiniPlayerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MiniPlayerToolStripMenuItem.Click
        Web.ScrollBarsEnabled = True
        Web.Navigate("http://tvhost.example/inicio3.4.htm")
        Me.Hide()
        Form3.Show()

    End Sub

    ''' <summary>
    ''' Stops the current stream by loading the start page over it, the same reset as the
    ''' mini-player item but without hiding the window. Scroll bars are turned back on for the same
    ''' reason.
    ''' </summary>
    Private Sub PararATransmiçãoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PararATransmiçãoToolStripMenuItem.Click
        Web.ScrollBarsEnabled = True
        Web.Navigate("http://tvhost.example/inicio3.4.htm")

    End Sub

    ''' <summary>
    ''' Opens the requirements window through its default instance.
    ''' </summary>
    Private Sub RequesitosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RequesitosToolStripMenuItem.Click
        Form7.Show()

    End Sub

    ''' <summary>
    ''' Button2 performs the same reset to the start page as the stop item above, with scroll bars
    ''' restored.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Web.ScrollBarsEnabled = True
        Web.Navigate("http://tvhost.example/inicio3.4.htm")


    End Sub

    Private Sub OQueÉOMultTVToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OQueÉOMultTVToolStripMenuItem.Click
        Form6.Show()

    End Sub

    Private Sub Web2_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs)

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub SeparadoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Form9 is reached from three places: this button, the report item and the Xat item. All three
    ''' share one default instance, so whichever is clicked last just shows that same window.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Form9.Show()

    End Sub

    Private Sub DentroToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub SeparadoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub OutrosCanaisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CanaisDeEsportesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Opens the update window through its default instance; no check runs on this form itself.
    ''' </summary>
    Private Sub VerificarAtualizaçõesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerificarAtualizaçõesToolStripMenuItem.Click
        Form10.Show()

    End Sub

    Private Sub ReportarCanalOFFToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportarCanalOFFToolStripMenuItem.Click
        Form9.Show()
    End Sub

    Private Sub AdultosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ContatoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Brings back only the channel panel and Web. Any other controls hidden by the hide-all item
    ''' stay hidden until the show-all item is used.
    ''' </summary>
    Private Sub CategoriasDosCanaisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CategoriasDosCanaisToolStripMenuItem.Click
        GroupBox1.Visible = True
        Web.Visible = True


    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Opens Form11 through its default instance; Button6 itself can be hidden by the hide-all
    ''' item.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Form11.Show()

    End Sub

    ''' <summary>
    ''' Explains the batch-file item below only in a message; nothing is run from here.
    ''' </summary>
    Private Sub OqueÉOFinalizadorIEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OqueÉOFinalizadorIEToolStripMenuItem.Click

        MsgBox(" Está função Finaliza todos os processos do Internet Explorer abertos em seu pc . Ele é ultil pra quem tem problemas com o Internet Explorer.")


    End Sub

    ''' <summary>
    ''' The path is wrapped in double quotes because the file name contains spaces. Without them,
    ''' Shell would split the command at the first space. Shell starts the batch file minimized with
    ''' focus and returns without waiting for it to finish.
    ''' </summary>
    Private Sub FinalizadorIEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FinalizadorIEToolStripMenuItem.Click
        ' The batch file is taken from the program folder, whatever the working folder is.
        Shell("""" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Internet Explorer Finalizador.bat") & """", AppWinStyle.MinimizedFocus)

    End Sub

    Private Sub EnquetesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Hides the same eight controls that the show-all item shows. A control added to one list must
    ''' be added to the other, or it will stay hidden or stay visible across the two items. Hiding
    ''' Web does not stop the page loaded in it.
    ''' </summary>
    Private Sub OcultarTudoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OcultarTudoToolStripMenuItem.Click
        Web.Visible = False
        Button6.Visible = False
        Button5.Visible = False
        Label1.Visible = False
        GroupBox1.Visible = False
        Web2.Visible = False
        LinkLabel4.Visible = False
        Button7.Visible = False

    End Sub

    ''' <summary>
    ''' Restores all eight controls regardless of which ones were hidden before. The order of the
    ''' assignments does not matter.
    ''' </summary>
    Private Sub AtivarTudoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AtivarTudoToolStripMenuItem.Click
        Web.Visible = True
        Button6.Visible = True
        Button5.Visible = True
        Label1.Visible = True
        Web2.Visible = True
        LinkLabel4.Visible = True
        GroupBox1.Visible = True
        Button7.Visible = True

    End Sub

    Private Sub RádioToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Opens the site in the default browser, separate from Web's history.
    ''' </summary>
    Private Sub SiteOficialToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SiteOficialToolStripMenuItem1.Click
        System.Diagnostics.Process.Start("http://www.canalblog.example")

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Web.Visible = True
        GroupBox1.Visible = True
        Web.Navigate("http://tvhost.example/Canais/youtube.htm")

    End Sub

    ''' <summary>
    ''' Like the other social links, this opens in the external browser and leaves the embedded
    ''' pages alone.
    ''' </summary>
    Private Sub TwitterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TwitterToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://twitter.com/@ChannelGuideApp")

    End Sub

    Private Sub FacebookToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FacebookToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.facebook.com/pages/ChannelGuideApp/100000000000000")


    End Sub

    Private Sub DentroToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        System.Diagnostics.Process.Start("http://www.canalblog.example/")

    End Sub

    ''' <summary>
    ''' This is the only handler that disables Web's scroll bars. That is why every other handler
    ''' that navigates Web sets ScrollBarsEnabled to True first.
    ''' </summary>
    Private Sub YoutubeOToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YoutubeOToolStripMenuItem.Click
        ' The setting stays on the control until another page of Web turns the scroll bars back on.
        Web.ScrollBarsEnabled = False
        ' This page is loaded from a different host than the other channel pages.
        Web.Navigate("http://tvmirror.example/Canais/youtube.htm")


    End Sub

    Private Sub CriadorToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RádiosOToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub XatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XatToolStripMenuItem.Click
        Form9.Show()

    End Sub

    ''' <summary>
    ''' Opens Form12 through its default instance.
    ''' </summary>
    Private Sub Adultos18ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Adultos18ToolStripMenuItem.Click
        Form12.Show()

    End Sub

    ''' <summary>
    ''' MsgBox is modal, so the navigation does not begin until the user dismisses the warning.
    ''' Scroll bars are restored because the YoutubeO item may have turned them off.
    ''' </summary>
    Private Sub CanaisExtrasToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CanaisExtrasToolStripMenuItem1.Click
        MsgBox("Deixe só o Mult-TV aberto para assistir este conteudo sem Travar.")
        Web.ScrollBarsEnabled = True
        Web.Navigate("http://tvhost.example/extras3.htm")
    End Sub

    Private Sub ComoBurlarOs72MinutosDeFilmesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComoBurlarOs72MinutosDeFilmesToolStripMenuItem.Click
        MsgBox("Para burlar basta : Deixe o filme desejado para assistir em Pause , depois entre no Internet Explorer 8,9 e clique em Arquivo / Trabalhar Offiline . Se for IE 9 aperte a tecla Alt para aparece o Menu, e clique em Arquivo / Trabalhar Offiline. ")

        MsgBox("Só deixe o Filme aberto ! Não abra mais nenhum programa que consuma Internet ! Depois que assistir o Filme volte no Internet Explorer e Desmarque a opção Trabalhar Offiline !")

    End Sub

    Private Sub VideoAulaDeComoBurlarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VideoAulaDeComoBurlarToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.youtube.com/watch?v=xSUFUcrO6c8&feature=related")

    End Sub

    Private Sub EquipeDoChatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button7_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CriadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CriadToolStripMenuItem.Click
        MsgBox("Programa Feito por Carlos Andrade ")


    End Sub

    ''' <summary>
    ''' Shows troubleshooting text only; no check of installed components is made.
    ''' </summary>
    Private Sub CanaisNãoAbremToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CanaisNãoAbremToolStripMenuItem.Click

        MsgBox("Se estiver um X no player deduso duas coisas : Que você não tem o Internet Explorer 8 , e nem o Adobe Flash Player instalado no Internet Explorer . ! Procure instalar e Reinicie o Mult-TV. !")

    End Sub

    Private Sub Button7_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        MsgBox("Faça uma Imagen 550x528 e nós mande ! E-mail : contato@tvhost.example As melhores vão ser o Fundo do Mult-TV v4 !! E com os créditos do Dono !")

    End Sub

    Private Sub LinkLabel4_LinkClicked_1(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        System.Diagnostics.Process.Start("www.canalblog.example")

    End Sub

    ''' <summary>
    ''' Loads the radio page into Web, replacing any channel that was playing. Scroll bars are
    ''' restored for the same reason as in the other navigation handlers.
    ''' </summary>
    Private Sub RádioToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RádioToolStripMenuItem.Click
        Web.ScrollBarsEnabled = True
        Web.Navigate("http://tvhost.example/radio.htm")

    End Sub
End Class
