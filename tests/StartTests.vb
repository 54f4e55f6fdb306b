''' <summary>
''' Checks the form's starting state and the saved settings: the boxes are filled from settings,
''' saved values survive Save and Reload, and the exit question decides whether the address bar is
''' kept as the saved link pass1.
''' </summary>
Public Class StartTests
    Inherits FormTest

    <Fact> Sub StartsLockedWithTheSettingsInItsBoxes()
        Settings.pass = "hemligt"
        Settings.home = "www.hem.se"
        Settings.pass1 = "www.sparad.se"
        Settings.searchk1 = "k1 " : Settings.searchk2 = "k2 " : Settings.searchk3 = "k3 " : Settings.searchk4 = "k4 " : Settings.searchk5 = "k5 "
        Dim f = Start()
        AssertLocked(f, True)
        ' The address bar starts with the saved link pass1, not the home page.
        Assert.Equal({"hemligt", "www.hem.se", "www.sparad.se", "k1 ", "k2 ", "k3 ", "k4 ", "k5 "},
                     {f.pass.Text, f.home.Text, f.TextBox1.Text, f.TextBox2.Text, f.TextBox4.Text, f.TextBox6.Text, f.TextBox8.Text, f.TextBox10.Text})
    End Sub

    <Fact> Sub SavedSettingIsBackAfterReloadAndTheOthersKeepTheirFirstValues()
        Settings.searchk1 = "k "
        ' Only searchk1 changes. Reload must bring it back from the saved store, while the other
        ' settings checked here keep the values that Reset gave them.
        Settings.Save()
        Settings.Reload()
        Assert.Equal({"k ", "2 ", "peter", "http://www.homepage.example", "www.google.se/#hl=sv&source=hp&q="},
                     {Settings.searchk1, Settings.searchk2, Settings.pass, Settings.home, Settings.search})
    End Sub

    <Fact> Sub ExitAsksAndYesKeepsTheLastPageAsTheLink()
        Dim f = Start()
        f.TextBox1.Text = "www.katt.se"
        ' The exit question quotes the address, and Yes saves it as pass1 before the form is
        ' disposed.
        Assert.Contains("www.katt.se", Answering("Yes", AddressOf f.Button2.PerformClick))
        Assert.True(f.IsDisposed)
        Settings.Reload()
        Assert.Equal("www.katt.se", Settings.pass1)
    End Sub

    <Fact> Sub ClosingWithNoKeepsTheSavedLink()
        Settings.pass1 = "www.sparad.se"
        Dim f = LogIn()
        f.TextBox1.Text = "www.katt.se"
        ' Closing the form asks the same question; No leaves pass1 with its earlier value.
        Answering("No", AddressOf f.Close)
        Assert.True(f.IsDisposed)
        Assert.Equal("www.sparad.se", Settings.pass1)
    End Sub
End Class
