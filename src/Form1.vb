Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WebBrowser1.Navigate(My.Settings.HomePage)
    End Sub

    ''' <summary>
    ''' Handles binds to the go button; renaming a control's WithEvents field breaks this clause.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        WebBrowser1.Navigate(ComboBox1.Text)
    End Sub

    Private Sub ToolStripStatusLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripStatusLabel1.Click

    End Sub


    ''' <summary>
    ''' Raised by the Settings entry under the telbetix menu.
    ''' </summary>
    Private Sub SettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripMenuItem.Click
        Dim homePage As String = InputBox("Home page", "Settings", My.Settings.HomePage)
        If homePage <> "" Then My.Settings.HomePage = homePage
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click

    End Sub

    Private Sub AireToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AireToolStripMenuItem.Click
        WebBrowser1.Navigate(CStr(AireToolStripMenuItem.Tag))
    End Sub
End Class
