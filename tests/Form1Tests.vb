''' <summary>
''' Shows the browser form, pumps pending messages, then checks the captions, control types and
''' docking. The second test puts a NavigationRecorder on WebBrowserViewer once the form is shown,
''' so each Go click's address is recorded in click order. Padded text and the empty string must
''' both pass through verbatim.
''' </summary>
Public Class Form1Tests
    <Fact>
    Public Sub StartShowsTheBrowserWindow()
        Using form As New web_browser.Form1()
            form.Show()
            Application.DoEvents()
            Assert.True(form.Visible)
            Assert.Equal("BladeBrowser", form.Text)
            Dim panel = form.Controls("Panel1")
            Assert.Equal(DockStyle.Top, panel.Dock)
            Assert.Equal("Address", panel.Controls("LabelAddress").Text)
            Assert.IsType(Of TextBox)(panel.Controls("TextBoxAddress"))
            Assert.Equal("GoGoGo!", panel.Controls("ButtonGo").Text)
            Dim view = Assert.IsType(Of WebBrowser)(form.Controls("WebBrowserViewer"))
            Assert.Equal(DockStyle.Fill, view.Dock)
            ' The filled view sits below the top-docked panel. For example, a 300x200 client area
            ' with a 30-high panel gives the bounds (0, 30, 300, 170).
            Assert.Equal(New Drawing.Rectangle(0, panel.Height, form.ClientSize.Width, form.ClientSize.Height - panel.Height), view.Bounds)
        End Using
    End Sub

    <Fact>
    Public Sub GoHandsTheTypedTextUnchangedToThePageView()
        Using form As New web_browser.Form1()
            form.Show()
            Application.DoEvents()
            Dim recorder As New NavigationRecorder(form.Controls("WebBrowserViewer"))
            Dim panel = form.Controls("Panel1")
            Dim address = panel.Controls("TextBoxAddress")
            Dim go = CType(panel.Controls("ButtonGo"), Button)
            address.Text = "  example.org/a b  "
            go.PerformClick()
            address.Text = ""
            go.PerformClick()
            Assert.Equal({"  example.org/a b  ", ""}, recorder.Addresses)
        End Using
    End Sub
End Class
