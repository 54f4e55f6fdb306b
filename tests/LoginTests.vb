Public Class LoginTests
    Inherits FormTest

    <Fact> Sub RightPasswordAndEnterOpenTheHomePageAndUnlock()
        Dim home = Script("home")
        Settings.home = home
        Dim f = Start()
        f.pass1.Text = "peter"
        Enter(f.pass1)
        Assert.True(Ran(home))
        Assert.True(f.ToolStrip1.Visible)
        Assert.True(f.TabControl1.Visible)
        Assert.False(f.GroupBox1.Visible)
    End Sub

    <Fact> Sub HomePageThatCannotOpenIsToldAndTheLoginGoesOn()
        Dim f = Start()
        f.pass1.Text = "peter"
        Assert.StartsWith("Could not connect to site.", Answering("OK", AddressOf f.Button1.PerformClick))
        Assert.True(f.ToolStrip1.Visible)
        Assert.True(f.TabControl1.Visible)
        Assert.False(f.GroupBox1.Visible)
    End Sub
End Class
