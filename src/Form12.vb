Public Class Form12

    Private Sub Form12_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Web12.Navigate("http://tvhost.example/adultos.htm")
    End Sub
End Class
