Imports Faster_Knuddels_1._1._5
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' xUnit builds a new instance for each test, so every test starts with a freshly shown hauptseite,
''' and Dispose closes all open forms afterwards; disabling parallelization keeps tests from sharing
''' Application.OpenForms.
''' </summary>
Public Class HauptseiteTests
    Implements IDisposable

    Private ReadOnly main As New hauptseite()

    Public Sub New()
        main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the collection first, because closing a form removes it from
        ' Application.OpenForms during the loop.
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Close()
        Next
    End Sub

    Private Function Find(Of T As Control)(name As String) As T
        ' Controls.Find with True also searches nested containers; Single fails the test when no
        ' control or several carry the name.
        Return DirectCast(main.Controls.Find(name, True).Single(), T)
    End Function

    <Fact>
    Public Sub Start_OpensMainWindowWithItsResources()
        ' The trailing spaces are part of the expected window title.
        Assert.Equal("Faster-Knuddels 1.1.5       ", main.Text)
        Assert.NotNull(main.BackgroundImage)
        Assert.Same(main, Application.OpenForms("hauptseite"))
    End Sub

    <Fact>
    Public Sub NeuesLogin_EachClickAddsFourBrowserTabs()
        ' Two clicks should give the Login page plus two sets of four pages, 1 + 2 × 4 = 9, with
        ' names repeating per set.
        Find(Of Button)("Button1").PerformClick()
        Find(Of Button)("Button1").PerformClick()

        Dim pages = Find(Of TabControl)("TabControl1").TabPages.Cast(Of TabPage)().ToList()
        Assert.Equal({"Login", "TabPage1", "TabPage2", "TabPage3", "TabPage4", "TabPage1", "TabPage2", "TabPage3", "TabPage4"}, pages.Select(Function(p) p.Name))
        Assert.Equal({"Login", "Seite1", "Seite2", "Seite3", "Seite4", "Seite1", "Seite2", "Seite3", "Seite4"}, pages.Select(Function(p) p.Text))
        ' Skip(1) leaves out the Login page; each other page must hold exactly one WebBrowser.
        For Each page In pages.Skip(1)
            Dim browser = Assert.IsType(Of WebBrowser)(page.Controls.Cast(Of Control)().Single())
            Assert.Equal(New Drawing.Size(575, 267), browser.Size)
            Assert.False(browser.ScrollBarsEnabled)
        Next
    End Sub

    <Fact>
    Public Sub Extras_ShowsThenHidesTheThreeButtons()
        Dim extras = {"Button8", "Button9", "Button10"}
        ' Button7 toggles the three buttons: the first click shows them, the second hides them.
        Find(Of Button)("Button7").PerformClick()
        Assert.All(extras, Sub(name) Assert.True(Find(Of Button)(name).Visible))
        Find(Of Button)("Button7").PerformClick()
        Assert.All(extras, Sub(name) Assert.False(Find(Of Button)(name).Visible))
    End Sub

    <Theory>
    <InlineData("Button9", "Hilfe")>
    <InlineData("Button10", "News")>
    <InlineData("Button6", "Info")>
    Public Sub Buttons_OpenTheirWindows(button As String, window As String)
        ' Button7 is clicked first so that Button9 and Button10 are visible before their click;
        ' OpenForms looks the window up by form name.
        Find(Of Button)("Button7").PerformClick()
        Find(Of Button)(button).PerformClick()
        Assert.True(Application.OpenForms(window).Visible)
    End Sub
End Class
