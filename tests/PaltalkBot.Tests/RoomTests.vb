''' <summary>
''' Exercises the room side of the bot: starting and stopping Timer1, reading the room's last line,
''' posting from the rich text box, and the admin bounce and red-dot commands. bot.Say puts lines in
''' the room. bot.Tick, as used here, returns the chat lines a tick produced, and bot.Users gives
''' the nicks still present, so each command's effect is checked both in the chat and in the room.
''' </summary>
Public Class RoomTests

    <Fact>
    Public Sub StartReadsTheRoomsLastLineEachTickAndStopEnds()
        Using bot As New Bot()
            bot.Click(bot.Form.Button8)
            Assert.True(bot.Form.Timer1.Enabled)
            bot.Click(bot.Form.Button9)
            Assert.False(bot.Form.Timer1.Enabled)
            ' The tick reads the room even with Timer1 stopped, and it takes the last of the
            ' posted lines.
            bot.Say("*** Ann has joined the room.", "[10:42:07] Ann: hi all")
            bot.Tick()
            Assert.Equal("[10:42:07] Ann: hi all", bot.Form.tbLastLine.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PostingSendsTheRichTextAsPlainTextUnderTheBotsNick()
        Using bot As New Bot()
            bot.Form.ChatRTB1.Text = "Hello {all}" & vbLf & "second line"
            bot.Form.ChatRTB1.SelectAll()
            bot.Form.ChatRTB1.SelectionFont = New Drawing.Font(bot.Form.ChatRTB1.Font, Drawing.FontStyle.Bold)
            bot.Click(bot.Form.btnChatSend)
            ' Bold formatting and braces go out as plain text; the line feed splits the post into
            ' two chat lines, with only the first under the bot's nick.
            Assert.Equal({"Bot: Hello {all}", "second line"}, bot.Chat())
            bot.Click(bot.Form.Button5)
            Assert.Equal("", bot.Form.ChatRTB1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AdminCommandsFindTheNickOrSayItIsNotThere()
        Using bot As New Bot()
            ' The admin check ignores case, so the listed "ann" matches the poster "Ann"; the
            ' non-admin Bob gets no reply at all.
            bot.Form.ListBox5.Items.Add("ann")
            Assert.Equal({"*** Bob was bounced from the room by Bot.", "Bot: Bob was bounce by Ann"}, bot.Tick("Ann: bc! Bob"))
            Assert.Equal({"Bot", "Ann"}, bot.Users())
            Assert.Equal({"Bot: Nick Not Found!"}, bot.Tick("Ann: rd! Zed"))
            ' The nick lookup ignores case, but the reply repeats the nick as typed.
            Assert.Equal({"*** Ann was red-dotted by Bot.", "Bot: ANN was Redoted by Ann"}, bot.Tick("Ann: rd! ANN"))
            Assert.Empty(bot.Tick("Bob: bc! Ann"))
        End Using
    End Sub

    <Fact>
    Public Sub BounceAndRedDotButtonsActOnTheSelectedNick()
        Using bot As New Bot()
            bot.Form.ListBox5.Items.Add("Ann")
            bot.Tick("Ann: rd! Bob")
            ' The nick named by the last "rd!" command is the one Button28 and Button27 act on.
            bot.Click(bot.Form.Button28)
            Assert.Equal("*** Bob was red-dotted by Bot.", bot.Chat().Last())
            bot.Click(bot.Form.Button27)
            Assert.Equal("*** Bob was bounced from the room by Bot.", bot.Chat().Last())
            Assert.DoesNotContain("Bob", bot.Users())
        End Using
    End Sub
End Class
