' Stand-in for the room selector control (PalRoomSelector.ctrlRoomSelector), a control of the chat
' client's that can't be had here. The user picks or types the room the bot works in; it lists the
' rooms open in the chat client (stubs/user32), finding their windows through user32 as the bot does.
Namespace Global.PalRoomSelector
    Public Class ctrlRoomSelector
        Inherits System.Windows.Forms.UserControl

        Private Const RoomClass As String = "ChatRoomWindow"
        Private Const CaptionSuffix As String = " - Chat Room"
        Private Declare Function FindWindowEx Lib "user32" Alias "FindWindowExA" (ByVal hParent As IntPtr, ByVal hChildAfter As IntPtr, ByVal lpClassName As String, ByVal lpWindowName As IntPtr) As IntPtr
        Private Declare Function GetWindowText Lib "user32" Alias "GetWindowTextA" (ByVal hWnd As IntPtr, ByVal lpString As System.Text.StringBuilder, ByVal nMaxCount As Integer) As Integer

        Private WithEvents Rooms As New System.Windows.Forms.ComboBox With {.Dock = System.Windows.Forms.DockStyle.Top}

        Public Sub New()
            Controls.Add(Rooms)
        End Sub

        ''' <summary>The chosen room's name, as its window caption shows it without the suffix.</summary>
        Public ReadOnly Property RoomName As String
            Get
                Return Rooms.Text
            End Get
        End Property

        Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
            MyBase.OnLoad(e)
            ListRooms()
            If Rooms.Items.Count > 0 Then Rooms.SelectedIndex = 0
        End Sub

        Private Sub Rooms_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Rooms.DropDown
            Dim typed As String = Rooms.Text
            ListRooms()
            Rooms.Text = typed
        End Sub

        Private Sub ListRooms()
            Rooms.Items.Clear()
            Dim hnd As IntPtr = FindWindowEx(IntPtr.Zero, IntPtr.Zero, RoomClass, IntPtr.Zero)
            Do Until hnd = IntPtr.Zero
                Dim caption As New System.Text.StringBuilder(256)
                GetWindowText(hnd, caption, caption.Capacity)
                Rooms.Items.Add(caption.ToString.Replace(CaptionSuffix, ""))
                hnd = FindWindowEx(IntPtr.Zero, hnd, RoomClass, IntPtr.Zero)
            Loop
        End Sub
    End Class
End Namespace
