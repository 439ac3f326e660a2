' Event handlers on the main form that keep several string lists in list boxes and mirror each
' list to a text file in the Files folder beside the executable. Every add or remove rewrites the
' whole file from the list box, so the list box is the copy that counts. Trivia sets are kept in
' three list boxes that stay index-aligned: ListBox19 holds questions, ListBox20 answers and
' ListBox21 hints. Each set is saved to three files named after the set, and the set names are
' listed in questions.txt. Double-clicking a set loads it and sends its first question through
' ChatRTB1 and SendChat. Other handlers save banner-style text lines, search and look up list
' entries, and let the user pick colours for picture boxes.
Imports System.IO
Imports AxWMPLib
Imports System.Net.NetworkInformation
Imports System.Drawing.Printing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds TextBox19's text to ListBox15 unless a case-insensitive match is already listed, then
    ''' saves the list. Comparing a String with Nothing treats Nothing as an empty string, so the
    ''' add runs only for non-empty text. A duplicate hits Exit Sub before the file is written.
    ''' Empty text skips the add but still rewrites the file. Example: with "Bob" listed, typing
    ''' "BOB" exits at once, while "Ann" is appended and the file then holds Bob and Ann.
    ''' </summary>
    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        Dim i As Int32
        If TextBox19.Text > Nothing Then
            Do Until i = ListBox15.Items.Count
                ' Items are Object, so ToUpper on them is resolved through late binding at run
                ' time.
                If TextBox19.Text.ToUpper = ListBox15.Items(i).ToUpper Then
                    Exit Sub
                End If
                i = i + 1
            Loop
            ListBox15.Items.Add(TextBox19.Text)
        End If
        ' A StreamWriter opened with only a path truncates the file, so autobounce.txt ends up as
        ' exactly the current items, one per line. If the Files folder does not exist, the
        ' constructor throws.
        Dim saveWriter As New StreamWriter(My.Application.Info.DirectoryPath & "\Files\autobounce.txt")
        For Each line In ListBox15.Items
            saveWriter.WriteLine(line.ToString)
        Next
        saveWriter.Close()
        saveWriter.Dispose()
    End Sub
    ''' <summary>
    ''' Same add-unless-duplicate-then-save pattern as Button50, using TextBox20, ListBox16 and
    ''' autoredot.txt.
    ''' </summary>
    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        Dim i As Int32
        If TextBox20.Text > Nothing Then
            Do Until i = ListBox16.Items.Count
                If TextBox20.Text.ToUpper = ListBox16.Items(i).ToUpper Then
                    Exit Sub
                End If
                i = i + 1
            Loop
            ListBox16.Items.Add(TextBox20.Text)
        End If
        Dim saveWriter As New StreamWriter(My.Application.Info.DirectoryPath & "\Files\autoredot.txt")
        For Each line In ListBox16.Items
            saveWriter.WriteLine(line.ToString)
        Next
        saveWriter.Close()
        saveWriter.Dispose()
    End Sub
    ''' <summary>
    ''' Removes the selected ListBox15 item and rewrites autobounce.txt. With no selection (index
    ''' -1) nothing is removed, but the file is still rewritten from the list.
    ''' </summary>
    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        If ListBox15.SelectedIndex <> -1 Then
            ListBox15.Items.RemoveAt(ListBox15.SelectedIndex)
        End If
        Dim saveWriter As New StreamWriter(My.Application.Info.DirectoryPath & "\Files\autobounce.txt")
        For Each line In ListBox15.Items
            saveWriter.WriteLine(line.ToString)
        Next
        saveWriter.Close()
        saveWriter.Dispose()
    End Sub
    ''' <summary>
    ''' Same remove-then-save pattern as Button52, using ListBox16 and autoredot.txt.
    ''' </summary>
    Private Sub Button53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button53.Click
        If ListBox16.SelectedIndex <> -1 Then
            ListBox16.Items.RemoveAt(ListBox16.SelectedIndex)
        End If
        Dim saveWriter As New StreamWriter(My.Application.Info.DirectoryPath & "\Files\autoredot.txt")
        For Each line In ListBox16.Items
            saveWriter.WriteLine(line.ToString)
        Next
        saveWriter.Close()
        saveWriter.Dispose()
    End Sub
    Private Sub TextBox23_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox23.TextChanged
    End Sub
    ''' <summary>
    ''' Writes the seven text boxes to scroller.txt, replacing its contents.
    ''' </summary>
    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        Dim fLocation As String = My.Application.Info.DirectoryPath & "\Files\scroller.txt"
        Dim fStream As FileStream = Nothing

        ' File.Create returns an open FileStream, and the empty Using block closes it. That
        ' releases the handle before the StreamWriter below opens the same path.
        If (Not File.Exists(fLocation)) Then
            fStream = File.Create(fLocation)
            Using fStream
            End Using
        End If


        If (File.Exists(fLocation)) Then
            Using sWriter As New StreamWriter(fLocation)
                ' Each box is written as one line, in this fixed order. Text that itself contains
                ' line breaks takes up extra lines and pushes the later boxes down.
                sWriter.WriteLine(TextBox24.Text)
                sWriter.WriteLine(TextBox33.Text)
                sWriter.WriteLine(TextBox34.Text)
                sWriter.WriteLine(TextBox35.Text)
                sWriter.WriteLine(TextBox36.Text)
                sWriter.WriteLine(TextBox37.Text)
                sWriter.WriteLine(TextBox38.Text)
            End Using

        End If
    End Sub
	Private Sub BotMsgC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BotMsgC.TextChanged
    End Sub
	''' <summary>
	''' Copies every ListBox10 entry that contains TextBox13's text, ignoring case, into ListBox17.
	''' ListBox17 is not cleared first, so repeated searches add to the earlier results.
	''' </summary>
	Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        Dim number As Integer
        Dim entry As String
        Dim I As Integer
        number = ListBox10.Items.Count - 1
        For I = 0 To number
            entry = ListBox10.Items.Item(I)
            ' InStr returns the 1-based position of the match, or 0, and any non-zero position
            ' counts as True. Example: entry "BobSmith" with search "smith" gives 4, so the entry
            ' matches. An empty search text makes InStr return 1, so every entry is copied.
            If InStr(entry.ToLower, TextBox13.Text.ToLower) Then
                ListBox17.Items.Add(entry)
            End If
        Next I
    End Sub
	Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        Form2.Show()
    End Sub
    ''' <summary>
    ''' Removes the selected greeting from ListBox2 and rewrites greetdesigns.txt from what remains.
    ''' With no selection the file is still rewritten.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If ListBox2.SelectedIndex <> -1 Then
            ListBox2.Items.RemoveAt(ListBox2.SelectedIndex)
        End If
        Dim saveWriter As New StreamWriter(My.Application.Info.DirectoryPath & "\Files\greetdesigns.txt")
        For Each line In ListBox2.Items
            saveWriter.WriteLine(line.ToString)
        Next
        saveWriter.Close()
        saveWriter.Dispose()
    End Sub
    ''' <summary>
    ''' Unlike Button50, this has no empty or duplicate check. Empty text adds a blank item, which
    ''' becomes a blank line in wb.txt.
    ''' </summary>
    Private Sub Button55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button55.Click
        ListBox18.Items.Add(TextBox25.Text)
        Dim saveWriter As New StreamWriter(My.Application.Info.DirectoryPath & "\Files\wb.txt")
        For Each line In ListBox18.Items
            saveWriter.WriteLine(line.ToString)
        Next
        saveWriter.Close()
        saveWriter.Dispose()
    End Sub
    ''' <summary>
    ''' Removes the selected ListBox18 item and rewrites wb.txt. With no selection the file is still
    ''' rewritten.
    ''' </summary>
    Private Sub Button56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button56.Click
        If ListBox18.SelectedIndex <> -1 Then
            ListBox18.Items.RemoveAt(ListBox18.SelectedIndex)
        End If
        Dim saveWriter As New StreamWriter(My.Application.Info.DirectoryPath & "\Files\wb.txt")
        For Each line In ListBox18.Items
            saveWriter.WriteLine(line.ToString)
        Next
        saveWriter.Close()
        saveWriter.Dispose()
    End Sub
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        TextBox3.Clear()
    End Sub

    Private Sub Button57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button57.Click
        TextBox25.Clear()
    End Sub
    Private Sub CheckBox14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox14.CheckedChanged
        ' This fires on every toggle of the box and selects index 0 when ListBox18 is not empty.
        If ListBox18.Items.Count > 0 Then ListBox18.SelectedIndex = 0
    End Sub
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        ' This fires on every toggle of the box and selects index 0 when ListBox2 is not empty.
        If ListBox2.Items.Count > 0 Then ListBox2.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Uses the same create-then-overwrite steps as Button48 to write TextBox29, TextBox30 and
    ''' TextBox32 as three lines of trivia.txt, in that order.
    ''' </summary>
    Private Sub Button61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click
        Dim fLocation As String = My.Application.Info.DirectoryPath & "\Files\trivia.txt"
        Dim fStream As FileStream = Nothing

        If (Not File.Exists(fLocation)) Then
            fStream = File.Create(fLocation)
            Using fStream
            End Using
        End If


        If (File.Exists(fLocation)) Then
            Using sWriter As New StreamWriter(fLocation)
                sWriter.WriteLine(TextBox29.Text)
                sWriter.WriteLine(TextBox30.Text)
                sWriter.WriteLine(TextBox32.Text)
            End Using

        End If
    End Sub
    ''' <summary>
    ''' Adds one trivia row by appending to all three parallel lists at once, which keeps them the
    ''' same length. Only the question is checked for an existing case-insensitive match. Nothing is
    ''' saved here; Button60 and Button66 write the files.
    ''' </summary>
    Private Sub Button58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button58.Click
        Dim i As Int32
        If TextBox26.Text > Nothing Then
            Do Until i = ListBox19.Items.Count
                If TextBox26.Text.ToUpper = ListBox19.Items(i).ToUpper Then
                    Exit Sub
                End If
                i = i + 1
            Loop
            ' The answer is added even when TextBox27 is empty, so a question always has a row in
            ' ListBox20 at the same index.
            ListBox19.Items.Add(TextBox26.Text)
            ListBox20.Items.Add(TextBox27.Text)
            ' An empty hint is stored as the text "none", so the hint list never holds a blank
            ' entry for a row.
            If TextBox28.Text = "" Then
                ListBox21.Items.Add("none")
            Else
                ListBox21.Items.Add(TextBox28.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Saves the current three lists as a new set named by TextBox31. Example: the name "movies"
    ''' writes Files\moviesq.txt, moviesa.txt and mvoviesh.txt, then adds "movies" to ListBox24 and
    ''' questions.txt.
    ''' </summary>
    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        ListBox24.SelectedIndex = -1
        If TextBox31.Text = "" Then
            MsgBox("Please add a name in the textbox next to the Save button")
        Else
            'Save Q's
            Dim qWriter As New StreamWriter(My.Application.Info.DirectoryPath & "\Files\" & TextBox31.Text & "q.txt")
            ' Line i of the q, a and h files comes from row i of each list, so the files stay
            ' aligned only while the lists are.
            For Each line In ListBox19.Items
                qWriter.WriteLine(line.ToString)
            Next
            qWriter.Close()
            qWriter.Dispose()
            'Save A's
            Dim aWriter As New StreamWriter(My.Application.Info.DirectoryPath & "\Files\" & TextBox31.Text & "a.txt")
            For Each line In ListBox20.Items
                aWriter.WriteLine(line.ToString)
            Next
            aWriter.Close()
            aWriter.Dispose()
            'Save H's
            Dim hWriter As New StreamWriter(My.Application.Info.DirectoryPath & "\Files\" & TextBox31.Text & "h.txt")
            For Each line In ListBox21.Items
                hWriter.WriteLine(line.ToString)
            Next
            hWriter.Close()
            hWriter.Dispose()


            ' The name is appended without checking ListBox24 first, so saving the same name twice
            ' lists it twice. Its three files are simply overwritten.
            ListBox24.Items.Add(TextBox31.Text)
            Dim saveWriter As New StreamWriter(My.Application.Info.DirectoryPath & "\Files\questions.txt")
            For Each line In ListBox24.Items
                saveWriter.WriteLine(line.ToString)
            Next
            saveWriter.Close()
            saveWriter.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Loads the set chosen in ListBox24 into the three lists and starts play by sending its first
    ''' question.
    ''' </summary>
    Private Sub ListBox24_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox24.MouseDoubleClick
        ' Nothing is cleared or loaded unless CheckBox15 is checked.
        If Not CheckBox15.Checked Then
            MsgBox("Check the Trivia On check before game starts.")
            Exit Sub
        End If
        ' The lists are emptied first, so a missing file leaves that list empty rather than
        ' holding rows from an earlier set.
        ListBox19.Items.Clear()
        ListBox20.Items.Clear()
        ListBox21.Items.Clear()
        'read q file
        If Not System.IO.File.Exists(My.Application.Info.DirectoryPath & "\Files\" & ListBox24.Text & "q.txt") Then
            MessageBox.Show("File Not Found")
        Else
            Dim readerq As New StreamReader(My.Application.Info.DirectoryPath & "\Files\" & ListBox24.Text & "q.txt")
            ' Peek returns -1 at end of stream, so every line is read, including blank lines in
            ' the middle of the file.
            Do While readerq.Peek() > -1
                ListBox19.Items.Add(readerq.ReadLine())
            Loop
            readerq.Close()
            readerq.Dispose()
        End If
        'read a file
        If Not System.IO.File.Exists(My.Application.Info.DirectoryPath & "\Files\" & ListBox24.Text & "a.txt") Then
            MessageBox.Show("File Not Found")
        Else
            Dim readera As New StreamReader(My.Application.Info.DirectoryPath & "\Files\" & ListBox24.Text & "a.txt")
            Do While readera.Peek() > -1
                ListBox20.Items.Add(readera.ReadLine())
            Loop
            readera.Close()
            readera.Dispose()
        End If
        'read h file
        If Not System.IO.File.Exists(My.Application.Info.DirectoryPath & "\Files\" & ListBox24.Text & "h.txt") Then
            MessageBox.Show("File Not Found")
        Else
            Dim readerh As New StreamReader(My.Application.Info.DirectoryPath & "\Files\" & ListBox24.Text & "h.txt")
            Do While readerh.Peek() > -1
                ListBox21.Items.Add(readerh.ReadLine())
            Loop
            readerh.Close()
            readerh.Dispose()
        End If
        ' A set with a missing or empty file is not started, because selecting index 0 on an empty
        ' list throws.
        If ListBox19.Items.Count = 0 Or ListBox20.Items.Count = 0 Or ListBox21.Items.Count = 0 Then Exit Sub
        ' Index 0 in all three lists marks the same row: the first question, its answer and its
        ' hint.
        ListBox19.SelectedIndex = 0
        ListBox20.SelectedIndex = 0
        ListBox21.SelectedIndex = 0
        ' ListBox19.Text is the selected question. It is placed in ChatRTB1 and sent with
        ' SendChat.
        ChatRTB1.Text = ListBox19.Text
        SendChat()
    End Sub
    Private Sub ListBox24_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox24.SelectedIndexChanged

    End Sub
    ''' <summary>
    ''' Removes every selected question row, together with the answer and hint at the same indexes.
    ''' </summary>
    Private Sub Button59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button59.Click
        ' The walk runs from the last index down. RemoveAt then only shifts rows that have already
        ' been checked. Example: with rows 1 and 3 of 5 selected, 3 is removed first and row 1
        ' keeps its index. Int16 holds at most 32767, so a list longer than that throws here.
        Dim i As Int16 = (ListBox19.Items.Count - 1)
        While (i >= 0)
            If ListBox19.GetSelected(i) Then
                ListBox19.Items.RemoveAt(i)
                ListBox20.Items.RemoveAt(i)
                ListBox21.Items.RemoveAt(i)
            End If
            i -= 1
        End While
    End Sub
    ''' <summary>
    ''' Removes the selected set name and rewrites questions.txt. The set's q, a and h files are not
    ''' touched by this code.
    ''' </summary>
    Private Sub Button62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button62.Click
        If ListBox24.SelectedIndex <> -1 Then
            ListBox24.Items.RemoveAt(ListBox24.SelectedIndex)
        End If
        Dim saveWriter As New StreamWriter(My.Application.Info.DirectoryPath & "\Files\questions.txt")
        For Each line In ListBox24.Items
            saveWriter.WriteLine(line.ToString)
        Next
        saveWriter.Close()
        saveWriter.Dispose()
    End Sub
    ''' <summary>
    ''' Only the three in-memory lists are cleared, and only on Yes. The saved set files stay as
    ''' they are until Button60 or Button66 overwrites them.
    ''' </summary>
    Private Sub Button64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button64.Click
        Dim msgAns As MsgBoxResult = MsgBox("Are you sure to clear the questions, you will loose all info?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "WARNING")
        Select Case msgAns
            Case MsgBoxResult.Yes

                ListBox19.Items.Clear()
                ListBox20.Items.Clear()
                ListBox21.Items.Clear()
        End Select
    End Sub
    ''' <summary>
    ''' Empties the question, answer and hint inputs used by Button58.
    ''' </summary>
    Private Sub Button65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button65.Click
        TextBox26.Text = ""
        TextBox27.Text = ""
        TextBox28.Text = ""
    End Sub
    ''' <summary>
    ''' Overwrites the files of the set selected in ListBox24 with the current three lists, using
    ''' the same naming and line order as Button60.
    ''' </summary>
    Private Sub Button66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button66.Click
        'Save Q's
        Dim qWriter As New StreamWriter(My.Application.Info.DirectoryPath & "\Files\" & ListBox24.Text & "q.txt")
        For Each line In ListBox19.Items
            qWriter.WriteLine(line.ToString)
        Next
        qWriter.Close()
        qWriter.Dispose()
        'Save A's
        Dim aWriter As New StreamWriter(My.Application.Info.DirectoryPath & "\Files\" & ListBox24.Text & "a.txt")
        For Each line In ListBox20.Items
            aWriter.WriteLine(line.ToString)
        Next
        aWriter.Close()
        aWriter.Dispose()
        'Save H's
        Dim hWriter As New StreamWriter(My.Application.Info.DirectoryPath & "\Files\" & ListBox24.Text & "h.txt")
        For Each line In ListBox21.Items
            hWriter.WriteLine(line.ToString)
        Next
        hWriter.Close()
        hWriter.Dispose()
    End Sub
    Private Sub ListBox13_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox13.SelectedIndexChanged
    End Sub
    Private Sub ListBox10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox10.SelectedIndexChanged

    End Sub
    ''' <summary>
    ''' Clears ListBox22 and ListBox23, but only when the user answers Yes. Nothing is written to
    ''' disk here.
    ''' </summary>
    Private Sub Button67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button67.Click
        Dim msgAns As MsgBoxResult = MsgBox("Are you sure to clear all scores?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "WARNING")
        Select Case msgAns
            Case MsgBoxResult.Yes
                ListBox22.Items.Clear()
                ListBox23.Items.Clear()
        End Select
    End Sub
    ''' <summary>
    ''' Looks up TextBox22's name in ListBox13, ignoring case, and shows the entry at the same index
    ''' in ListBox14. The two lists are read as parallel. Empty text does nothing.
    ''' </summary>
    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        Dim i As Int32
        If TextBox22.Text > Nothing Then
            Do Until i = ListBox13.Items.Count
                If TextBox22.Text.ToUpper = ListBox13.Items(i).ToUpper Then
                    ' Setting ListBox.Text selects the first item whose text matches exactly,
                    ' ignoring case. This moves ListBox13's selection onto the match so its index
                    ' can be copied to ListBox14.
                    ListBox13.Text = TextBox22.Text
                    ListBox14.SelectedIndex = ListBox13.SelectedIndex
                    MessageBox.Show("User: " + ListBox13.Text + " was last seen on " + ListBox14.Text)
                    Exit Sub
                End If
                i = i + 1
            Loop
            ' Reached only after every item has been compared without a match.
            MessageBox.Show("User not found!")
        End If
    End Sub
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
    End Sub
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub
    ''' <summary>
    ''' The dialog opens on the box's current colour. Cancelling leaves BackColor unchanged.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ColorDialog1.Color = PictureBox1.BackColor
        Dim bOldSetup As Boolean
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            PictureBox1.BackColor = ColorDialog1.Color
            ' bFormSetup is saved, set to True and restored with no call in between, so it ends
            ' with the value it had before.
            bOldSetup = bFormSetup
            bFormSetup = True
            bFormSetup = bOldSetup
        End If


    End Sub
    ''' <summary>
    ''' Same colour-pick steps as PictureBox1, applied to PictureBox2.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ColorDialog1.Color = PictureBox2.BackColor
        Dim bOldSetup As Boolean
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            PictureBox2.BackColor = ColorDialog1.Color
            bOldSetup = bFormSetup
            bFormSetup = True
            bFormSetup = bOldSetup
        End If
    End Sub
    ''' <summary>
    ''' Same colour-pick steps as PictureBox1, applied to PictureBox3.
    ''' </summary>
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        ColorDialog1.Color = PictureBox3.BackColor
        Dim bOldSetup As Boolean
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            PictureBox3.BackColor = ColorDialog1.Color
            bOldSetup = bFormSetup
            bFormSetup = True
            bFormSetup = bOldSetup
        End If
    End Sub
    ''' <summary>
    ''' Same colour-pick steps as PictureBox1, applied to PictureBox4.
    ''' </summary>
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        ColorDialog1.Color = PictureBox4.BackColor
        Dim bOldSetup As Boolean
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            PictureBox4.BackColor = ColorDialog1.Color
            bOldSetup = bFormSetup
            bFormSetup = True
            bFormSetup = bOldSetup
        End If
    End Sub
    ''' <summary>
    ''' Same colour-pick steps as PictureBox1, applied to PictureBox5.
    ''' </summary>
    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        ColorDialog1.Color = PictureBox5.BackColor
        Dim bOldSetup As Boolean
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            PictureBox5.BackColor = ColorDialog1.Color
            bOldSetup = bFormSetup
            bFormSetup = True
            bFormSetup = bOldSetup
        End If
    End Sub
    ''' <summary>
    ''' Same colour-pick steps as PictureBox1, applied to PictureBox6.
    ''' </summary>
    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        ColorDialog1.Color = PictureBox6.BackColor
        Dim bOldSetup As Boolean
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            PictureBox6.BackColor = ColorDialog1.Color
            bOldSetup = bFormSetup
            bFormSetup = True
            bFormSetup = bOldSetup
        End If
    End Sub
    ''' <summary>
    ''' Checking the box with at least one item in ListBox6 selects index 0 and sends that text.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Unchecking also raises this event, and this test returns before anything is sent. Or
        ' evaluates both sides, and each side here is safe to evaluate.
        If Not CheckBox1.Checked Or ListBox6.Items.Count = 0 Then Exit Sub
        ListBox6.SelectedIndex = 0
        ChatRTB1.Text = ""
        ChatRTB1.Text = ListBox6.Text
        SendChat()
    End Sub
    Private Sub ListBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox6.SelectedIndexChanged

    End Sub
    ''' <summary>
    ''' Same colour-pick steps as PictureBox1, applied to PictureBox7.
    ''' </summary>
    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        ColorDialog1.Color = PictureBox7.BackColor
        Dim bOldSetup As Boolean
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            PictureBox7.BackColor = ColorDialog1.Color
            bOldSetup = bFormSetup
            bFormSetup = True
            bFormSetup = bOldSetup
        End If
    End Sub
    ''' <summary>
    ''' Same colour-pick steps as PictureBox1, applied to PictureBox8.
    ''' </summary>
    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        ColorDialog1.Color = PictureBox8.BackColor
        Dim bOldSetup As Boolean
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            PictureBox8.BackColor = ColorDialog1.Color
            bOldSetup = bFormSetup
            bFormSetup = True
            bFormSetup = bOldSetup
        End If
    End Sub
End Class
