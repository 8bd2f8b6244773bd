''' <summary>
''' Loads a fixed partner page into the embedded browser control Web4 as soon as the form loads; its
''' completion handler does nothing.
''' </summary>
Public Class Form4

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Web4.Navigate("http://partners-page.example/parceiros.htm")
    End Sub

    Private Sub Web4_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles Web4.DocumentCompleted

    End Sub
End Class
