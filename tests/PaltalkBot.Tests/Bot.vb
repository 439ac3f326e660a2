''' <summary>
''' The program as a user has it: Form1 (the default instance, as Form2 reads it) shown on a room
''' of the chat client's stand-in (stubs/user32) in a folder of its own. Files\ is put back as it
''' was when the test ends.
''' </summary>
Public Class Bot
    Implements IDisposable

    Public ReadOnly Room As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Public Form As Form1
    Public Shared ReadOnly FilesDir As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Files")
    Private ReadOnly saved As New Dictionary(Of String, String)

    Public Sub New(Optional ByVal users As String = "Bot Ann Bob")
        Directory.CreateDirectory(Room)
        File.WriteAllText(Path.Combine(Room, "room.txt"), "Lobby" & vbLf)
        File.WriteAllText(Path.Combine(Room, "nick.txt"), "Bot" & vbLf)
        File.WriteAllText(Path.Combine(Room, "users.txt"), users.Replace(" ", vbLf) & vbLf)
        File.WriteAllText(Path.Combine(Room, "chat.txt"), "")
        Environment.SetEnvironmentVariable("CHATROOM", Room)
        For Each f In Directory.GetFiles(FilesDir)
            saved(f) = File.ReadAllText(f)
        Next
        Start()
    End Sub

    Private Sub Start()
        Paltalk_Bot.My.MyProject.Forms.Form1 = Nothing
        Form = Paltalk_Bot.My.MyProject.Forms.Form1
        Form.Show()
    End Sub

    ''' <summary>Closes the program and starts it again on the same room.</summary>
    Public Sub Restart()
        Form.Close()
        Start()
    End Sub

    ''' <summary>Appends lines to the room's chat, as users in the room post them.</summary>
    Public Sub Say(ByVal ParamArray lines() As String)
        File.AppendAllText(Path.Combine(Room, "chat.txt"), String.Join(vbLf, lines) & vbLf)
    End Sub

    Public Function Chat() As String()
        Return File.ReadAllLines(Path.Combine(Room, "chat.txt"))
    End Function

    Public Function Users() As String()
        Return File.ReadAllLines(Path.Combine(Room, "users.txt"))
    End Function

    ''' <summary>Posts the line, runs one tick of Timer1 and gives what was added to the chat after it.</summary>
    Public Function Tick(Optional ByVal line As String = Nothing) As String()
        If line IsNot Nothing Then Say(line)
        Dim before As Integer = Chat().Length
        Raise(Form.Timer1, "OnTick", EventArgs.Empty)
        Return Chat().Skip(before).ToArray()
    End Function

    Public Sub Click(ByVal control As Object)
        Raise(control, "OnClick", EventArgs.Empty)
    End Sub

    Public Sub DoubleClick(ByVal list As ListBox)
        Raise(list, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
    End Sub

    Private Shared Sub Raise(ByVal target As Object, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    ''' <summary>
    ''' Answers the next modal dialog (message box, colour or file dialog): types text into its first
    ''' editable text field when given, then clicks the named button. Gives the dialog's title once closed.
    ''' </summary>
    Public Function Answer(ByVal button As String, ByVal action As Action, Optional ByVal text As String = Nothing) As String
        Dim title As String = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                    Dim target As Button = If(f.Modal, Find(Of Button)(f, Function(b) b.Text.Replace("&", "") = button), Nothing)
                    If target IsNot Nothing Then
                        timer.Stop()
                        title = f.Text
                        If text IsNot Nothing Then Find(Of Control)(f, Function(c) TypeOf c Is TextBox OrElse TypeOf c Is ComboBox AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown).Text = text
                        target.PerformClick()
                    End If
                Next
            End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return title
    End Function

    Private Shared Function Find(Of T As Control)(ByVal parent As Control, ByVal match As Func(Of T, Boolean)) As T
        For Each c As Control In parent.Controls
            If TypeOf c Is T AndAlso c.Visible AndAlso match(DirectCast(c, T)) Then Return DirectCast(c, T)
            Dim inner As T = Find(c, match)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Close()
        Form.Dispose()
        For Each f In Directory.GetFiles(FilesDir)
            If Not saved.ContainsKey(f) Then File.Delete(f)
        Next
        For Each kv In saved
            File.WriteAllText(kv.Key, kv.Value)
        Next
        Directory.Delete(Room, True)
    End Sub
End Class
