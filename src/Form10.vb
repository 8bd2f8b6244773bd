Public Class Form10

    Private Sub Form10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Web10.Navigate("http://tvhost.example/atualizacoes.htm")
    End Sub
End Class
