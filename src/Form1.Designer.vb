<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.btnChatSend = New System.Windows.Forms.Button()
        Me.Tab = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.gbSendText = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ChatCFColor1 = New System.Windows.Forms.PictureBox()
        Me.ChatCFCheckBox = New System.Windows.Forms.CheckBox()
        Me.ChatTextUndLine = New System.Windows.Forms.Button()
        Me.ChatTextItalic = New System.Windows.Forms.Button()
        Me.ChatTextBold = New System.Windows.Forms.Button()
        Me.ChatTextColor = New System.Windows.Forms.Button()
        Me.ChatMultiplier = New System.Windows.Forms.NumericUpDown()
        Me.ChatTextLarge = New System.Windows.Forms.Button()
        Me.ChatTextSmall = New System.Windows.Forms.Button()
        Me.ChatTextMed = New System.Windows.Forms.Button()
        Me.ChatRTB1 = New System.Windows.Forms.RichTextBox()
        Me.ChatCFColor2 = New System.Windows.Forms.PictureBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.ListBox12 = New System.Windows.Forms.ListBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.CheckBox38 = New System.Windows.Forms.CheckBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.CheckBox37 = New System.Windows.Forms.CheckBox()
        Me.CheckBox36 = New System.Windows.Forms.CheckBox()
        Me.CheckBox35 = New System.Windows.Forms.CheckBox()
        Me.CheckBox34 = New System.Windows.Forms.CheckBox()
        Me.CheckBox33 = New System.Windows.Forms.CheckBox()
        Me.CheckBox32 = New System.Windows.Forms.CheckBox()
        Me.CheckBox31 = New System.Windows.Forms.CheckBox()
        Me.CheckBox30 = New System.Windows.Forms.CheckBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.CheckBox29 = New System.Windows.Forms.CheckBox()
        Me.CheckBox28 = New System.Windows.Forms.CheckBox()
        Me.CheckBox27 = New System.Windows.Forms.CheckBox()
        Me.CheckBox26 = New System.Windows.Forms.CheckBox()
        Me.CheckBox25 = New System.Windows.Forms.CheckBox()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.Button67 = New System.Windows.Forms.Button()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.Button66 = New System.Windows.Forms.Button()
        Me.Button65 = New System.Windows.Forms.Button()
        Me.Button64 = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.Button62 = New System.Windows.Forms.Button()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.Button60 = New System.Windows.Forms.Button()
        Me.ListBox24 = New System.Windows.Forms.ListBox()
        Me.Button63 = New System.Windows.Forms.Button()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.Button61 = New System.Windows.Forms.Button()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.ListBox23 = New System.Windows.Forms.ListBox()
        Me.ListBox22 = New System.Windows.Forms.ListBox()
        Me.Button59 = New System.Windows.Forms.Button()
        Me.Button58 = New System.Windows.Forms.Button()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ListBox21 = New System.Windows.Forms.ListBox()
        Me.ListBox20 = New System.Windows.Forms.ListBox()
        Me.ListBox19 = New System.Windows.Forms.ListBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.Button57 = New System.Windows.Forms.Button()
        Me.Button56 = New System.Windows.Forms.Button()
        Me.Button55 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ListBox18 = New System.Windows.Forms.ListBox()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Button72 = New System.Windows.Forms.Button()
        Me.CheckBox39 = New System.Windows.Forms.CheckBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.Button71 = New System.Windows.Forms.Button()
        Me.Button69 = New System.Windows.Forms.Button()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.ListBox26 = New System.Windows.Forms.ListBox()
        Me.Button70 = New System.Windows.Forms.Button()
        Me.Button68 = New System.Windows.Forms.Button()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Play = New System.Windows.Forms.Button()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.AnsDelay = New System.Windows.Forms.TextBox()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Add = New System.Windows.Forms.Button()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.ListBox8 = New System.Windows.Forms.ListBox()
        Me.ListBox7 = New System.Windows.Forms.ListBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.ListBox6 = New System.Windows.Forms.ListBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.ListBox17 = New System.Windows.Forms.ListBox()
        Me.ListBox11 = New System.Windows.Forms.ListBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.ListBox10 = New System.Windows.Forms.ListBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ListBox9 = New System.Windows.Forms.ListBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.ListBox16 = New System.Windows.Forms.ListBox()
        Me.ListBox15 = New System.Windows.Forms.ListBox()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.ListBox14 = New System.Windows.Forms.ListBox()
        Me.ListBox13 = New System.Windows.Forms.ListBox()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.ListBox5 = New System.Windows.Forms.ListBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.tbNic = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tbLastLineNoTimeStamp = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnGetText = New System.Windows.Forms.Button()
        Me.tbLastLine = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CtrlRoomSelector1 = New PalRoomSelector.ctrlRoomSelector()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.AnsAdd = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContactToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.recordcheck = New System.Windows.Forms.TextBox()
        Me.btnAddNic = New System.Windows.Forms.Button()
        Me.findsong = New System.Windows.Forms.TextBox()
        Me.songsfound = New System.Windows.Forms.TextBox()
        Me.req = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.bounce = New System.Windows.Forms.TextBox()
        Me.redot = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.BotMsgC = New System.Windows.Forms.RichTextBox()
        Me.lastseen = New System.Windows.Forms.TextBox()
        Me.adding = New System.Windows.Forms.TextBox()
        Me.userpoints = New System.Windows.Forms.TextBox()
        Me.scrollertimer = New System.Windows.Forms.TextBox()
        Me.scrolltextcheck = New System.Windows.Forms.TextBox()
        Me.ListBox25 = New System.Windows.Forms.ListBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Tab.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbSendText.SuspendLayout()
        CType(Me.ChatCFColor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChatMultiplier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChatCFColor2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnChatSend
        '
        Me.btnChatSend.Location = New System.Drawing.Point(87, 134)
        Me.btnChatSend.Name = "btnChatSend"
        Me.btnChatSend.Size = New System.Drawing.Size(75, 23)
        Me.btnChatSend.TabIndex = 99
        Me.btnChatSend.Text = "Send"
        Me.btnChatSend.UseVisualStyleBackColor = True
        '
        'Tab
        '
        Me.Tab.Controls.Add(Me.TabPage1)
        Me.Tab.Controls.Add(Me.TabPage2)
        Me.Tab.Controls.Add(Me.TabPage9)
        Me.Tab.Controls.Add(Me.TabPage8)
        Me.Tab.Controls.Add(Me.TabPage3)
        Me.Tab.Controls.Add(Me.TabPage4)
        Me.Tab.Controls.Add(Me.TabPage6)
        Me.Tab.Controls.Add(Me.TabPage7)
        Me.Tab.Controls.Add(Me.TabPage5)
        Me.Tab.Location = New System.Drawing.Point(8, 28)
        Me.Tab.Name = "Tab"
        Me.Tab.SelectedIndex = 0
        Me.Tab.Size = New System.Drawing.Size(456, 253)
        Me.Tab.TabIndex = 98
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.CheckBox22)
        Me.TabPage1.Controls.Add(Me.PictureBox6)
        Me.TabPage1.Controls.Add(Me.Label25)
        Me.TabPage1.Controls.Add(Me.CheckBox21)
        Me.TabPage1.Controls.Add(Me.PictureBox5)
        Me.TabPage1.Controls.Add(Me.Label24)
        Me.TabPage1.Controls.Add(Me.CheckBox20)
        Me.TabPage1.Controls.Add(Me.PictureBox4)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.CheckBox19)
        Me.TabPage1.Controls.Add(Me.PictureBox3)
        Me.TabPage1.Controls.Add(Me.Label22)
        Me.TabPage1.Controls.Add(Me.CheckBox18)
        Me.TabPage1.Controls.Add(Me.CheckBox17)
        Me.TabPage1.Controls.Add(Me.PictureBox2)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.Button5)
        Me.TabPage1.Controls.Add(Me.btnChatSend)
        Me.TabPage1.Controls.Add(Me.gbSendText)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(448, 227)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Text"
        Me.TabPage1.ToolTipText = "Text Messages Box"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'CheckBox22
        '
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Location = New System.Drawing.Point(396, 195)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(40, 17)
        Me.CheckBox22.TabIndex = 117
        Me.CheckBox22.Text = "On"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Fuchsia
        Me.PictureBox6.Location = New System.Drawing.Point(367, 192)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox6.TabIndex = 116
        Me.PictureBox6.TabStop = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(305, 196)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(62, 13)
        Me.Label25.TabIndex = 115
        Me.Label25.Text = "Announcer:"
        '
        'CheckBox21
        '
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Location = New System.Drawing.Point(396, 170)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(40, 17)
        Me.CheckBox21.TabIndex = 114
        Me.CheckBox21.Text = "On"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PictureBox5.Location = New System.Drawing.Point(367, 167)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox5.TabIndex = 113
        Me.PictureBox5.TabStop = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(283, 171)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(84, 13)
        Me.Label24.TabIndex = 112
        Me.Label24.Text = "Questions Color:"
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Location = New System.Drawing.Point(265, 195)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(40, 17)
        Me.CheckBox20.TabIndex = 111
        Me.CheckBox20.Text = "On"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox4.Location = New System.Drawing.Point(235, 192)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox4.TabIndex = 110
        Me.PictureBox4.TabStop = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(142, 196)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(89, 13)
        Me.Label23.TabIndex = 109
        Me.Label23.Text = "Responder Color:"
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Location = New System.Drawing.Point(237, 170)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(40, 17)
        Me.CheckBox19.TabIndex = 108
        Me.CheckBox19.Text = "On"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox3.Location = New System.Drawing.Point(207, 167)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox3.TabIndex = 107
        Me.PictureBox3.TabStop = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(142, 171)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(62, 13)
        Me.Label22.TabIndex = 106
        Me.Label22.Text = "Song Color:"
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Location = New System.Drawing.Point(101, 195)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(40, 17)
        Me.CheckBox18.TabIndex = 105
        Me.CheckBox18.Text = "On"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Location = New System.Drawing.Point(101, 170)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(40, 17)
        Me.CheckBox17.TabIndex = 104
        Me.CheckBox17.Text = "On"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Blue
        Me.PictureBox2.Location = New System.Drawing.Point(71, 193)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox2.TabIndex = 103
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Red
        Me.PictureBox1.Location = New System.Drawing.Point(71, 167)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 17)
        Me.PictureBox1.TabIndex = 102
        Me.PictureBox1.TabStop = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 196)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(65, 13)
        Me.Label20.TabIndex = 101
        Me.Label20.Text = "Room Color:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 171)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(59, 13)
        Me.Label19.TabIndex = 100
        Me.Label19.Text = "Nick Color:"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(6, 134)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 90
        Me.Button5.Text = "Clear"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'gbSendText
        '
        Me.gbSendText.Controls.Add(Me.Label4)
        Me.gbSendText.Controls.Add(Me.ChatCFColor1)
        Me.gbSendText.Controls.Add(Me.ChatCFCheckBox)
        Me.gbSendText.Controls.Add(Me.ChatTextUndLine)
        Me.gbSendText.Controls.Add(Me.ChatTextItalic)
        Me.gbSendText.Controls.Add(Me.ChatTextBold)
        Me.gbSendText.Controls.Add(Me.ChatTextColor)
        Me.gbSendText.Controls.Add(Me.ChatMultiplier)
        Me.gbSendText.Controls.Add(Me.ChatTextLarge)
        Me.gbSendText.Controls.Add(Me.ChatTextSmall)
        Me.gbSendText.Controls.Add(Me.ChatTextMed)
        Me.gbSendText.Controls.Add(Me.ChatRTB1)
        Me.gbSendText.Controls.Add(Me.ChatCFColor2)
        Me.gbSendText.Location = New System.Drawing.Point(6, 15)
        Me.gbSendText.Name = "gbSendText"
        Me.gbSendText.Size = New System.Drawing.Size(436, 117)
        Me.gbSendText.TabIndex = 89
        Me.gbSendText.TabStop = False
        Me.gbSendText.Text = "TextBox"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(173, 99)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 13)
        Me.Label4.TabIndex = 88
        Me.Label4.Text = "Fade Set"
        '
        'ChatCFColor1
        '
        Me.ChatCFColor1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ChatCFColor1.BackColor = System.Drawing.Color.Blue
        Me.ChatCFColor1.Location = New System.Drawing.Point(133, 94)
        Me.ChatCFColor1.Name = "ChatCFColor1"
        Me.ChatCFColor1.Size = New System.Drawing.Size(30, 18)
        Me.ChatCFColor1.TabIndex = 86
        Me.ChatCFColor1.TabStop = False
        '
        'ChatCFCheckBox
        '
        Me.ChatCFCheckBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ChatCFCheckBox.AutoSize = True
        Me.ChatCFCheckBox.Checked = True
        Me.ChatCFCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChatCFCheckBox.Location = New System.Drawing.Point(9, 95)
        Me.ChatCFCheckBox.Name = "ChatCFCheckBox"
        Me.ChatCFCheckBox.Size = New System.Drawing.Size(50, 17)
        Me.ChatCFCheckBox.TabIndex = 85
        Me.ChatCFCheckBox.Text = "Fade"
        Me.ChatCFCheckBox.UseVisualStyleBackColor = True
        '
        'ChatTextUndLine
        '
        Me.ChatTextUndLine.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.ChatTextUndLine.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ChatTextUndLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChatTextUndLine.Location = New System.Drawing.Point(59, 19)
        Me.ChatTextUndLine.Name = "ChatTextUndLine"
        Me.ChatTextUndLine.Size = New System.Drawing.Size(19, 23)
        Me.ChatTextUndLine.TabIndex = 81
        Me.ChatTextUndLine.Text = "U"
        Me.ChatTextUndLine.UseVisualStyleBackColor = True
        '
        'ChatTextItalic
        '
        Me.ChatTextItalic.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.ChatTextItalic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ChatTextItalic.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChatTextItalic.Location = New System.Drawing.Point(34, 19)
        Me.ChatTextItalic.Name = "ChatTextItalic"
        Me.ChatTextItalic.Size = New System.Drawing.Size(19, 23)
        Me.ChatTextItalic.TabIndex = 82
        Me.ChatTextItalic.Text = "I"
        Me.ChatTextItalic.UseVisualStyleBackColor = True
        '
        'ChatTextBold
        '
        Me.ChatTextBold.BackColor = System.Drawing.Color.White
        Me.ChatTextBold.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.ChatTextBold.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChatTextBold.Location = New System.Drawing.Point(9, 19)
        Me.ChatTextBold.Name = "ChatTextBold"
        Me.ChatTextBold.Size = New System.Drawing.Size(19, 23)
        Me.ChatTextBold.TabIndex = 83
        Me.ChatTextBold.Text = "B"
        Me.ChatTextBold.UseVisualStyleBackColor = False
        '
        'ChatTextColor
        '
        Me.ChatTextColor.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.ChatTextColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ChatTextColor.ForeColor = System.Drawing.Color.Red
        Me.ChatTextColor.Location = New System.Drawing.Point(214, 19)
        Me.ChatTextColor.Name = "ChatTextColor"
        Me.ChatTextColor.Size = New System.Drawing.Size(19, 23)
        Me.ChatTextColor.TabIndex = 84
        Me.ChatTextColor.Text = "A"
        Me.ChatTextColor.UseVisualStyleBackColor = True
        '
        'ChatMultiplier
        '
        Me.ChatMultiplier.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ChatMultiplier.Location = New System.Drawing.Point(229, 92)
        Me.ChatMultiplier.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.ChatMultiplier.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ChatMultiplier.Name = "ChatMultiplier"
        Me.ChatMultiplier.Size = New System.Drawing.Size(49, 20)
        Me.ChatMultiplier.TabIndex = 87
        Me.ChatMultiplier.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'ChatTextLarge
        '
        Me.ChatTextLarge.BackColor = System.Drawing.Color.White
        Me.ChatTextLarge.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.ChatTextLarge.Location = New System.Drawing.Point(189, 19)
        Me.ChatTextLarge.Name = "ChatTextLarge"
        Me.ChatTextLarge.Size = New System.Drawing.Size(19, 23)
        Me.ChatTextLarge.TabIndex = 80
        Me.ChatTextLarge.Text = "A"
        Me.ChatTextLarge.UseVisualStyleBackColor = False
        '
        'ChatTextSmall
        '
        Me.ChatTextSmall.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.ChatTextSmall.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ChatTextSmall.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChatTextSmall.Location = New System.Drawing.Point(139, 19)
        Me.ChatTextSmall.Name = "ChatTextSmall"
        Me.ChatTextSmall.Size = New System.Drawing.Size(19, 23)
        Me.ChatTextSmall.TabIndex = 78
        Me.ChatTextSmall.Text = "A"
        Me.ChatTextSmall.UseVisualStyleBackColor = True
        '
        'ChatTextMed
        '
        Me.ChatTextMed.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.ChatTextMed.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ChatTextMed.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChatTextMed.Location = New System.Drawing.Point(164, 19)
        Me.ChatTextMed.Name = "ChatTextMed"
        Me.ChatTextMed.Size = New System.Drawing.Size(19, 23)
        Me.ChatTextMed.TabIndex = 79
        Me.ChatTextMed.Text = "A"
        Me.ChatTextMed.UseVisualStyleBackColor = True
        '
        'ChatRTB1
        '
        Me.ChatRTB1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChatRTB1.Location = New System.Drawing.Point(9, 48)
        Me.ChatRTB1.Name = "ChatRTB1"
        Me.ChatRTB1.Size = New System.Drawing.Size(421, 34)
        Me.ChatRTB1.TabIndex = 4
        Me.ChatRTB1.Text = ""
        '
        'ChatCFColor2
        '
        Me.ChatCFColor2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ChatCFColor2.BackColor = System.Drawing.Color.Red
        Me.ChatCFColor2.Location = New System.Drawing.Point(92, 94)
        Me.ChatCFColor2.Name = "ChatCFColor2"
        Me.ChatCFColor2.Size = New System.Drawing.Size(30, 18)
        Me.ChatCFColor2.TabIndex = 87
        Me.ChatCFColor2.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.CheckBox7)
        Me.TabPage2.Controls.Add(Me.TextBox16)
        Me.TabPage2.Controls.Add(Me.Button43)
        Me.TabPage2.Controls.Add(Me.Button42)
        Me.TabPage2.Controls.Add(Me.Button40)
        Me.TabPage2.Controls.Add(Me.ListBox12)
        Me.TabPage2.Controls.Add(Me.TextBox14)
        Me.TabPage2.Controls.Add(Me.Button34)
        Me.TabPage2.Controls.Add(Me.Button4)
        Me.TabPage2.Controls.Add(Me.Button3)
        Me.TabPage2.Controls.Add(Me.Button2)
        Me.TabPage2.Controls.Add(Me.TextBox1)
        Me.TabPage2.Controls.Add(Me.ListBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(448, 227)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Designs"
        Me.TabPage2.ToolTipText = "Text Designs"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(201, 87)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(73, 17)
        Me.CheckBox7.TabIndex = 21
        Me.CheckBox7.Text = "AutoSend"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(287, 161)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(97, 20)
        Me.TextBox16.TabIndex = 20
        '
        'Button43
        '
        Me.Button43.Location = New System.Drawing.Point(389, 110)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(53, 23)
        Me.Button43.TabIndex = 18
        Me.Button43.Text = "Load"
        Me.Button43.UseVisualStyleBackColor = True
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(389, 135)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(52, 23)
        Me.Button42.TabIndex = 17
        Me.Button42.Text = "Delete"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(287, 187)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(68, 21)
        Me.Button40.TabIndex = 15
        Me.Button40.Text = "Send"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'ListBox12
        '
        Me.ListBox12.FormattingEnabled = True
        Me.ListBox12.Location = New System.Drawing.Point(287, 110)
        Me.ListBox12.Name = "ListBox12"
        Me.ListBox12.Size = New System.Drawing.Size(97, 43)
        Me.ListBox12.TabIndex = 14
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(6, 110)
        Me.TextBox14.Multiline = True
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(275, 98)
        Me.TextBox14.TabIndex = 19
        '
        'Button34
        '
        Me.Button34.Location = New System.Drawing.Point(390, 160)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(52, 23)
        Me.Button34.TabIndex = 7
        Me.Button34.Text = "Save"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(150, 81)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(45, 23)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "Clear"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(6, 81)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(82, 23)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Save To List"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(94, 81)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(50, 23)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Delete"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(6, 55)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(436, 20)
        Me.TextBox1.TabIndex = 1
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(6, 6)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(436, 43)
        Me.ListBox1.TabIndex = 0
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.TextBox23)
        Me.TabPage9.Controls.Add(Me.Label12)
        Me.TabPage9.Controls.Add(Me.CheckBox38)
        Me.TabPage9.Controls.Add(Me.PictureBox13)
        Me.TabPage9.Controls.Add(Me.CheckBox37)
        Me.TabPage9.Controls.Add(Me.CheckBox36)
        Me.TabPage9.Controls.Add(Me.CheckBox35)
        Me.TabPage9.Controls.Add(Me.CheckBox34)
        Me.TabPage9.Controls.Add(Me.CheckBox33)
        Me.TabPage9.Controls.Add(Me.CheckBox32)
        Me.TabPage9.Controls.Add(Me.CheckBox31)
        Me.TabPage9.Controls.Add(Me.CheckBox30)
        Me.TabPage9.Controls.Add(Me.PictureBox12)
        Me.TabPage9.Controls.Add(Me.PictureBox11)
        Me.TabPage9.Controls.Add(Me.PictureBox10)
        Me.TabPage9.Controls.Add(Me.PictureBox9)
        Me.TabPage9.Controls.Add(Me.PictureBox8)
        Me.TabPage9.Controls.Add(Me.PictureBox7)
        Me.TabPage9.Controls.Add(Me.CheckBox29)
        Me.TabPage9.Controls.Add(Me.CheckBox28)
        Me.TabPage9.Controls.Add(Me.CheckBox27)
        Me.TabPage9.Controls.Add(Me.CheckBox26)
        Me.TabPage9.Controls.Add(Me.CheckBox25)
        Me.TabPage9.Controls.Add(Me.CheckBox24)
        Me.TabPage9.Controls.Add(Me.TextBox38)
        Me.TabPage9.Controls.Add(Me.TextBox37)
        Me.TabPage9.Controls.Add(Me.TextBox36)
        Me.TabPage9.Controls.Add(Me.TextBox35)
        Me.TabPage9.Controls.Add(Me.TextBox34)
        Me.TabPage9.Controls.Add(Me.TextBox33)
        Me.TabPage9.Controls.Add(Me.Button48)
        Me.TabPage9.Controls.Add(Me.TextBox24)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(448, 227)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "Scroller"
        Me.TabPage9.ToolTipText = "Bot Messages"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(200, 201)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(19, 20)
        Me.TextBox23.TabIndex = 35
        Me.TextBox23.Text = "5"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(157, 207)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(37, 13)
        Me.Label12.TabIndex = 34
        Me.Label12.Text = "Delay:"
        '
        'CheckBox38
        '
        Me.CheckBox38.AutoSize = True
        Me.CheckBox38.Location = New System.Drawing.Point(365, 173)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(67, 17)
        Me.CheckBox38.TabIndex = 33
        Me.CheckBox38.Text = "Color On"
        Me.CheckBox38.UseVisualStyleBackColor = True
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox13.Location = New System.Drawing.Point(334, 175)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(21, 15)
        Me.PictureBox13.TabIndex = 32
        Me.PictureBox13.TabStop = False
        '
        'CheckBox37
        '
        Me.CheckBox37.AutoSize = True
        Me.CheckBox37.Location = New System.Drawing.Point(13, 176)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox37.TabIndex = 31
        Me.CheckBox37.UseVisualStyleBackColor = True
        '
        'CheckBox36
        '
        Me.CheckBox36.AutoSize = True
        Me.CheckBox36.Location = New System.Drawing.Point(354, 203)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(78, 17)
        Me.CheckBox36.TabIndex = 30
        Me.CheckBox36.Text = "Scroller On"
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'CheckBox35
        '
        Me.CheckBox35.AutoSize = True
        Me.CheckBox35.Location = New System.Drawing.Point(365, 149)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(67, 17)
        Me.CheckBox35.TabIndex = 29
        Me.CheckBox35.Text = "Color On"
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'CheckBox34
        '
        Me.CheckBox34.AutoSize = True
        Me.CheckBox34.Location = New System.Drawing.Point(365, 123)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(67, 17)
        Me.CheckBox34.TabIndex = 28
        Me.CheckBox34.Text = "Color On"
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'CheckBox33
        '
        Me.CheckBox33.AutoSize = True
        Me.CheckBox33.Location = New System.Drawing.Point(365, 97)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(67, 17)
        Me.CheckBox33.TabIndex = 27
        Me.CheckBox33.Text = "Color On"
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'CheckBox32
        '
        Me.CheckBox32.AutoSize = True
        Me.CheckBox32.Location = New System.Drawing.Point(365, 71)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(67, 17)
        Me.CheckBox32.TabIndex = 26
        Me.CheckBox32.Text = "Color On"
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'CheckBox31
        '
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.Location = New System.Drawing.Point(365, 43)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(67, 17)
        Me.CheckBox31.TabIndex = 25
        Me.CheckBox31.Text = "Color On"
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'CheckBox30
        '
        Me.CheckBox30.AutoSize = True
        Me.CheckBox30.Location = New System.Drawing.Point(365, 17)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(67, 17)
        Me.CheckBox30.TabIndex = 24
        Me.CheckBox30.Text = "Color On"
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.FromArgb(StringBufferLength, CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox12.Location = New System.Drawing.Point(334, 152)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(21, 15)
        Me.PictureBox12.TabIndex = 23
        Me.PictureBox12.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.Olive
        Me.PictureBox11.Location = New System.Drawing.Point(334, 126)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(21, 15)
        Me.PictureBox11.TabIndex = 22
        Me.PictureBox11.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.Purple
        Me.PictureBox10.Location = New System.Drawing.Point(334, 100)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(21, 15)
        Me.PictureBox10.TabIndex = 21
        Me.PictureBox10.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Blue
        Me.PictureBox9.Location = New System.Drawing.Point(334, 74)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(21, 15)
        Me.PictureBox9.TabIndex = 20
        Me.PictureBox9.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Green
        Me.PictureBox8.Location = New System.Drawing.Point(334, 46)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(21, 15)
        Me.PictureBox8.TabIndex = 19
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Red
        Me.PictureBox7.Location = New System.Drawing.Point(334, 19)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(21, 15)
        Me.PictureBox7.TabIndex = 18
        Me.PictureBox7.TabStop = False
        '
        'CheckBox29
        '
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.Location = New System.Drawing.Point(13, 150)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox29.TabIndex = 17
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'CheckBox28
        '
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.Location = New System.Drawing.Point(13, 124)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox28.TabIndex = 16
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'CheckBox27
        '
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.Location = New System.Drawing.Point(13, 98)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox27.TabIndex = 15
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'CheckBox26
        '
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.Location = New System.Drawing.Point(13, 75)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox26.TabIndex = 14
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'CheckBox25
        '
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.Location = New System.Drawing.Point(13, 46)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox25.TabIndex = 13
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Location = New System.Drawing.Point(13, 20)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox24.TabIndex = 12
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(32, 147)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(293, 20)
        Me.TextBox38.TabIndex = 11
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(32, 121)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(293, 20)
        Me.TextBox37.TabIndex = 10
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(32, 95)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(293, 20)
        Me.TextBox36.TabIndex = 9
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(32, 69)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(293, 20)
        Me.TextBox35.TabIndex = 8
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(32, 43)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(293, 20)
        Me.TextBox34.TabIndex = 7
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(32, 17)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(293, 20)
        Me.TextBox33.TabIndex = 5
        '
        'Button48
        '
        Me.Button48.Location = New System.Drawing.Point(32, 199)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(94, 23)
        Me.Button48.TabIndex = 4
        Me.Button48.Text = "Save Messages"
        Me.Button48.UseVisualStyleBackColor = True
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(32, 173)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(293, 20)
        Me.TextBox24.TabIndex = 1
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.CheckBox16)
        Me.TabPage8.Controls.Add(Me.Button67)
        Me.TabPage8.Controls.Add(Me.TextBox32)
        Me.TabPage8.Controls.Add(Me.RadioButton4)
        Me.TabPage8.Controls.Add(Me.RadioButton3)
        Me.TabPage8.Controls.Add(Me.Button66)
        Me.TabPage8.Controls.Add(Me.Button65)
        Me.TabPage8.Controls.Add(Me.Button64)
        Me.TabPage8.Controls.Add(Me.Label21)
        Me.TabPage8.Controls.Add(Me.CheckBox15)
        Me.TabPage8.Controls.Add(Me.Button62)
        Me.TabPage8.Controls.Add(Me.TextBox31)
        Me.TabPage8.Controls.Add(Me.Button60)
        Me.TabPage8.Controls.Add(Me.ListBox24)
        Me.TabPage8.Controls.Add(Me.Button63)
        Me.TabPage8.Controls.Add(Me.TextBox30)
        Me.TabPage8.Controls.Add(Me.Button61)
        Me.TabPage8.Controls.Add(Me.TextBox29)
        Me.TabPage8.Controls.Add(Me.ListBox23)
        Me.TabPage8.Controls.Add(Me.ListBox22)
        Me.TabPage8.Controls.Add(Me.Button59)
        Me.TabPage8.Controls.Add(Me.Button58)
        Me.TabPage8.Controls.Add(Me.TextBox28)
        Me.TabPage8.Controls.Add(Me.TextBox27)
        Me.TabPage8.Controls.Add(Me.TextBox26)
        Me.TabPage8.Controls.Add(Me.Label18)
        Me.TabPage8.Controls.Add(Me.Label17)
        Me.TabPage8.Controls.Add(Me.Label16)
        Me.TabPage8.Controls.Add(Me.ListBox21)
        Me.TabPage8.Controls.Add(Me.ListBox20)
        Me.TabPage8.Controls.Add(Me.ListBox19)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(448, 227)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Trivia"
        Me.TabPage8.ToolTipText = "Triva Game"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Location = New System.Drawing.Point(359, 186)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(86, 17)
        Me.CheckBox16.TabIndex = 134
        Me.CheckBox16.Text = "Clear Scores"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'Button67
        '
        Me.Button67.Location = New System.Drawing.Point(359, 120)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(82, 23)
        Me.Button67.TabIndex = 133
        Me.Button67.Text = "Clear Scores"
        Me.Button67.UseVisualStyleBackColor = True
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(3, 202)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(158, 20)
        Me.TextBox32.TabIndex = 132
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(300, 123)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(47, 17)
        Me.RadioButton4.TabIndex = 130
        Me.RadioButton4.Text = "Next"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Checked = True
        Me.RadioButton3.Location = New System.Drawing.Point(235, 123)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(60, 17)
        Me.RadioButton3.TabIndex = 129
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Repeat"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'Button66
        '
        Me.Button66.Location = New System.Drawing.Point(102, 123)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(45, 23)
        Me.Button66.TabIndex = 128
        Me.Button66.Text = "Save"
        Me.Button66.UseVisualStyleBackColor = True
        '
        'Button65
        '
        Me.Button65.Location = New System.Drawing.Point(195, 123)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(34, 23)
        Me.Button65.TabIndex = 127
        Me.Button65.Text = "CrT"
        Me.Button65.UseVisualStyleBackColor = True
        '
        'Button64
        '
        Me.Button64.Location = New System.Drawing.Point(153, 123)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(35, 23)
        Me.Button64.TabIndex = 126
        Me.Button64.Text = "CrL"
        Me.Button64.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(232, 178)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(57, 13)
        Me.Label21.TabIndex = 125
        Me.Label21.Text = "Questions:"
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Location = New System.Drawing.Point(373, 208)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(69, 17)
        Me.CheckBox15.TabIndex = 124
        Me.CheckBox15.Text = "Trivia On"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'Button62
        '
        Me.Button62.Location = New System.Drawing.Point(167, 178)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(62, 23)
        Me.Button62.TabIndex = 123
        Me.Button62.Text = "Del Q"
        Me.Button62.UseVisualStyleBackColor = True
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(235, 155)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(81, 20)
        Me.TextBox31.TabIndex = 122
        '
        'Button60
        '
        Me.Button60.Location = New System.Drawing.Point(167, 155)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(62, 22)
        Me.Button60.TabIndex = 22
        Me.Button60.Text = "Save Q"
        Me.Button60.UseVisualStyleBackColor = True
        '
        'ListBox24
        '
        Me.ListBox24.FormattingEnabled = True
        Me.ListBox24.Location = New System.Drawing.Point(234, 194)
        Me.ListBox24.Name = "ListBox24"
        Me.ListBox24.Size = New System.Drawing.Size(81, 30)
        Me.ListBox24.TabIndex = 21
        '
        'Button63
        '
        Me.Button63.Location = New System.Drawing.Point(319, 180)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(37, 23)
        Me.Button63.TabIndex = 20
        Me.Button63.Text = "Del"
        Me.Button63.UseVisualStyleBackColor = True
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(3, 178)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(158, 20)
        Me.TextBox30.TabIndex = 18
        '
        'Button61
        '
        Me.Button61.Location = New System.Drawing.Point(167, 203)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(62, 21)
        Me.Button61.TabIndex = 17
        Me.Button61.Text = "Save T"
        Me.Button61.UseVisualStyleBackColor = True
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(3, 152)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(158, 20)
        Me.TextBox29.TabIndex = 16
        '
        'ListBox23
        '
        Me.ListBox23.FormattingEnabled = True
        Me.ListBox23.Location = New System.Drawing.Point(409, 149)
        Me.ListBox23.Name = "ListBox23"
        Me.ListBox23.Size = New System.Drawing.Size(33, 30)
        Me.ListBox23.TabIndex = 13
        '
        'ListBox22
        '
        Me.ListBox22.FormattingEnabled = True
        Me.ListBox22.Location = New System.Drawing.Point(319, 149)
        Me.ListBox22.Name = "ListBox22"
        Me.ListBox22.Size = New System.Drawing.Size(81, 30)
        Me.ListBox22.TabIndex = 12
        '
        'Button59
        '
        Me.Button59.Location = New System.Drawing.Point(64, 123)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(32, 23)
        Me.Button59.TabIndex = 10
        Me.Button59.Text = "Del"
        Me.Button59.UseVisualStyleBackColor = True
        '
        'Button58
        '
        Me.Button58.Location = New System.Drawing.Point(3, 123)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(55, 23)
        Me.Button58.TabIndex = 9
        Me.Button58.Text = "To List"
        Me.Button58.UseVisualStyleBackColor = True
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(312, 97)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(133, 20)
        Me.TextBox28.TabIndex = 8
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(167, 97)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(139, 20)
        Me.TextBox27.TabIndex = 7
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(3, 97)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(158, 20)
        Me.TextBox26.TabIndex = 6
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(309, 6)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(26, 13)
        Me.Label18.TabIndex = 5
        Me.Label18.Text = "Hint"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(164, 6)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(47, 13)
        Me.Label17.TabIndex = 4
        Me.Label17.Text = "Answers"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(4, 6)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(54, 13)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "Questions"
        '
        'ListBox21
        '
        Me.ListBox21.FormattingEnabled = True
        Me.ListBox21.Location = New System.Drawing.Point(312, 22)
        Me.ListBox21.Name = "ListBox21"
        Me.ListBox21.Size = New System.Drawing.Size(130, 69)
        Me.ListBox21.TabIndex = 2
        '
        'ListBox20
        '
        Me.ListBox20.FormattingEnabled = True
        Me.ListBox20.Location = New System.Drawing.Point(167, 22)
        Me.ListBox20.Name = "ListBox20"
        Me.ListBox20.Size = New System.Drawing.Size(139, 69)
        Me.ListBox20.TabIndex = 1
        '
        'ListBox19
        '
        Me.ListBox19.FormattingEnabled = True
        Me.ListBox19.Location = New System.Drawing.Point(3, 22)
        Me.ListBox19.Name = "ListBox19"
        Me.ListBox19.Size = New System.Drawing.Size(158, 69)
        Me.ListBox19.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.CheckBox23)
        Me.TabPage3.Controls.Add(Me.CheckBox14)
        Me.TabPage3.Controls.Add(Me.TextBox25)
        Me.TabPage3.Controls.Add(Me.Button57)
        Me.TabPage3.Controls.Add(Me.Button56)
        Me.TabPage3.Controls.Add(Me.Button55)
        Me.TabPage3.Controls.Add(Me.Label14)
        Me.TabPage3.Controls.Add(Me.ListBox18)
        Me.TabPage3.Controls.Add(Me.Button54)
        Me.TabPage3.Controls.Add(Me.Button35)
        Me.TabPage3.Controls.Add(Me.CheckBox4)
        Me.TabPage3.Controls.Add(Me.Button1)
        Me.TabPage3.Controls.Add(Me.Button7)
        Me.TabPage3.Controls.Add(Me.Button6)
        Me.TabPage3.Controls.Add(Me.TextBox3)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.ListBox2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(448, 227)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Greeter"
        Me.TabPage3.ToolTipText = "Paltalk AutoGreeter"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Location = New System.Drawing.Point(281, 100)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(65, 17)
        Me.CheckBox23.TabIndex = 16
        Me.CheckBox23.Text = "Whisper"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(235, 200)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(61, 17)
        Me.CheckBox14.TabIndex = 15
        Me.CheckBox14.Text = "WB On"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(9, 170)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(433, 20)
        Me.TextBox25.TabIndex = 14
        '
        'Button57
        '
        Me.Button57.Location = New System.Drawing.Point(170, 194)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(59, 23)
        Me.Button57.TabIndex = 13
        Me.Button57.Text = "Clear"
        Me.Button57.UseVisualStyleBackColor = True
        '
        'Button56
        '
        Me.Button56.Location = New System.Drawing.Point(103, 194)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(59, 23)
        Me.Button56.TabIndex = 12
        Me.Button56.Text = "Delete"
        Me.Button56.UseVisualStyleBackColor = True
        '
        'Button55
        '
        Me.Button55.Location = New System.Drawing.Point(9, 194)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(90, 23)
        Me.Button55.TabIndex = 11
        Me.Button55.Text = "Save To List"
        Me.Button55.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 120)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(134, 13)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "Welcome Back Messeges:"
        '
        'ListBox18
        '
        Me.ListBox18.FormattingEnabled = True
        Me.ListBox18.Location = New System.Drawing.Point(9, 136)
        Me.ListBox18.Name = "ListBox18"
        Me.ListBox18.Size = New System.Drawing.Size(433, 30)
        Me.ListBox18.TabIndex = 9
        '
        'Button54
        '
        Me.Button54.Location = New System.Drawing.Point(224, 94)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(51, 23)
        Me.Button54.TabIndex = 8
        Me.Button54.Text = "Edit"
        Me.Button54.UseVisualStyleBackColor = True
        '
        'Button35
        '
        Me.Button35.Location = New System.Drawing.Point(367, 94)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(75, 23)
        Me.Button35.TabIndex = 7
        Me.Button35.Text = "Enable Join"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(364, 200)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(78, 17)
        Me.CheckBox4.TabIndex = 6
        Me.CheckBox4.Text = "Greeter On"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(168, 94)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(50, 23)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Clear"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(103, 94)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(59, 23)
        Me.Button7.TabIndex = 4
        Me.Button7.Text = "Delete"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(9, 94)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(90, 23)
        Me.Button6.TabIndex = 3
        Me.Button6.Text = "Save To List"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(9, 68)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(433, 20)
        Me.TextBox3.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 52)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(154, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Use sn% for Nick rn% for Room"
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(9, 6)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(433, 43)
        Me.ListBox2.TabIndex = 0
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Button72)
        Me.TabPage4.Controls.Add(Me.CheckBox39)
        Me.TabPage4.Controls.Add(Me.TextBox41)
        Me.TabPage4.Controls.Add(Me.Button71)
        Me.TabPage4.Controls.Add(Me.Button69)
        Me.TabPage4.Controls.Add(Me.TextBox40)
        Me.TabPage4.Controls.Add(Me.ListBox26)
        Me.TabPage4.Controls.Add(Me.Button70)
        Me.TabPage4.Controls.Add(Me.Button68)
        Me.TabPage4.Controls.Add(Me.CheckBox10)
        Me.TabPage4.Controls.Add(Me.CheckBox9)
        Me.TabPage4.Controls.Add(Me.Button45)
        Me.TabPage4.Controls.Add(Me.Button37)
        Me.TabPage4.Controls.Add(Me.Button36)
        Me.TabPage4.Controls.Add(Me.CheckBox3)
        Me.TabPage4.Controls.Add(Me.Button17)
        Me.TabPage4.Controls.Add(Me.Button16)
        Me.TabPage4.Controls.Add(Me.Button15)
        Me.TabPage4.Controls.Add(Me.Button14)
        Me.TabPage4.Controls.Add(Me.Button13)
        Me.TabPage4.Controls.Add(Me.Button11)
        Me.TabPage4.Controls.Add(Me.Play)
        Me.TabPage4.Controls.Add(Me.ListBox3)
        Me.TabPage4.Controls.Add(Me.TextBox5)
        Me.TabPage4.Controls.Add(Me.Label6)
        Me.TabPage4.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(448, 227)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Music"
        Me.TabPage4.ToolTipText = "Music Player"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Button72
        '
        Me.Button72.Location = New System.Drawing.Point(202, 198)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(43, 21)
        Me.Button72.TabIndex = 35
        Me.Button72.Text = "Save"
        Me.Button72.UseVisualStyleBackColor = True
        '
        'CheckBox39
        '
        Me.CheckBox39.AutoSize = True
        Me.CheckBox39.Location = New System.Drawing.Point(3, 202)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Size = New System.Drawing.Size(42, 17)
        Me.CheckBox39.TabIndex = 34
        Me.CheckBox39.Text = "List"
        Me.CheckBox39.UseVisualStyleBackColor = True
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(48, 200)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(148, 20)
        Me.TextBox41.TabIndex = 33
        '
        'Button71
        '
        Me.Button71.Location = New System.Drawing.Point(321, 173)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(64, 23)
        Me.Button71.TabIndex = 32
        Me.Button71.Text = "Delete L"
        Me.Button71.UseVisualStyleBackColor = True
        '
        'Button69
        '
        Me.Button69.Location = New System.Drawing.Point(391, 169)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(51, 23)
        Me.Button69.TabIndex = 31
        Me.Button69.Text = "Clear"
        Me.Button69.UseVisualStyleBackColor = True
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(321, 201)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(64, 20)
        Me.TextBox40.TabIndex = 30
        '
        'ListBox26
        '
        Me.ListBox26.FormattingEnabled = True
        Me.ListBox26.Location = New System.Drawing.Point(251, 191)
        Me.ListBox26.Name = "ListBox26"
        Me.ListBox26.Size = New System.Drawing.Size(64, 30)
        Me.ListBox26.TabIndex = 29
        '
        'Button70
        '
        Me.Button70.Location = New System.Drawing.Point(152, 164)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(44, 23)
        Me.Button70.TabIndex = 28
        Me.Button70.Text = "Copy"
        Me.Button70.UseVisualStyleBackColor = True
        '
        'Button68
        '
        Me.Button68.Location = New System.Drawing.Point(391, 198)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(51, 23)
        Me.Button68.TabIndex = 26
        Me.Button68.Text = "Save"
        Me.Button68.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(338, 63)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(102, 17)
        Me.CheckBox10.TabIndex = 25
        Me.CheckBox10.Text = "Admin Req Only"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(272, 63)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(63, 17)
        Me.CheckBox9.TabIndex = 24
        Me.CheckBox9.Text = "Req On"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'Button45
        '
        Me.Button45.Location = New System.Drawing.Point(389, 86)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(51, 23)
        Me.Button45.TabIndex = 23
        Me.Button45.Text = "Save"
        Me.Button45.UseVisualStyleBackColor = True
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(77, 164)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(69, 23)
        Me.Button37.TabIndex = 22
        Me.Button37.Text = "Unlock Mic"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(6, 164)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(66, 23)
        Me.Button36.TabIndex = 21
        Me.Button36.Text = "Lock Mic"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(152, 57)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(58, 23)
        Me.Button17.TabIndex = 17
        Me.Button17.Text = "Previous"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(216, 57)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(50, 23)
        Me.Button16.TabIndex = 16
        Me.Button16.Text = "Next"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(100, 57)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(46, 23)
        Me.Button15.TabIndex = 15
        Me.Button15.Text = "Pause"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(55, 57)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(39, 23)
        Me.Button14.TabIndex = 14
        Me.Button14.Text = "Stop"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(6, 57)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(43, 23)
        Me.Button13.TabIndex = 13
        Me.Button13.Text = "Play"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(391, 142)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(51, 23)
        Me.Button11.TabIndex = 11
        Me.Button11.Text = "Delete"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Play
        '
        Me.Play.Location = New System.Drawing.Point(389, 115)
        Me.Play.Name = "Play"
        Me.Play.Size = New System.Drawing.Size(51, 23)
        Me.Play.TabIndex = 10
        Me.Play.Text = "Add"
        Me.Play.UseVisualStyleBackColor = True
        '
        'ListBox3
        '
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Location = New System.Drawing.Point(6, 115)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(379, 43)
        Me.ListBox3.TabIndex = 9
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(77, 89)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(308, 20)
        Me.TextBox5.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 91)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "sg% = Song "
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(6, 5)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(436, 45)
        Me.AxWindowsMediaPlayer1.TabIndex = 0
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.RadioButton6)
        Me.TabPage6.Controls.Add(Me.RadioButton5)
        Me.TabPage6.Controls.Add(Me.Label10)
        Me.TabPage6.Controls.Add(Me.AnsDelay)
        Me.TabPage6.Controls.Add(Me.Button24)
        Me.TabPage6.Controls.Add(Me.Button23)
        Me.TabPage6.Controls.Add(Me.CheckBox2)
        Me.TabPage6.Controls.Add(Me.Button22)
        Me.TabPage6.Controls.Add(Me.Add)
        Me.TabPage6.Controls.Add(Me.TextBox11)
        Me.TabPage6.Controls.Add(Me.TextBox10)
        Me.TabPage6.Controls.Add(Me.ListBox8)
        Me.TabPage6.Controls.Add(Me.ListBox7)
        Me.TabPage6.Controls.Add(Me.CheckBox1)
        Me.TabPage6.Controls.Add(Me.Button21)
        Me.TabPage6.Controls.Add(Me.Button20)
        Me.TabPage6.Controls.Add(Me.TextBox9)
        Me.TabPage6.Controls.Add(Me.ListBox6)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(448, 227)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Anc/Res"
        Me.TabPage6.ToolTipText = "Announcer and Responder"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(311, 84)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(36, 17)
        Me.RadioButton6.TabIndex = 18
        Me.RadioButton6.Text = "All"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Checked = True
        Me.RadioButton5.Location = New System.Drawing.Point(260, 84)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(45, 17)
        Me.RadioButton5.TabIndex = 17
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "One"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(187, 91)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(37, 13)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "Delay:"
        '
        'AnsDelay
        '
        Me.AnsDelay.Location = New System.Drawing.Point(230, 84)
        Me.AnsDelay.Name = "AnsDelay"
        Me.AnsDelay.Size = New System.Drawing.Size(24, 20)
        Me.AnsDelay.TabIndex = 15
        Me.AnsDelay.Text = "5"
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(132, 185)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(49, 23)
        Me.Button24.TabIndex = 14
        Me.Button24.Text = "Clear"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(132, 81)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(49, 23)
        Me.Button23.TabIndex = 13
        Me.Button23.Text = "Clear"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(353, 192)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(95, 17)
        Me.CheckBox2.TabIndex = 12
        Me.CheckBox2.Text = "Responder On"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(68, 185)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(58, 23)
        Me.Button22.TabIndex = 11
        Me.Button22.Text = "Delete"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Add
        '
        Me.Add.Location = New System.Drawing.Point(9, 185)
        Me.Add.Name = "Add"
        Me.Add.Size = New System.Drawing.Size(53, 24)
        Me.Add.TabIndex = 10
        Me.Add.Text = "Add"
        Me.Add.UseVisualStyleBackColor = True
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(174, 159)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(268, 20)
        Me.TextBox11.TabIndex = 9
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(9, 159)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(159, 20)
        Me.TextBox10.TabIndex = 8
        '
        'ListBox8
        '
        Me.ListBox8.FormattingEnabled = True
        Me.ListBox8.Location = New System.Drawing.Point(174, 110)
        Me.ListBox8.Name = "ListBox8"
        Me.ListBox8.Size = New System.Drawing.Size(271, 43)
        Me.ListBox8.TabIndex = 7
        '
        'ListBox7
        '
        Me.ListBox7.FormattingEnabled = True
        Me.ListBox7.Location = New System.Drawing.Point(9, 110)
        Me.ListBox7.Name = "ListBox7"
        Me.ListBox7.Size = New System.Drawing.Size(159, 43)
        Me.ListBox7.TabIndex = 6
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(353, 84)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(89, 17)
        Me.CheckBox1.TabIndex = 5
        Me.CheckBox1.Text = "Anouncer On"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(68, 81)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(58, 23)
        Me.Button21.TabIndex = 4
        Me.Button21.Text = "Delete"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(9, 81)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(53, 23)
        Me.Button20.TabIndex = 3
        Me.Button20.Text = "Add"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(6, 55)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(436, 20)
        Me.TextBox9.TabIndex = 2
        '
        'ListBox6
        '
        Me.ListBox6.FormattingEnabled = True
        Me.ListBox6.Location = New System.Drawing.Point(6, 6)
        Me.ListBox6.Name = "ListBox6"
        Me.ListBox6.Size = New System.Drawing.Size(436, 43)
        Me.ListBox6.TabIndex = 0
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.ListBox17)
        Me.TabPage7.Controls.Add(Me.ListBox11)
        Me.TabPage7.Controls.Add(Me.CheckBox13)
        Me.TabPage7.Controls.Add(Me.Label13)
        Me.TabPage7.Controls.Add(Me.Button49)
        Me.TabPage7.Controls.Add(Me.RadioButton2)
        Me.TabPage7.Controls.Add(Me.RadioButton1)
        Me.TabPage7.Controls.Add(Me.TextBox17)
        Me.TabPage7.Controls.Add(Me.Button33)
        Me.TabPage7.Controls.Add(Me.CheckBox6)
        Me.TabPage7.Controls.Add(Me.CheckBox5)
        Me.TabPage7.Controls.Add(Me.Button32)
        Me.TabPage7.Controls.Add(Me.Button31)
        Me.TabPage7.Controls.Add(Me.TextBox13)
        Me.TabPage7.Controls.Add(Me.Button30)
        Me.TabPage7.Controls.Add(Me.Button29)
        Me.TabPage7.Controls.Add(Me.ListBox10)
        Me.TabPage7.Controls.Add(Me.TextBox12)
        Me.TabPage7.Controls.Add(Me.Button26)
        Me.TabPage7.Controls.Add(Me.Button25)
        Me.TabPage7.Controls.Add(Me.Label11)
        Me.TabPage7.Controls.Add(Me.ListBox9)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(448, 227)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Swear/Rec"
        Me.TabPage7.ToolTipText = "Swearbot and Recorder"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'ListBox17
        '
        Me.ListBox17.FormattingEnabled = True
        Me.ListBox17.Location = New System.Drawing.Point(3, 176)
        Me.ListBox17.Name = "ListBox17"
        Me.ListBox17.Size = New System.Drawing.Size(276, 43)
        Me.ListBox17.TabIndex = 29
        '
        'ListBox11
        '
        Me.ListBox11.FormattingEnabled = True
        Me.ListBox11.Location = New System.Drawing.Point(320, 10)
        Me.ListBox11.Name = "ListBox11"
        Me.ListBox11.Size = New System.Drawing.Size(120, 69)
        Me.ListBox11.TabIndex = 28
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(145, 10)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(74, 17)
        Me.CheckBox13.TabIndex = 27
        Me.CheckBox13.Text = "Warn First"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(142, 87)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(129, 13)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "You can use sn% for Nick"
        '
        'Button49
        '
        Me.Button49.Location = New System.Drawing.Point(320, 100)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(50, 23)
        Me.Button49.TabIndex = 25
        Me.Button49.Text = "Save"
        Me.Button49.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Checked = True
        Me.RadioButton2.Location = New System.Drawing.Point(147, 44)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(54, 17)
        Me.RadioButton2.TabIndex = 18
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Redot"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(146, 26)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(62, 17)
        Me.RadioButton1.TabIndex = 17
        Me.RadioButton1.Text = "Bounce"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(146, 104)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(168, 20)
        Me.TextBox17.TabIndex = 14
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(96, 101)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(42, 23)
        Me.Button33.TabIndex = 13
        Me.Button33.Text = "Clear"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(145, 67)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(89, 17)
        Me.CheckBox6.TabIndex = 12
        Me.CheckBox6.Text = "SwearBot On"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(353, 168)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox5.TabIndex = 11
        Me.CheckBox5.Text = "Recorder On"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(343, 134)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(44, 25)
        Me.Button32.TabIndex = 10
        Me.Button32.Text = "Load"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(384, 195)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(61, 23)
        Me.Button31.TabIndex = 9
        Me.Button31.Text = "Search"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(289, 197)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(89, 20)
        Me.TextBox13.TabIndex = 8
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(390, 134)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(50, 25)
        Me.Button30.TabIndex = 7
        Me.Button30.Text = "Delete"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(287, 134)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(51, 25)
        Me.Button29.TabIndex = 6
        Me.Button29.Text = "Save"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'ListBox10
        '
        Me.ListBox10.FormattingEnabled = True
        Me.ListBox10.Location = New System.Drawing.Point(3, 129)
        Me.ListBox10.Name = "ListBox10"
        Me.ListBox10.Size = New System.Drawing.Size(276, 43)
        Me.ListBox10.TabIndex = 5
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(3, 75)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(137, 20)
        Me.TextBox12.TabIndex = 4
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(43, 101)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(49, 23)
        Me.Button26.TabIndex = 3
        Me.Button26.Text = "Delete"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(6, 101)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(34, 23)
        Me.Button25.TabIndex = 2
        Me.Button25.Text = "Add"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(3, 10)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(79, 13)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Monitor Words:"
        '
        'ListBox9
        '
        Me.ListBox9.FormattingEnabled = True
        Me.ListBox9.Location = New System.Drawing.Point(3, 26)
        Me.ListBox9.Name = "ListBox9"
        Me.ListBox9.Size = New System.Drawing.Size(137, 43)
        Me.ListBox9.TabIndex = 0
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Button47)
        Me.TabPage5.Controls.Add(Me.TextBox22)
        Me.TabPage5.Controls.Add(Me.Button46)
        Me.TabPage5.Controls.Add(Me.CheckBox12)
        Me.TabPage5.Controls.Add(Me.CheckBox11)
        Me.TabPage5.Controls.Add(Me.Button53)
        Me.TabPage5.Controls.Add(Me.Button52)
        Me.TabPage5.Controls.Add(Me.Button51)
        Me.TabPage5.Controls.Add(Me.Button50)
        Me.TabPage5.Controls.Add(Me.TextBox20)
        Me.TabPage5.Controls.Add(Me.TextBox19)
        Me.TabPage5.Controls.Add(Me.ListBox16)
        Me.TabPage5.Controls.Add(Me.ListBox15)
        Me.TabPage5.Controls.Add(Me.Button44)
        Me.TabPage5.Controls.Add(Me.Button41)
        Me.TabPage5.Controls.Add(Me.Button39)
        Me.TabPage5.Controls.Add(Me.Button38)
        Me.TabPage5.Controls.Add(Me.CheckBox8)
        Me.TabPage5.Controls.Add(Me.ListBox14)
        Me.TabPage5.Controls.Add(Me.ListBox13)
        Me.TabPage5.Controls.Add(Me.Button28)
        Me.TabPage5.Controls.Add(Me.Button27)
        Me.TabPage5.Controls.Add(Me.TextBox8)
        Me.TabPage5.Controls.Add(Me.Label9)
        Me.TabPage5.Controls.Add(Me.Button19)
        Me.TabPage5.Controls.Add(Me.Button18)
        Me.TabPage5.Controls.Add(Me.ListBox5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(448, 227)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Admin"
        Me.TabPage5.ToolTipText = "Admin Options"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Button47
        '
        Me.Button47.Location = New System.Drawing.Point(87, 200)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(92, 23)
        Me.Button47.TabIndex = 26
        Me.Button47.Text = "Search Nick"
        Me.Button47.UseVisualStyleBackColor = True
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(6, 202)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(76, 20)
        Me.TextBox22.TabIndex = 25
        '
        'Button46
        '
        Me.Button46.Location = New System.Drawing.Point(186, 175)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(68, 23)
        Me.Button46.TabIndex = 24
        Me.Button46.Text = "Save Sn"
        Me.Button46.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(352, 206)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(84, 17)
        Me.CheckBox12.TabIndex = 23
        Me.CheckBox12.Text = "Auto RD On"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(260, 206)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(82, 17)
        Me.CheckBox11.TabIndex = 22
        Me.CheckBox11.Text = "Auto BC On"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'Button53
        '
        Me.Button53.Location = New System.Drawing.Point(352, 175)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(90, 23)
        Me.Button53.TabIndex = 21
        Me.Button53.Text = "Delete"
        Me.Button53.UseVisualStyleBackColor = True
        '
        'Button52
        '
        Me.Button52.Location = New System.Drawing.Point(260, 175)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(85, 23)
        Me.Button52.TabIndex = 20
        Me.Button52.Text = "Delete"
        Me.Button52.UseVisualStyleBackColor = True
        '
        'Button51
        '
        Me.Button51.Location = New System.Drawing.Point(351, 146)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(91, 23)
        Me.Button51.TabIndex = 19
        Me.Button51.Text = "Add"
        Me.Button51.UseVisualStyleBackColor = True
        '
        'Button50
        '
        Me.Button50.Location = New System.Drawing.Point(260, 146)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(85, 23)
        Me.Button50.TabIndex = 18
        Me.Button50.Text = "Add"
        Me.Button50.UseVisualStyleBackColor = True
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(351, 120)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(91, 20)
        Me.TextBox20.TabIndex = 17
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(260, 120)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(85, 20)
        Me.TextBox19.TabIndex = 16
        '
        'ListBox16
        '
        Me.ListBox16.FormattingEnabled = True
        Me.ListBox16.Location = New System.Drawing.Point(351, 19)
        Me.ListBox16.Name = "ListBox16"
        Me.ListBox16.Size = New System.Drawing.Size(91, 95)
        Me.ListBox16.TabIndex = 15
        '
        'ListBox15
        '
        Me.ListBox15.FormattingEnabled = True
        Me.ListBox15.Location = New System.Drawing.Point(260, 19)
        Me.ListBox15.Name = "ListBox15"
        Me.ListBox15.Size = New System.Drawing.Size(85, 95)
        Me.ListBox15.TabIndex = 14
        '
        'Button44
        '
        Me.Button44.Location = New System.Drawing.Point(132, 129)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(122, 23)
        Me.Button44.TabIndex = 13
        Me.Button44.Text = "Admin Console"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(132, 102)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(122, 23)
        Me.Button41.TabIndex = 12
        Me.Button41.Text = "Give Mics to All"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(132, 74)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(122, 23)
        Me.Button39.TabIndex = 11
        Me.Button39.Text = "Remove All Mics"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(132, 46)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(122, 23)
        Me.Button38.TabIndex = 10
        Me.Button38.Text = "Remove All Hands"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(186, 206)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(68, 17)
        Me.CheckBox8.TabIndex = 9
        Me.CheckBox8.Text = "Seen On"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'ListBox14
        '
        Me.ListBox14.FormattingEnabled = True
        Me.ListBox14.Location = New System.Drawing.Point(89, 156)
        Me.ListBox14.Name = "ListBox14"
        Me.ListBox14.Size = New System.Drawing.Size(92, 43)
        Me.ListBox14.TabIndex = 8
        '
        'ListBox13
        '
        Me.ListBox13.FormattingEnabled = True
        Me.ListBox13.Location = New System.Drawing.Point(6, 156)
        Me.ListBox13.Name = "ListBox13"
        Me.ListBox13.Size = New System.Drawing.Size(76, 43)
        Me.ListBox13.TabIndex = 7
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(199, 19)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(55, 23)
        Me.Button28.TabIndex = 6
        Me.Button28.Text = "RedDot"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(132, 19)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(61, 23)
        Me.Button27.TabIndex = 5
        Me.Button27.Text = "Bounce"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(6, 98)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(120, 20)
        Me.TextBox8.TabIndex = 4
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(3, 3)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(44, 13)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "Admins:"
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(59, 124)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(67, 26)
        Me.Button19.TabIndex = 2
        Me.Button19.Text = "Delete"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(6, 124)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(47, 26)
        Me.Button18.TabIndex = 1
        Me.Button18.Text = "Add"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'ListBox5
        '
        Me.ListBox5.FormattingEnabled = True
        Me.ListBox5.Location = New System.Drawing.Point(6, 19)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.Size = New System.Drawing.Size(120, 69)
        Me.ListBox5.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(5, 366)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(37, 13)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Status"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(9, 348)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 13)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "Song"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(343, 366)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(121, 23)
        Me.Button10.TabIndex = 4
        Me.Button10.Text = "Test Button"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'tbNic
        '
        Me.tbNic.Location = New System.Drawing.Point(37, 459)
        Me.tbNic.Name = "tbNic"
        Me.tbNic.Size = New System.Drawing.Size(204, 20)
        Me.tbNic.TabIndex = 97
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(5, 462)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(26, 13)
        Me.Label3.TabIndex = 96
        Me.Label3.Text = "Nic:"
        '
        'tbLastLineNoTimeStamp
        '
        Me.tbLastLineNoTimeStamp.Location = New System.Drawing.Point(5, 433)
        Me.tbLastLineNoTimeStamp.Name = "tbLastLineNoTimeStamp"
        Me.tbLastLineNoTimeStamp.Size = New System.Drawing.Size(596, 20)
        Me.tbLastLineNoTimeStamp.TabIndex = 95
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(5, 417)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(226, 13)
        Me.Label2.TabIndex = 94
        Me.Label2.Text = "Last line of incoming text(Time stamp stripped):"
        '
        'btnGetText
        '
        Me.btnGetText.Location = New System.Drawing.Point(115, 532)
        Me.btnGetText.Name = "btnGetText"
        Me.btnGetText.Size = New System.Drawing.Size(116, 23)
        Me.btnGetText.TabIndex = 93
        Me.btnGetText.Text = "Get Last Line"
        Me.btnGetText.UseVisualStyleBackColor = True
        '
        'tbLastLine
        '
        Me.tbLastLine.Location = New System.Drawing.Point(8, 394)
        Me.tbLastLine.Name = "tbLastLine"
        Me.tbLastLine.Size = New System.Drawing.Size(596, 20)
        Me.tbLastLine.TabIndex = 92
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 378)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(126, 13)
        Me.Label1.TabIndex = 91
        Me.Label1.Text = "Last line of incoming text:"
        '
        'CtrlRoomSelector1
        '
        Me.CtrlRoomSelector1.Location = New System.Drawing.Point(8, 287)
        Me.CtrlRoomSelector1.Name = "CtrlRoomSelector1"
        Me.CtrlRoomSelector1.Size = New System.Drawing.Size(336, 40)
        Me.CtrlRoomSelector1.TabIndex = 100
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(247, 459)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(357, 20)
        Me.TextBox2.TabIndex = 101
        '
        'Timer1
        '
        Me.Timer1.Interval = 400
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(350, 304)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(53, 23)
        Me.Button8.TabIndex = 6
        Me.Button8.Text = "Start"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(409, 304)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(51, 23)
        Me.Button9.TabIndex = 102
        Me.Button9.Text = "Stop"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(5, 495)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(184, 20)
        Me.TextBox4.TabIndex = 103
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ListBox4
        '
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.Location = New System.Drawing.Point(483, 28)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(297, 69)
        Me.ListBox4.TabIndex = 104
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(4, 532)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(57, 23)
        Me.Button12.TabIndex = 12
        Me.Button12.Text = "Save"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(198, 495)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(43, 20)
        Me.TextBox6.TabIndex = 105
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(247, 495)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(46, 20)
        Me.TextBox7.TabIndex = 106
        '
        'AnsAdd
        '
        Me.AnsAdd.Location = New System.Drawing.Point(299, 495)
        Me.AnsAdd.Name = "AnsAdd"
        Me.AnsAdd.Size = New System.Drawing.Size(19, 20)
        Me.AnsAdd.TabIndex = 107
        Me.AnsAdd.Text = "0"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.HelpToolStripMenuItem, Me.ContactToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(472, 24)
        Me.MenuStrip1.TabIndex = 108
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'ContactToolStripMenuItem
        '
        Me.ContactToolStripMenuItem.Name = "ContactToolStripMenuItem"
        Me.ContactToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.ContactToolStripMenuItem.Text = "Contact"
        '
        'recordcheck
        '
        Me.recordcheck.Location = New System.Drawing.Point(198, 368)
        Me.recordcheck.Name = "recordcheck"
        Me.recordcheck.Size = New System.Drawing.Size(139, 20)
        Me.recordcheck.TabIndex = 110
        '
        'btnAddNic
        '
        Me.btnAddNic.Location = New System.Drawing.Point(483, 365)
        Me.btnAddNic.Name = "btnAddNic"
        Me.btnAddNic.Size = New System.Drawing.Size(75, 23)
        Me.btnAddNic.TabIndex = 111
        Me.btnAddNic.Text = "findnick"
        Me.btnAddNic.UseVisualStyleBackColor = True
        '
        'findsong
        '
        Me.findsong.Location = New System.Drawing.Point(339, 499)
        Me.findsong.Name = "findsong"
        Me.findsong.Size = New System.Drawing.Size(100, 20)
        Me.findsong.TabIndex = 113
        '
        'songsfound
        '
        Me.songsfound.Location = New System.Drawing.Point(445, 500)
        Me.songsfound.Name = "songsfound"
        Me.songsfound.Size = New System.Drawing.Size(282, 20)
        Me.songsfound.TabIndex = 114
        '
        'req
        '
        Me.req.Location = New System.Drawing.Point(733, 500)
        Me.req.Name = "req"
        Me.req.Size = New System.Drawing.Size(32, 20)
        Me.req.TabIndex = 115
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(564, 365)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(100, 20)
        Me.TextBox18.TabIndex = 116
        '
        'bounce
        '
        Me.bounce.Location = New System.Drawing.Point(483, 153)
        Me.bounce.Name = "bounce"
        Me.bounce.Size = New System.Drawing.Size(100, 20)
        Me.bounce.TabIndex = 117
        '
        'redot
        '
        Me.redot.Location = New System.Drawing.Point(600, 153)
        Me.redot.Name = "redot"
        Me.redot.Size = New System.Drawing.Size(100, 20)
        Me.redot.TabIndex = 118
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(547, 534)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(165, 20)
        Me.TextBox21.TabIndex = 119
        '
        'BotMsgC
        '
        Me.BotMsgC.ForeColor = System.Drawing.Color.Maroon
        Me.BotMsgC.Location = New System.Drawing.Point(483, 103)
        Me.BotMsgC.Name = "BotMsgC"
        Me.BotMsgC.Size = New System.Drawing.Size(229, 27)
        Me.BotMsgC.TabIndex = 120
        Me.BotMsgC.Text = ""
        '
        'lastseen
        '
        Me.lastseen.Location = New System.Drawing.Point(483, 185)
        Me.lastseen.Name = "lastseen"
        Me.lastseen.Size = New System.Drawing.Size(100, 20)
        Me.lastseen.TabIndex = 121
        '
        'adding
        '
        Me.adding.Location = New System.Drawing.Point(600, 185)
        Me.adding.Name = "adding"
        Me.adding.Size = New System.Drawing.Size(100, 20)
        Me.adding.TabIndex = 122
        '
        'userpoints
        '
        Me.userpoints.Location = New System.Drawing.Point(483, 220)
        Me.userpoints.Name = "userpoints"
        Me.userpoints.Size = New System.Drawing.Size(100, 20)
        Me.userpoints.TabIndex = 123
        '
        'scrollertimer
        '
        Me.scrollertimer.Location = New System.Drawing.Point(299, 522)
        Me.scrollertimer.Name = "scrollertimer"
        Me.scrollertimer.Size = New System.Drawing.Size(18, 20)
        Me.scrollertimer.TabIndex = 124
        Me.scrollertimer.Text = "0"
        '
        'scrolltextcheck
        '
        Me.scrolltextcheck.Location = New System.Drawing.Point(600, 225)
        Me.scrolltextcheck.Name = "scrolltextcheck"
        Me.scrolltextcheck.Size = New System.Drawing.Size(224, 20)
        Me.scrolltextcheck.TabIndex = 125
        '
        'ListBox25
        '
        Me.ListBox25.FormattingEnabled = True
        Me.ListBox25.Location = New System.Drawing.Point(600, 257)
        Me.ListBox25.Name = "ListBox25"
        Me.ListBox25.Size = New System.Drawing.Size(224, 95)
        Me.ListBox25.TabIndex = 126
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(705, 360)
        Me.TextBox39.Multiline = True
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(200, 119)
        Me.TextBox39.TabIndex = 127
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(210, 168)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(71, 17)
        Me.CheckBox3.TabIndex = 20
        Me.CheckBox3.Text = "Music On"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(472, 334)
        Me.Controls.Add(Me.TextBox39)
        Me.Controls.Add(Me.ListBox25)
        Me.Controls.Add(Me.scrolltextcheck)
        Me.Controls.Add(Me.scrollertimer)
        Me.Controls.Add(Me.userpoints)
        Me.Controls.Add(Me.adding)
        Me.Controls.Add(Me.lastseen)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.BotMsgC)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.redot)
        Me.Controls.Add(Me.bounce)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.req)
        Me.Controls.Add(Me.songsfound)
        Me.Controls.Add(Me.findsong)
        Me.Controls.Add(Me.btnAddNic)
        Me.Controls.Add(Me.recordcheck)
        Me.Controls.Add(Me.AnsAdd)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.ListBox4)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.CtrlRoomSelector1)
        Me.Controls.Add(Me.Tab)
        Me.Controls.Add(Me.tbNic)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.tbLastLineNoTimeStamp)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnGetText)
        Me.Controls.Add(Me.tbLastLine)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Paltalk Bot"
        Me.Tab.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbSendText.ResumeLayout(False)
        Me.gbSendText.PerformLayout()
        CType(Me.ChatCFColor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChatMultiplier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChatCFColor2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnChatSend As System.Windows.Forms.Button
    Friend WithEvents Tab As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents gbSendText As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ChatCFColor1 As System.Windows.Forms.PictureBox
    Friend WithEvents ChatCFCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ChatTextUndLine As System.Windows.Forms.Button
    Friend WithEvents ChatTextItalic As System.Windows.Forms.Button
    Friend WithEvents ChatTextBold As System.Windows.Forms.Button
    Friend WithEvents ChatTextColor As System.Windows.Forms.Button
    Friend WithEvents ChatMultiplier As System.Windows.Forms.NumericUpDown
    Friend WithEvents ChatTextLarge As System.Windows.Forms.Button
    Friend WithEvents ChatTextSmall As System.Windows.Forms.Button
    Friend WithEvents ChatTextMed As System.Windows.Forms.Button
    Friend WithEvents ChatCFColor2 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents CheckBox38 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox36 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox35 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox34 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox33 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents Button67 As System.Windows.Forms.Button
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents Button66 As System.Windows.Forms.Button
    Friend WithEvents Button65 As System.Windows.Forms.Button
    Friend WithEvents Button64 As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents Button62 As System.Windows.Forms.Button
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents Button60 As System.Windows.Forms.Button
    Friend WithEvents ListBox24 As System.Windows.Forms.ListBox
    Friend WithEvents Button63 As System.Windows.Forms.Button
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents Button61 As System.Windows.Forms.Button
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents ListBox23 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox22 As System.Windows.Forms.ListBox
    Friend WithEvents Button59 As System.Windows.Forms.Button
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ListBox21 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox20 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox19 As System.Windows.Forms.ListBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Button72 As System.Windows.Forms.Button
    Friend WithEvents CheckBox39 As System.Windows.Forms.CheckBox
    Friend WithEvents Button71 As System.Windows.Forms.Button
    Friend WithEvents Button69 As System.Windows.Forms.Button
    Friend WithEvents Button70 As System.Windows.Forms.Button
    Friend WithEvents Button68 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents AnsDelay As System.Windows.Forms.TextBox
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tbLastLineNoTimeStamp As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnGetText As System.Windows.Forms.Button
    Friend WithEvents tbLastLine As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents AnsAdd As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContactToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents recordcheck As System.Windows.Forms.TextBox
    Friend WithEvents btnAddNic As System.Windows.Forms.Button
    Friend WithEvents adding As System.Windows.Forms.TextBox
    Friend WithEvents userpoints As System.Windows.Forms.TextBox
    Friend WithEvents scrollertimer As System.Windows.Forms.TextBox
    Friend WithEvents scrolltextcheck As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
End Class
