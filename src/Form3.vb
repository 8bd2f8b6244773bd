''' <summary>
''' Mini-player window. The browser, menu and Button1 share one client area, and the handlers here
''' only toggle their visibility and state.
''' </summary>
Public Class Form3


    Private Sub Web_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles Web.DocumentCompleted

    End Sub

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'carrega o site
        Web.Navigate("http://channels.example/inicio3.4.htm")

    End Sub

    Private Sub Form3_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

    End Sub

    Private Sub FixarTelaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub DesfixarTelaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub VoltarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VoltarToolStripMenuItem.Click
        'volta
        Web.GoBack()

    End Sub

    Private Sub AvançarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AvançarToolStripMenuItem.Click
        'avança
        Web.GoForward()

    End Sub

    Private Sub InicioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InicioToolStripMenuItem.Click
        'inicio
        Web.Navigate("http://channels.example/inicio3.4.htm")

    End Sub
    Private Sub AtualizarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AtualizarToolStripMenuItem.Click
        'atualizar pagina
        Web.Refresh()

    End Sub

    ''' <summary>
    ''' Closing this window brings the main window back, and the browser is hidden so it shows no
    ''' page meanwhile.
    ''' </summary>
    Private Sub Form3_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Form1.Show()
        Web.Visible = False
        Web.Navigate("")
    End Sub

    ''' <summary>
    ''' Opening a top menu shows the browser again, because it is hidden on close.
    ''' </summary>
    Private Sub BarraToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BarraToolStripMenuItem.Click
        Web.Visible = True
    End Sub

    Private Sub DesenhosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub FilmesESériesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Séries24HorasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub EsportivosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub AbertosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub OutrosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub CanaisExtrasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CanaisExtrasToolStripMenuItem.Click
        'Encontra os canais Extras
        MsgBox("Deixe só o Mult-TV aberto para assistir este conteudo sem Travar.")
        ' MsgBox is modal, so this navigation starts only after the user dismisses the warning.
        Web.Navigate("http://channels.example/extras3.htm")
    End Sub

    Private Sub FixarTelaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FixarTelaToolStripMenuItem1.Click
        ' TopMost keeps this window above all others, including the main window, until unpinned.
        TopMost = True
    End Sub

    Private Sub DesFixarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DesFixarToolStripMenuItem.Click
        TopMost = False
    End Sub

    ''' <summary>
    ''' Menu and Button1 swap places. Exactly one is visible at a time, and Button1 starts hidden so
    ''' the pair stays in step.
    ''' </summary>
    Private Sub DesativarMenuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DesativarMenuToolStripMenuItem.Click
        Button1.Visible = True
        MenuStrip1.Visible = False
    End Sub

    Private Sub AtivarMenuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Undoes the swap above; keep both lines together or the window can end with no way back to
    ''' the menu.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MenuStrip1.Visible = True
        Button1.Visible = False
    End Sub

    Private Sub CanaisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CanaisToolStripMenuItem.Click
        Web.Visible = True

    End Sub

    Private Sub JanelaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JanelaToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' The guide turns scrollbars back on because an earlier menu choice may have turned them off,
    ''' and that setting carries over across pages.
    ''' </summary>
    Private Sub GuiaDeCanaisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuiaDeCanaisToolStripMenuItem.Click
        Web.ScrollBarsEnabled = True
        Web.Navigate("http://meuguia.tv/")
    End Sub

    Private Sub AtivarBarraDeRolagemToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AtivarBarraDeRolagemToolStripMenuItem.Click
        Web.ScrollBarsEnabled = True
    End Sub

    Private Sub DesativarBarraDeRolagemToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DesativarBarraDeRolagemToolStripMenuItem.Click
        Web.ScrollBarsEnabled = False
    End Sub
End Class
