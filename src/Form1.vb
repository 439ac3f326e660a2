' Runs a chat bot from one timer tick. Each tick reads one line through the handle from
' ReadTxtHnd, using the line count that SendMessage returns, and parses that line into text boxes
' for nick, message, join and command fields. A fixed chain of blocks then reads those boxes:
' moderation, greetings, last-seen tracking, music control, announcements, recording, replies, a
' word filter, trivia and a scroller. Replies go out by filling BotMsgC or ChatRTB1 and calling
' SendChatM or SendChat. Several blocks end the handler with Exit Sub, so every block after them
' is skipped on that tick. Paired list boxes stay aligned by index, such as a nick in one list and
' its time or score in the other.
Imports System.IO
Imports System
Imports System.Runtime.InteropServices
Imports WMPLib

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each Timer1 interval is one polling step, so the counters below (AnsAdd, scrollertimer)
    ''' count ticks, not seconds.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' The same handle is used for the line count and for the read, so both calls act on the
        ' same control.
        Dim TxtHnd As IntPtr = ReadTxtHnd()
        ' EM_GETLINECOUNT asks the edit control behind the handle how many lines it holds; the
        ' count only picks which line to read.
        Dim lCount As Integer = SendMessage(TxtHnd, EM_GETLINECOUNT, 0, 0)
        tbLastLine.Text = ReadLine(TxtHnd, lCount - 2)

        ' Each parser gets the same raw line and fills its own box; the blocks below treat an
        ' empty box as nothing to act on.
        tbLastLineNoTimeStamp.Text = StripTime(tbLastLine.Text)

        tbNic.Text = GetUserPosting(tbLastLine.Text)

        TextBox2.Text = GetUserPostingText(tbLastLine.Text)

        TextBox4.Text = GetUserJoinRoom(tbLastLine.Text)
        ' Any "*** " text is removed, so a value such as "*** Bob" becomes "Bob" before it is
        ' compared with the nick lists.
        TextBox4.Text = TextBox4.Text.Replace("*** ", "")

        findsong.Text = FindSongList(tbLastLine.Text)

        req.Text = ReqSongList(tbLastLine.Text)

        bounce.Text = bouncebc(tbLastLine.Text)

        redot.Text = redotrd(tbLastLine.Text)

        lastseen.Text = seen(tbLastLine.Text)

        userpoints.Text = points(tbLastLine.Text)


        ' Auto bounce on join: the joining nick is compared case-insensitively with each ListBox15
        ' entry, and AutoBounceKick runs only when HighlightNic returns True for that nick.
        If CheckBox11.Checked = True Then
            If TextBox4.Text = "" Then

            Else
                Dim I As String
                Dim x As String = LCase(TextBox4.Text)
                Dim Z As Long
                ' With an empty ListBox15 the range is 0 to -1, so the body never runs.
                For Z = 0 To ListBox15.Items.Count - 1
                    I = LCase(ListBox15.Items(Z))
                    If I = x Then
                        If HighlightNic(TextBox4.Text) = True Then
                            Call AutoBounceKick()
                            BotMsgC.Text = TextBox4.Text & " " & "was AutoRBounce."
                            Call SendChatM()
                            ' Clearing TextBox4 makes the autoredot, greeting and last-seen blocks
                            ' below see no join on this tick.
                            TextBox4.Text = ""
                        Else
                            BotMsgC.Text = "Nick Not Found!"
                            Call SendChatM()
                        End If
                    End If
                Next
            End If
        End If

        ' Same pattern as the bounce block, with ListBox16 as the nick list and AutoRedDotNic as
        ' the action.
        If CheckBox12.Checked = True Then
            If TextBox4.Text = "" Then

            Else
                Dim I As String
                Dim x As String = LCase(TextBox4.Text)
                Dim Z As Long
                For Z = 0 To ListBox16.Items.Count - 1
                    I = LCase(ListBox16.Items(Z))
                    If I = x Then
                        If HighlightNic(TextBox4.Text) = True Then
                            Call AutoRedDotNic()
                            BotMsgC.Text = TextBox4.Text & " " & "was AutoRedoted."
                            Call SendChatM()
                            TextBox4.Text = ""
                        Else
                            BotMsgC.Text = "Nick Not Found!"
                            Call SendChatM()
                        End If
                    End If
                Next
            End If

        End If

        ' Commanded bounce: bounce holds the target and tbNic the poster. The poster must be in
        ' ListBox5, compared in lower case, before anything happens to the target.
        If bounce.Text = "" Then

        Else
            Dim I As String
            Dim x As String = LCase(tbNic.Text)
            Dim Z As Long
            For Z = 0 To ListBox5.Items.Count - 1
                I = LCase(ListBox5.Items(Z))
                If I = x Then
                    ' HighlightNic is given the target, not the poster; when it returns False the
                    ' room is told "Nick Not Found!" instead.
                    If HighlightNic(bounce.Text) = True Then
                        Call AutoBounceKick()
                        BotMsgC.Text = bounce.Text & " " & "was bounce by" & " " & tbNic.Text
                        Call SendChatM()
                        redot.Text = ""
                    Else
                        BotMsgC.Text = "Nick Not Found!"
                        Call SendChatM()
                    End If
                End If
            Next
        End If

        ' Redot uses the same ListBox5 gate on the poster; redot is cleared after a successful
        ' action.
        If redot.Text = "" Then

        Else
            Dim I As String
            Dim x As String = LCase(tbNic.Text)
            Dim Z As Long
            For Z = 0 To ListBox5.Items.Count - 1
                I = LCase(ListBox5.Items(Z))
                If I = x Then
                    If HighlightNic(redot.Text) = True Then
                        Call AutoRedDotNic()
                        BotMsgC.Text = redot.Text & " " & "was Redoted by" & " " & tbNic.Text
                        Call SendChatM()
                        redot.Text = ""
                    Else
                        BotMsgC.Text = "Nick Not Found!"
                        Call SendChatM()
                    End If
                End If
            Next
        End If


        ' Join greeting. With CheckBox14 on, a nick already in ListBox13 gets the ListBox18
        ' template and any other nick gets ListBox2; with CheckBox14 off every nick gets ListBox2.
        If CheckBox4.Checked = True Then

            If TextBox4.Text = "" Then

            Else
                If CheckBox14.Checked = True Then
                    If TextBox4.Text > Nothing Then
                        Dim NumNic As Integer
                        ' NumNic starts at 0 and the loop stops at the count, so each ListBox13
                        ' entry is checked once, compared in upper case.
                        Do Until NumNic = ListBox13.Items.Count
                            If TextBox4.Text.ToUpper = ListBox13.Items(NumNic).ToUpper Then

                                If CheckBox23.Checked = True Then
                                    ' sn% becomes the nick and rm% the room name; CheckBox23 adds
                                    ' a whisper prefix. For nick "Bob", template "Hi sn% in rm%"
                                    ' and room "Lobby", the line is "/w Bob: Hi Bob in Lobby".
                                    ChatRTB1.Text = "/w " & TextBox4.Text & ": " & ListBox18.Text.Replace("sn%", TextBox4.Text)
                                    ChatRTB1.Text = ChatRTB1.Text.Replace("rm%", CtrlRoomSelector1.RoomName)
                                    Call SendChat()
                                Else
                                    ChatRTB1.Text = ListBox18.Text.Replace("sn%", TextBox4.Text)
                                    ChatRTB1.Text = ChatRTB1.Text.Replace("rm%", CtrlRoomSelector1.RoomName)
                                    Call SendChat()
                                End If
                                ' Ending the handler here skips every later block on this tick,
                                ' including last-seen updates, music commands and the announcement
                                ' counter.
                                Exit Sub

                            End If
                            NumNic = NumNic + 1
                        Loop

                        ' Reached only when no ListBox13 entry matched the joining nick.
                        If CheckBox23.Checked = True Then

                            ChatRTB1.Text = "/w " & TextBox4.Text & ": " & ListBox2.Text.Replace("sn%", TextBox4.Text)
                            ChatRTB1.Text = ChatRTB1.Text.Replace("rm%", CtrlRoomSelector1.RoomName)
                            Call SendChat()
                        Else
                            ChatRTB1.Text = ListBox2.Text.Replace("sn%", TextBox4.Text)
                            ChatRTB1.Text = ChatRTB1.Text.Replace("rm%", CtrlRoomSelector1.RoomName)
                            Call SendChat()
                        End If
                    End If
                Else
                    If CheckBox23.Checked = True Then
                        ChatRTB1.Text = "/w " & TextBox4.Text & ": " & ListBox2.Text.Replace("sn%", TextBox4.Text)
                        ChatRTB1.Text = ChatRTB1.Text.Replace("rm%", CtrlRoomSelector1.RoomName)
                        Call SendChat()
                    Else
                        ChatRTB1.Text = ListBox2.Text.Replace("sn%", TextBox4.Text)
                        ChatRTB1.Text = ChatRTB1.Text.Replace("rm%", CtrlRoomSelector1.RoomName)
                        Call SendChat()
                    End If
                End If
            End If
        End If


        ' Last-seen tracking: a known nick has its ListBox14 time replaced, and an unknown one is
        ' appended to both lists in the same step, so their indices stay paired.
        If CheckBox8.Checked = True Then

            If TextBox4.Text = "" Then

            Else
                If TextBox4.Text > Nothing Then
                    Dim I As Integer
                    Do Until I = ListBox13.Items.Count
                        If TextBox4.Text.ToUpper = ListBox13.Items(I).ToUpper Then
                            Dim x As String = LCase(TextBox4.Text)
                            Dim Z As Long
                            For Z = 0 To ListBox13.Items.Count - 1
                                Dim q As String = LCase(ListBox13.Items(Z))
                                If q = x Then
                                    ' Setting ListBox13.Text selects the entry with that text, and
                                    ' copying its index to ListBox14 selects the paired time.
                                    ListBox13.Text = x
                                    ListBox14.SelectedIndex = ListBox13.SelectedIndex
                                    Dim timeIndex As Integer = ListBox14.SelectedIndex
                                    ListBox14.Items.RemoveAt(timeIndex)
                                    ' ListBox13 holds nicks and ListBox14 their last-seen times at
                                    ' the same index. Removing and inserting at timeIndex replaces
                                    ' the time without shifting that pairing.
                                    ListBox14.Items.Insert(timeIndex, Date.Now.ToLongDateString & " " & "at" & " " & TimeOfDay)
                                End If
                            Next
                            ' The tick ends after a known nick is updated, so a last-seen query on
                            ' the same tick is not answered.
                            Exit Sub
                        End If
                        I = I + 1
                    Loop
                    ListBox13.Items.Add(TextBox4.Text)
                    ' The stored text is the long date, then " at ", then the time of day, and it
                    ' is added at the same index as the nick above.
                    ListBox14.Items.Add(Date.Now.ToLongDateString & " " & "at" & " " & TimeOfDay)
                End If
            End If

            ' A last-seen query is answered from the pair at the same index; a nick missing from
            ' ListBox13 gets the "hasn't been in this room." reply.
            If lastseen.Text = "" Then

            Else
                If lastseen.Text > Nothing Then
                    Dim v As Integer
                    Do Until v = ListBox13.Items.Count
                        If lastseen.Text.ToUpper = ListBox13.Items(v).ToUpper Then
                            ListBox13.Text = lastseen.Text
                            ListBox14.SelectedIndex = ListBox13.SelectedIndex
                            BotMsgC.Text = "User:" & " " & lastseen.Text & " was last seen on" & " " & ListBox14.Text
                            Call SendChatM()
                            Exit Sub
                        End If
                        v = v + 1
                    Loop
                    BotMsgC.Text = "User:" & " " & lastseen.Text & " " & "hasn't been in this room."
                    Call SendChatM()
                End If
            End If
        End If

        If CheckBox4.Checked = True Then
            TextBox4.Text = ""
        End If


        ' Music control: ListBox3 is the playlist, and its selected index is copied into ListBox4
        ' on every tick. Commands below compare the whole message in TextBox2.
        If CheckBox3.Checked = True Then

            ListBox4.SelectedIndex = ListBox3.SelectedIndex
            ' Once playback has stopped, the playlist moves on: from the last entry it wraps to
            ' index 0, otherwise NextTrack is called. An exception empties the player URL.
            If AxWindowsMediaPlayer1.playState = WMPLib.WMPPlayState.wmppsStopped Then
                Try
                    If ListBox3.SelectedIndex = ListBox3.Items.Count - 1 Then
                        ListBox3.SelectedIndex = 0
                    Else
                        Call NextTrack()
                    End If
                Catch ex As Exception
                    AxWindowsMediaPlayer1.URL = ""
                End Try
            End If


            ' play, stop, pause, next and last each act only for posters in ListBox5. Label7
            ' records "Pause" or "Play", and play acts only while it reads "Pause".
            If TextBox2.Text = "play" Then
                Dim I As String
                Dim x As String = LCase(tbNic.Text)
                Dim Z As Long
                For Z = 0 To ListBox5.Items.Count - 1
                    I = LCase(ListBox5.Items(Z))
                    If I = x Then
                        If Label7.Text = "Pause" Then
                            Call PlaySong()
                            Label7.Text = "Play"
                        End If

                    End If
                Next
            End If

            If TextBox2.Text = "stop" Then
                Dim I As String
                Dim x As String = LCase(tbNic.Text)
                Dim Z As Long
                For Z = 0 To ListBox5.Items.Count - 1
                    I = LCase(ListBox5.Items(Z))
                    If I = x Then
                        ' The stop command calls the Button14 click handler directly.
                        Button14_Click(Button14, EventArgs.Empty)
                    End If
                Next
            End If

            If TextBox2.Text = "pause" Then
                Dim I As String
                Dim x As String = LCase(tbNic.Text)
                Dim Z As Long
                For Z = 0 To ListBox5.Items.Count - 1
                    I = LCase(ListBox5.Items(Z))
                    If I = x Then
                        AxWindowsMediaPlayer1.Ctlcontrols.pause()
                        Label7.Text = "Pause"
                    End If
                Next
            End If

            If TextBox2.Text = "next" Then
                Dim I As String
                Dim x As String = LCase(tbNic.Text)
                Dim Z As Long
                For Z = 0 To ListBox5.Items.Count - 1
                    I = LCase(ListBox5.Items(Z))
                    If I = x Then
                        Call NextTrack()
                    End If
                Next
            End If

            If TextBox2.Text = "last" Then
                Dim I As String
                Dim x As String = LCase(tbNic.Text)
                Dim Z As Long
                For Z = 0 To ListBox5.Items.Count - 1
                    I = LCase(ListBox5.Items(Z))
                    If I = x Then
                        Call PreviousTrack()
                    End If
                Next
            End If

            ' list! and name answer anyone; list! gives TextBox41 only while CheckBox39 is
            ' checked.
            If TextBox2.Text = "list!" Then
                If CheckBox39.Checked = True Then
                    BotMsgC.Text = "Music List Url: " & TextBox41.Text
                    Call SendChatM()
                Else
                    BotMsgC.Text = "No Music List Url at This Moment."
                    Call SendChatM()
                End If
            End If

            If TextBox2.Text = "name" Then
                ' sg% in the TextBox5 template becomes Label8's text, then the extensions are
                ' removed: "Now: sg%" with "Tune.mp3" sends "Now: Tune". String.Replace is
                ' case-sensitive, so ".MP3" stays.
                ChatRTB1.Text = TextBox5.Text.Replace("sg%", Label8.Text)
                ChatRTB1.Text = ChatRTB1.Text.Replace(".mp3", "")
                ChatRTB1.Text = ChatRTB1.Text.Replace(".wmv", "")
                ChatRTB1.Text = ChatRTB1.Text.Replace(".wma", "")
                Call SendChat()
            End If

            ' Search: each playlist entry that contains findsong, ignoring case, is added with its
            ' 1-based number. With entries "a.mp3" and "bee.mp3", searching "b" sends "Songs
            ' Found: 2: bee".
            If findsong.Text = "" Then

            Else
                Dim I As String
                Dim Z As Integer
                songsfound.Text = ""
                For Z = 0 To ListBox3.Items.Count - 1
                    I = ListBox3.Items(Z)
                    ' InStr returns the 1-based position or 0, and 0 counts as False.
                    If InStr(I.ToLower, findsong.Text.ToLower) Then

                        songsfound.Text = songsfound.Text & " " & Z + 1 & ":" & " " & I
                    End If
                Next
                ChatRTB1.Text = "Songs Found:" & songsfound.Text
                ChatRTB1.Text = ChatRTB1.Text.Replace(".mp3", "")
                ChatRTB1.Text = ChatRTB1.Text.Replace(".wmv", "")
                ChatRTB1.Text = ChatRTB1.Text.Replace(".wma", "")
                Call SendChat()
            End If


            ' Song request: CheckBox9 turns requests on, and CheckBox10 limits them to nicks in
            ' ListBox5; anyone else gets a refusal and req is cleared.
            If req.Text = "" Then

            Else
                If CheckBox9.Checked = True Then
                    If CheckBox10.Checked = True Then
                        If tbNic.Text > Nothing Then
                            Dim s As Integer
                            Do Until s = ListBox5.Items.Count
                                If tbNic.Text.ToUpper = ListBox5.Items(s).ToUpper Then
                                    ' Requests arrive 1-based, so "5" becomes index 4. Numbers at
                                    ' or past the playlist count, and 0, are refused.
                                    req.Text = CInt(req.Text) - 1
                                    If Val(req.Text) >= ListBox3.Items.Count Or Val(req.Text) < 0 Then
                                        BotMsgC.Text = "No Song under that number!"
                                        Call SendChatM()
                                    Else
                                        ListBox3.SelectedIndex = req.Text
                                        BotMsgC.Text = "Request accepted."
                                        Call SendChatM()
                                        req.Text = ""
                                    End If
                                    Exit Sub
                                End If
                                s = s + 1
                            Loop
                            BotMsgC.Text = "Request are only aloud by Admins Right now."
                            Call SendChatM()
                            req.Text = ""
                        End If
                    Else
                        ' Open mode does the same 1-based to 0-based step: with 5 songs, "6"
                        ' becomes 5, which is not below the count, so it is refused.
                        req.Text = CInt(req.Text) - 1
                        If Val(req.Text) >= ListBox3.Items.Count Or Val(req.Text) < 0 Then
                            BotMsgC.Text = "No Song under that number!"
                            Call SendChatM()
                        Else
                            ListBox3.SelectedIndex = req.Text
                            BotMsgC.Text = "Request accepted."
                            Call SendChatM()
                            req.Text = ""
                        End If

                    End If
                Else
                    BotMsgC.Text = "Request option is not on at this moment."
                    Call SendChatM()
                    req.Text = ""
                End If
            End If


        End If


        ' AnsAdd counts ticks as text, and the announcement is sent when it reaches AnsDelay, a
        ' number above 0, while ListBox6 holds an entry. With AnsDelay "30", one message goes out
        ' every 30 ticks. RadioButton5 repeats the selected message; otherwise the list rotates and
        ' wraps to the first entry.
        If CheckBox1.Checked = True Then
            AnsAdd.Text = CInt(AnsAdd.Text) + 1
            If Val(AnsDelay.Text) > 0 And CInt(AnsAdd.Text) >= Val(AnsDelay.Text) And ListBox6.Items.Count > 0 Then
                If RadioButton5.Checked = True Then
                    ChatRTB1.Text = ""
                    ChatRTB1.Text = ListBox6.Text
                    Call SendChat()
                    AnsAdd.Text = "0"
                Else
                    If ListBox6.SelectedIndex = ListBox6.Items.Count - 1 Then
                        ListBox6.SelectedIndex = 0
                    Else
                        ListBox6.SelectedIndex = ListBox6.SelectedIndex + 1
                    End If
                    ChatRTB1.Text = ""
                    ChatRTB1.Text = ListBox6.Text
                    Call SendChat()
                    AnsAdd.Text = "0"
                End If
            End If
        End If

        ' The timer rereads the same line until a new one arrives, so recordcheck holds the last
        ' stored line and a repeat is not added again. The newest entry is then selected.
        If CheckBox5.Checked = True Then
            If recordcheck.Text = tbLastLine.Text Then
            Else
                ListBox10.Items.Add(tbLastLine.Text)
                recordcheck.Text = tbLastLine.Text
                ListBox10.SelectedIndex = ListBox10.Items.Count - 1
            End If
        End If

        ' Auto reply: a message equal to a ListBox7 trigger, ignoring case, sends the ListBox8
        ' reply at the same index. A trigger listed twice sends twice.
        If CheckBox2.Checked = True Then
            Dim I As String
            Dim tx As String = LCase(TextBox2.Text)
            Dim Z As Long
            For Z = 0 To ListBox7.Items.Count - 1
                I = LCase(ListBox7.Items(Z))
                If I = tx Then
                    ListBox7.Text = tx
                    ListBox8.SelectedIndex = ListBox7.SelectedIndex
                    ChatRTB1.Text = ListBox8.Text
                    Call SendChat()
                End If
            Next
        End If


        ' Word filter: each ListBox9 entry found anywhere in the message, ignoring case, calls
        ' swearbotD once, so two listed words in one message mean two calls.
        If CheckBox6.Checked = True Then
            Dim I As Integer
            Dim V As String
            For I = 0 To ListBox9.Items.Count - 1
                V = ListBox9.Items(I)
                If InStr(TextBox2.Text.ToLower, V.ToLower) Then
                    Call swearbotD()
                End If
            Next
        End If

        ' Trivia: ListBox19, 20 and 21 hold questions, answers and hints on one shared selected
        ' index, and ListBox22 and ListBox23 hold players and scores. A message equal to the
        ' current answer, ignoring case, scores for its poster.
        If CheckBox15.Checked = True Then
            If LCase(TextBox2.Text) = LCase(ListBox20.Text) Then
                If tbNic.Text > Nothing Then
                    ' A new player who answers the last question is added with 0 points, so that
                    ' the loop below scores the answer and ends the game.
                    If ListBox19.SelectedIndex = ListBox19.Items.Count - 1 And ListBox22.FindStringExact(tbNic.Text) = -1 Then
                        ListBox22.Items.Add(tbNic.Text)
                        ListBox23.Items.Add("0")
                    End If
                    Dim M As Integer
                    Do Until M = ListBox22.Items.Count
                        ' A known player's score is read into adding, raised by one and written
                        ' back, so "2" becomes "3".
                        If tbNic.Text.ToUpper = ListBox22.Items(M).ToUpper Then
                            ListBox22.Text = tbNic.Text
                            ListBox23.SelectedIndex = ListBox22.SelectedIndex
                            adding.Text = ListBox23.Text
                            adding.Text = CInt(adding.Text) + 1
                            Dim scoreIndex As Integer = ListBox23.SelectedIndex

                            ' RemoveAt followed by Insert at scoreIndex replaces the score while
                            ' keeping it paired with its player.
                            ListBox23.Items.RemoveAt(scoreIndex)
                            ListBox23.Items.Insert(scoreIndex, adding.Text)


                            ListBox22.Text = tbNic.Text
                            ListBox23.SelectedIndex = ListBox22.SelectedIndex
                            ChatRTB1.Text = TextBox32.Text.Replace("sn%", tbNic.Text)
                            ChatRTB1.Text = ChatRTB1.Text.Replace("pt%", ListBox23.Text)
                            Call SendChat()

                            ' The last question ends the game; otherwise the three question lists
                            ' advance together and the next question is posted.
                            If ListBox19.SelectedIndex = ListBox19.Items.Count - 1 Then

                                ChatRTB1.Text = "Game Over"
                                Call SendChat()

                                ' The highest score wins. Setting ListBox23.Text selects the first
                                ' entry with that text, so a tie names the player listed first:
                                ' with scores 3, 5, 5, the player at index 1 is named.
                                Dim hghst As Integer = 0
                                Dim score As Integer

                                ' For Each converts each stored score string to Integer as it
                                ' reads it.
                                For Each score In ListBox23.Items
                                    If score > hghst Then
                                        hghst = score
                                    End If
                                Next

                                ListBox23.Text = hghst.ToString
                                ListBox22.SelectedIndex = ListBox23.SelectedIndex

                                ChatRTB1.Text = TextBox29.Text.Replace("us%", ListBox22.Text)
                                ChatRTB1.Text = ChatRTB1.Text.Replace("pt%", hghst.ToString)
                                Call SendChat()

                                ' CheckBox16 clears the scoreboard between games; left unchecked,
                                ' scores carry into the next game.
                                If CheckBox16.Checked = True Then
                                    ListBox22.Items.Clear()
                                    ListBox23.Items.Clear()
                                End If

                                ' RadioButton3 replays the same set from its first question.
                                ' RadioButton4 moves to the next ListBox24 set, wrapping from the
                                ' last to the first, and reloads the three lists from files.
                                If RadioButton3.Checked = True Then
                                    ChatRTB1.Text = "New Game: " & ListBox24.Text & " Questions."
                                    Call SendChat()

                                    ListBox19.SelectedIndex = 0
                                    ListBox20.SelectedIndex = 0
                                    ListBox21.SelectedIndex = 0
                                ElseIf RadioButton4.Checked = True Then

                                    If ListBox24.SelectedIndex = ListBox24.Items.Count - 1 Then

                                        ListBox24.SelectedIndex = 0
                                        ChatRTB1.Text = "New Game: " & ListBox24.Text & " Questions."
                                        Call SendChat()

                                        ListBox19.Items.Clear()
                                        ListBox20.Items.Clear()
                                        ListBox21.Items.Clear()

                                        ' A set named N is read from Files\Nq.txt, Na.txt and
                                        ' Nh.txt in the program's folder, one entry per line. Line
                                        ' k of each file must belong to the same question. A
                                        ' missing file shows a message and the set isn't started.
                                        If Not System.IO.File.Exists(My.Application.Info.DirectoryPath & "\Files\" & ListBox24.Text & "q.txt") Then
                                            MessageBox.Show("File Not Found")
                                        Else

                                            Dim readerq As New System.IO.StreamReader(My.Application.Info.DirectoryPath & "\Files\" & ListBox24.Text & "q.txt")

                                            Do While readerq.Peek() > -1

                                                ListBox19.Items.Add(readerq.ReadLine())

                                            Loop

                                            readerq.Close()
                                            readerq.Dispose()
                                        End If

                                        If Not System.IO.File.Exists(My.Application.Info.DirectoryPath & "\Files\" & ListBox24.Text & "a.txt") Then
                                            MessageBox.Show("File Not Found")
                                        Else

                                            Dim readera As New System.IO.StreamReader(My.Application.Info.DirectoryPath & "\Files\" & ListBox24.Text & "a.txt")

                                            Do While readera.Peek() > -1

                                                ListBox20.Items.Add(readera.ReadLine())

                                            Loop

                                            readera.Close()
                                            readera.Dispose()
                                        End If

                                        If Not System.IO.File.Exists(My.Application.Info.DirectoryPath & "\Files\" & ListBox24.Text & "h.txt") Then
                                            MessageBox.Show("File Not Found")
                                        Else

                                            Dim readerh As New System.IO.StreamReader(My.Application.Info.DirectoryPath & "\Files\" & ListBox24.Text & "h.txt")

                                            Do While readerh.Peek() > -1

                                                ListBox21.Items.Add(readerh.ReadLine())

                                            Loop

                                            readerh.Close()
                                            readerh.Dispose()
                                        End If

                                        ' If any list is empty after loading, the handler ends
                                        ' here with no question selected or posted.
                                        If ListBox19.Items.Count = 0 Or ListBox20.Items.Count = 0 Or ListBox21.Items.Count = 0 Then Exit Sub
                                        ListBox19.SelectedIndex = 0
                                        ListBox20.SelectedIndex = 0
                                        ListBox21.SelectedIndex = 0

                                    Else
                                        ListBox24.SelectedIndex = ListBox24.SelectedIndex + 1

                                        ListBox19.Items.Clear()
                                        ListBox20.Items.Clear()
                                        ListBox21.Items.Clear()

                                        If Not System.IO.File.Exists(My.Application.Info.DirectoryPath & "\Files\" & ListBox24.Text & "q.txt") Then
                                            MessageBox.Show("File Not Found")
                                        Else

                                            Dim readerq As New System.IO.StreamReader(My.Application.Info.DirectoryPath & "\Files\" & ListBox24.Text & "q.txt")

                                            Do While readerq.Peek() > -1

                                                ListBox19.Items.Add(readerq.ReadLine())

                                            Loop

                                            readerq.Close()
                                            readerq.Dispose()
                                        End If

                                        If Not System.IO.File.Exists(My.Application.Info.DirectoryPath & "\Files\" & ListBox24.Text & "a.txt") Then
                                            MessageBox.Show("File Not Found")
                                        Else

                                            Dim readera As New System.IO.StreamReader(My.Application.Info.DirectoryPath & "\Files\" & ListBox24.Text & "a.txt")

                                            Do While readera.Peek() > -1

                                                ListBox20.Items.Add(readera.ReadLine())

                                            Loop

                                            readera.Close()
                                            readera.Dispose()
                                        End If

                                        If Not System.IO.File.Exists(My.Application.Info.DirectoryPath & "\Files\" & ListBox24.Text & "h.txt") Then
                                            MessageBox.Show("File Not Found")
                                        Else

                                            Dim readerh As New System.IO.StreamReader(My.Application.Info.DirectoryPath & "\Files\" & ListBox24.Text & "h.txt")

                                            Do While readerh.Peek() > -1

                                                ListBox21.Items.Add(readerh.ReadLine())

                                            Loop

                                            readerh.Close()
                                            readerh.Dispose()
                                        End If

                                        ' In this branch the new-game message is sent after
                                        ' loading; in the wrapping branch it is sent before.
                                        ChatRTB1.Text = "New Game: " & ListBox24.Text & " Questions."
                                        Call SendChat()

                                        If ListBox19.Items.Count = 0 Or ListBox20.Items.Count = 0 Or ListBox21.Items.Count = 0 Then Exit Sub
                                        ListBox19.SelectedIndex = 0
                                        ListBox20.SelectedIndex = 0
                                        ListBox21.SelectedIndex = 0

                                    End If
                                End If

                            Else
                                If ListBox19.SelectedIndex < ListBox19.Items.Count - 1 Then
                                    ListBox19.SelectedIndex = ListBox19.SelectedIndex + 1
                                    ListBox20.SelectedIndex = ListBox20.SelectedIndex + 1
                                    ListBox21.SelectedIndex = ListBox21.SelectedIndex + 1
                                End If
                            End If
                            ' On every path through this block, the currently selected question is
                            ' posted, whether it is the next one or the start of a new set, and
                            ' then the tick ends.
                            ChatRTB1.Text = ListBox19.Text
                            Call SendChat()
                            Exit Sub
                        End If
                        M = M + 1
                    Loop
                    ' The first correct answer from a new player, before the last question, adds
                    ' them with 1 point.
                    ListBox22.Items.Add(tbNic.Text)
                    ListBox23.Items.Add("1")

                    ListBox22.Text = tbNic.Text
                    ListBox23.SelectedIndex = ListBox22.SelectedIndex
                    ChatRTB1.Text = TextBox32.Text.Replace("sn%", tbNic.Text)
                    ChatRTB1.Text = ChatRTB1.Text.Replace("pt%", ListBox23.Text)
                    Call SendChat()

                    ' All three lists advance together, so question, answer and hint stay at one
                    ' index.
                    If ListBox19.SelectedIndex < ListBox19.Items.Count - 1 Then
                        ListBox19.SelectedIndex = ListBox19.SelectedIndex + 1
                        ListBox20.SelectedIndex = ListBox20.SelectedIndex + 1
                        ListBox21.SelectedIndex = ListBox21.SelectedIndex + 1
                    End If

                    ChatRTB1.Text = ListBox19.Text
                    Call SendChat()

                End If
            End If
            ' trivia off is checked only while trivia is on and needs the poster in ListBox5;
            ' trivia on sits outside this block so it can turn trivia back on.
            If TextBox2.Text = "trivia off" Then
                Dim I As String
                Dim x As String = LCase(tbNic.Text)
                Dim Z As Long
                For Z = 0 To ListBox5.Items.Count - 1
                    I = LCase(ListBox5.Items(Z))
                    If I = x Then
                        CheckBox15.Checked = False
                        BotMsgC.Text = "Trivia was turn off by" & " " & tbNic.Text
                        Call SendChatM()
                    End If
                Next
            End If

            ' hint! and question! repeat the current hint or question to anyone who asks.
            If LCase(TextBox2.Text) = LCase("hint!") Then
                ChatRTB1.Text = "The Hint is: " & ListBox21.Text
                Call SendChat()
            End If


            If LCase(TextBox2.Text) = LCase("question!") Then
                ChatRTB1.Text = ListBox19.Text
                Call SendChat()
            End If

            ' Uses the same highest-score selection as game over, so a tie names the first listed
            ' player; with no players, hghst stays 0.
            If LCase(TextBox2.Text) = LCase("top!") Then

                Dim hghst As Integer = 0
                Dim score As Integer
                For Each score In ListBox23.Items
                    If score > hghst Then
                        hghst = score
                    End If
                Next

                ListBox23.Text = hghst.ToString
                ListBox22.SelectedIndex = ListBox23.SelectedIndex
                ChatRTB1.Text = ListBox22.Text & " is on top with " & ListBox23.Text & " points."
                Call SendChat()
            End If

            ' Points query: the named player is selected, the paired score is taken by index, and
            ' both fill us% and pt% in the TextBox30 template.
            If userpoints.Text = "" Then

            Else
                ListBox22.Text = userpoints.Text
                ListBox23.SelectedIndex = ListBox22.SelectedIndex
                ChatRTB1.Text = TextBox30.Text.Replace("us%", userpoints.Text)
                ChatRTB1.Text = ChatRTB1.Text.Replace("pt%", ListBox23.Text)
                Call SendChat()
                userpoints.Text = ""
            End If

        End If


        ' trivia on also needs the poster in ListBox5, and it selects RadioButton3, so finished
        ' games replay the same set.
        If TextBox2.Text = "trivia on" Then
            Dim I As String
            Dim x As String = LCase(tbNic.Text)
            Dim Z As Long
            For Z = 0 To ListBox5.Items.Count - 1
                I = LCase(ListBox5.Items(Z))
                If I = x Then
                    CheckBox15.Checked = True
                    RadioButton3.Checked = True
                    BotMsgC.Text = "Trivia was turn on by" & " " & tbNic.Text
                    Call SendChatM()
                End If
            Next
        End If


        ' Works like the announcement timer but always rotates. Every TextBox23 ticks, the next
        ' ListBox25 entry is sent, wrapping after the last; an empty ListBox25 sends nothing.
        If CheckBox36.Checked = True Then
            scrollertimer.Text = CInt(scrollertimer.Text) + 1
            If Val(TextBox23.Text) > 0 And CInt(scrollertimer.Text) >= Val(TextBox23.Text) And ListBox25.Items.Count > 0 Then
                If ListBox25.SelectedIndex = ListBox25.Items.Count - 1 Then
                    ListBox25.SelectedIndex = 0
                Else
                    ListBox25.SelectedIndex = ListBox25.SelectedIndex + 1
                End If
                ChatRTB1.Text = ""
                ChatRTB1.Text = ListBox25.Text
                Call SendChat()
                scrollertimer.Text = "0"
            End If
        End If

    End Sub


End Class
