' Lets the user pick colours for five picture boxes through one shared colour dialog. It keeps
' ListBox25 in step with seven checkbox and text box pairs. It also saves, reloads, lists and
' deletes named playlists. A playlist is two text files in the Files folder under the application
' directory: ListBox3 goes to the name plus "m.txt" and ListBox4 to the name plus "ml.txt".
' ListBox26 holds the saved names and is written to music.txt after every save or delete.
' Double-clicking a name reads both files back, and Button70 copies ListBox3 to the clipboard as a
' numbered list.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Form-wide flag; the colour handlers set it to True and then put back the value they found,
    ''' so it leaves each handler with the value it had on entry.
    ''' </summary>
    Dim bFormSetup As Boolean

    ''' <summary>
    ''' One dialog shared by all five colour handlers; each seeds it with its own box's colour
    ''' before showing it.
    ''' </summary>
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' CheckBox24 to CheckBox29 pair in order with TextBox33 to TextBox38, and CheckBox37 pairs
    ''' with TextBox24; a ticked box puts its paired text into ListBox25.
    ''' </summary>
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox37 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Derived list, cleared and refilled from the ticked pairs on every checkbox change.
    ''' </summary>
    Friend WithEvents ListBox25 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' Receives the numbered track list built by Button70.
    ''' </summary>
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Playlist name, used as the file-name prefix when saving.
    ''' </summary>
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Names of saved playlists, one per line in music.txt.
    ''' </summary>
    Friend WithEvents ListBox26 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' Its text is written verbatim to listlink.txt by Button72.
    ''' </summary>
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Opens the dialog on PictureBox9's current colour; only OK changes BackColor, so Cancel keeps
    ''' the old colour.
    ''' </summary>
    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        ColorDialog1.Color = PictureBox9.BackColor
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            PictureBox9.BackColor = ColorDialog1.Color
            ' bFormSetup is True only between these two lines and ends with the value it had
            ' before the click.
            Dim savedSetup As Boolean = bFormSetup
            bFormSetup = True
            bFormSetup = savedSetup
        End If
    End Sub

    ''' <summary>
    ''' Same colour-pick pattern as PictureBox9, applied to PictureBox10.
    ''' </summary>
    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        ColorDialog1.Color = PictureBox10.BackColor
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            PictureBox10.BackColor = ColorDialog1.Color
            Dim savedSetup As Boolean = bFormSetup
            bFormSetup = True
            bFormSetup = savedSetup
        End If
    End Sub

    ''' <summary>
    ''' Same colour-pick pattern, applied to PictureBox11.
    ''' </summary>
    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click
        ColorDialog1.Color = PictureBox11.BackColor
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            PictureBox11.BackColor = ColorDialog1.Color
            Dim savedSetup As Boolean = bFormSetup
            bFormSetup = True
            bFormSetup = savedSetup
        End If
    End Sub

    ''' <summary>
    ''' Same colour-pick pattern, applied to PictureBox12.
    ''' </summary>
    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.Click
        ColorDialog1.Color = PictureBox12.BackColor
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            PictureBox12.BackColor = ColorDialog1.Color
            Dim savedSetup As Boolean = bFormSetup
            bFormSetup = True
            bFormSetup = savedSetup
        End If
    End Sub

    ''' <summary>
    ''' Same colour-pick pattern, applied to PictureBox13.
    ''' </summary>
    Private Sub PictureBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox13.Click
        ColorDialog1.Color = PictureBox13.BackColor
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            PictureBox13.BackColor = ColorDialog1.Color
            Dim savedSetup As Boolean = bFormSetup
            bFormSetup = True
            bFormSetup = savedSetup
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds ListBox25 from all ticked pairs, whichever box fired, in the fixed order 24 to 29
    ''' then 37. For example, with only CheckBox25 and CheckBox37 ticked, the list becomes
    ''' TextBox34.Text followed by TextBox24.Text.
    ''' </summary>
    Private Sub CheckBox36_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox36.CheckedChanged
        ' Clearing first means that ticking and unticking a box repeatedly never piles up
        ' duplicate entries.
        ListBox25.Items.Clear()
        If CheckBox24.Checked = True Then
            ListBox25.Items.Add(TextBox33.Text)
        End If
        If CheckBox25.Checked = True Then
            ListBox25.Items.Add(TextBox34.Text)
        End If
        If CheckBox26.Checked = True Then
            ListBox25.Items.Add(TextBox35.Text)
        End If
        If CheckBox27.Checked = True Then
            ListBox25.Items.Add(TextBox36.Text)
        End If
        If CheckBox28.Checked = True Then
            ListBox25.Items.Add(TextBox37.Text)
        End If
        If CheckBox29.Checked = True Then
            ListBox25.Items.Add(TextBox38.Text)
        End If
        ' The CheckBox37 pair is always added last, after the numbered series.
        If CheckBox37.Checked = True Then
            ListBox25.Items.Add(TextBox24.Text)
        End If
    End Sub

    ''' <summary>
    ''' The same full rebuild, fired by CheckBox24; any change to the pairs must be copied into all
    ''' eight handlers.
    ''' </summary>
    Private Sub CheckBox24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox24.CheckedChanged
        ListBox25.Items.Clear()
        If CheckBox24.Checked = True Then
            ListBox25.Items.Add(TextBox33.Text)
        End If
        If CheckBox25.Checked = True Then
            ListBox25.Items.Add(TextBox34.Text)
        End If
        If CheckBox26.Checked = True Then
            ListBox25.Items.Add(TextBox35.Text)
        End If
        If CheckBox27.Checked = True Then
            ListBox25.Items.Add(TextBox36.Text)
        End If
        If CheckBox28.Checked = True Then
            ListBox25.Items.Add(TextBox37.Text)
        End If
        If CheckBox29.Checked = True Then
            ListBox25.Items.Add(TextBox38.Text)
        End If
        If CheckBox37.Checked = True Then
            ListBox25.Items.Add(TextBox24.Text)
        End If
    End Sub

    ''' <summary>
    ''' The same full rebuild, fired by CheckBox25.
    ''' </summary>
    Private Sub CheckBox25_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox25.CheckedChanged
        ListBox25.Items.Clear()
        If CheckBox24.Checked = True Then
            ListBox25.Items.Add(TextBox33.Text)
        End If
        If CheckBox25.Checked = True Then
            ListBox25.Items.Add(TextBox34.Text)
        End If
        If CheckBox26.Checked = True Then
            ListBox25.Items.Add(TextBox35.Text)
        End If
        If CheckBox27.Checked = True Then
            ListBox25.Items.Add(TextBox36.Text)
        End If
        If CheckBox28.Checked = True Then
            ListBox25.Items.Add(TextBox37.Text)
        End If
        If CheckBox29.Checked = True Then
            ListBox25.Items.Add(TextBox38.Text)
        End If
        If CheckBox37.Checked = True Then
            ListBox25.Items.Add(TextBox24.Text)
        End If
    End Sub

    ''' <summary>
    ''' The same full rebuild, fired by CheckBox26.
    ''' </summary>
    Private Sub CheckBox26_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox26.CheckedChanged
        ListBox25.Items.Clear()
        If CheckBox24.Checked = True Then
            ListBox25.Items.Add(TextBox33.Text)
        End If
        If CheckBox25.Checked = True Then
            ListBox25.Items.Add(TextBox34.Text)
        End If
        If CheckBox26.Checked = True Then
            ListBox25.Items.Add(TextBox35.Text)
        End If
        If CheckBox27.Checked = True Then
            ListBox25.Items.Add(TextBox36.Text)
        End If
        If CheckBox28.Checked = True Then
            ListBox25.Items.Add(TextBox37.Text)
        End If
        If CheckBox29.Checked = True Then
            ListBox25.Items.Add(TextBox38.Text)
        End If
        If CheckBox37.Checked = True Then
            ListBox25.Items.Add(TextBox24.Text)
        End If
    End Sub

    ''' <summary>
    ''' The same full rebuild, fired by CheckBox27.
    ''' </summary>
    Private Sub CheckBox27_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox27.CheckedChanged
        ListBox25.Items.Clear()
        If CheckBox24.Checked = True Then
            ListBox25.Items.Add(TextBox33.Text)
        End If
        If CheckBox25.Checked = True Then
            ListBox25.Items.Add(TextBox34.Text)
        End If
        If CheckBox26.Checked = True Then
            ListBox25.Items.Add(TextBox35.Text)
        End If
        If CheckBox27.Checked = True Then
            ListBox25.Items.Add(TextBox36.Text)
        End If
        If CheckBox28.Checked = True Then
            ListBox25.Items.Add(TextBox37.Text)
        End If
        If CheckBox29.Checked = True Then
            ListBox25.Items.Add(TextBox38.Text)
        End If
        If CheckBox37.Checked = True Then
            ListBox25.Items.Add(TextBox24.Text)
        End If
    End Sub

    ''' <summary>
    ''' The same full rebuild, fired by CheckBox28.
    ''' </summary>
    Private Sub CheckBox28_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox28.CheckedChanged
        ListBox25.Items.Clear()
        If CheckBox24.Checked = True Then
            ListBox25.Items.Add(TextBox33.Text)
        End If
        If CheckBox25.Checked = True Then
            ListBox25.Items.Add(TextBox34.Text)
        End If
        If CheckBox26.Checked = True Then
            ListBox25.Items.Add(TextBox35.Text)
        End If
        If CheckBox27.Checked = True Then
            ListBox25.Items.Add(TextBox36.Text)
        End If
        If CheckBox28.Checked = True Then
            ListBox25.Items.Add(TextBox37.Text)
        End If
        If CheckBox29.Checked = True Then
            ListBox25.Items.Add(TextBox38.Text)
        End If
        If CheckBox37.Checked = True Then
            ListBox25.Items.Add(TextBox24.Text)
        End If
    End Sub

    ''' <summary>
    ''' The same full rebuild, fired by CheckBox29.
    ''' </summary>
    Private Sub CheckBox29_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox29.CheckedChanged
        ListBox25.Items.Clear()
        If CheckBox24.Checked = True Then
            ListBox25.Items.Add(TextBox33.Text)
        End If
        If CheckBox25.Checked = True Then
            ListBox25.Items.Add(TextBox34.Text)
        End If
        If CheckBox26.Checked = True Then
            ListBox25.Items.Add(TextBox35.Text)
        End If
        If CheckBox27.Checked = True Then
            ListBox25.Items.Add(TextBox36.Text)
        End If
        If CheckBox28.Checked = True Then
            ListBox25.Items.Add(TextBox37.Text)
        End If
        If CheckBox29.Checked = True Then
            ListBox25.Items.Add(TextBox38.Text)
        End If
        If CheckBox37.Checked = True Then
            ListBox25.Items.Add(TextBox24.Text)
        End If
    End Sub

    ''' <summary>
    ''' The same full rebuild, fired by CheckBox37.
    ''' </summary>
    Private Sub CheckBox37_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox37.CheckedChanged
        ListBox25.Items.Clear()
        If CheckBox24.Checked = True Then
            ListBox25.Items.Add(TextBox33.Text)
        End If
        If CheckBox25.Checked = True Then
            ListBox25.Items.Add(TextBox34.Text)
        End If
        If CheckBox26.Checked = True Then
            ListBox25.Items.Add(TextBox35.Text)
        End If
        If CheckBox27.Checked = True Then
            ListBox25.Items.Add(TextBox36.Text)
        End If
        If CheckBox28.Checked = True Then
            ListBox25.Items.Add(TextBox37.Text)
        End If
        If CheckBox29.Checked = True Then
            ListBox25.Items.Add(TextBox38.Text)
        End If
        If CheckBox37.Checked = True Then
            ListBox25.Items.Add(TextBox24.Text)
        End If
    End Sub

    Private Sub Button68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button68.Click
        ' Clears ListBox3's selection first; the saved lines come from Items, so the selection
        ' does not affect what is written.
        ListBox3.SelectedIndex = -1
        ' An empty name stops the save before any file is opened.
        If TextBox40.Text = "" Then
            MsgBox("Please add a name in the textbox next to the Save button")
        Else
            ' For the name "rock" this writes Files\rockm.txt, one ListBox3 item per line,
            ' replacing any earlier file. StreamWriter throws if the Files folder does not exist.
            Dim objWriter As New System.IO.StreamWriter(My.Application.Info.DirectoryPath & "\Files\" & TextBox40.Text & "m.txt")
            For Each sItem As Object In ListBox3.Items
                objWriter.WriteLine(sItem.ToString())
            Next
            objWriter.Close()
            objWriter.Dispose()

            ' The companion file Files\rockml.txt holds ListBox4 line for line; the double-click
            ' handler reads the two files back as a pair.
            Dim objWriterl As New System.IO.StreamWriter(My.Application.Info.DirectoryPath & "\Files\" & TextBox40.Text & "ml.txt")
            For Each sItem As Object In ListBox4.Items
                objWriterl.WriteLine(sItem.ToString())
            Next
            objWriterl.Close()
            objWriterl.Dispose()

            ' The name is appended even if it is already listed, so saving "rock" twice shows it
            ' twice while its files are simply overwritten.
            ListBox26.Items.Add(TextBox40.Text)

            ' Rewrites the whole name list to music.txt, replacing its earlier contents.
            Dim objWriters As New System.IO.StreamWriter(My.Application.Info.DirectoryPath & "\Files\music.txt")
            For Each sItem As Object In ListBox26.Items
                objWriters.WriteLine(sItem.ToString())
            Next
            objWriters.Close()
            objWriters.Dispose()
        End If
    End Sub

    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub

    ''' <summary>
    ''' Builds text such as "1. a \r\n2. b \r\n" from the items "a.mp3" and "b.wma", then puts it on
    ''' the clipboard.
    ''' </summary>
    Private Sub Button70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button70.Click
        TextBox39.Text = ""
        For i As Integer = 0 To ListBox3.Items.Count - 1
            ' Selecting each index makes ListBox3.Text return that item; the last item is left
            ' selected afterwards.
            ListBox3.SelectedIndex = i
            TextBox39.Text = TextBox39.Text & ListBox3.SelectedIndex + 1 & ". " & ListBox3.Text & " " & vbCrLf
        Next
        ' These replacements run over the whole text and are case-sensitive, so ".MP3" stays and
        ' an extension-like string inside a title is also removed.
        TextBox39.Text = TextBox39.Text.Replace(".mp3", "")
        TextBox39.Text = TextBox39.Text.Replace(".wmv", "")
        TextBox39.Text = TextBox39.Text.Replace(".wma", "")
        ' Copy takes only the selected text, so focus and SelectAll must come first.
        TextBox39.Focus()
        TextBox39.SelectAll()
        TextBox39.Copy()
    End Sub

    Private Sub ListBox26_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox26.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Reloads the double-clicked playlist into ListBox3 and ListBox4.
    ''' </summary>
    Private Sub ListBox26_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox26.MouseDoubleClick
        ' Both lists are cleared first, so a missing file leaves its list empty rather than
        ' keeping stale items.
        ListBox3.Items.Clear()
        ListBox4.Items.Clear()
        ' Each file is checked on its own; if one is missing, one message appears and the other
        ' file still loads, and two missing files give two messages.
        If Not System.IO.File.Exists(My.Application.Info.DirectoryPath & "\Files\" & ListBox26.Text & "m.txt") Then
            MessageBox.Show("File Not Found")
        Else
            Dim reader As New System.IO.StreamReader(My.Application.Info.DirectoryPath & "\Files\" & ListBox26.Text & "m.txt")
            ' Reads until Peek reports the end of the stream; each line becomes one item.
            Do While reader.Peek > -1
                ListBox3.Items.Add(reader.ReadLine())
            Loop
            reader.Close()
            reader.Dispose()
        End If

        If Not System.IO.File.Exists(My.Application.Info.DirectoryPath & "\Files\" & ListBox26.Text & "ml.txt") Then
            MessageBox.Show("File Not Found")
        Else
            Dim readerl As New System.IO.StreamReader(My.Application.Info.DirectoryPath & "\Files\" & ListBox26.Text & "ml.txt")
            Do While readerl.Peek > -1
                ListBox4.Items.Add(readerl.ReadLine())
            Loop
            readerl.Close()
            readerl.Dispose()
        End If
        ' Selects the first entry only when the list has items, because index 0 on an empty list
        ' would throw.
        If ListBox3.Items.Count > 0 Then
            ListBox3.SelectedIndex = 0
        End If
        If ListBox4.Items.Count > 0 Then
            ListBox4.SelectedIndex = 0
        End If

    End Sub

    ''' <summary>
    ''' Empties both lists on screen only; no playlist file is changed.
    ''' </summary>
    Private Sub Button69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button69.Click
        ListBox3.Items.Clear()
        ListBox4.Items.Clear()
    End Sub

    ''' <summary>
    ''' Drops the selected name and rewrites music.txt. The playlist's m.txt and ml.txt files stay
    ''' on disk, and with nothing selected the file is rewritten unchanged.
    ''' </summary>
    Private Sub Button71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button71.Click
        If ListBox26.SelectedIndex <> -1 Then
            ListBox26.Items.RemoveAt(ListBox26.SelectedIndex)
        End If
        Dim objWriter As New System.IO.StreamWriter(My.Application.Info.DirectoryPath & "\Files\music.txt")
        For Each sItem As Object In ListBox26.Items
            objWriter.WriteLine(sItem.ToString())
        Next
        objWriter.Close()
        objWriter.Dispose()
    End Sub

    Private Sub Button72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button72.Click
        Dim writer As New System.IO.StreamWriter(My.Application.Info.DirectoryPath & "\Files\listlink.txt")
        ' Write adds no trailing newline, and the file is replaced on every click.
        writer.Write(TextBox41.Text)
        writer.Close()
    End Sub

    Private Sub ContactToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContactToolStripMenuItem.Click
        Dialog1.Show()
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        ' The shell opens the help page address in the default browser.
        System.Diagnostics.Process.Start("http://www.forum.example/instant-messenger/bot-help.html")
    End Sub

    Private Sub findsong_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles findsong.TextChanged

    End Sub

    ''' <summary>
    ''' Four integer edges in the order Left, Top, Right, Bottom, the same order as the Win32 RECT
    ''' structure.
    ''' </summary>
    Private Structure RECT
        Public Left As Integer
        Public Top As Integer
        Public Right As Integer
        Public Bottom As Integer
    End Structure

End Class
