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
End Class
