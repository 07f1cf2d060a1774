''' <summary>
''' Tests drive Form1 through its controls, checking where WebBrowser1 ends up after typing an
''' address and clicking Button1, after choosing the Aire menu item, and after changing the home
''' page in the Settings window. The settings test answers that window from a timer, then checks
''' both the stored HomePage and the page a new Form1 opens on.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub GoNavigatesToTheTypedAddress()
        Using form As New Form1()
            form.Show()
            form.ComboBox1.Text = "http://127.0.0.1:8000/page.html"
            form.Button1.PerformClick()
            Assert.Equal("http://127.0.0.1:8000/page.html", form.WebBrowser1.Url.ToString())
        End Using
    End Sub

    <Fact>
    Public Sub AireNavigatesToItsTag()
        Using form As New Form1()
            form.Show()
            form.ComboBox1.Text = "http://127.0.0.1:8000/page.html"
            form.Button1.PerformClick()
            form.AireToolStripMenuItem.PerformClick()
            Assert.Equal("http://google.com/", form.WebBrowser1.Url.ToString())
        End Using
    End Sub

    <Theory>
    <InlineData("OK")>
    <InlineData("Cancel")>
    Public Sub SettingsSetsTheHomePageThatFormsOpenOn(button As String)
        Dim settings = WindowsApplication1.My.MySettings.Default
        Dim before As String = settings.HomePage
        Dim answer As New Timer() With {.Interval = 200}
        AddHandler answer.Tick, Sub()
                                    ' Polls every 200 ms until a form titled Settings is open,
                                    ' then stops the timer so the text box is filled and the named
                                    ' button clicked only once.
                                    Dim box As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(open) open.Text = "Settings")
                                    If box Is Nothing Then Return
                                    answer.Stop()
                                    box.Controls.OfType(Of TextBox)().First().Text = "localhost/home.html"
                                    box.Controls.OfType(Of Button)().First(Function(b) b.Text = button).PerformClick()
                                End Sub
        Try
            Using form As New Form1()
                form.Show()
                answer.Start()
                form.SettingsToolStripMenuItem.PerformClick()
            End Using
            Assert.Equal(If(button = "OK", "localhost/home.html", before), settings.HomePage)
            Using opened As New Form1()
                opened.Show()
                ' The stored value has no scheme, yet a fresh form is expected to load it as an
                ' http URL.
                Assert.Equal(New Uri(If(button = "OK", "http://localhost/home.html", before)), opened.WebBrowser1.Url)
            End Using
        Finally
            answer.Dispose()
            ' Restores the shared setting so later tests see the original home page.
            settings.HomePage = before
        End Try
    End Sub
End Class
