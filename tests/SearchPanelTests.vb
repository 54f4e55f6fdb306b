''' <summary>
''' Tests Panel1, the search panel under the address bar, and how the typed text becomes a search
''' term. TextBox12 and TextBox13 mirror the address bar with any known engine prefix removed. The
''' panel's labels and the magnifier then search that term, and clicks elsewhere hide the panels.
''' </summary>
Public Class SearchPanelTests
    Inherits FormTest

    <Fact> Sub AddressBarClickShowsThePanelAndAnEngineSearchesTheTerm()
        Dim f = LogIn()
        Click(f.TextBox1)
        Assert.True(f.Panel1.Visible)
        f.TextBox1.Text = "gb katt"
        Assert.Equal("katt", f.TextBox12.Text)
        HandOff(Sub() Click(f.Label7))
        Assert.False(f.Panel1.Visible)
    End Sub

    <Fact> Sub KnownPrefixIsStrippedIntoTheSearchBoxes()
        Dim f = Start()
        ' Each prefix includes its space, so "g katt" leaves exactly "katt" in both term boxes.
        Assert.All({"g ", "gb ", "gn ", "gk ", "b ", "bb ", "bn ", "y ", "yb ", "yn ", "a ", "ab "},
                   Sub(prefix)
                       f.TextBox1.Text = prefix & "katt"
                       Assert.Equal({"katt", "katt"}, {f.TextBox12.Text, f.TextBox13.Text})
                   End Sub)
        ' Only the prefix is removed; the rest of the text, including its inner spaces, becomes
        ' the term.
        f.TextBox1.Text = "g dog food"
        Assert.Equal({"dog food", "dog food"}, {f.TextBox12.Text, f.TextBox13.Text})
        ' "x " is not a known prefix, so the whole text is copied unchanged.
        f.TextBox1.Text = "x katt"
        Assert.Equal({"x katt", "x katt"}, {f.TextBox12.Text, f.TextBox13.Text})
    End Sub

    <Fact> Sub PanelsHideAndTheMagnifierSearchesTheAddressBar()
        Dim engine = Script("katt")
        ' Settings.search is the script's folder plus "/", so appending the term "katt" yields the
        ' script's own path and Ran can see that it ran.
        Settings.search = IO.Path.GetDirectoryName(engine) & "/"
        Dim f = LogIn()
        Click(f.TextBox1)
        Click(f.Label21)
        Assert.False(f.Panel1.Visible)
        Click(f.TextBox1)
        HandOff(Sub() Click(f.Label22))
        Assert.False(f.Panel1.Visible)
        f.Panel1.Visible = True
        f.Panel2.Visible = True
        ' A click on the form itself hides both panels at once.
        Click(f)
        Assert.False(f.Panel1.Visible)
        Assert.False(f.Panel2.Visible)
        f.TextBox1.Text = "katt"
        Click(f.PictureBox1)
        Assert.True(Ran(engine))
    End Sub
End Class
