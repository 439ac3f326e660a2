Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Room window"
    Private Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hWnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    Private Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hWnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As String) As Integer
    Private Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hWnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Byte()) As Integer
    Private Declare Function FindWindowEx Lib "user32" Alias "FindWindowExA" (ByVal hParent As IntPtr, ByVal hChildAfter As IntPtr, ByVal lpClassName As String, ByVal lpWindowName As IntPtr) As IntPtr
    Private Declare Function GetWindowText Lib "user32" Alias "GetWindowTextA" (ByVal hWnd As IntPtr, ByVal lpString As System.Text.StringBuilder, ByVal nMaxCount As Integer) As Integer

    ''' <summary>
    ''' The first top-level window of class mainClass whose caption contains partialCaption, or
    ''' IntPtr.Zero when there is none.
    ''' </summary>
    Private Function MWHndByClassNameWithPartialMWCaption(ByVal mainClass As String, ByVal partialCaption As String) As IntPtr
        Dim hnd As IntPtr = FindWindowEx(IntPtr.Zero, IntPtr.Zero, mainClass, IntPtr.Zero)
        Do Until hnd = IntPtr.Zero
            Dim caption As New System.Text.StringBuilder(StringBufferLength)
            GetWindowText(hnd, caption, StringBufferLength)
            If caption.ToString.Contains(partialCaption) Then Return hnd
            hnd = FindWindowEx(IntPtr.Zero, hnd, mainClass, IntPtr.Zero)
        Loop
        Return IntPtr.Zero
    End Function

    Private Function SubFormHndByClassNameWithMWClassWithPartialMWCaption(ByVal mainClass As String, ByVal partialCaption As String, ByVal subClass As String, ByVal index As Integer) As IntPtr
        Return SubFormHndByClassNameWithMWHnd(MWHndByClassNameWithPartialMWCaption(mainClass, partialCaption), subClass, index)
    End Function

    ''' <summary>
    ''' The index-th child (counted from 1) of class subClass, or IntPtr.Zero.
    ''' </summary>
    Private Function SubFormHndByClassNameWithMWHnd(ByVal mainHnd As IntPtr, ByVal subClass As String, ByVal index As Integer) As IntPtr
        Dim hnd As IntPtr = IntPtr.Zero
        If mainHnd = IntPtr.Zero Then Return hnd
        For n As Integer = 1 To index
            hnd = FindWindowEx(mainHnd, hnd, subClass, IntPtr.Zero)
        Next
        Return hnd
    End Function

    Private Function ReadTxtHnd() As IntPtr
        Dim SplitterHnd As IntPtr = SubFormHndByClassNameWithMWClassWithPartialMWCaption(ChatRoomClass, CtrlRoomSelector1.RoomName, SplitterClass, SplitterIndex)
        Return SubFormHndByClassNameWithMWHnd(SplitterHnd, ChatTextClass, ReadTextIndex)
    End Function

    ''' <summary>
    ''' Line n (zero-based) of the text box; EM_GETLINE reads the buffer's size from its first word.
    ''' </summary>
    Private Function ReadLine(ByVal hnd As IntPtr, ByVal n As Integer) As String
        Dim buffer(StringBufferLength) As Byte
        buffer(0) = StringBufferLength
        Dim length As Integer = SendMessage(hnd, EM_GETLINE, n, buffer)
        Return System.Text.Encoding.Default.GetString(buffer, 0, length)
    End Function

    ''' <summary>
    ''' Selects the nick in the room's user list; False when the nick (or the room) is not there.
    ''' </summary>
    Private Function HighlightNic(ByVal nick As String) As Boolean
        Dim ListHnd As IntPtr = SubFormHndByClassNameWithMWClassWithPartialMWCaption(ChatRoomClass, CtrlRoomSelector1.RoomName, UserListClass, UserListIndex)
        If ListHnd = IntPtr.Zero Then Return False
        Dim index As Integer = SendMessage(ListHnd, LB_FINDSTRINGEXACT, -1, nick)
        If index = LB_ERR Then Return False
        SendMessage(ListHnd, LB_SETCURSEL, index, 0)
        Return True
    End Function

    ''' <summary>
    ''' Sends one of the room window's menu commands (RoomCmd...); bounce and red dot act on the
    ''' user selected in the user list.
    ''' </summary>
    Private Sub RoomCommand(ByVal command As Integer)
        SendMessage(MWHndByClassNameWithPartialMWCaption(ChatRoomClass, CtrlRoomSelector1.RoomName), WM_COMMAND, command, 0)
    End Sub

    Private Sub AutoBounceKick()
        RoomCommand(RoomCmdBounce)
    End Sub

    Private Sub AutoRedDotNic()
        RoomCommand(RoomCmdRedDot)
    End Sub
#End Region

#Region "Chat lines"
    ' A post is "Nick: text", a join "*** Nick has joined the room."; either may begin with a time
    ' stamp such as "[10:42:07] ".
    Private Function StripTime(ByVal line As String) As String
        Return System.Text.RegularExpressions.Regex.Replace(line, "^\[[\d:./ APMapm-]+\] ?", "")
    End Function

    Private Function GetUserPosting(ByVal line As String) As String
        Dim post As String = StripTime(line)
        Dim colon As Integer = post.IndexOf(": ")
        If colon < 1 OrElse post.StartsWith("*** ") Then Return ""
        Return post.Substring(0, colon)
    End Function

    Private Function GetUserPostingText(ByVal line As String) As String
        Dim nick As String = GetUserPosting(line)
        If nick = "" Then Return ""
        Return StripTime(line).Substring(nick.Length + 2)
    End Function

    Private Function GetUserJoinRoom(ByVal line As String) As String
        Dim post As String = StripTime(line)
        Dim joined As Integer = post.IndexOf(" has joined")
        If Not post.StartsWith("*** ") OrElse joined < 5 Then Return ""
        Return post.Substring(0, joined)
    End Function

    ''' <summary>
    ''' The argument of a command such as "find! words" in a post's text, or "".
    ''' </summary>
    Private Function CommandArgument(ByVal line As String, ByVal command As String) As String
        Dim text As String = GetUserPostingText(line)
        If Not text.StartsWith(command & " ", StringComparison.OrdinalIgnoreCase) Then Return ""
        Return text.Substring(command.Length + 1).Trim()
    End Function

    Private Function FindSongList(ByVal line As String) As String
        Return CommandArgument(line, "find!")
    End Function

    ''' <summary>
    ''' The requested song number; "" unless it is a whole number, since Timer1 does CInt on it.
    ''' </summary>
    Private Function ReqSongList(ByVal line As String) As String
        Dim number As String = CommandArgument(line, "req!")
        If Not Integer.TryParse(number, Globalization.NumberStyles.None, Nothing, 0) Then Return ""
        Return number
    End Function

    Private Function bouncebc(ByVal line As String) As String
        Return CommandArgument(line, "bc!")
    End Function

    Private Function redotrd(ByVal line As String) As String
        Return CommandArgument(line, "rd!")
    End Function

    Private Function seen(ByVal line As String) As String
        Return CommandArgument(line, "seen!")
    End Function

    Private Function points(ByVal line As String) As String
        Return CommandArgument(line, "points!")
    End Function
#End Region

End Class
