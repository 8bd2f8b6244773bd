Public Class Form9

    Private Sub Form9_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Web9.Navigate("http://tvhost.example/chat.htm")
    End Sub
End Class
