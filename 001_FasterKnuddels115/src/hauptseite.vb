''' <summary>
''' Main window that loads the local page hallo.html from the application's startup folder into
''' WebBrowser1. Button1 adds tabs, each holding a new browser that shows the same page. Button7
''' shows or hides Button8, Button9 and Button10 as a group, and other buttons open separate forms
''' through their default instances.
''' </summary>
Public Class hauptseite
    'Neue Docs
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim count As Integer
        ' Every click adds four more tabs, keyed TabPage1 to TabPage4 and captioned Seite1 to
        ' Seite4.
        For count = 1 To 4
            'Setting New Browser
            Dim browser As New WebBrowser
            browser.Height = 267
            browser.Width = 575
            browser.ScrollBarsEnabled = False
            'Creating New Browser
            TabControl1.TabPages.Add("TabPage" & count, "Seite" & count)
            ' The page just added is the last one, so Count - 1 is its index.
            TabControl1.TabPages.Item(TabControl1.TabPages.Count - 1).Controls.Add(browser)
            'Show Website:
            browser.Navigate(Application.StartupPath & "\hallo.html")
        Next
    End Sub
    Private Sub hauptseite_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The page is resolved against the executable's folder, so hallo.html must sit beside it.
        WebBrowser1.Navigate(Application.StartupPath & "\hallo.html")
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Only Button8's visibility is read, and the three buttons are always set together.
        If Button8.Visible = True Then
            Button8.Visible = False
            Button9.Visible = False
            Button10.Visible = False
        Else
            Button8.Visible = True
            Button9.Visible = True
            Button10.Visible = True
        End If
    End Sub
    'Formen anzeigen lassen
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Hilfe.Show()
    End Sub
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        News.Show()

    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Info.Show()
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

    End Sub
End Class
