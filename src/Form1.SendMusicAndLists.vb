Imports System.Threading
Imports System.IO
Imports System.Drawing.Color
Imports System.Runtime.InteropServices
Imports System.Net.Sockets
Imports PalRoomSelector


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ChatRTB1 As System.Windows.Forms.RichTextBox
    Friend WithEvents tbNic As System.Windows.Forms.TextBox
    Friend WithEvents CtrlRoomSelector1 As PalRoomSelector.ctrlRoomSelector
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Play As System.Windows.Forms.Button
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label

    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Add As System.Windows.Forms.Button
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents ListBox8 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox7 As System.Windows.Forms.ListBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents ListBox6 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox9 As System.Windows.Forms.ListBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents ListBox10 As System.Windows.Forms.ListBox

#Region "VARIABLES"
#Region "CONSTS"
    Private Const WM_SETTEXT As Integer = &HC
    Private Const WM_KEYDOWN As Integer = &H100
    Private Const WM_KEYUP As Integer = &H101
    Private Const VK_Return As Integer = &HD
    Private Const WM_COMMAND As Integer = &H111
    Private Const EM_GETLINECOUNT As Integer = &HBA
    Private Const EM_GETLINE As Integer = &HC4
    Private Const LB_SETCURSEL As Integer = &H186
    Private Const LB_FINDSTRINGEXACT As Integer = &H1A2
    Private Const LB_ERR As Integer = -1
    Private Const ChatRoomClass As String = "ChatRoomWindow"
    Private Const SplitterClass As String = "SplitterPane"
    Private Const SplitterIndex As Integer = 1
    Private Const ChatTextClass As String = "RichEditBox"
    Private Const ReadTextIndex As Integer = 1
    Private Const SendTextIndex As Integer = 2
    Private Const UserListClass As String = "UserListBox"
    Private Const UserListIndex As Integer = 1
    Private Const StringBufferLength As Integer = 255
    ' The room window's menu commands, sent as WM_COMMAND.
    Private Const RoomCmdBounce As Integer = 40001
    Private Const RoomCmdRedDot As Integer = 40002
    Private Const RoomCmdEnableJoin As Integer = 40003
    Private Const RoomCmdLockMic As Integer = 40004
    Private Const RoomCmdUnlockMic As Integer = 40005
    Private Const RoomCmdRemoveAllHands As Integer = 40006
    Private Const RoomCmdRemoveAllMics As Integer = 40007
    Private Const RoomCmdGiveMicsToAll As Integer = 40008
    Private Const RoomCmdAdminConsole As Integer = 40009
#End Region
#End Region

#Region "TIMERBOT"

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        Timer1.Enabled = True
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Timer1.Enabled = False
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged

    End Sub

#End Region

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged

    End Sub

    Private Sub AxWindowsMediaPlayer1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AxWindowsMediaPlayer1.Enter

    End Sub

    Private Sub TabPage4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage4.Click

    End Sub


    ''' <summary>
    ''' Both handles are looked up again on every send, so a room window that was reopened is still
    ''' found. The room window is matched by class plus the selected room name as a partial caption,
    ''' then the child at SplitterIndex, then the text box at SendTextIndex.
    ''' </summary>
    Private Function SendTxtHnd() As IntPtr
        Dim SplitterHnd As IntPtr = SubFormHndByClassNameWithMWClassWithPartialMWCaption(ChatRoomClass, CtrlRoomSelector1.RoomName, SplitterClass, SplitterIndex)
        Return SubFormHndByClassNameWithMWHnd(SplitterHnd, ChatTextClass, SendTextIndex)
    End Function

    ''' <summary>
    ''' The order matters: WM_SETTEXT puts the RTF into the room's entry box first, then a Return
    ''' key down and key up imitates pressing Enter to post it. Sending Return before the text would
    ''' post an empty or stale line.
    ''' </summary>
    Private Sub SendPalTxt(ByVal EBHnd As IntPtr, ByVal RTF As String)
        SendMessage(EBHnd, WM_SETTEXT, 0, RTF)
        SendMessage(EBHnd, WM_KEYDOWN, VK_Return, 0)
        SendMessage(EBHnd, WM_KEYUP, VK_Return, 0)
    End Sub

    ''' <summary>
    ''' The RichTextBox's Rtf is posted, so any formatting set on ChatRTB1 goes with the text. Focus
    ''' is handed back to ChatRTB1 afterwards.
    ''' </summary>
    Private Sub SendChat()
        SendPalTxt(SendTxtHnd, ChatRTB1.Rtf)
        ChatRTB1.Focus()
    End Sub

    ''' <summary>
    ''' Bot status messages go through BotMsgC, so ChatRTB1 keeps whatever the user is typing.
    ''' </summary>
    Private Sub SendChatM()
        SendPalTxt(SendTxtHnd, BotMsgC.Rtf)
    End Sub

    ''' <summary>
    ''' The comparison is exact and case-sensitive, and the first occurrence of each entry is kept.
    ''' The inner loop runs backwards so RemoveAt never shifts an item that has not been checked
    ''' yet.
    ''' </summary>
    Private Sub RemoveDuplicate()
        Dim x As Int16
        Dim n As Int16
        For n = 0 To ListBox5.Items.Count - 2
            For x = ListBox5.Items.Count - 1 To n + 1 Step -1
                If ListBox5.Items.Item(n).ToString = ListBox5.Items.Item(x).ToString Then
                    ListBox5.Items.RemoveAt(x)
                End If
            Next x
        Next n
    End Sub

#Region "Media Player"

    ''' <summary>
    ''' Label7 holds the player state as text. Only "Pause", set by Button15, lets this resume
    ''' playback.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        If Label7.Text = "Pause" Then
            PlaySong()
            Label7.Text = "Play"
        End If

    End Sub

    ''' <summary>
    ''' ListBox3 (display names) and ListBox4 (full paths) are parallel lists. They are appended in
    ''' the same order, so index i in one always names the same song in the other.
    ''' </summary>
    Private Sub Play_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Play.Click
        Dim opf As New OpenFileDialog()

        Dim fname As String
        Dim sname As String
        Try
            opf.Title = "Open Music"
            opf.FileName = ""
            opf.Multiselect = True
            opf.Filter = "Media Files (*.*mp3 *.3gp,*.act,*.acc,*.amr,*.au,*.act,*.dvf,*.flac,*.gsm,*.mp4,*.mmf,*.wav,*.wma,*.3g2,*.aaf,*.amx,*.anim,*.*avi,*.dat)|*.*mp3;*.3gp;*.act;*.acc;*.amr;*.au;*.act;*.dvf;*.flac;*.gsm;*.mp4;*.mmf;*.wav;*.wma;*.3g2;*.aaf;*.amx;*.anim;*.*avi;*.dat|All Files|*.*"

            If opf.ShowDialog() = Windows.Forms.DialogResult.OK Then

                For Each fname In opf.FileNames
                    ListBox4.Items.Add(fname)

                Next
                For Each sname In opf.SafeFileNames
                    ListBox3.Items.Add(sname)

                Next


            End If
        Catch ex As Exception



        End Try
        ' FileName stays empty when the dialog is cancelled, so nothing more is done.
        If opf.FileName = "" Then Exit Sub
        ListBox4.SelectedIndex += 1
    End Sub

    ''' <summary>
    ''' Entries are removed from both parallel lists at the same index, walking backwards so earlier
    ''' indexes stay valid. Int16 limits this loop to 32767 entries.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim x As Int16

        Dim newwriter As System.IO.StreamWriter


        For x = ListBox3.Items.Count - 1 To 0 Step -1
            If ListBox3.GetSelected(x) Then
                ListBox4.Items.RemoveAt(x)
                ListBox3.Items.RemoveAt(x)
            End If
        Next x


        ' songs.txt and songsurl.txt are rewritten in full in list order, so line i of one file
        ' pairs with line i of the other.
        newwriter = New IO.StreamWriter(My.Application.Info.DirectoryPath & "\Files\" & "songs.txt")
        Dim obja As Object

        For Each obja In ListBox3.Items
            newwriter.WriteLine(obja.ToString())
        Next

        newwriter.Close()

        newwriter.Dispose()
        newwriter = New IO.StreamWriter(My.Application.Info.DirectoryPath & "\Files\" & "songsurl.txt")

        Dim obj As Object
        For Each obj In ListBox4.Items
            newwriter.WriteLine(obj.ToString())
        Next

        newwriter.Close()

        newwriter.Dispose()

    End Sub

    ''' <summary>
    ''' Every selection change also posts an announcement, so NextTrack, PreviousTrack and Button14
    ''' all announce too. "sg%" in the TextBox5 template becomes the song name, and common
    ''' extensions are stripped. For example, "Now playing sg%" with "song.mp3" gives "Now playing
    ''' song".
    ''' </summary>
    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.SelectedIndexChanged
        ListBox4.SelectedIndex = ListBox3.SelectedIndex
        AxWindowsMediaPlayer1.URL = ListBox4.SelectedItem

        Label8.Text = ListBox3.SelectedItem

        Label7.Text = "Play"

        ChatRTB1.Text = TextBox5.Text.Replace("sg%", Label8.Text)
        ChatRTB1.Text = ChatRTB1.Text.Replace(".mp3", "")
        ChatRTB1.Text = ChatRTB1.Text.Replace(".wmv", "")
        ChatRTB1.Text = ChatRTB1.Text.Replace(".wma", "")
        SendChat()
    End Sub

    ''' <summary>
    ''' Clearing the URL stops the current song. Selecting index 0 then loads and announces the
    ''' first song through ListBox3_SelectedIndexChanged, which is called directly when the first
    ''' song is already selected. An empty list only stops.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        AxWindowsMediaPlayer1.URL = ""
        If ListBox3.SelectedIndex = 0 Then ListBox3_SelectedIndexChanged(ListBox3, EventArgs.Empty)
        If ListBox3.Items.Count > 0 Then ListBox3.SelectedIndex = 0

    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        AxWindowsMediaPlayer1.Ctlcontrols.pause()
        Label7.Text = "Pause"

    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        PreviousTrack()

    End Sub
    ''' <summary>
    ''' Stepping past the last item throws when SelectedIndex is set. The Catch clears the URL, so
    ''' playback stops at the end of the list.
    ''' </summary>
    Private Sub NextTrack()
        Try

            Dim sName As Integer = ListBox3.SelectedIndex
            Dim fName As Integer = ListBox4.SelectedIndex

            ListBox3.SelectedIndex = sName + 1

            ListBox4.SelectedIndex = fName + 1
            PlaySong()

        Catch ex As Exception
            AxWindowsMediaPlayer1.URL = ""
        End Try

    End Sub


    Private Sub PreviousTrack()
        Try
            ListBox4.SelectedIndex = ListBox4.SelectedIndex - 1
            ListBox3.SelectedIndex = ListBox3.SelectedIndex - 1

            PlaySong()

        Catch ex As Exception
            AxWindowsMediaPlayer1.URL = ""
        End Try

    End Sub

    ''' <summary>
    ''' This keeps ListBox4's selection on the same index as ListBox3 before playing.
    ''' </summary>
    Private Sub PlaySong()
        ListBox4.SelectedIndex = ListBox3.SelectedIndex
        AxWindowsMediaPlayer1.Ctlcontrols.play()


    End Sub

    Private Sub Pause()
        If AxWindowsMediaPlayer1.playState = WMPLib.WMPPlayState.wmppsPlaying Then
            AxWindowsMediaPlayer1.Ctlcontrols.pause()
        Else
            AxWindowsMediaPlayer1.URL = ListBox4.SelectedItem
        End If
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        NextTrack()

    End Sub

#End Region


    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged

    End Sub

    ''' <summary>
    ''' The list wraps to the first song only when the player has stopped on the last one.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click

        If AxWindowsMediaPlayer1.playState = WMPLib.WMPPlayState.wmppsStopped Then
            If ListBox3.SelectedIndex = ListBox3.Items.Count - 1 And ListBox3.Items.Count > 0 Then
                ListBox3.SelectedIndex = 0
            End If
        End If

    End Sub

#Region "ListBox"

    ''' <summary>
    ''' An entry is added only if the text is non-empty and matches no existing entry, ignoring
    ''' case. A duplicate exits before saving. Otherwise admins.txt is rewritten from the whole
    ''' list, even when nothing was added.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        If TextBox8.Text > vbNullString Then
            Dim x As Integer
            Do Until x = ListBox5.Items.Count


                If TextBox8.Text.ToUpper = ListBox5.Items.Item(x).ToUpper Then
                    Exit Sub
                End If
                x += 1
            Loop
            ListBox5.Items.Add(TextBox8.Text)
        End If
        Dim newwriter As System.IO.StreamWriter

        newwriter = New IO.StreamWriter(My.Application.Info.DirectoryPath & "\Files\" & "admins.txt")
        Dim obj As Object
        For Each obj In ListBox5.Items
            newwriter.WriteLine(obj.ToString())
        Next

        newwriter.Close()

        newwriter.Dispose()
    End Sub

    ''' <summary>
    ''' admins.txt is rewritten even when no item was selected.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click

        If ListBox5.SelectedIndex <> -1 Then
            ListBox5.Items.RemoveAt(ListBox5.SelectedIndex)
        End If
        Dim newwriter As System.IO.StreamWriter

        newwriter = New IO.StreamWriter(My.Application.Info.DirectoryPath & "\Files\" & "admins.txt")
        Dim obj As Object
        For Each obj In ListBox5.Items
            newwriter.WriteLine(obj.ToString())
        Next

        newwriter.Close()

        newwriter.Dispose()
    End Sub

    ''' <summary>
    ''' This follows the same add rule as the admin list, saving to anouncer.txt.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        If TextBox9.Text > vbNullString Then
            Dim x As Integer
            Do Until x = ListBox6.Items.Count


                If TextBox9.Text.ToUpper = ListBox6.Items.Item(x).ToUpper Then
                    Exit Sub
                End If
                x += 1
            Loop
            ListBox6.Items.Add(TextBox9.Text)
        End If
        Dim newwriter As System.IO.StreamWriter

        newwriter = New IO.StreamWriter(My.Application.Info.DirectoryPath & "\Files\" & "anouncer.txt")
        Dim obj As Object
        For Each obj In ListBox6.Items
            newwriter.WriteLine(obj.ToString())
        Next

        newwriter.Close()

        newwriter.Dispose()
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        If ListBox6.SelectedIndex <> -1 Then
            ListBox6.Items.RemoveAt(ListBox6.SelectedIndex)
        End If
        Dim newwriter As System.IO.StreamWriter

        newwriter = New IO.StreamWriter(My.Application.Info.DirectoryPath & "\Files\" & "anouncer.txt")
        Dim obj As Object
        For Each obj In ListBox6.Items
            newwriter.WriteLine(obj.ToString())
        Next

        newwriter.Close()

        newwriter.Dispose()
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        TextBox9.Text = ""
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        TextBox10.Text = ""
        TextBox11.Text = ""

    End Sub

    ''' <summary>
    ''' ListBox7 (keywords) and ListBox8 (replies) are parallel lists, and word.txt and response.txt
    ''' stay line-aligned. A reply is added with its keyword even when TextBox11 is empty, so the
    ''' indexes never drift apart. The duplicate check looks only at the keyword.
    ''' </summary>
    Private Sub Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Add.Click
        If TextBox10.Text > vbNullString Then
            Dim x As Integer
            Do Until x = ListBox7.Items.Count


                If TextBox10.Text.ToUpper = ListBox7.Items.Item(x).ToUpper Then
                    Exit Sub
                End If
                x += 1
            Loop
            ListBox7.Items.Add(TextBox10.Text)
            ListBox8.Items.Add(TextBox11.Text)

        End If
        Dim newwriter As System.IO.StreamWriter

        newwriter = New IO.StreamWriter(My.Application.Info.DirectoryPath & "\Files\" & "word.txt")
        Dim obj As Object
        For Each obj In ListBox7.Items
            newwriter.WriteLine(obj.ToString())
        Next

        newwriter.Close()

        newwriter.Dispose()
        Dim newwriter2 As System.IO.StreamWriter
        newwriter2 = New IO.StreamWriter(My.Application.Info.DirectoryPath & "\Files\" & "response.txt")
        Dim obj1 As Object
        For Each obj1 In ListBox8.Items
            newwriter2.WriteLine(obj1.ToString())
        Next

        newwriter2.Close()

        newwriter2.Dispose()
    End Sub

    ''' <summary>
    ''' Both parallel lists lose the same index, walking backwards. The files are not rewritten
    ''' here.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click

        Dim x As Int16

        For x = ListBox7.Items.Count - 1 To 0 Step -1
            If ListBox7.GetSelected(x) Then
                ListBox8.Items.RemoveAt(x)
                ListBox7.Items.RemoveAt(x)
            End If
        Next x
    End Sub
#End Region

#Region "spam botcontrol"
    Private Sub AnsDelay_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnsDelay.TextChanged

    End Sub

    Private Sub AnsAdd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnsAdd.TextChanged

    End Sub
#End Region

#Region "botsettings"
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged

    End Sub

    Private Sub MenuStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    Private Sub boucenick_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
#End Region

#Region "Bounce_Redot_Button"
    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        AutoBounceKick()

    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        AutoRedDotNic()
    End Sub
#End Region

#Region "swearbot"

    ''' <summary>
    ''' This follows the same add rule as the admin list, saving to swear.txt.
    ''' </summary>
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        If TextBox12.Text > vbNullString Then
            Dim x As Integer
            Do Until x = ListBox9.Items.Count


                If TextBox12.Text.ToUpper = ListBox9.Items.Item(x).ToUpper Then
                    Exit Sub
                End If
                x += 1
            Loop
            ListBox9.Items.Add(TextBox12.Text)
        End If
        Dim newwriter As System.IO.StreamWriter

        newwriter = New IO.StreamWriter(My.Application.Info.DirectoryPath & "\Files\" & "swear.txt")
        Dim obj As Object

        For Each obj In ListBox9.Items

            newwriter.WriteLine(obj.ToString())
        Next

        newwriter.Close()

        newwriter.Dispose()
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        Dim SaveFileDialog1 As New SaveFileDialog()
        SaveFileDialog1.Filter = "Text files (*.txt)|*.txt"
        SaveFileDialog1.FilterIndex = 2

        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim sw As New StreamWriter(SaveFileDialog1.FileName)
            Dim Item As Object
            For Each Item In Me.ListBox10.Items
                sw.WriteLine(Me.ListBox10.GetItemText(Item))
            Next
            sw.Close()
        End If
    End Sub

    ''' <summary>
    ''' The list is cleared before the dialog opens, so cancelling leaves it empty.
    ''' </summary>
    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        ListBox10.Items.Clear()

        'Open the file dialog box
        Dim FD As New OpenFileDialog

        'Set the initial directory to "MyDocuments"
        FD.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments

        'Set the filter to only show text file
        FD.Filter = "Text files (*.txt)|*.txt"

        'This is a textstring that will contain our lines when reading
        'from the textfile
        Dim strFileContents As String

        Dim result As DialogResult
        result = FD.ShowDialog()

        If result = DialogResult.OK AndAlso FD.FileName <> String.Empty Then

            'Create a StreamReader that will read our file with contents
            'This will read the file that is defined as FD.Filename
            Using SR As New StreamReader(FD.FileName)

                'Read all contents and store it in our strFileContents string variable
                strFileContents = SR.ReadToEnd

                SR.Close()

            End Using

            'Now that we have read all the contents of the textfile
            'We will put the contents in our Listbox
            Dim sArray() As String = strFileContents.Split(New String() {vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)

            For i As Integer = 0 To sArray.GetUpperBound(0)
                ListBox10.Items.Add(sArray(i))
            Next
        End If

    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        If ListBox9.SelectedIndex <> -1 Then
            ListBox9.Items.RemoveAt(ListBox9.SelectedIndex)
        End If
        Dim newwriter As System.IO.StreamWriter

        newwriter = New IO.StreamWriter(My.Application.Info.DirectoryPath & "\Files\" & "swear.txt")
        Dim obj As Object

        For Each obj In ListBox9.Items

            newwriter.WriteLine(obj.ToString())
        Next

        newwriter.Close()

        newwriter.Dispose()
    End Sub

    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged

    End Sub
    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        TextBox12.Text = ""
    End Sub

    Private Sub tbLastLine_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbLastLine.TextChanged

    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        If ListBox10.SelectedIndex <> -1 Then
            ListBox10.Items.RemoveAt(ListBox10.SelectedIndex)
        End If
    End Sub

#End Region

    Private Sub recordcheck_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles recordcheck.TextChanged

    End Sub

    Private Sub btnAddNic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNic.Click

    End Sub
    ''' <summary>
    ''' With CheckBox13 checked, the first offence only sends the TextBox17 warning and records the
    ''' nick in ListBox11. A later offence by that nick, matched ignoring case, is punished. With it
    ''' unchecked, every offence is punished at once.
    ''' </summary>
    Private Sub swearbotD()

        If CheckBox13.Checked = True Then
            ' An empty nick in warn-first mode does nothing at all.
            If tbNic.Text > vbNullString Then
                Dim x As Integer
                Do Until x = ListBox11.Items.Count


                    If tbNic.Text.ToUpper = ListBox11.Items.Item(x).ToUpper Then
                        ' HighlightNic must find the nick in the room before a bounce or red dot
                        ' is attempted. If it fails, "Nick Not Found!" is posted through BotMsgC
                        ' instead.
                        If (HighlightNic(tbNic.Text)) Then
                            ' RadioButton1 picks bounce; otherwise the user is red-dotted.
                            If RadioButton1.Checked = True Then
                                AutoBounceKick()
                                ChatRTB1.Text = "Bounce For Swearing"
                                SendChat()
                            Else
                                AutoRedDotNic()
                                ChatRTB1.Text = "Redot For Swearing"
                                SendChat()
                            End If
                        Else
                            BotMsgC.Text = "Nick Not Found!"
                            SendChatM()
                        End If
                        Exit Sub
                    End If
                    x += 1
                Loop
                ' "sn%" becomes the nick. For example, "sn% watch your language" for Bob gives
                ' "Bob watch your language". The nick is recorded after the warning is sent.
                ChatRTB1.Text = TextBox17.Text.Replace("sn%", tbNic.Text)
                SendChat()
                ListBox11.Items.Add(tbNic.Text)
            End If
        Else
            If (HighlightNic(tbNic.Text)) Then
                If RadioButton1.Checked = True Then
                    AutoBounceKick()
                    ChatRTB1.Text = "Bounce For Swearing"
                    SendChat()
                Else
                    AutoRedDotNic()
                    ChatRTB1.Text = "Redot For Swearing"
                    SendChat()
                End If
            Else
                BotMsgC.Text = "Nick Not Found!"
                SendChatM()
            End If

        End If
    End Sub


End Class
