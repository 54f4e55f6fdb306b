Public Class StartTests
    Inherits FormTest

    <Fact> Sub StartsLockedWithTheSettingsInItsBoxes()
        Settings.pass = "hemligt"
        Settings.home = "www.hem.se"
        Settings.pass1 = "www.sparad.se"
        Settings.searchk1 = "k1 " : Settings.searchk2 = "k2 " : Settings.searchk3 = "k3 " : Settings.searchk4 = "k4 " : Settings.searchk5 = "k5 "
        Dim f = Start()
        Assert.True(f.GroupBox1.Visible)
        Assert.False(f.ToolStrip1.Visible)
        Assert.False(f.TabControl1.Visible)
        Assert.Equal({"hemligt", "www.hem.se", "www.sparad.se", "k1 ", "k2 ", "k3 ", "k4 ", "k5 "},
                     {f.pass.Text, f.home.Text, f.TextBox1.Text, f.TextBox2.Text, f.TextBox4.Text, f.TextBox6.Text, f.TextBox8.Text, f.TextBox10.Text})
    End Sub

    <Fact> Sub SavedSettingIsBackAfterReloadAndTheOthersKeepTheirFirstValues()
        Settings.searchk1 = "k "
        Settings.Save()
        Settings.Reload()
        Assert.Equal({"k ", "2 ", "peter", "http://www.homepage.example", "www.google.se/#hl=sv&source=hp&q="},
                     {Settings.searchk1, Settings.searchk2, Settings.pass, Settings.home, Settings.search})
    End Sub
End Class
