''' <summary>The list editors and buttons of the tabs, each saving under Files as the program does.</summary>
Public Class ButtonJobsTests

    ''' <summary>
    ''' Reads a saved file from the bot's file directory as lines, so assertions compare the whole
    ''' file contents as an array.
    ''' </summary>
    Private Shared Function Saved(ByVal name As String) As String()
        Return File.ReadAllLines(Path.Combine(Bot.FilesDir, name))
    End Function

    ''' <summary>
    ''' Converts each item with ToString, so lists are compared as strings whatever objects they
    ''' hold.
    ''' </summary>
    Private Shared Function Items(ByVal list As ListBox) As String()
        Return list.Items.Cast(Of Object).Select(Function(i) i.ToString()).ToArray()
    End Function

    ''' <summary>Adds two entries (the second twice, in other case), deletes the first, and reads the file.</summary>
    Private Shared Function Edit(ByVal bot As Bot, ByVal box As TextBox, ByVal add As Button, ByVal delete As Button, ByVal list As ListBox, ByVal file As String) As String()
        ' The assertion below expects neither "TWO" nor the empty entry to be added, so each add
        ' button must skip blank text and entries that match an existing one ignoring case.
        For Each entry In {"one", "Two", "TWO", ""}
            box.Text = entry
            bot.Click(add)
        Next
        ' Only the last two items are checked because the announcer list starts with a default
        ' line; skipping Length minus 2 makes the check hold for every list.
        Assert.Equal({"one", "Two"}, Items(list).Skip(Items(list).Length - 2))
        ' Count minus 2 selects "one", so after the delete the file holds "Two" after any default
        ' entries.
        list.SelectedIndex = list.Items.Count - 2
        bot.Click(delete)
        Return Saved(file)
    End Function

    <Fact>
    Public Sub ListEditorsAddWithoutDuplicatesDeleteAndSave()
        Using bot As New Bot()
            Dim f = bot.Form
            Assert.Equal({"Two"}, Edit(bot, f.TextBox8, f.Button18, f.Button19, f.ListBox5, "admins.txt"))
            ' The announcer file keeps its default line ahead of the added entry, unlike the other
            ' four lists, which start empty.
            Assert.Equal({"Be nice and have fun in the room.", "Two"}, Edit(bot, f.TextBox9, f.Button20, f.Button21, f.ListBox6, "anouncer.txt"))
            Assert.Equal({"Two"}, Edit(bot, f.TextBox12, f.Button25, f.Button26, f.ListBox9, "swear.txt"))
            Assert.Equal({"Two"}, Edit(bot, f.TextBox19, f.Button50, f.Button52, f.ListBox15, "autobounce.txt"))
            Assert.Equal({"Two"}, Edit(bot, f.TextBox20, f.Button51, f.Button53, f.ListBox16, "autoredot.txt"))
            ' Button23 and Button33 together must empty TextBox9 and TextBox12; concatenating the
            ' texts lets one assertion check both.
            bot.Click(f.Button23)
            bot.Click(f.Button33)
            Assert.Equal("", f.TextBox9.Text & f.TextBox12.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ResponderPairsStayPaired()
        Using bot As New Bot()
            Dim f = bot.Form
            ' "HI" repeats "hi" in another case, so neither it nor its response "again" is saved,
            ' and word.txt and response.txt stay aligned line for line.
            For Each pair In {({"hi", "Hello!"}), ({"bye", "See you"}), ({"HI", "again"})}
                f.TextBox10.Text = pair(0)
                f.TextBox11.Text = pair(1)
                bot.Click(f.Add)
            Next
            Assert.Equal({"hi", "bye"}, Saved("word.txt"))
            Assert.Equal({"Hello!", "See you"}, Saved("response.txt"))
            f.ListBox7.SelectedIndex = 0
            ' Deleting the keyword at index 0 must also remove the response at the same index in
            ' ListBox8, which keeps the pairs matched.
            bot.Click(f.Button22)
            Assert.Equal({"See you"}, Items(f.ListBox8))
            bot.Click(f.Button24)
            Assert.Equal("", f.TextBox10.Text & f.TextBox11.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RecorderLogIsSavedLoadedSearchedAndEdited()
        Using bot As New Bot()
            Dim f = bot.Form
            Dim log As String = Path.Combine(bot.Room, "log.txt")
            f.ListBox10.Items.AddRange({"Ann: hi", "Bob: yo"})
            ' The Save dialog opened by Button29 is answered with the log path; the file must then
            ' hold the recorder list one item per line.
            bot.Answer("Save", Sub() bot.Click(f.Button29), log)
            Assert.Equal({"Ann: hi", "Bob: yo"}, File.ReadAllLines(log))
            ' The rewritten file ends with a line terminator, so loading must not add an empty
            ' last item.
            File.WriteAllText(log, "Ann: hi" & vbCrLf & "Bob: yo" & vbCrLf)
            bot.Answer("Open", Sub() bot.Click(f.Button32), log)
            Assert.Equal({"Ann: hi", "Bob: yo"}, Items(f.ListBox10))
            ' "ANN" finds "Ann: hi", so the search is case-insensitive and its matches go to
            ' ListBox17.
            f.TextBox13.Text = "ANN"
            bot.Click(f.Button31)
            Assert.Equal({"Ann: hi"}, Items(f.ListBox17))
            f.ListBox10.SelectedIndex = 0
            bot.Click(f.Button30)
            Assert.Equal({"Bob: yo"}, Items(f.ListBox10))
        End Using
    End Sub

    <Fact>
    Public Sub SeenSearchShowsTheNicksTime()
        Using bot As New Bot()
            Dim f = bot.Form
            ' The nick and time lists pair by index: searching "bob" selects index 1, so
            ' ListBox14.Text becomes Bob's time, and the OK answer shows a message box was raised.
            f.ListBox13.Items.AddRange({"Ann", "Bob"})
            f.ListBox14.Items.AddRange({"Monday at 10:00", "Tuesday at 11:00"})
            f.TextBox22.Text = "bob"
            Assert.NotNull(bot.Answer("OK", Sub() bot.Click(f.Button47)))
            Assert.Equal("Tuesday at 11:00", f.ListBox14.Text)
        End Using
    End Sub

    <Fact>
    Public Sub GreetingsAndWelcomeBackLinesAreEditedAndSaved()
        Using bot As New Bot()
            Dim f = bot.Form
            f.TextBox3.Text = "Hey sn%"
            bot.Click(f.Button6)
            bot.Click(f.Button1)
            Assert.Equal("", f.TextBox3.Text)
            ' Index 1 is the added line, because index 0 holds the default greeting.
            f.ListBox2.SelectedIndex = 1
            bot.Click(f.Button54)
            ' Button54 opens the default Form2 instance with the selected line, and its Button1
            ' writes the edited text back in the same position.
            Dim edit = Paltalk_Bot.My.MyProject.Forms.Form2
            Assert.Equal("Hey sn%", edit.TextBox1.Text)
            edit.TextBox1.Text = "Hello sn%"
            edit.Button1.PerformClick()
            Assert.Equal({"Welcome sn% to rm%!", "Hello sn%"}, Items(f.ListBox2))
            f.ListBox2.SelectedIndex = 0
            bot.Click(f.Button7)
            ' Deleting the default greeting at index 0 saves the list, leaving only the edited
            ' line in greetdesigns.txt.
            Assert.Equal({"Hello sn%"}, Saved("greetdesigns.txt"))
            f.TextBox25.Text = "Back again sn%"
            bot.Click(f.Button55)
            f.ListBox18.SelectedIndex = 0
            bot.Click(f.Button56)
            Assert.Equal({"Back again sn%"}, Saved("wb.txt"))
            bot.Click(f.Button57)
            Assert.Equal("", f.TextBox25.Text)
            ' Turning the greeter and welcome-back boxes on with both lists empty must raise
            ' nothing for the test to pass.
            f.ListBox2.Items.Clear()
            f.ListBox18.Items.Clear()
            f.CheckBox4.Checked = True
            f.CheckBox14.Checked = True
        End Using
    End Sub

    <Fact>
    Public Sub MusicTabAddsPlaysAndDeletesSongs()
        Using bot As New Bot()
            Dim f = bot.Form
            Dim player = f.AxWindowsMediaPlayer1
            Dim song As String = Path.Combine(bot.Room, "a.mp3")
            File.WriteAllText(song, "")
            ' Button14 and Button12 are clicked on an empty playlist first; the test only goes on
            ' if neither raises.
            bot.Click(f.Button14)
            bot.Click(f.Button12)
            ' The Open dialog is answered with the song path, which adds "a.mp3" to ListBox3 and
            ' its full path to ListBox4 at the same index.
            bot.Answer("Open", Sub() bot.Click(f.Play), song)
            f.ListBox3.Items.AddRange({"b.mp3", "c.mp3"})
            f.ListBox4.Items.AddRange({"/m/b.mp3", "/m/c.mp3"})
            f.TextBox5.Text = "Playing sg%"
            ' Selecting index 0 plays the URL at that index and posts TextBox5 with sg% replaced
            ' by the name without extension: "Playing sg%" with a.mp3 gives "Playing a".
            f.ListBox3.SelectedIndex = 0
            Assert.Equal({song, "Bot: Playing a"}, {player.URL, bot.Chat().Last()})
            bot.Click(f.Button15)
            Assert.Equal(WMPLib.WMPPlayState.wmppsPaused, player.playState)
            bot.Click(f.Button13)
            Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, player.playState)
            ' Button16 moves to the next entry and Button17 back to the previous one.
            bot.Click(f.Button16)
            Assert.Equal("/m/b.mp3", player.URL)
            bot.Click(f.Button17)
            Assert.Equal(song, player.URL)
            f.ListBox3.SelectedIndex = 2
            ' From the last entry, Button14 returns to the first song; pressed again it replays
            ' and re-announces that song, so the last two chat lines match.
            bot.Click(f.Button14)
            Assert.Equal(song, player.URL)
            bot.Click(f.Button14)
            Assert.Equal({"Bot: Playing a", "Bot: Playing a"}, bot.Chat().Skip(bot.Chat().Length - 2))
            Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, player.playState)
            f.ListBox3.SelectedIndex = 2
            player.Ctlcontrols.stop()
            ' With the last entry selected and the player stopped, Button12 ends with index 0
            ' selected.
            bot.Click(f.Button12)
            Assert.Equal(0, f.ListBox3.SelectedIndex)
            f.ListBox3.SelectedIndex = 1
            ' Deleting index 1 removes b.mp3 from both lists, and both files are saved still
            ' aligned by line.
            bot.Click(f.Button11)
            Assert.Equal({"a.mp3", "c.mp3"}, Saved("songs.txt"))
            Assert.Equal({song, "/m/c.mp3"}, Saved("songsurl.txt"))
        End Using
    End Sub

    <Fact>
    Public Sub TriviaEditorBuildsSavesAndClearsSets()
        Using bot As New Bot()
            Dim f = bot.Form
            ' The arguments form three triples. The empty hint is saved as "none", and "q1"
            ' repeats "Q1" ignoring case, so only two questions reach seth.txt.
            TickJobsTests.SaveSet(bot, "set", "Q1", "a1", "", "q1", "x", "x", "Q2", "a2", "h2")
            Assert.Equal({"none", "h2"}, Saved("seth.txt"))
            Assert.Equal({"set"}, Saved("questions.txt"))
            f.ListBox19.SelectedIndex = 0
            ' Button59 removes the selected question together with the answer at the same index,
            ' leaving "a2".
            bot.Click(f.Button59)
            Assert.Equal({"a2"}, Items(f.ListBox20))
            f.ListBox24.SelectedIndex = 0
            ' With set 0 selected, Button66 writes the edited questions back, so setq.txt holds
            ' only Q2.
            bot.Click(f.Button66)
            Assert.Equal({"Q2"}, Saved("setq.txt"))
            bot.Click(f.Button65)
            Assert.Equal("", f.TextBox26.Text & f.TextBox27.Text & f.TextBox28.Text)
            ' Button64 and Button67 ask for confirmation; answering Yes empties all their lists.
            bot.Answer("Yes", Sub() bot.Click(f.Button64))
            Assert.Equal(0, f.ListBox19.Items.Count + f.ListBox20.Items.Count + f.ListBox21.Items.Count)
            f.ListBox22.Items.Add("Ann")
            f.ListBox23.Items.Add("3")
            bot.Answer("Yes", Sub() bot.Click(f.Button67))
            Assert.Equal(0, f.ListBox22.Items.Count + f.ListBox23.Items.Count)
            ' Saving a set with an empty name must raise a message box rather than write a file.
            f.TextBox31.Text = ""
            Assert.NotNull(bot.Answer("OK", Sub() bot.Click(f.Button60)))
            f.ListBox24.SelectedIndex = 0
            ' Button62 deletes the selected set, leaving questions.txt empty.
            bot.Click(f.Button62)
            Assert.Empty(Saved("questions.txt"))
        End Using
    End Sub

    <Fact>
    Public Sub ScrollerMessagesAreSaved()
        Using bot As New Bot()
            Dim f = bot.Form
            Dim boxes = {f.TextBox24, f.TextBox33, f.TextBox34, f.TextBox35, f.TextBox36, f.TextBox37, f.TextBox38}
            For i As Integer = 0 To 6
                boxes(i).Text = "m" & i
            Next
            ' Button48 writes the seven boxes one per line, in the order listed in boxes.
            bot.Click(f.Button48)
            Assert.Equal({"m0", "m1", "m2", "m3", "m4", "m5", "m6"}, Saved("scroller.txt"))
        End Using
    End Sub
End Class
