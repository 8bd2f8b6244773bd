Public Class Form11

    Private Sub Form11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Web11.Navigate("http://tvhost.example/ajude.htm")
    End Sub
End Class
