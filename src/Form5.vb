''' <summary>
''' Serves as a help screen of fixed answers. Each checkbox handler reacts to a change in that box's
''' checked state. The first five show a Portuguese message box about a common playback or
''' performance problem, and the sixth opens a support site in the browser. No handler reads the
''' box's state or shares any data, so the boxes act as independent toggles.
''' </summary>
Public Class Form5

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' CheckedChanged fires on unticking as well as ticking, so each toggle of this box, and of
    ''' those below, shows its message again.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Blames blank content on a missing Flash Player add-on for Internet Explorer and asks the
        ' user to restart the program after installing it.
        MessageBox.Show("O Programa funciona corretamente só que o conteúdo não aparece, os motivos que levam a isso é a falta de um complemento para Internet Explorer chamado Adobe Flash Player encontrado nos demais sites de Download. Após instalar em seu navegador Internet Explorer Reinicie o Programa Mult-TV e tente novamente.")
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        MessageBox.Show(" Quando escolher uma categoria e um canal, é aberto as propagandas que são para o funcionamento dos Canais (vários canais apenas tem 3 propaganda) então o usuário simplesmente procura um ('X') no meio dos anuncios. Se não aparece clique ali embaixo em 'Atualizar'")
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        ' Gives the minimum connection speed the program expects.
        MessageBox.Show("Mult-TV pede aos Usuários uma coneção de no minimo de 500 kps. Se você tiver uma Internet Discada , Desistale o programa ! ")
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        ' Points performance complaints at the user's machine.
        MessageBox.Show("O problema disso é com sua maquina, procure deixar somente o Mult-TV aberto em seu PC ! ")
    End Sub

    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        MessageBox.Show("Os Limites 72 minutos são colocados pelos servidores que transmitem os filmes no caso, MegaVideo, VideoZer entre outros. Esses sites que transmitem o conteúdo de filmes para seu PC cobram uma taxa mensal ou anual para que você possa usar seu conteúdo normalmente sem o limite de 72 minutos. Temos um tutorial: va em Categorias dos Canais / Canais Extras / Filmes Online, lá embaixo existe 3 dicas para tentar burlar os 72 MINUTOS.")
    End Sub

    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        ' A URL passed to Process.Start goes to the shell, which opens the default browser; this
        ' also runs when the box is unticked.
        Process.Start("http://www.support-blog.example")

    End Sub
End Class
