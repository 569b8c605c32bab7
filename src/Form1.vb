''' <summary>
''' Clicking the Go button makes the embedded web browser open the address typed in the text box.
''' </summary>
Public Class Form1
    Private Sub ButtonGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGo.Click
        WebBrowserViewer.Navigate(TextBoxAddress.Text)
    End Sub

End Class
