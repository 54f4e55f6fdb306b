''' <summary>
''' Covers unlocking with the password. The tests try right and wrong entries, a home page that
''' fails to open, a password changed and then needed at the next start, and logging out. Each test
''' opens the form with Start or LogIn and judges the lock with AssertLocked, which compares which
''' of the password group, toolbar and tabs are visible.
''' </summary>
Public Class LoginTests
    Inherits FormTest

    <Fact> Sub RightPasswordAndEnterOpenTheHomePageAndUnlock()
        Dim home = Script("home")
        Settings.home = home
        Dim f = Start()
        f.pass1.Text = "peter"
        ' Enter in the password box is expected to act like Button1: it opens the home page script
        ' and unlocks the form.
        Enter(f.pass1)
        Assert.True(Ran(home))
        AssertLocked(f, False)
    End Sub

    <Fact> Sub HomePageThatCannotOpenIsToldAndTheLoginGoesOn()
        Dim f = Start()
        f.pass1.Text = "peter"
        ' Settings.home keeps its first value here, which fails to open; the error is answered
        ' with OK and the login still completes.
        Assert.StartsWith("Could not connect to site.", Answering("OK", AddressOf f.Button1.PerformClick))
        AssertLocked(f, False)
    End Sub

    <Fact> Sub WrongPasswordIsToldAndStaysLocked()
        Dim f = Start()
        ' The default password is "peter", so the capital letter makes this entry wrong.
        f.pass1.Text = "Peter"
        Assert.Equal("Invalid password. Please try again", Answering("OK", AddressOf f.Button1.PerformClick))
        AssertLocked(f, True)
    End Sub

    <Fact> Sub ChangedPasswordIsNeededAtTheNextLogin()
        Dim f = LogIn()
        f.TabControl1.SelectedTab = f.TabPage4
        f.pass.Text = "hemligt"
        f.Button3.PerformClick()
        ' Disposing the form and reloading the settings act as a restart, so the new password must
        ' come from what Button3 saved.
        f.Dispose()
        Settings.Reload()
        f = Start()
        f.pass1.Text = "peter"
        Assert.Equal("Invalid password. Please try again", Answering("OK", AddressOf f.Button1.PerformClick))
        f.pass1.Text = "hemligt"
        f.Button1.PerformClick()
        AssertLocked(f, False)
    End Sub

    <Fact> Sub LogOutLocksAndClearsThePasswordEntry()
        Dim f = LogIn()
        f.LoggaUtToolStripMenuItem1.PerformClick()
        AssertLocked(f, True)
        Assert.Equal("", f.pass1.Text)
    End Sub

    <Fact> Sub LogOutDropsUnsavedEdits()
        Settings.pass1 = "www.sparad.se"
        Dim f = LogIn()
        f.pass.Text = "ny"
        f.home.Text = "www.ny.se"
        f.TextBox1.Text = "www.katt.se"
        f.LoggaUtToolStripMenuItem1.PerformClick()
        ' Logging out puts each box back to its saved setting, with the address bar returning to
        ' the saved link pass1.
        Assert.Equal({"peter", "/bin/true", "www.sparad.se"}, {f.pass.Text, f.home.Text, f.TextBox1.Text})
    End Sub
End Class
