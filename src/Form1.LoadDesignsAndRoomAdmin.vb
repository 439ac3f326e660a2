Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each list and text that the program saves under Files is read back into the control it is
    ''' saved from; a file that isn't there is passed over.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Items are appended and the lists are never cleared here, so this relies on running once
        ' at load. Each file name must match the one its save handler writes: greetdesigns.txt
        ' from Button6, designs.txt from SaveDesignNames, music.txt from Button68 and Button71.
        LoadList("admins.txt", ListBox5)
        LoadList("anouncer.txt", ListBox6)
        LoadList("word.txt", ListBox7)
        LoadList("response.txt", ListBox8)
        LoadList("swear.txt", ListBox9)
        LoadList("autobounce.txt", ListBox15)
        LoadList("autoredot.txt", ListBox16)
        LoadList("greetdesigns.txt", ListBox2)
        LoadList("wb.txt", ListBox18)
        LoadList("questions.txt", ListBox24)
        LoadList("music.txt", ListBox26)
        LoadList("songs.txt", ListBox3)
        LoadList("songsurl.txt", ListBox4)
        LoadList("designs.txt", ListBox12)
        ' trivia.txt supplies up to three lines and scroller.txt up to seven. With fewer lines in
        ' the file, the remaining boxes keep their designer text.
        LoadLines("trivia.txt", TextBox29, TextBox30, TextBox32)
        LoadLines("scroller.txt", TextBox24, TextBox33, TextBox34, TextBox35, TextBox36, TextBox37, TextBox38)
        LoadLines("listlink.txt", TextBox41)
        LoadLines("nowplaying.txt", TextBox5)
        LoadLines("warning.txt", TextBox17)
    End Sub

    Private Sub LoadList(ByVal fileName As String, ByVal list As ListBox)
        ' The path is built from the application folder rather than the working directory. A
        ' missing file leaves the list exactly as it was.
        If Not IO.File.Exists(My.Application.Info.DirectoryPath & "\Files\" & fileName) Then Exit Sub
        Dim reader As New IO.StreamReader(My.Application.Info.DirectoryPath & "\Files\" & fileName)
        ' Peek is -1 only at end of stream, so blank lines inside the file become empty items.
        Do While reader.Peek() > -1
            list.Items.Add(reader.ReadLine())
        Loop
        reader.Close()
        reader.Dispose()
    End Sub

    ''' <summary>
    ''' The file's lines go into the boxes in order, as Button48 and Button61 write them.
    ''' </summary>
    Private Sub LoadLines(ByVal fileName As String, ByVal ParamArray boxes() As TextBox)
        If Not IO.File.Exists(My.Application.Info.DirectoryPath & "\Files\" & fileName) Then Exit Sub
        Dim reader As New IO.StreamReader(My.Application.Info.DirectoryPath & "\Files\" & fileName)
        For Each box As TextBox In boxes
            ' Lines beyond the number of boxes are ignored. A box reached after the file runs out
            ' is left unchanged.
            If reader.Peek() > -1 Then box.Text = reader.ReadLine()
        Next
        reader.Close()
        reader.Dispose()
    End Sub

#Region "Text and Greeter"
    Private Sub btnChatSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChatSend.Click
        SendChat()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ChatRTB1.Clear()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' The text is added even when empty or already listed. Then greetdesigns.txt is
        ' overwritten from the whole list, so the file follows ListBox2's order.
        ListBox2.Items.Add(TextBox3.Text)
        Dim saveWriter As New IO.StreamWriter(My.Application.Info.DirectoryPath & "\Files\greetdesigns.txt")
        For Each line In ListBox2.Items
            saveWriter.WriteLine(line.ToString)
        Next
        saveWriter.Close()
        saveWriter.Dispose()
    End Sub
#End Region

#Region "Designs"
    ''' <summary>
    ''' A design named N is kept in Files\Nd.txt, and designs.txt lists the names.
    ''' </summary>
    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        ' Only an empty name is refused. A name such as "intro" writes Files\introd.txt, and
        ' saving a name that already exists overwrites that file.
        If TextBox16.Text = "" Then
            MsgBox("Please add a name in the textbox next to the Save button")
        Else
            Dim dWriter As New IO.StreamWriter(My.Application.Info.DirectoryPath & "\Files\" & TextBox16.Text & "d.txt")
            dWriter.Write(TextBox14.Text)
            dWriter.Close()
            dWriter.Dispose()
            ' The name is added even when already present, so re-saving a design lists it twice.
            ListBox12.Items.Add(TextBox16.Text)
            SaveDesignNames()
        End If
    End Sub

    Private Sub SaveDesignNames()
        ' designs.txt is rewritten in full from ListBox12, one name per line, and Form1_Load reads
        ' it back into the same list.
        Dim saveWriter As New IO.StreamWriter(My.Application.Info.DirectoryPath & "\Files\designs.txt")
        For Each line In ListBox12.Items
            saveWriter.WriteLine(line.ToString)
        Next
        saveWriter.Close()
        saveWriter.Dispose()
    End Sub

    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        ' The file comes from the selected name in ListBox12. If that file is absent, TextBox14
        ' keeps its current text.
        If IO.File.Exists(My.Application.Info.DirectoryPath & "\Files\" & ListBox12.Text & "d.txt") Then
            Dim reader As New IO.StreamReader(My.Application.Info.DirectoryPath & "\Files\" & ListBox12.Text & "d.txt")
            ' ReadToEnd keeps the line breaks, so a multi-line design comes back intact, unlike
            ' the one-line-per-box reading in LoadLines.
            TextBox14.Text = reader.ReadToEnd()
            reader.Close()
            reader.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Drops the chosen name from designs.txt; its file stays on disk, as Button62 does for trivia.
    ''' </summary>
    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        If ListBox12.SelectedIndex <> -1 Then
            ' With nothing selected nothing is removed, but designs.txt is still rewritten from
            ' the list.
            ListBox12.Items.RemoveAt(ListBox12.SelectedIndex)
        End If
        SaveDesignNames()
    End Sub

    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        ' The design replaces anything already typed in ChatRTB1, so an unsent draft there is lost
        ' before SendChat runs.
        ChatRTB1.Text = TextBox14.Text
        SendChat()
    End Sub

    Private Sub ListBox12_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox12.SelectedIndexChanged
        ' Selecting a design always loads it into TextBox14. With CheckBox7 checked it is also
        ' posted at once. The index test skips posting when the selection has been cleared, for
        ' example after Button42 removes the selected item.
        Button43_Click(sender, e)
        If CheckBox7.Checked = True And ListBox12.SelectedIndex <> -1 Then
            Button40_Click(sender, e)
        End If
    End Sub
#End Region

#Region "Room admin"
    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        ' Each room-admin button differs only in the command id it passes to RoomCommand. That id
        ' is sent to the room window whose caption contains the selected room name.
        RoomCommand(RoomCmdEnableJoin)
    End Sub

    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        RoomCommand(RoomCmdLockMic)
    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        RoomCommand(RoomCmdUnlockMic)
    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        RoomCommand(RoomCmdRemoveAllHands)
    End Sub

    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        RoomCommand(RoomCmdRemoveAllMics)
    End Sub

    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        RoomCommand(RoomCmdGiveMicsToAll)
    End Sub

    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        RoomCommand(RoomCmdAdminConsole)
    End Sub
#End Region

#Region "Saved texts"
    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        ' Write replaces the earlier contents. LoadLines reads only the first line back, so text
        ' with line breaks returns as its first line at the next start.
        Dim writer As New IO.StreamWriter(My.Application.Info.DirectoryPath & "\Files\nowplaying.txt")
        writer.Write(TextBox5.Text)
        ' Close flushes the buffered text to disk. Without it the file could be left empty.
        writer.Close()
    End Sub

    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        ' The same save-and-reload rule as nowplaying.txt applies: only the first line of
        ' warning.txt is restored into TextBox17 at load.
        Dim writer As New IO.StreamWriter(My.Application.Info.DirectoryPath & "\Files\warning.txt")
        writer.Write(TextBox17.Text)
        writer.Close()
    End Sub

    Private Sub CheckBox9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox9.CheckedChanged

    End Sub

    Private Sub TextBox18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox18.TextChanged

    End Sub

    Private Sub req_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles req.TextChanged

    End Sub
#End Region

End Class
