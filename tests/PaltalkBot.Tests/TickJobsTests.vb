''' <summary>The bot's jobs on each tick of Timer1, driven by lines posted in the room.</summary>
Public Class TickJobsTests

    <Fact>
    Public Sub AutoBounceAndAutoRedDotActOnJoiningListedNicks()
        Using bot As New Bot("Bot Ann Bob Cy")
            Dim f = bot.Form
            f.ListBox15.Items.AddRange({"bob", "Zed"})
            f.ListBox16.Items.Add("Cy")
            f.CheckBox11.Checked = True
            f.CheckBox12.Checked = True
            Assert.Equal({"*** Bob was bounced from the room by Bot.", "Bot: Bob was AutoRBounce."}, bot.Tick("*** Bob has joined the room."))
            Assert.Equal({"*** Cy was red-dotted by Bot.", "Bot: Cy was AutoRedoted."}, bot.Tick("[10:00:00] *** Cy has joined the room."))
            Assert.Equal({"Bot: Nick Not Found!"}, bot.Tick("*** Zed has joined the room."))
            Assert.Empty(bot.Tick("*** Ann has joined the room."))
        End Using
    End Sub

    <Fact>
    Public Sub GreeterGreetsWhispersAndWelcomesBackKnownNicks()
        Using bot As New Bot()
            Dim f = bot.Form
            f.CheckBox4.Checked = True
            Assert.Equal({"Bot: Welcome Ann to Lobby!"}, bot.Tick("*** Ann has joined the room."))
            f.CheckBox23.Checked = True
            Assert.Equal({"Bot: /w Bob: Welcome Bob to Lobby!"}, bot.Tick("*** Bob has joined the room."))
            f.CheckBox23.Checked = False
            f.CheckBox8.Checked = True
            f.CheckBox14.Checked = True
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
            Assert.Equal({"Ann", "Bob"}, f.ListBox13.Items.Cast(Of String)())
            Assert.Equal(2, f.ListBox14.Items.Count)
            Dim seen = bot.Tick("Cy: seen! ann")
            Assert.Equal({"Bot: User: ann was last seen on " & f.ListBox14.Items(0)}, seen)
            Assert.StartsWith("Bot: User: ann was last seen on " & Date.Now.ToLongDateString & " at ", seen(0))
            Assert.Equal({"Bot: User: Zed hasn't been in this room."}, bot.Tick("Cy: seen! Zed"))
        End Using
    End Sub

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
            player.Ctlcontrols.stop()
            Assert.Equal({"Bot: Now: c"}, bot.Tick())
            Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, player.playState)
            player.Ctlcontrols.stop()
            Assert.Equal({"Bot: Now: a"}, bot.Tick())
            bot.Tick("Ann: pause")
            Assert.Equal(WMPLib.WMPPlayState.wmppsPaused, player.playState)
            bot.Tick("Bob: play")
            Assert.Equal(WMPLib.WMPPlayState.wmppsPaused, player.playState)
            bot.Tick("Ann: play")
            Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, player.playState)
            Assert.Equal({"Bot: Now: b"}, bot.Tick("Ann: next"))
            Assert.Equal({"Bot: Now: a"}, bot.Tick("Ann: last"))
            bot.Tick("Ann: next")
            Assert.Equal({"Bot: Now: a"}, bot.Tick("Ann: stop"))
            Assert.Equal("/m/a.mp3", player.URL)
        End Using
    End Sub

    <Fact>
    Public Sub MusicAnswersListNameAndFind()
        Using bot = MusicBot()
            Dim f = bot.Form
            f.ListBox3.SelectedIndex = 2
            Assert.Equal({"Bot: No Music List Url at This Moment."}, bot.Tick("Bob: list!"))
            f.TextBox41.Text = "http://localhost/songs"
            f.CheckBox39.Checked = True
            Assert.Equal({"Bot: Music List Url: http://localhost/songs"}, bot.Tick("Bob: list!"))
            Assert.Equal({"Bot: Now: c"}, bot.Tick("Bob: name"))
            Assert.Equal({"Bot: Songs Found: 1: a 3: c"}, bot.Tick("Bob: find! A"))
            Assert.Equal({"Bot: Songs Found: 2: b"}, bot.Tick("Bob: find! b.mp"))
        End Using
    End Sub

    <Fact>
    Public Sub MusicRequestsFollowReqOnAndAdminReqOnly()
        Using bot = MusicBot()
            Dim f = bot.Form
            Assert.Equal({"Bot: Request option is not on at this moment."}, bot.Tick("Bob: req! 2"))
            f.CheckBox9.Checked = True
            Assert.Equal({"Bot: Now: b", "Bot: Request accepted."}, bot.Tick("Bob: req! 2"))
            Assert.Equal({"Bot: No Song under that number!"}, bot.Tick("Bob: req! 4"))
            f.CheckBox10.Checked = True
            Assert.Equal({"Bot: Request are only aloud by Admins Right now."}, bot.Tick("Bob: req! 3"))
            Assert.Equal({"Bot: Now: c", "Bot: Request accepted."}, bot.Tick("ann: req! 3"))
            Assert.Equal({"Bot: No Song under that number!"}, bot.Tick("Ann: req! 4"))
        End Using
    End Sub
End Class
