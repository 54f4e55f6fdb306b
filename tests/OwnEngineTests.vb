''' <summary>
''' Tests Panel2, the list of own search commands, and the engines saved on TabPage3. The first test
''' walks the panel's labels and buttons in turn. The second saves an engine, restarts the form
''' through Dispose and Settings.Reload, and checks that the saved values are loaded and used.
''' </summary>
Public Class OwnEngineTests
    Inherits FormTest

    <Fact> Sub PanelListsTheEnginesAndSearchesTheTermWithOne()
        Dim f = LogIn()
        Click(f.Label14)
        Assert.True(f.Panel2.Visible)
        Assert.Equal({"1  Google", "2  Wikipedia", "3  Bing", "4  Altavista", "5  Yahoo"},
                     {f.Label26.Text, f.Label27.Text, f.Label28.Text, f.Label25.Text, f.Label10.Text})
        Click(f.Label17)
        Assert.True(f.Panel1.Visible)
        Assert.False(f.Panel2.Visible)
        Click(f.Label24)
        Assert.Same(f.TabPage3, f.TabControl1.SelectedTab)
        f.Button5.PerformClick()
        Assert.True(f.Panel2.Visible)
        Click(f.Label18)
        Assert.False(f.Panel2.Visible)
        f.TextBox1.Text = "g katt"
        ' The term box follows the address bar as it changes, with the "g " prefix removed, so the
        ' Label27 click searches "katt".
        Assert.Equal("katt", f.TextBox13.Text)
        HandOff(Sub() Click(f.Label27))
    End Sub

    <Fact> Sub SavedEnginesAreShownAgainAtTheNextStartAndSearched()
        Dim engine = Script("engine")
        Dim f = LogIn()
        f.TabControl1.SelectedTab = f.TabPage3
        ' Button6 only shows a message, which must be answered before the engine is typed.
        Assert.StartsWith("Kortkommando", Answering("OK", AddressOf f.Button6.PerformClick))
        f.TextBox2.Text = "q "
        f.TextBox3.Text = engine
        f.Button7.PerformClick()
        f.Dispose()
        Settings.Reload()
        f = Start()
        ' TextBox2 and TextBox3 hold the first command and its engine, so clicking Label26,
        ' command 1, opens the saved script.
        Assert.Equal({"q ", engine}, {f.TextBox2.Text, f.TextBox3.Text})
        Click(f.Label26)
        Assert.True(Ran(engine))
    End Sub
End Class
