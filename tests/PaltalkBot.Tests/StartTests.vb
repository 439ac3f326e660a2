''' <summary>
''' Checks what a fresh Bot shows on start and the two forms reached from the menu: nine tabs, the
''' default greeting first in ListBox2, the room selector on Lobby, and About and Contact default
''' instances that must hide when their own button is clicked.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartOpensTheMainWindowWithItsSavedLists()
        Using bot As New Bot()
            Assert.Equal(9, bot.Form.Tab.TabPages.Count)
            Assert.Equal("Welcome sn% to rm%!", bot.Form.ListBox2.Items(0))
            Assert.Equal("Lobby", bot.Form.CtrlRoomSelector1.RoomName)
        End Using
    End Sub

    <Fact>
    Public Sub AboutAndContactOpenTheirFormsFromTheMenu()
        Using bot As New Bot()
            bot.Form.AboutToolStripMenuItem.PerformClick()
            Dim about = Paltalk_Bot.My.MyProject.Forms.AboutBox1
            Assert.True(about.Visible)
            ' The label must show the assembly's own version number.
            Assert.Equal("Version " & about.GetType().Assembly.GetName().Version.ToString(), about.LabelVersion.Text)
            about.OKButton.PerformClick()
            Assert.False(about.Visible)

            bot.Form.ContactToolStripMenuItem.PerformClick()
            Dim contact = Paltalk_Bot.My.MyProject.Forms.Dialog1
            Assert.Equal("Contact", contact.Text)
            Assert.True(contact.Visible)
            contact.Cancel_Button.PerformClick()
            Assert.False(contact.Visible)
        End Using
    End Sub
End Class
