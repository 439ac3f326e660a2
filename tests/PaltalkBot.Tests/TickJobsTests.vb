''' <summary>The bot's jobs on each tick of Timer1, driven by lines posted in the room.</summary>
Public Class TickJobsTests

    <Fact>
    Public Sub AutoBounceAndAutoRedDotActOnJoiningListedNicks()
        ' The nicks passed to Bot are the ones in the room, so Zed, listed but absent, gets "Nick
        ' Not Found!".
        Using bot As New Bot("Bot Ann Bob Cy")
            Dim f = bot.Form
            ' "bob" matches the joining "Bob", so the auto lists ignore case.
            f.ListBox15.Items.AddRange({"bob", "Zed"})
            f.ListBox16.Items.Add("Cy")
            f.CheckBox11.Checked = True
            f.CheckBox12.Checked = True
            Assert.Equal({"*** Bob was bounced from the room by Bot.", "Bot: Bob was AutoRBounce."}, bot.Tick("*** Bob has joined the room."))
            Assert.Equal({"*** Cy was red-dotted by Bot.", "Bot: Cy was AutoRedoted."}, bot.Tick("[10:00:00] *** Cy has joined the room."))
            Assert.Equal({"Bot: Nick Not Found!"}, bot.Tick("*** Zed has joined the room."))
            ' Ann is in neither list, so her join produces no chat lines.
            Assert.Empty(bot.Tick("*** Ann has joined the room."))
        End Using
    End Sub

    <Fact>
    Public Sub GreeterGreetsWhispersAndWelcomesBackKnownNicks()
        Using bot As New Bot()
            Dim f = bot.Form
            f.CheckBox4.Checked = True
            ' The default greeting fills sn% with the nick and rm% with the room name.
            Assert.Equal({"Bot: Welcome Ann to Lobby!"}, bot.Tick("*** Ann has joined the room."))
            f.CheckBox23.Checked = True
            ' CheckBox23 whispers the greeting by prefixing "/w nick: ".
            Assert.Equal({"Bot: /w Bob: Welcome Bob to Lobby!"}, bot.Tick("*** Bob has joined the room."))
            f.CheckBox23.Checked = False
            f.CheckBox8.Checked = True
            f.CheckBox14.Checked = True
            ' With CheckBox8 and CheckBox14 on, a nick's first join gets the greeting and a later
            ' join gets the welcome-back line.
            Assert.Equal({"Bot: Welcome Cy to Lobby!"}, bot.Tick("*** Cy has joined the room."))
            Assert.Equal({"Bot: Welcome back Cy!"}, bot.Tick("*** Cy has joined the room."))
        End Using
    End Sub

    <Fact>
    Public Sub SeenRecordsJoinsAndAnswersWhenANickWasLastSeen()
        Using bot As New Bot()
            Dim f = bot.Form
            f.CheckBox8.Checked = True
            bot.Tick("*** Ann has joined the room.")
            bot.Tick("*** Bob has joined the room.")
            bot.Tick("*** ANN has joined the room.")
            ' The "ANN" join updates Ann's entry rather than adding a new one, and the time list
            ' stays paired with the nicks by index.
            Assert.Equal({"Ann", "Bob"}, f.ListBox13.Items.Cast(Of String)())
            Assert.Equal(2, f.ListBox14.Items.Count)
            Dim seen = bot.Tick("Cy: seen! ann")
            Assert.Equal({"Bot: User: ann was last seen on " & f.ListBox14.Items(0)}, seen)
            ' The reply gives the time as the long date, then " at ", then the time.
            Assert.StartsWith("Bot: User: ann was last seen on " & Date.Now.ToLongDateString & " at ", seen(0))
            Assert.Equal({"Bot: User: Zed hasn't been in this room."}, bot.Tick("Cy: seen! Zed"))
        End Using
    End Sub

    ''' <summary>
    ''' Builds a bot with three songs whose URLs pair by index, Ann as admin, "Now: sg%" as the
    ''' announcement, and CheckBox3 on; callers dispose the bot with Using.
    ''' </summary>
    Private Shared Function MusicBot() As Bot
        Dim bot As New Bot()
        Dim f = bot.Form
        f.ListBox3.Items.AddRange({"a.mp3", "b.mp3", "c.wma"})
        f.ListBox4.Items.AddRange({"/m/a.mp3", "/m/b.mp3", "/m/c.wma"})
        f.ListBox5.Items.Add("Ann")
        f.TextBox5.Text = "Now: sg%"
        f.CheckBox3.Checked = True
        Return bot
    End Function

    <Fact>
    Public Sub MusicMovesOnWhenASongEndsAndObeysAdmins()
        Using bot = MusicBot()
            Dim f = bot.Form
            Dim player = f.AxWindowsMediaPlayer1
            f.ListBox3.SelectedIndex = 1
            Assert.Equal({"/m/b.mp3", "Bot: Now: b"}, {player.URL, bot.Chat().Last()})
            ' A stopped player makes the next tick play and announce the following song; after the
            ' last one, c, it wraps to a.
            player.Ctlcontrols.stop()
            Assert.Equal({"Bot: Now: c"}, bot.Tick())
            Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, player.playState)
            player.Ctlcontrols.stop()
            Assert.Equal({"Bot: Now: a"}, bot.Tick())
            bot.Tick("Ann: pause")
            Assert.Equal(WMPLib.WMPPlayState.wmppsPaused, player.playState)
            ' Bob is not an admin, so his "play" is ignored and the player stays paused.
            bot.Tick("Bob: play")
            Assert.Equal(WMPLib.WMPPlayState.wmppsPaused, player.playState)
            bot.Tick("Ann: play")
            Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, player.playState)
            Assert.Equal({"Bot: Now: b"}, bot.Tick("Ann: next"))
            Assert.Equal({"Bot: Now: a"}, bot.Tick("Ann: last"))
            bot.Tick("Ann: next")
            ' "stop" sends playback back to the first song and announces it, so the second "stop"
            ' gives the same result; with an empty list it posts nothing.
            Assert.Equal({"Bot: Now: a"}, bot.Tick("Ann: stop"))
            Assert.Equal("/m/a.mp3", player.URL)
            Assert.Equal({"Bot: Now: a"}, bot.Tick("Ann: stop"))
            Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, player.playState)
            f.ListBox3.Items.Clear()
            Assert.Empty(bot.Tick("Ann: stop"))
        End Using
    End Sub

    <Fact>
    Public Sub MusicAnswersListNameAndFind()
        Using bot = MusicBot()
            Dim f = bot.Form
            f.ListBox3.SelectedIndex = 2
            ' list! gives the URL only while CheckBox39 is on.
            Assert.Equal({"Bot: No Music List Url at This Moment."}, bot.Tick("Bob: list!"))
            f.TextBox41.Text = "http://localhost/songs"
            f.CheckBox39.Checked = True
            Assert.Equal({"Bot: Music List Url: http://localhost/songs"}, bot.Tick("Bob: list!"))
            Assert.Equal({"Bot: Now: c"}, bot.Tick("Bob: name"))
            ' find! matches a case-insensitive substring of file names and numbers results from 1
            ' without extensions; "A" matches a.mp3 and also c.wma through "wma".
            Assert.Equal({"Bot: Songs Found: 1: a 3: c"}, bot.Tick("Bob: find! A"))
            Assert.Equal({"Bot: Songs Found: 2: b"}, bot.Tick("Bob: find! b.mp"))
        End Using
    End Sub

    <Fact>
    Public Sub MusicRequestsFollowReqOnAndAdminReqOnly()
        Using bot = MusicBot()
            Dim f = bot.Form
            ' Requests need CheckBox9. Numbers are 1-based, so 2 plays b, and 0 and 4 fall outside
            ' the three songs.
            Assert.Equal({"Bot: Request option is not on at this moment."}, bot.Tick("Bob: req! 2"))
            f.CheckBox9.Checked = True
            Assert.Equal({"Bot: Now: b", "Bot: Request accepted."}, bot.Tick("Bob: req! 2"))
            Assert.Equal({"Bot: No Song under that number!"}, bot.Tick("Bob: req! 4"))
            Assert.Equal({"Bot: No Song under that number!"}, bot.Tick("Bob: req! 0"))
            f.CheckBox10.Checked = True
            ' With CheckBox10 on, only admins may request, matched ignoring case as "ann"; the
            ' song announcement comes before "Request accepted.".
            Assert.Equal({"Bot: Request are only aloud by Admins Right now."}, bot.Tick("Bob: req! 3"))
            Assert.Equal({"Bot: Now: c", "Bot: Request accepted."}, bot.Tick("ann: req! 3"))
            Assert.Equal({"Bot: No Song under that number!"}, bot.Tick("Ann: req! 4"))
        End Using
    End Sub

    <Fact>
    Public Sub AnnouncerPostsEveryDelayOneOrRotating()
        Using bot As New Bot()
            Dim f = bot.Form
            f.ListBox6.Items.Add("two")
            f.AnsDelay.Text = "2"
            ' Checking CheckBox1 posts the first announcement at once, and after that one is
            ' posted every second tick, as AnsDelay is 2.
            f.CheckBox1.Checked = True
            Assert.Equal({"Bot: Be nice and have fun in the room."}, bot.Chat())
            Assert.Empty(bot.Tick())
            Assert.Equal({"Bot: Be nice and have fun in the room."}, bot.Tick())
            ' RadioButton6 rotates through the list, so posts alternate between the default line
            ' and "two", each two ticks apart.
            f.RadioButton6.Checked = True
            bot.Tick()
            Assert.Equal({"Bot: two"}, bot.Tick())
            bot.Tick()
            Assert.Equal({"Bot: Be nice and have fun in the room."}, bot.Tick())
            Dim posted = bot.Chat().Length
            f.CheckBox1.Checked = False
            f.ListBox6.Items.Clear()
            ' With the list emptied, turning the announcer on again posts nothing.
            f.CheckBox1.Checked = True
            Assert.Equal(posted, bot.Chat().Length)
        End Using
    End Sub

    <Fact>
    Public Sub RecorderLogsEachNewLineOnce()
        Using bot As New Bot()
            Dim f = bot.Form
            f.CheckBox5.Checked = True
            bot.Tick("Ann: hi")
            ' A tick with no new room line adds nothing, so each line is logged once.
            bot.Tick()
            bot.Tick("*** Bob has joined the room.")
            Assert.Equal({"Ann: hi", "*** Bob has joined the room."}, f.ListBox10.Items.Cast(Of String)())
        End Using
    End Sub

    <Fact>
    Public Sub ResponderAnswersAWholeKeyword()
        Using bot As New Bot()
            Dim f = bot.Form
            f.ListBox7.Items.AddRange({"bye", "hello"})
            f.ListBox8.Items.AddRange({"See you!", "Hi there!"})
            f.CheckBox2.Checked = True
            Assert.Equal({"Bot: Hi there!"}, bot.Tick("Ann: HELLO"))
            ' A keyword must match the whole text, ignoring case; "hello all" gets no reply.
            Assert.Empty(bot.Tick("Ann: hello all"))
        End Using
    End Sub

    <Fact>
    Public Sub SwearBotWarnsFirstThenBouncesOrRedDots()
        Using bot As New Bot()
            Dim f = bot.Form
            f.ListBox9.Items.Add("darn")
            f.TextBox17.Text = "sn% mind your words"
            f.CheckBox6.Checked = True
            ' With CheckBox13 off, a first offence is acted on at once, red-dotting by default;
            ' the match ignores case inside the text.
            Assert.Equal({"*** Bob was red-dotted by Bot.", "Bot: Redot For Swearing"}, bot.Tick("Bob: oh DARN it"))
            f.CheckBox13.Checked = True
            f.RadioButton1.Checked = True
            ' With CheckBox13 on, the first offence gets TextBox17's warning, and a repeat by the
            ' same nick, in any case, gets the action chosen by RadioButton1.
            Assert.Equal({"Bot: Ann mind your words"}, bot.Tick("Ann: darn"))
            Assert.Equal({"*** Ann was bounced from the room by Bot.", "Bot: Bounce For Swearing"}, bot.Tick("ann: darn again"))
            ' Ann has already been bounced, so acting on her again finds no nick.
            Assert.Equal({"Bot: Nick Not Found!"}, bot.Tick("ann: darn"))
            Assert.Empty(bot.Tick("Bob: fine"))
        End Using
    End Sub

    <Fact>
    Public Sub ScrollerPostsTheNextEntryEveryTextBox23Ticks()
        Using bot As New Bot()
            Dim f = bot.Form
            f.TextBox33.Text = "first"
            f.TextBox34.Text = "second"
            f.CheckBox24.Checked = True
            f.CheckBox25.Checked = True
            f.TextBox23.Text = "2"
            f.CheckBox36.Checked = True
            ' TextBox23 set to 2 posts every second tick, cycling through the checked entries.
            Assert.Empty(bot.Tick())
            Assert.Equal({"Bot: first"}, bot.Tick())
            bot.Tick()
            Assert.Equal({"Bot: second"}, bot.Tick())
            bot.Tick()
            Assert.Equal({"Bot: first"}, bot.Tick())
            f.CheckBox24.Checked = False
            f.CheckBox25.Checked = False
            f.CheckBox36.Checked = False
            ' After unchecking every entry, re-enabling CheckBox36 leaves nothing to post.
            f.CheckBox36.Checked = True
            bot.Tick()
            Assert.Empty(bot.Tick())
        End Using
    End Sub

    ''' <summary>Saves a question set through the trivia editor: question, answer and hint in threes.</summary>
    Friend Shared Sub SaveSet(ByVal bot As Bot, ByVal name As String, ByVal ParamArray qah() As String)
        Dim f = bot.Form
        ' The lists are cleared first so the set holds only the given triples. qah's length must
        ' be a multiple of three, or qah(i + 2) runs past the end of the array.
        f.ListBox19.Items.Clear()
        f.ListBox20.Items.Clear()
        f.ListBox21.Items.Clear()
        For i As Integer = 0 To qah.Length - 1 Step 3
            f.TextBox26.Text = qah(i)
            f.TextBox27.Text = qah(i + 1)
            f.TextBox28.Text = qah(i + 2)
            bot.Click(f.Button58)
        Next
        f.TextBox31.Text = name
        bot.Click(f.Button60)
    End Sub

    <Fact>
    Public Sub TriviaScoresAnswersEndsTheGameAndStartsTheNext()
        Using bot As New Bot()
            Dim f = bot.Form
            ' Set "one" has two questions and set "two" has one; the empty hint is saved as
            ' "none".
            SaveSet(bot, "one", "Q1", "a1", "h1", "Q2", "a2", "")
            SaveSet(bot, "two", "T1", "t1", "")
            f.ListBox5.Items.Add("Ann")
            f.TextBox32.Text = "sn% has pt%"
            f.TextBox29.Text = "us% wins with pt%"
            f.TextBox30.Text = "us% has pt% points"
            f.CheckBox15.Checked = True
            f.ListBox24.SelectedIndex = 0
            bot.DoubleClick(f.ListBox24)
            Assert.Equal({"Bot: Q1"}, bot.Chat())
            ' Commands ignore case; a correct answer scores a point and posts the next question.
            Assert.Equal({"Bot: The Hint is: h1"}, bot.Tick("Bob: HINT!"))
            Assert.Equal({"Bot: Q1"}, bot.Tick("Bob: question!"))
            Assert.Equal({"Bot: Bob has 1", "Bot: Q2"}, bot.Tick("Bob: A1"))
            Assert.Equal({"Bot: The Hint is: none"}, bot.Tick("Bob: hint!"))
            ' The last correct answer ends the game, names the winner and, by default, restarts
            ' the same set; scores carry over, as Ann's later total shows.
            Assert.Equal({"Bot: Bob has 2", "Bot: Game Over", "Bot: Bob wins with 2", "Bot: New Game: one Questions.", "Bot: Q1"}, bot.Tick("Bob: a2"))
            Assert.Equal({"Bot: Ann has 1", "Bot: Q2"}, bot.Tick("Ann: a1"))
            Assert.Equal({"Bot: Bob is on top with 2 points."}, bot.Tick("Ann: top!"))
            Assert.Equal({"Bot: Ann has 1 points"}, bot.Tick("Bob: points! Ann"))
            f.RadioButton4.Checked = True
            f.CheckBox16.Checked = True
            ' RadioButton4 moves on to the next set and CheckBox16 clears the scores after the
            ' winner is named; with Ann and Bob both on 2, Bob is the winner named.
            Assert.Equal({"Bot: Ann has 2", "Bot: Game Over", "Bot: Bob wins with 2", "Bot: New Game: two Questions.", "Bot: T1"}, bot.Tick("Ann: a2"))
            Assert.Equal(0, f.ListBox22.Items.Count)
            ' After the last set the next game wraps back to "one".
            Assert.Equal({"Bot: Cy has 1", "Bot: Game Over", "Bot: Cy wins with 1", "Bot: New Game: one Questions.", "Bot: Q1"}, bot.Tick("Cy: t1"))
            File.Delete(Path.Combine(Bot.FilesDir, "twoa.txt"))
            f.ListBox24.SelectedIndex = 1
            Dim lines = bot.Chat().Length
            ' With the answers file of set "two" deleted, starting it raises a message box and
            ' posts nothing.
            Assert.NotNull(bot.Answer("OK", Sub() bot.DoubleClick(f.ListBox24)))
            Assert.Equal(lines, bot.Chat().Length)
            ' Only admins can turn trivia off or on; while it is off, trivia commands get no
            ' reply.
            Assert.Equal({"Bot: Trivia was turn off by Ann"}, bot.Tick("Ann: trivia off"))
            Assert.Empty(bot.Tick("Bob: hint!"))
            Assert.Empty(bot.Tick("Bob: trivia on"))
            Assert.Equal({"Bot: Trivia was turn on by Ann"}, bot.Tick("Ann: trivia on"))
            ' Turning trivia on again leaves RadioButton3 checked in place of the RadioButton4
            ' chosen earlier.
            Assert.True(f.RadioButton3.Checked)
        End Using
    End Sub
End Class
