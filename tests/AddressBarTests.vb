''' <summary>
''' Checks how Enter in the address box rewrites the typed text before opening it, with own
''' commands, search prefixes and endings each expanded into a full address. Both tests log in
''' first, and both read TextBox1 after the key to see what the handler produced.
''' </summary>
Public Class AddressBarTests
    Inherits FormTest

    <Fact> Sub OwnCommandIsReplacedByItsEngineAndOpened()
        Dim engine = Script("engine")
        Settings.search1 = engine
        Dim f = LogIn()
        f.Panel1.Visible = True
        f.TabControl1.SelectedTab = f.TabPage3
        ' With its trailing space, "1 " is the whole first own command, so the box ends up holding
        ' the engine address alone, with no term added.
        f.TextBox1.Text = "1 "
        Enter(f.TextBox1)
        Assert.Equal(engine, f.TextBox1.Text)
        Assert.True(Ran(engine))
        ' Opening the address also returns the form to TabPage1 and hides Panel1, which the test
        ' showed and moved away from beforehand.
        Assert.Same(f.TabPage1, f.TabControl1.SelectedTab)
        Assert.False(f.Panel1.Visible)
    End Sub

    ' Each rule reads the text as the rules above it left it; here the first address is handed off.
    <Fact> Sub PrefixesComeBeforeEndingsAndEndingsBeforeOwnCommands()
        Dim f = LogIn()
        ' "g katt s" keeps " s" in the term because the prefix takes the whole rest. "1 katt s"
        ' becomes an address because the ending rewrite leaves no leading command to match. In "2
        ' katt 2 hund", only the leading "2 " is replaced.
        Assert.All({({"www.katt.se", "www.katt.se"}),
                    ({"gb katt", "www.google.se/images?hl=sv&um=1&ie=UTF-8&source=og&sa=N&tab=wi&q=katt"}),
                    ({"katt c", "http://www.katt.com"}),
                    ({"g katt s", "www.google.se/#hl=sv&source=hp&q=katt s"}),
                    ({"g dog food", "www.google.se/#hl=sv&source=hp&q=dog food"}),
                    ({"1 katt s", "http://www.1 katt.se"}),
                    ({"2 katt", "http://sv.wikipedia.org/wiki/katt"}),
                    ({"2 katt 2 hund", "http://sv.wikipedia.org/wiki/katt 2 hund"})},
                   Sub(typedAndOpened)
                       f.TextBox1.Text = typedAndOpened(0)
                       HandOff(Sub() Enter(f.TextBox1))
                       ' The text is read after Process.Start has thrown, so it holds the address
                       ' that the handler wrote before trying to open it.
                       Assert.Equal(typedAndOpened(1), f.TextBox1.Text)
                   End Sub)
    End Sub
End Class
