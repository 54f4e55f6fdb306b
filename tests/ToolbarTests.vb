''' <summary>
''' Tests the toolbar and its menus: choosing the search engine, searching the address bar or the
''' clipboard, changing and opening the home page, saving the link, opening files, and the site and
''' help links. Calling Settings.Reload after a click shows that the choice was saved, not only held
''' in memory. Where an address has to open, it is a script so that Ran can detect the run.
''' </summary>
Public Class ToolbarTests
    Inherits FormTest

    <Fact> Sub MenuChoosesTheEngineAndSökSearchesTheAddressBar()
        Dim engine = Script("katt")
        Dim f = LogIn()
        Assert.All({(f.BingToolStripMenuItem1, "www.bing.com/search?q="),
                    (f.YahooToolStripMenuItem1, "http://se.search.yahoo.com/search;_ylt=A03uvyi4bMpMOyQBQIJgorl_?vc=&p="),
                    (f.AltavistaToolStripMenuItem1, "http://se.altavista.com/web/results?fr=altavista&itag=ody&q="),
                    (f.WikipediaToolStripMenuItem1, "http://sv.wikipedia.org/wiki/"),
                    (f.GoogleToolStripMenuItem1, "www.google.se/#hl=sv&source=hp&q=")},
                   Sub(engineAndPrefix)
                       ' Each menu item is expected to store its engine prefix in search; the
                       ' Google item comes last, so search ends on that value.
                       engineAndPrefix.Item1.PerformClick()
                       Settings.Reload()
                       Assert.Equal(engineAndPrefix.Item2, Settings.search)
                   End Sub)
        ' The folder plus "/", followed by "katt", gives the script's path, so the Sök item's
        ' search runs it.
        Settings.search = IO.Path.GetDirectoryName(engine) & "/"
        f.TextBox1.Text = "katt"
        f.SökToolStripMenuItem1.PerformClick()
        Assert.True(Ran(engine))
    End Sub

    <Fact> Sub ClipboardIsSearchedAndAPageThatCannotOpenIsTold()
        Dim engine = Script("katt")
        Dim f = LogIn()
        Clipboard.SetText("katt")
        ' With the first engine value the clipboard search cannot open, so the error is answered
        ' with OK. The split button's own click then searches the same clipboard text through the
        ' script's folder.
        Assert.StartsWith("Could not connect to site.", Answering("OK", AddressOf f.SökKopieratToolStripMenuItem.PerformClick))
        Settings.search = IO.Path.GetDirectoryName(engine) & "/"
        f.ToolStripSplitButton1.PerformButtonClick()
        Assert.True(Ran(engine))
    End Sub

    <Fact> Sub HomePageIsChangedSavedAndOpened()
        Dim home = Script("home")
        Dim f = LogIn()
        f.BytHemsidaToolStripMenuItem.PerformClick()
        ' This menu item only switches to TabPage2; Button4 is what saves the typed home page.
        Assert.Same(f.TabPage2, f.TabControl1.SelectedTab)
        f.home.Text = home
        f.Button4.PerformClick()
        Settings.Reload()
        Assert.Equal(home, Settings.home)
        f.ToolStripSplitButton2.PerformButtonClick()
        Assert.True(Ran(home))
        ' The marker file is deleted so that the next Ran reflects the menu item, not the split
        ' button's earlier run.
        IO.File.Delete(home & ".ran")
        f.HemsidaToolStripMenuItem.PerformClick()
        Assert.True(Ran(home))
    End Sub

    <Fact> Sub AddressIsSavedAsTheLinkAfterAskingAndOpened()
        Dim link = Script("link")
        Dim f = LogIn()
        f.TextBox1.Text = link
        ' The question quotes the address, and Yes saves it as pass1, which the saved-link menu
        ' item then opens.
        Assert.Contains(link, Answering("Yes", AddressOf f.ToolStripButton1.PerformClick))
        Settings.Reload()
        Assert.Equal(link, Settings.pass1)
        f.SparadLänkToolStripMenuItem.PerformClick()
        Assert.True(Ran(link))
    End Sub

    <Fact> Sub ChosenFileIsOpenedAndAPageGoesIntoTheAddressBar()
        Dim page = Script("page.htm")
        Dim f = LogIn()
        ' The file name is typed into the dialog. A .htm file, unlike the .sh file in the next
        ' test, is also copied into the address bar.
        Answering("Open", AddressOf f.ÖppnaToolStripMenuItem.PerformClick, page)
        Assert.True(Ran(page))
        Assert.Equal(page, f.TextBox1.Text)
    End Sub

    <Fact> Sub FileButtonOpensOtherFilesWithoutTouchingTheAddressBar()
        Dim tool = Script("tool.sh")
        Dim f = LogIn()
        Answering("Open", AddressOf f.ToolStripSplitButton3.PerformButtonClick, tool)
        Assert.True(Ran(tool))
        ' The address bar keeps the empty text it had after LogIn.
        Assert.Equal("", f.TextBox1.Text)
    End Sub

    <Fact> Sub SiteAndHelpLinksAreHandedOn()
        Dim f = LogIn()
        ' Both links only need to reach Process.Start, which HandOff confirms from the stack
        ' trace.
        HandOff(AddressOf f.FenrinoreuToolStripMenuItem.PerformClick)
        HandOff(AddressOf f.HjälpToolStripMenuItem.PerformClick)
    End Sub
End Class
