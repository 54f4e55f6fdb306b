''' <summary>
''' Runs a small launcher form: after a password check it shows a toolbar and tabs, and turns text
''' typed in TextBox1 into addresses that it hands to Process.Start, so the system's default handler
''' opens them. Commands are fixed prefixes and domain suffixes handled in TextBox1_KeyDown, five
''' user-defined shortcut/URL pairs held in TextBox2 to TextBox11 and in My.Settings, and a chosen
''' search prefix kept in My.Settings.search. TextBox1_TextChanged feeds TextBox12 and TextBox13
''' with the typed text minus any known search code, and the labels on Panel1 and Panel2 append that
''' text to their search addresses. Each settings change in this form is followed by
''' My.Settings.Save. Form1_Load and the logout item hide the tools, and they show again only when
''' Button1_Click accepts the password.
''' </summary>
Public Class Form1
    Private i As Int32 = 0


    ''' <summary>
    ''' Me.Close still raises the closing handler below, so the question about saving the last page
    ''' is asked here too.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Starts the form in its logged-out state and fills the settings boxes from My.Settings; the
    ''' tools stay hidden until Button1_Click checks the password.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Set ToolStrip1 to no visible after logout
        ToolStrip1.Visible = False
        'Set tabControl1 to no visible after logout
        TabControl1.Visible = False

        ' Application settings pass and home url on start.
        pass.Text = My.Settings.pass
        home.Text = My.Settings.home
        ' application settings search 1-5
        Label26.Text = TextBox2.Text + " " + TextBox3.Text
        ' Each label shows a shortcut and its URL joined by one space.
        Label27.Text = TextBox4.Text + " " + TextBox5.Text
        Label28.Text = TextBox6.Text + " " + TextBox7.Text
        Label25.Text = TextBox8.Text + " " + TextBox9.Text
        Label10.Text = TextBox10.Text + " " + TextBox11.Text

        ' The shortcut boxes (TextBox2, 4, 6, 8, 10) pair by position with the URL boxes
        ' (TextBox3, 5, 7, 9, 11): searchkN holds shortcut N and searchN holds its URL, the same
        ' pairing that Button7_Click writes back and TextBox1_KeyDown reads.
        TextBox2.Text = My.Settings.searchk1
        TextBox4.Text = My.Settings.searchk2
        TextBox6.Text = My.Settings.searchk3
        TextBox8.Text = My.Settings.searchk4
        TextBox10.Text = My.Settings.searchk5
        TextBox3.Text = My.Settings.search1
        TextBox5.Text = My.Settings.search2
        TextBox7.Text = My.Settings.search3
        TextBox9.Text = My.Settings.search4
        TextBox11.Text = My.Settings.search5

        ' The setting pass1 holds the saved link, not a password: it is written from TextBox1 on
        ' close or by ToolStripButton1, and it is opened by the SparadLänk item.
        TextBox1.Text = My.Settings.pass1

    End Sub

    ''' <summary>
    ''' Clicking the bare form surface closes both panels, which TextBox1_Click, Label14 and Button5
    ''' open.
    ''' </summary>
    Private Sub Form1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click
        'Set panel1 invisible on form1 click.
        Panel1.Visible = False
        Panel2.Visible = False
    End Sub


    ''' <summary>
    ''' Both answers let the form close; only Yes copies TextBox1 into My.Settings.pass1, which
    ''' becomes the link that Form1_Load and logout put back into TextBox1.
    ''' </summary>
    Private Sub Form1Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If MessageBox.Show("Vill du spara sista sidan du besökte." + ControlChars.CrLf + TextBox1.Text + ControlChars.CrLf + _
        "Sparad sida är." + ControlChars.CrLf + My.Settings.pass1, "Exit", _
        MessageBoxButtons.YesNo, MessageBoxIcon.Question) = _
            DialogResult.Yes Then
            ' Setting e.Cancel to False or not setting it at all
            ' makes the form close
            e.Cancel = False
            My.Settings.pass1 = TextBox1.Text
            My.Settings.Save()
        Else
            e.Cancel = False
        End If
    End Sub

    ''' <summary>
    ''' Login: compares the text in the pass1 box with My.Settings.pass, tries to open the home
    ''' setting, then reveals the toolbar and tabs and hides GroupBox1. The control pass1 and the
    ''' setting My.Settings.pass1 are different things; the setting holds the saved link.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If pass1.Text = My.Settings.pass Then
            ' If home is empty or cannot be started, the message says how to change it, and the
            ' login goes on to show the toolbar and tabs.
            Try
                Process.Start(My.Settings.home)
            Catch
                ' This message is shown for any exception from Process.Start, whatever its cause.
                MsgBox("Could not connect to site. Ett problem kan vara att du inte har lag till en hemsida, gå till verktyg / byt hemsida skriv adressen tryck sen OK. Klicka sen på hemsida.")
            End Try
            ToolStrip1.Visible = True
            TabControl1.Visible = True
            GroupBox1.Visible = False
            ' Button7 saves the command and URL boxes, but its tab is not shown at login, so
            ' PerformClick saves nothing here.
            Button7.PerformClick()
        Else
            ' A failed check leaves the typed text in place and the tools hidden, and the user can
            ' try again at once.
            MsgBox("Invalid password. Please try again")
    
        End If
  
    End Sub

    ''' <summary>
    ''' Enter in the password box acts as a click on Button1. KeyData includes the modifier keys, so
    ''' Shift+Enter or Ctrl+Enter does not equal Keys.Enter and does nothing.
    ''' </summary>
    Private Sub pass1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles pass1.KeyDown
        If e.KeyData = Keys.Enter Then
            Button1.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Stores the new password from the pass box. Button1_Click reads My.Settings.pass on every
    ''' attempt, so the next login already uses it.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        My.Settings.pass = pass.Text
        My.Settings.Save()
    End Sub

    Private Sub TabPage4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage4.Click

    End Sub

    ''' <summary>
    ''' Stores the home address used by login, ToolStripSplitButton2 and the Hemsida item; each of
    ''' them reads the setting when clicked, so no restart is needed.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        My.Settings.home = home.Text

        My.Settings.Save()
    End Sub


    Private Sub HemsidaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Opens Panel1, whose search labels use TextBox12, whenever the address box is clicked.
    ''' </summary>
    Private Sub TextBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.Click
        'set panel1 visible true
        Panel1.Visible = True

    End Sub

    Private Sub ToolStripTextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
   
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress

    End Sub

    ''' <summary>
    ''' Runs the typed command on Enter. The checks are separate Ifs, not an ElseIf chain, so each
    ''' later test sees the text as rewritten by the earlier ones, and one Enter can start more than
    ''' one process. The order is fixed prefixes first, then domain suffixes, then the five user
    ''' shortcuts.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyData = Keys.Enter Then

            ' Hides both panels and returns to TabPage1 before anything is launched, so the view
            ' is reset even when no rule matches.
            Panel1.Visible = False
            Panel2.Visible = False
            TabControl1.SelectedTab = TabPage1
           
            If TextBox1.Text.StartsWith("www.") Then
                Process.Start(TextBox1.Text)
            End If

            ' Replace with Start 1 and Count 1 changes only the first match, which StartsWith has
            ' shown is the leading code. For example, '118 name' becomes the fixed address prefix
            ' followed by 'name'. The rewritten text stays in TextBox1, which also fires
            ' TextBox1_TextChanged.
            If TextBox1.Text.StartsWith("118 ") Then
                TextBox1.Text = Replace(TextBox1.Text, "118 ", "www.118100.se/sok/", 1, 1)
                Process.Start(TextBox1.Text)
            End If

            If TextBox1.Text.StartsWith("w ") Then
                ' For 'w Stockholm' the text becomes the wiki prefix followed by 'Stockholm';
                ' spaces inside the query are kept as typed.
                TextBox1.Text = Replace(TextBox1.Text, "w ", "http://sv.wikipedia.org/wiki/", 1, 1)
                Process.Start(TextBox1.Text)
            End If

            ' The one-letter and two-letter codes never overlap, because the second character of a
            ' two-letter code is never a space. So 'gb x' fails the 'g ' test, and only the 'gb '
            ' rule fires.
            If TextBox1.Text.StartsWith("g ") Then
                TextBox1.Text = Replace(TextBox1.Text, "g ", "www.google.se/#hl=sv&source=hp&q=", 1, 1)
                Process.Start(TextBox1.Text)
            End If
            If TextBox1.Text.StartsWith("gb ") Then
                TextBox1.Text = Replace(TextBox1.Text, "gb ", "www.google.se/images?hl=sv&um=1&ie=UTF-8&source=og&sa=N&tab=wi&q=", 1, 1)
                Process.Start(TextBox1.Text)
            End If
            If TextBox1.Text.StartsWith("gk ") Then
                TextBox1.Text = Replace(TextBox1.Text, "gk ", "http://maps.google.se/maps?hl=sv&q=", 1, 1)
                Process.Start(TextBox1.Text)
            End If
            If TextBox1.Text.StartsWith("gn ") Then
                TextBox1.Text = Replace(TextBox1.Text, "gn ", "http://news.google.se/news/search?pz=1&cf=all&ned=sv_se&hl=sv&q=", 1, 1)
                Process.Start(TextBox1.Text)
            End If
            If TextBox1.Text.StartsWith("a ") Then
                TextBox1.Text = Replace(TextBox1.Text, "a ", "http://se.altavista.com/web/results?fr=altavista&itag=ody&q=", 1, 1)
                Process.Start(TextBox1.Text)
            End If
            If TextBox1.Text.StartsWith("ab ") Then
                TextBox1.Text = Replace(TextBox1.Text, "ab ", "http://se.altavista.com/image/results?itag=ody&q=", 1, 1)
                Process.Start(TextBox1.Text)
            End If
            If TextBox1.Text.StartsWith("b ") Then
                TextBox1.Text = Replace(TextBox1.Text, "b ", "www.bing.com/search?q=", 1, 1)
                Process.Start(TextBox1.Text)
            End If
            If TextBox1.Text.StartsWith("bb ") Then
                TextBox1.Text = Replace(TextBox1.Text, "bb ", "www.bing.com/images/search?q=", 1, 1)
                Process.Start(TextBox1.Text)
            End If
            If TextBox1.Text.StartsWith("bn ") Then
                TextBox1.Text = Replace(TextBox1.Text, "bn ", "www.bing.com/news/search?q=", 1, 1)
                Process.Start(TextBox1.Text)
            End If
            If TextBox1.Text.StartsWith("y ") Then
                TextBox1.Text = Replace(TextBox1.Text, "y ", "http://se.search.yahoo.com/search;_ylt=A03uvyi4bMpMOyQBQIJgorl_?vc=&p=", 1, 1)
                Process.Start(TextBox1.Text)
            End If
            If TextBox1.Text.StartsWith("yb ") Then
                TextBox1.Text = Replace(TextBox1.Text, "yb ", "http://se.images.search.yahoo.com/search/images;_ylt=A0WTf2sj1MtM7WYACgIUOAx?p=", 1, 1)
                Process.Start(TextBox1.Text)
            End If
            If TextBox1.Text.StartsWith("yn ") Then
                TextBox1.Text = Replace(TextBox1.Text, "yn ", "http://se.news.search.yahoo.com/search/news?ei=UTF-8&p=", 1, 1)
                Process.Start(TextBox1.Text)
            End If
            If TextBox1.Text.StartsWith("f ") Then
                TextBox1.Text = Replace(TextBox1.Text, "f ", "http://sv-se.facebook.com/", 1, 1)
                Process.Start(TextBox1.Text)
            End If
            If TextBox1.Text.StartsWith("t ") Then
                TextBox1.Text = Replace(TextBox1.Text, "t ", "http://twitter.com/#search?q=", 1, 1)
                Process.Start(TextBox1.Text)
            End If
            ' The codes 'm ', 'ex ' and 'af ' put a fixed site address in place of the code, so
            ' any words typed after the code are joined directly onto that address.
            If TextBox1.Text.StartsWith("m ") Then
                TextBox1.Text = Replace(TextBox1.Text, "m ", "www.microsoft.se", 1, 1)
                Process.Start(TextBox1.Text)
            End If
            If TextBox1.Text.StartsWith("ex ") Then
                TextBox1.Text = Replace(TextBox1.Text, "ex ", "www.expressen.se", 1, 1)
                Process.Start(TextBox1.Text)
            End If
            If TextBox1.Text.StartsWith("af ") Then
                TextBox1.Text = Replace(TextBox1.Text, "af ", "www.aftonbladet.se", 1, 1)
                Process.Start(TextBox1.Text)
            End If
           
            '  available alone "s c e n o u"
            If TextBox1.Text.EndsWith(" s") Then
                TextBox1.Text = TextBox1.Text.Replace(" s", ".se")
                TextBox1.Text = "http://www." + TextBox1.Text
                Process.Start(TextBox1.Text)

            End If

            If TextBox1.Text.EndsWith(" c") Then
                TextBox1.Text = TextBox1.Text.Replace(" c", ".com")
                TextBox1.Text = "http://www." + TextBox1.Text
                Process.Start(TextBox1.Text)
            End If
            If TextBox1.Text.EndsWith(" e") Then
                TextBox1.Text = TextBox1.Text.Replace(" e", ".eu")
                TextBox1.Text = "http://www." + TextBox1.Text
                Process.Start(TextBox1.Text)
            End If
            If TextBox1.Text.EndsWith(" n") Then
                TextBox1.Text = TextBox1.Text.Replace(" n", ".net")
                TextBox1.Text = "http://www." + TextBox1.Text
                Process.Start(TextBox1.Text)
            End If
            If TextBox1.Text.EndsWith(" o") Then
                TextBox1.Text = TextBox1.Text.Replace(" o", ".org")
                TextBox1.Text = "http://www." + TextBox1.Text
                Process.Start(TextBox1.Text)
            End If
            If TextBox1.Text.EndsWith(" u") Then
                TextBox1.Text = TextBox1.Text.Replace(" u", ".nu")
                TextBox1.Text = "http://www." + TextBox1.Text
                Process.Start(TextBox1.Text)
            End If
           
            ' A shortcut matches when TextBox1 starts with the box text, including the trailing
            ' space that Button6 tells the user to type. If a shortcut box is empty, StartsWith is
            ' True for any input, and Replace with an empty Find returns the text unchanged, so
            ' the text is started again as it is.
            If TextBox1.Text.StartsWith(TextBox2.Text) Then
                ' The URL comes from My.Settings.search1, not TextBox3. The two match from the start,
                ' since Form1_Load fills TextBox3 from search1; edits to TextBox3 only reach this line
                ' after Spara.
                TextBox1.Text = Replace(TextBox1.Text, TextBox2.Text, My.Settings.search1, 1, 1)
                Process.Start(TextBox1.Text)
            End If
            ' Shortcuts 2 to 5 follow the same rule with TextBox4, 6, 8 and 10 and the settings
            ' search2 to search5. They also run on text that shortcut 1 or the fixed rules have
            ' already rewritten.
            If TextBox1.Text.StartsWith(TextBox4.Text) Then
                TextBox1.Text = Replace(TextBox1.Text, TextBox4.Text, My.Settings.search2, 1, 1)
                Process.Start(TextBox1.Text)
            End If
            If TextBox1.Text.StartsWith(TextBox6.Text) Then
                TextBox1.Text = Replace(TextBox1.Text, TextBox6.Text, My.Settings.search3, 1, 1)
                Process.Start(TextBox1.Text)
            End If
            If TextBox1.Text.StartsWith(TextBox8.Text) Then
                TextBox1.Text = Replace(TextBox1.Text, TextBox8.Text, My.Settings.search4, 1, 1)
                Process.Start(TextBox1.Text)
            End If
            If TextBox1.Text.StartsWith(TextBox10.Text) Then
                TextBox1.Text = Replace(TextBox1.Text, TextBox10.Text, My.Settings.search5, 1, 1)
                Process.Start(TextBox1.Text)
            End If
        End If
        ' This line sits outside the If, so it runs on every KeyDown in TextBox1, not only on
        ' Enter; each keystroke points WebBrowser1 at the start page again.
        WebBrowser1.Url = New Uri("http://www.homepage.example/ny/start.htm")
    End Sub

    Private Sub SökKopieratToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        
    End Sub

    ''' <summary>
    ''' Shows the rules for user shortcuts: a shortcut ends with a space, must not reuse a built-in
    ''' code, and no box may be left empty. These rules match how TextBox1_KeyDown compares the
    ''' input with StartsWith.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        MsgBox("Kortkommando skall innehålla bokstäver / siffror valfritt antal avsluta med mellanslag." + ControlChars.CrLf + "Anvädn inga av följade kommandon ' g gb gk gn b bb gn y yb yn a ab w t f m ex af '" + _
                ControlChars.CrLf + ControlChars.CrLf + "Sökmotorns url gå till sida sök på ett ord kopiera allt som står för sökordet i adressfältet" + ControlChars.CrLf + _
                "och klistra in länken glöm inte att ge den ett kortkommando." + ControlChars.CrLf + ControlChars.CrLf + "OBS Lämna inga fält tomma.")
    End Sub

    ''' <summary>
    ''' Saves all ten shortcut and URL boxes into the searchk1 to searchk5 and search1 to search5
    ''' settings at once. TextBox1_KeyDown sees new URLs only after this runs, while the Panel2
    ''' labels read the URL boxes directly.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click


        My.Settings.searchk1 = TextBox2.Text
        My.Settings.searchk2 = TextBox4.Text
        My.Settings.searchk3 = TextBox6.Text
        My.Settings.searchk4 = TextBox8.Text
        My.Settings.searchk5 = TextBox10.Text
        My.Settings.search1 = TextBox3.Text
        My.Settings.search2 = TextBox5.Text
        My.Settings.search3 = TextBox7.Text
        My.Settings.search4 = TextBox9.Text
        My.Settings.search5 = TextBox11.Text
       
        My.Settings.Save()
    End Sub

    Private Sub SökKopieratToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

   
    Private Sub SökToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GoogleToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub BingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub AltavistaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub YahooToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub WikipediaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub HjlpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ÖppnaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TestToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs)

    End Sub

    Private Sub FenrinorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub NyTabToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TaBortToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TestToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ArkivToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripLabel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuStrip2_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)

    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ÖppnaToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub SparaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub HemStartToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub LoggaUtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)

    End Sub

    Private Sub TestToolStripMenuItem_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Searches for the clipboard text with the prefix chosen in the engine submenu.
    ''' Clipboard.GetText returns an empty string when the clipboard holds no text, and then only
    ''' the prefix is started; any exception from Process.Start shows the message instead.
    ''' </summary>
    Private Sub ToolStripSplitButton1_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSplitButton1.ButtonClick
        Try
            Process.Start(My.Settings.search + My.Computer.Clipboard.GetText)
        Catch
            MsgBox("Could not connect to site. Ett problem kan vara att du inte har lag till en hemsida, gå till verktyg / byt hemsida skriv adressen tryck sen OK. Klicka sen på hemsida.")
        End Try

    End Sub

    ''' <summary>
    ''' Each engine item replaces My.Settings.search, the prefix shared by the clipboard search,
    ''' SökToolStripMenuItem1 and PictureBox1; the query is joined onto it as typed.
    ''' </summary>
    Private Sub GoogleToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoogleToolStripMenuItem1.Click
        My.Settings.search = "www.google.se/#hl=sv&source=hp&q="
        My.Settings.Save()
    End Sub

    Private Sub BingToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BingToolStripMenuItem1.Click
        My.Settings.search = "www.bing.com/search?q="
        My.Settings.Save()
    End Sub

    Private Sub AltavistaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AltavistaToolStripMenuItem1.Click
        My.Settings.search = "http://se.altavista.com/web/results?fr=altavista&itag=ody&q="
        My.Settings.Save()
    End Sub

    Private Sub YahooToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YahooToolStripMenuItem1.Click
        My.Settings.search = "http://se.search.yahoo.com/search;_ylt=A03uvyi4bMpMOyQBQIJgorl_?vc=&p="
        My.Settings.Save()
    End Sub

    Private Sub WikipediaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WikipediaToolStripMenuItem1.Click
        My.Settings.search = "http://sv.wikipedia.org/wiki/"
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Opens the home setting with no arguments. Unlike Button1_Click, this handler has no Try
    ''' around Process.Start.
    ''' </summary>
    Private Sub ToolStripSplitButton2_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSplitButton2.ButtonClick
        System.Diagnostics.Process.Start(My.Settings.home, Nothing)
    End Sub

    ''' <summary>
    ''' Opens My.Settings.pass1, the link saved on close or by ToolStripButton1.
    ''' </summary>
    Private Sub SparadLänkToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SparadLänkToolStripMenuItem.Click

        System.Diagnostics.Process.Start(My.Settings.pass1)
    End Sub

    ''' <summary>
    ''' Searches the whole text of TextBox1, with any code still in it, using the chosen prefix; the
    ''' Panel1 labels use TextBox12 instead, which has the code removed.
    ''' </summary>
    Private Sub SökToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SökToolStripMenuItem1.Click
        System.Diagnostics.Process.Start(My.Settings.search + TextBox1.Text)
        WebBrowser1.Url = New Uri("http://www.homepage.example/ny/start.htm")

    End Sub

    Private Sub BytSökmotorerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripSplitButton4_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub SparadLänkToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Lets the user pick a file and opens it with its default program. Only names ending in .htm,
    ''' .html, .txt or .doc are also copied into TextBox1, which updates TextBox12 and TextBox13
    ''' through TextBox1_TextChanged. EndsWith is case-sensitive here, so a name such as FILE.HTM
    ''' takes the Else branch.
    ''' </summary>
    Private Sub ÖppnaToolStripMenuItem_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÖppnaToolStripMenuItem.Click
        Dim [of] As New OpenFileDialog
        [of].Title = "Öppna."
        [of].Filter = "Hypertext/Document/Text Files (*.htm, *.html, *.doc, *.txt)|*.html;*.htm;*.txt;*.doc|All Files (*.*)|*.*"
        If DialogResult.OK = [of].ShowDialog Then   ' Show the dialog.
            If [of].FileName.EndsWith(".htm") Or [of].FileName.EndsWith(".html") Or [of].FileName.EndsWith(".txt") Or [of].FileName.EndsWith(".doc") Then
                Process.Start([of].FileName) ' Display text of selected file.
                TextBox1.Text = [of].FileName
            Else
                Process.Start([of].FileName)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same dialog and steps as ÖppnaToolStripMenuItem_Click_2, for the toolbar split button; a
    ''' change to one needs the same change in the other.
    ''' </summary>
    Private Sub ToolStripSplitButton3_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSplitButton3.ButtonClick
        Dim [of] As New OpenFileDialog
        [of].Title = "Öppna."
        [of].Filter = "Hypertext/Document/Text Files (*.htm, *.html, *.doc, *.txt)|*.html;*.htm;*.txt;*.doc|All Files (*.*)|*.*"
        If DialogResult.OK = [of].ShowDialog Then   ' Show the dialog.
            If [of].FileName.EndsWith(".htm") Or [of].FileName.EndsWith(".html") Or [of].FileName.EndsWith(".txt") Or [of].FileName.EndsWith(".doc") Then
                Process.Start([of].FileName) ' Display text of selected file.
                TextBox1.Text = [of].FileName
            Else
                Process.Start([of].FileName)
            End If
        End If
    End Sub

    Private Sub FenrinoreuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FenrinoreuToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.homepage.example")

    End Sub

    ''' <summary>
    ''' Returns to the logged-out state that Form1_Load sets up. It reloads pass, home and TextBox1
    ''' from My.Settings, which drops unsaved edits in those boxes, and it clears the password box
    ''' so the next login must be typed again.
    ''' </summary>
    Private Sub LoggaUtToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoggaUtToolStripMenuItem1.Click

        'Set ToolStrip1 to no visible after logout
        ToolStrip1.Visible = False
        'Set tabControl1 to no visible after logout
        TabControl1.Visible = False

        'Application settings pass and home url on start.
        pass.Text = My.Settings.pass
        home.Text = My.Settings.home
        TextBox1.Text = My.Settings.pass1
        pass1.Text = ""

        GroupBox1.Visible = True

    End Sub

    ''' <summary>
    ''' Same clipboard search as ToolStripSplitButton1_ButtonClick, run from the menu.
    ''' </summary>
    Private Sub SökKopieratToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SökKopieratToolStripMenuItem.Click

        Try
            Process.Start(My.Settings.search + My.Computer.Clipboard.GetText)
        Catch
            MsgBox("Could not connect to site. Ett problem kan vara att du inte har lag till en hemsida, gå till verktyg / byt hemsida skriv adressen tryck sen OK. Klicka sen på hemsida.")
        End Try

    End Sub

    Private Sub SparaLänkToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Same as ToolStripSplitButton2_ButtonClick: it opens the home setting with no arguments.
    ''' </summary>
    Private Sub HemsidaToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HemsidaToolStripMenuItem.Click
        System.Diagnostics.Process.Start(My.Settings.home, Nothing)
    End Sub

    Private Sub HjälpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HjälpToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.homepage.example/ny/index.htm")
    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    ''' <summary>
    ''' Runs when TextBox1_TextChanged copies the raw text in, and strips a leading search code so
    ''' that TextBox12 holds only the query; for example, 'gn nyheter' becomes 'nyheter'. Only the
    ''' g, b, y and a families are stripped, so other text such as 'w x' stays as copied. Setting
    ''' TextBox12 here runs this handler again, but the second pass works from TextBox1 and computes
    ''' the same value.
    ''' </summary>
    Private Sub TextBox12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox12.TextChanged
        If TextBox1.Text.StartsWith("g ") Then
            TextBox12.Text = Replace(TextBox1.Text, "g ", "", 1, 1)
        End If
        If TextBox1.Text.StartsWith("gb ") Then
            TextBox12.Text = Replace(TextBox1.Text, "gb ", "", 1, 1)
        End If
        If TextBox1.Text.StartsWith("gn ") Then
            TextBox12.Text = Replace(TextBox1.Text, "gn ", "", 1, 1)
        End If
        If TextBox1.Text.StartsWith("gk ") Then
            TextBox12.Text = Replace(TextBox1.Text, "gk ", "", 1, 1)
        End If

        If TextBox1.Text.StartsWith("b ") Then
            TextBox12.Text = Replace(TextBox1.Text, "b ", "", 1, 1)
        End If
        If TextBox1.Text.StartsWith("bb ") Then
            TextBox12.Text = Replace(TextBox1.Text, "bb ", "", 1, 1)
        End If
        If TextBox1.Text.StartsWith("bn ") Then
            TextBox12.Text = Replace(TextBox1.Text, "bn ", "", 1, 1)
        End If

        If TextBox1.Text.StartsWith("y ") Then
            TextBox12.Text = Replace(TextBox1.Text, "y ", "", 1, 1)
        End If
        If TextBox1.Text.StartsWith("yb ") Then
            TextBox12.Text = Replace(TextBox1.Text, "yb ", "", 1, 1)
        End If
        If TextBox1.Text.StartsWith("yn ") Then
            TextBox12.Text = Replace(TextBox1.Text, "yn ", "", 1, 1)
        End If

        If TextBox1.Text.StartsWith("a ") Then
            TextBox12.Text = Replace(TextBox1.Text, "a ", "", 1, 1)
        End If
        If TextBox1.Text.StartsWith("ab ") Then
            TextBox12.Text = Replace(TextBox1.Text, "ab ", "", 1, 1)
        End If
    End Sub

    ''' <summary>
    ''' The order matters: the TextBox12 assignment runs TextBox12_TextChanged first, so by the next
    ''' line TextBox12 already holds the stripped query, and TextBox13 receives that instead of the
    ''' raw text.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        TextBox12.Text = TextBox1.Text
        TextBox13.Text = TextBox12.Text
    End Sub

    ''' <summary>
    ''' Each search label on Panel1 closes the panel, appends TextBox12 (the query with any leading
    ''' code removed) to its fixed search address, and returns to TabPage1.
    ''' </summary>
    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click

        Panel1.Visible = False
        Process.Start("http://www.google.se/#hl=sv&source=hp&q=" + TextBox12.Text)
        TabControl1.SelectedTab = TabPage1
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        Panel1.Visible = False
        Process.Start("http://www.google.se/images?hl=sv&um=1&ie=UTF-8&source=og&sa=N&tab=wi&q=" + TextBox12.Text)
        TabControl1.SelectedTab = TabPage1
    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        Panel1.Visible = False
        Process.Start("http://news.google.se/news/search?pz=1&cf=all&ned=sv_se&hl=sv&q=" + TextBox12.Text)
        TabControl1.SelectedTab = TabPage1
    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        Panel1.Visible = False
        Process.Start("http://maps.google.se/maps?hl=sv&q=" + TextBox12.Text)
        TabControl1.SelectedTab = TabPage1
    End Sub

    ''' <summary>
    ''' Same steps as Label6_Click, with a different fixed search address.
    ''' </summary>
    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        Panel1.Visible = False
        Process.Start("http://www.bing.com/search?q=" + TextBox12.Text)
        TabControl1.SelectedTab = TabPage1
    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        Panel1.Visible = False
        Process.Start("http://www.bing.com/images/search?q=" + TextBox12.Text)
        TabControl1.SelectedTab = TabPage1
    End Sub

    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        Panel1.Visible = False
        Process.Start("http://www.bing.com/news/search?q=" + TextBox12.Text)
        TabControl1.SelectedTab = TabPage1
    End Sub

    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click
        Panel1.Visible = False
        Process.Start("http://se.search.yahoo.com/search;_ylt=A03uvyi4bMpMOyQBQIJgorl_?vc=&p=" + TextBox12.Text)
        TabControl1.SelectedTab = TabPage1
    End Sub

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click
        Panel1.Visible = False
        Process.Start("http://se.images.search.yahoo.com/search/images;_ylt=A0WTf2sj1MtM7WYACgIUOAx?p=" + TextBox12.Text)
        TabControl1.SelectedTab = TabPage1
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        Panel1.Visible = False
        Process.Start("http://se.news.search.yahoo.com/search/news?ei=UTF-8&p=" + TextBox12.Text)
        TabControl1.SelectedTab = TabPage1

    End Sub

    ''' <summary>
    ''' As with the other Panel1 labels, an empty TextBox12 starts the bare search address.
    ''' </summary>
    Private Sub Label19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label19.Click
        Panel1.Visible = False
        Process.Start("http://se.altavista.com/web/results?fr=altavista&itag=ody&q=" + TextBox12.Text)
        TabControl1.SelectedTab = TabPage1
    End Sub

    Private Sub Label20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label20.Click
        Panel1.Visible = False
        Process.Start("http://se.altavista.com/image/results?itag=ody&q=" + TextBox12.Text)
        TabControl1.SelectedTab = TabPage1
    End Sub

    Private Sub WebBrowser1_DocumentCompleted_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint

    End Sub

    ''' <summary>
    ''' Switches from Panel1 to Panel2 and relabels the five custom shortcuts, pairing the shortcut
    ''' boxes with TextBox18, 17, 16, 15 and 14 in that order; Button5_Click does the same.
    ''' </summary>
    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click

        Panel1.Visible = False
        Panel2.Visible = True

        Label26.Text = TextBox2.Text + " " + TextBox18.Text
        Label27.Text = TextBox4.Text + " " + TextBox17.Text
        Label28.Text = TextBox6.Text + " " + TextBox16.Text
        Label25.Text = TextBox8.Text + " " + TextBox15.Text
        Label10.Text = TextBox10.Text + " " + TextBox14.Text

        TabControl1.SelectedTab = TabPage1
    End Sub

    ''' <summary>
    ''' Starts the first custom URL as it now stands in TextBox3, not the saved search1, so unsaved
    ''' edits take effect here at once. TextBox13 has only the built-in codes removed, so a custom
    ''' shortcut typed at the start stays in the query.
    ''' </summary>
    Private Sub Label26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label26.Click

        Process.Start(TextBox3.Text + TextBox13.Text)
        Panel1.Visible = False
        Panel2.Visible = False
        TabControl1.SelectedTab = TabPage1
    End Sub

    ''' <summary>
    ''' Goes back from Panel2 to Panel1.
    ''' </summary>
    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click
        Panel1.Visible = True
        Panel2.Visible = False
        TabControl1.SelectedTab = TabPage1

    End Sub

    ''' <summary>
    ''' Shortcut 2 on Panel2: the URL box TextBox5 followed by TextBox13, as in Label26_Click.
    ''' </summary>
    Private Sub Label27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label27.Click
        Process.Start(TextBox5.Text + TextBox13.Text)
        Panel1.Visible = False
        Panel2.Visible = False
        TabControl1.SelectedTab = TabPage1
    End Sub

    Private Sub Label28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label28.Click
        Process.Start(TextBox7.Text + TextBox13.Text)
        Panel1.Visible = False
        Panel2.Visible = False
        TabControl1.SelectedTab = TabPage1
    End Sub

    Private Sub Label25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label25.Click
        Process.Start(TextBox9.Text + TextBox13.Text)
        Panel1.Visible = False
        Panel2.Visible = False
        TabControl1.SelectedTab = TabPage1
    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click
        Process.Start(TextBox11.Text + TextBox13.Text)
        Panel1.Visible = False
        Panel2.Visible = False
        TabControl1.SelectedTab = TabPage1
    End Sub

    ''' <summary>
    ''' Closes both panels without starting anything.
    ''' </summary>
    Private Sub Label18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label18.Click
        Panel1.Visible = False
        Panel2.Visible = False
        TabControl1.SelectedTab = TabPage1
    End Sub

    Private Sub Label21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label21.Click
        Panel1.Visible = False
        Panel2.Visible = False
        TabControl1.SelectedTab = TabPage1
    End Sub


    Private Sub GroupBox15_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox15.Enter

    End Sub

    ''' <summary>
    ''' After Yes, saves TextBox1 as the link in My.Settings.pass1, the same step Form1Closing
    ''' offers on exit; No keeps the old link.
    ''' </summary>
    Private Sub ToolStripButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        If MsgBox("Vill du spara länken." + ControlChars.CrLf + TextBox1.Text + ControlChars.CrLf + _
               "Sparad länk är." + ControlChars.CrLf + My.Settings.pass1, _
               MsgBoxStyle.YesNo + MsgBoxStyle.Question) = vbYes Then

            My.Settings.pass1 = TextBox1.Text
            My.Settings.Save()
        End If

    End Sub

    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("http://www.homepage.example/ny/index.htm")

        Panel1.Visible = False
        Panel2.Visible = False
    End Sub

    ''' <summary>
    ''' Opens the fixed help page, hides Panel1 and returns to TabPage1; Panel2 stays as it was.
    ''' </summary>
    Private Sub Label22_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.Click
        Panel1.Visible = False
        System.Diagnostics.Process.Start("http://www.homepage.example/ny/index.htm")
        TabControl1.SelectedTab = TabPage1

    End Sub

    Private Sub TextBox17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox17.TextChanged

    End Sub

    ''' <summary>
    ''' Jumps to TabPage3 and closes both panels.
    ''' </summary>
    Private Sub Label24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label24.Click
        TabControl1.SelectedTab = TabPage3
        Panel1.Visible = False
        Panel2.Visible = False
    End Sub

    ''' <summary>
    ''' Same search as SökToolStripMenuItem1_Click, run from the picture box.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        System.Diagnostics.Process.Start(My.Settings.search + TextBox1.Text)
        WebBrowser1.Url = New Uri("http://www.homepage.example/ny/start.htm")

    End Sub

    ''' <summary>
    ''' Shows TabPage2 and closes both panels.
    ''' </summary>
    Private Sub BytHemsidaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BytHemsidaToolStripMenuItem.Click
        TabControl1.SelectedTab = TabPage2
        Panel1.Visible = False
        Panel2.Visible = False
    End Sub

    ''' <summary>
    ''' Same as Label14_Click: relabels the custom shortcuts and shows Panel2 on TabPage1.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Panel1.Visible = False
        Panel2.Visible = True

        Label26.Text = TextBox2.Text + " " + TextBox18.Text
        Label27.Text = TextBox4.Text + " " + TextBox17.Text
        Label28.Text = TextBox6.Text + " " + TextBox16.Text
        Label25.Text = TextBox8.Text + " " + TextBox15.Text
        Label10.Text = TextBox10.Text + " " + TextBox14.Text
        TabControl1.SelectedTab = TabPage1

        Panel1.Visible = False
        Panel2.Visible = True
    End Sub
End Class
