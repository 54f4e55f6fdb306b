Public Class OwnEngineTests
    Inherits FormTest

    <Fact> Sub SavedEnginesAreShownAgainAtTheNextStartAndSearched()
        Dim engine = Script("engine")
        Dim f = LogIn()
        f.TabControl1.SelectedTab = f.TabPage3
        Assert.StartsWith("Kortkommando", Answering("OK", AddressOf f.Button6.PerformClick))
        f.TextBox2.Text = "q "
        f.TextBox3.Text = engine
        f.Button7.PerformClick()
        f.Dispose()
        Settings.Reload()
        f = Start()
        Assert.Equal({"q ", engine}, {f.TextBox2.Text, f.TextBox3.Text})
        Click(f.Label26)
        Assert.True(Ran(engine))
    End Sub
End Class
