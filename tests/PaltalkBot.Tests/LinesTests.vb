''' <summary>
''' Ticks the bot with one room line and checks how that line is split into read-back text boxes:
''' the line without its time stamp, the poster's nick, the posted text, and a joining nick. Read
''' returns those four boxes in that order, so each assertion covers all of them at once. The
''' command test reads six argument boxes the same way after each tick.
''' </summary>
Public Class LinesTests

    Private Shared Function Read(ByVal bot As Bot, ByVal line As String) As String()
        bot.Tick(line)
        Dim f = bot.Form
        Return {f.tbLastLineNoTimeStamp.Text, f.tbNic.Text, f.TextBox2.Text, f.TextBox4.Text}
    End Function

    <Fact>
    Public Sub PostsGiveNickAndTextWithOrWithoutTimeStamp()
        Using bot As New Bot()
            ' Nothing or an empty line clears all four boxes. A line with no colon fills only the
            ' first box, and a "*** " system line is not read as a post even when it has a colon.
            Assert.Equal({"", "", "", ""}, Read(bot, Nothing))
            ' The time stamp is dropped and only the first ": " splits the nick from the text, so
            ' "Ann: hi: all" gives "Ann" and "hi: all".
            Assert.Equal({"Ann: hi: all", "Ann", "hi: all", ""}, Read(bot, "[10:42:07] Ann: hi: all"))
            Assert.Equal({"Bob: ", "Bob", "", ""}, Read(bot, "Bob: "))
            ' A leading bracket that is not a time stamp stays part of the nick.
            Assert.Equal({"[Bob]: hi", "[Bob]", "hi", ""}, Read(bot, "[Bob]: hi"))
            Assert.Equal({"", "", "", ""}, Read(bot, ""))
            Assert.Equal({"no colon here", "", "", ""}, Read(bot, "no colon here"))
            Assert.Equal({"*** Ann: was bounced", "", "", ""}, Read(bot, "*** Ann: was bounced"))
        End Using
    End Sub

    <Fact>
    Public Sub JoinLinesGiveTheJoiningNick()
        Using bot As New Bot()
            Assert.Equal("Ann", Read(bot, "*** Ann has joined the room.")(3))
            Assert.Equal("Big Bob", Read(bot, "[9:01:02 PM] *** Big Bob has joined the room.")(3))
            ' A join counts only when "***" starts the line after any time stamp; a join line with
            ' no nick gives an empty box.
            Assert.Equal("", Read(bot, "Ann: *** Cy has joined the room.")(3))
            Assert.Equal("", Read(bot, "*** has joined the room.")(3))
        End Using
    End Sub

    <Fact>
    Public Sub CommandReadersGiveTheirArgumentOnly()
        Using bot As New Bot()
            Dim f = bot.Form
            Dim boxes As Func(Of String()) = Function() {f.findsong.Text, f.req.Text, f.bounce.Text, f.redot.Text, f.lastseen.Text, f.userpoints.Text}
            bot.Tick("[10:00:00] Ann: find! love song")
            Assert.Equal({"love song", "", "", "", "", ""}, boxes())
            bot.Tick("Ann: req! 12")
            Assert.Equal({"", "12", "", "", "", ""}, boxes())
            ' req! accepts only non-negative whole numbers; "twelve" and "-1" leave the box empty.
            bot.Tick("Ann: req! twelve")
            Assert.Equal("", f.req.Text)
            bot.Tick("Ann: req! -1")
            Assert.Equal("", f.req.Text)
            bot.Tick("Ann: BC! Zed")
            Assert.Equal({"", "", "Zed", "", "", ""}, boxes())
            bot.Tick("Ann: rd! Zed")
            Assert.Equal("Zed", f.redot.Text)
            bot.Tick("Ann: seen! Cy")
            Assert.Equal("Cy", f.lastseen.Text)
            bot.Tick("Ann: points! Cy")
            Assert.Equal("Cy", f.userpoints.Text)
            ' A missing argument, a missing space after "!", a command not at the start of the
            ' text, or a system line must each leave all six boxes empty.
            For Each notCommand In {"Ann: find!", "Ann: seen!Cy", "Ann: I said seen! Cy", "*** seen! Cy has joined the room."}
                bot.Tick(notCommand)
                Assert.Equal({"", "", "", "", "", ""}, boxes())
            Next
        End Using
    End Sub
End Class
