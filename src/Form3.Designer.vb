<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.Web = New System.Windows.Forms.WebBrowser()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.CanaisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CanaisExtrasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.GuiaDeCanaisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BarraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VoltarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AvançarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InicioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AtualizarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DesativarBarraDeRolagemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AtivarBarraDeRolagemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JanelaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FixarTelaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DesFixarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DesativarMenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Web
        '
        Me.Web.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Web.Location = New System.Drawing.Point(4, 27)
        Me.Web.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Web.Name = "Web"
        Me.Web.ScriptErrorsSuppressed = True
        Me.Web.Size = New System.Drawing.Size(480, 398)
        Me.Web.TabIndex = 1
        Me.Web.WebBrowserShortcutsEnabled = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(400, 1)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Ativar Menu"
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.White
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CanaisToolStripMenuItem, Me.BarraToolStripMenuItem, Me.JanelaToolStripMenuItem, Me.DesativarMenuToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(487, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'CanaisToolStripMenuItem
        '
        Me.CanaisToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.CanaisToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CanaisExtrasToolStripMenuItem, Me.ToolStripMenuItem1, Me.GuiaDeCanaisToolStripMenuItem})
        Me.CanaisToolStripMenuItem.Name = "CanaisToolStripMenuItem"
        Me.CanaisToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.CanaisToolStripMenuItem.Text = "Canais "
        '
        'CanaisExtrasToolStripMenuItem
        '
        Me.CanaisExtrasToolStripMenuItem.Image = My.Resources.Resources.setadireta
        Me.CanaisExtrasToolStripMenuItem.Name = "CanaisExtrasToolStripMenuItem"
        Me.CanaisExtrasToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CanaisExtrasToolStripMenuItem.Text = "Canais Extras"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(149, 6)
        '
        'GuiaDeCanaisToolStripMenuItem
        '
        Me.GuiaDeCanaisToolStripMenuItem.Image = My.Resources.Resources.ttv
        Me.GuiaDeCanaisToolStripMenuItem.Name = "GuiaDeCanaisToolStripMenuItem"
        Me.GuiaDeCanaisToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.GuiaDeCanaisToolStripMenuItem.Text = "Guia de Canais"
        '
        'BarraToolStripMenuItem
        '
        Me.BarraToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.BarraToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VoltarToolStripMenuItem, Me.AvançarToolStripMenuItem, Me.InicioToolStripMenuItem, Me.AtualizarToolStripMenuItem, Me.DesativarBarraDeRolagemToolStripMenuItem, Me.AtivarBarraDeRolagemToolStripMenuItem})
        Me.BarraToolStripMenuItem.Name = "BarraToolStripMenuItem"
        Me.BarraToolStripMenuItem.Size = New System.Drawing.Size(124, 20)
        Me.BarraToolStripMenuItem.Text = "Barra de Navegação"
        '
        'VoltarToolStripMenuItem
        '
        Me.VoltarToolStripMenuItem.Image = My.Resources.Resources.setaesquerda
        Me.VoltarToolStripMenuItem.Name = "VoltarToolStripMenuItem"
        Me.VoltarToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.VoltarToolStripMenuItem.Text = "Voltar"
        '
        'AvançarToolStripMenuItem
        '
        Me.AvançarToolStripMenuItem.Image = My.Resources.Resources.setadireta
        Me.AvançarToolStripMenuItem.Name = "AvançarToolStripMenuItem"
        Me.AvançarToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.AvançarToolStripMenuItem.Text = "Avançar"
        '
        'InicioToolStripMenuItem
        '
        Me.InicioToolStripMenuItem.Image = My.Resources.Resources.download1
        Me.InicioToolStripMenuItem.Name = "InicioToolStripMenuItem"
        Me.InicioToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.InicioToolStripMenuItem.Text = "Inicio"
        '
        'AtualizarToolStripMenuItem
        '
        Me.AtualizarToolStripMenuItem.Image = My.Resources.Resources.atualizar
        Me.AtualizarToolStripMenuItem.Name = "AtualizarToolStripMenuItem"
        Me.AtualizarToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.AtualizarToolStripMenuItem.Text = "Atualizar"
        '
        'DesativarBarraDeRolagemToolStripMenuItem
        '
        Me.DesativarBarraDeRolagemToolStripMenuItem.Name = "DesativarBarraDeRolagemToolStripMenuItem"
        Me.DesativarBarraDeRolagemToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.DesativarBarraDeRolagemToolStripMenuItem.Text = "Desativar Barra de Rolagem"
        '
        'AtivarBarraDeRolagemToolStripMenuItem
        '
        Me.AtivarBarraDeRolagemToolStripMenuItem.Name = "AtivarBarraDeRolagemToolStripMenuItem"
        Me.AtivarBarraDeRolagemToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.AtivarBarraDeRolagemToolStripMenuItem.Text = "Ativar Barra de Rolagem"
        '
        'JanelaToolStripMenuItem
        '
        Me.JanelaToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.JanelaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FixarTelaToolStripMenuItem1, Me.DesFixarToolStripMenuItem})
        Me.JanelaToolStripMenuItem.Name = "JanelaToolStripMenuItem"
        Me.JanelaToolStripMenuItem.Size = New System.Drawing.Size(51, 20)
        Me.JanelaToolStripMenuItem.Text = "Janela"
        '
        'FixarTelaToolStripMenuItem1
        '
        Me.FixarTelaToolStripMenuItem1.Name = "FixarTelaToolStripMenuItem1"
        Me.FixarTelaToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.FixarTelaToolStripMenuItem1.Text = "Fixar Tela"
        '
        'DesFixarToolStripMenuItem
        '
        Me.DesFixarToolStripMenuItem.Name = "DesFixarToolStripMenuItem"
        Me.DesFixarToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.DesFixarToolStripMenuItem.Text = "DesFixar"
        '
        'DesativarMenuToolStripMenuItem
        '
        Me.DesativarMenuToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.DesativarMenuToolStripMenuItem.Name = "DesativarMenuToolStripMenuItem"
        Me.DesativarMenuToolStripMenuItem.Size = New System.Drawing.Size(104, 20)
        Me.DesativarMenuToolStripMenuItem.Text = "Desativar Menu "
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.laser
        Me.ClientSize = New System.Drawing.Size(487, 426)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Web)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mini-Player"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Web As System.Windows.Forms.WebBrowser
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents BarraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VoltarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AvançarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InicioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AtualizarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CanaisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CanaisExtrasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GuiaDeCanaisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JanelaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FixarTelaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DesFixarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DesativarMenuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DesativarBarraDeRolagemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AtivarBarraDeRolagemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
