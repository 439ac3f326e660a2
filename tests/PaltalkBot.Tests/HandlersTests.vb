''' <summary>
''' Drives the form's button, check box and list handlers through the Bot harness and checks their
''' effects in three places: the controls on bot.Form, the chat lines read back with bot.Chat, and
''' the files under Bot.FilesDir. The local Saved helper returns a file's whole text rather than its
''' lines, so line endings and trailing terminators are part of what gets compared. Restart reloads
''' the program from its saved files. The test therefore reads bot.Form again afterwards, and every
''' value set before the restart must come back from disk.
''' </summary>
Public Class HandlersTests

    Private Shared Function Saved(ByVal name As String) As String
        Return File.ReadAllText(Path.Combine(Bot.FilesDir, name))
    End Function

    <Fact>
    Public Sub SavedListsAndTextsComeBackAfterARestart()
        Using bot As New Bot()
            Dim f = bot.Form
            f.TextBox8.Text = "Ann"
            bot.Click(f.Button18)
            f.TextBox3.Text = "Hi sn%"
            bot.Click(f.Button6)
            f.TextBox5.Text = "Now playing sg%"
            bot.Click(f.Button45)
            f.TextBox17.Text = "sn% mind your words"
            bot.Click(f.Button49)
            f.TextBox29.Text = "us% won with pt%"
            f.TextBox30.Text = "us% has pt%"
            f.TextBox32.Text = "Right, sn%: pt%"
            bot.Click(f.Button61)
            ' Everything set before this point must be read back from files; ListBox2 still has
            ' the default greeting ahead of the added one.
            bot.Restart()
            f = bot.Form
            Assert.Equal({"Ann"}, f.ListBox5.Items.Cast(Of String)())
            Assert.Equal({"Welcome sn% to rm%!", "Hi sn%"}, f.ListBox2.Items.Cast(Of String)())
            Assert.Equal({"Now playing sg%", "sn% mind your words", "us% won with pt%", "us% has pt%", "Right, sn%: pt%"},
                         {f.TextBox5.Text, f.TextBox17.Text, f.TextBox29.Text, f.TextBox30.Text, f.TextBox32.Text})
        End Using
    End Sub

    <Fact>
    Public Sub ScrollerCheckBoxesEachRebuildTheScrollerList()
        Using bot As New Bot()
            Dim f = bot.Form
            f.TextBox33.Text = "one"
            f.TextBox24.Text = "seven"
            ' Each checked box rebuilds ListBox25 from scratch in a fixed order, with TextBox24's
            ' text last.
            f.CheckBox37.Checked = True
            Assert.Equal({"seven"}, f.ListBox25.Items.Cast(Of String)())
            f.CheckBox24.Checked = True
            Assert.Equal({"one", "seven"}, f.ListBox25.Items.Cast(Of String)())
            For Each box In {f.CheckBox25, f.CheckBox26, f.CheckBox27, f.CheckBox28, f.CheckBox36}
                box.Checked = True
            Next
            ' Seven boxes are checked but six entries result; the blank entries come from checked
            ' boxes whose text boxes are empty.
            Assert.Equal({"one", "", "", "", "", "seven"}, f.ListBox25.Items.Cast(Of String)())
        End Using
    End Sub

    <Fact>
    Public Sub PlaylistsAreSavedLoadedClearedAndDeleted()
        Using bot As New Bot()
            Dim f = bot.Form
            f.ListBox3.Items.AddRange({"a.mp3", "b.wma"})
            f.ListBox4.Items.AddRange({"/music/a.mp3", "/music/b.wma"})
            f.TextBox5.Text = "Playing sg%"
            f.TextBox40.Text = "rock"
            bot.Click(f.Button68)
            ' Button68 saves ListBox4's URLs to TextBox40's name plus "ml.txt"; CRs are stripped
            ' so the check holds for either line ending.
            Assert.Equal("/music/a.mp3" & vbLf & "/music/b.wma" & vbLf, Saved("rockml.txt").Replace(vbCr, ""))
            bot.Click(f.Button70)
            ' Button70 numbers the songs from 1 without extensions, each followed by a space and
            ' CRLF.
            Assert.Equal("1. a " & vbCrLf & "2. b " & vbCrLf, f.TextBox39.Text)
            bot.Click(f.Button69)
            Assert.Equal(0, f.ListBox3.Items.Count + f.ListBox4.Items.Count)
            f.ListBox26.SelectedIndex = 0
            ' Double-clicking a saved playlist reloads both lists and plays and announces the
            ' first entry.
            bot.DoubleClick(f.ListBox26)
            Assert.Equal({"a.mp3", "b.wma"}, f.ListBox3.Items.Cast(Of String)())
            Assert.Equal("/music/a.mp3", f.AxWindowsMediaPlayer1.URL)
            Assert.Equal("Bot: Playing a", bot.Chat().Last())
            ' Button71 deletes the selected playlist, leaving music.txt empty.
            bot.Click(f.Button71)
            Assert.Equal("", Saved("music.txt"))
            f.TextBox41.Text = "http://localhost/list"
            bot.Click(f.Button72)
            Assert.Equal("http://localhost/list", Saved("listlink.txt"))
        End Using
    End Sub

    <Fact>
    Public Sub DesignsAreSavedLoadedSentAndDeleted()
        Using bot As New Bot()
            Dim f = bot.Form
            f.TextBox14.Text = "~~ hello ~~" & vbCrLf & "~~ all ~~"
            f.TextBox16.Text = "wave"
            ' Button34 saves TextBox14's design under TextBox16's name.
            bot.Click(f.Button34)
            f.TextBox14.Text = ""
            f.CheckBox7.Checked = True
            ' With CheckBox7 on, selecting a design both shows it and posts it; only the first
            ' chat line carries the "Bot: " prefix.
            f.ListBox12.SelectedIndex = 0
            Assert.Equal("~~ hello ~~" & vbCrLf & "~~ all ~~", f.TextBox14.Text)
            Assert.Equal({"Bot: ~~ hello ~~", "~~ all ~~"}, bot.Chat())
            ' Button40 posts the selected design again, taking the chat from 2 to 4 lines.
            bot.Click(f.Button40)
            Assert.Equal(4, bot.Chat().Length)
            bot.Click(f.Button42)
            Assert.Equal(0, f.ListBox12.Items.Count)
            Assert.Equal("", Saved("designs.txt"))
        End Using
    End Sub

    <Fact>
    Public Sub RoomAdminButtonsSendTheirRoomCommands()
        Using bot As New Bot()
            Dim f = bot.Form
            ' Each button must post its own notice exactly once, in this order.
            For Each button In {f.Button35, f.Button36, f.Button37, f.Button38, f.Button39, f.Button41, f.Button44}
                bot.Click(button)
            Next
            Assert.Equal({"Join and leave notices were turned on", "The mic was locked", "The mic was unlocked", "All hands were removed",
                          "All mics were removed", "Mics were given to all", "The admin console was opened"}.Select(Function(n) "*** " & n & " by Bot."), bot.Chat())
        End Using
    End Sub

    <Fact>
    Public Sub ColourBoxesOpenTheColourDialog()
        Using bot As New Bot()
            Dim f = bot.Form
            For Each box In {f.PictureBox1, f.PictureBox13}
                Assert.NotNull(bot.Answer("OK", Sub() bot.Click(box)))
                ' ToArgb compares colours by value, since Color equality also compares how the
                ' colour was named.
                Assert.Equal(f.ColorDialog1.Color.ToArgb(), box.BackColor.ToArgb())
            Next
        End Using
    End Sub
End Class
