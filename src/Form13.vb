Public Class Form13

    Private Sub Form13_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Web13.Navigate("http://meuguia.tv/")
    End Sub
End Class
