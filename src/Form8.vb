Public Class Form8

    Private Sub Form8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Web8.Navigate("http://tvhost.example/avisos.htm")
    End Sub
End Class
