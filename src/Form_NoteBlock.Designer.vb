<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_NoteBlock
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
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

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意:  以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_NoteBlock))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.BottomMessage = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.目錄MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.複製指令ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.呼叫主選單ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.關閉此視窗ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.結束整個程式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Group_Version = New System.Windows.Forms.GroupBox()
        Me.ListBox_Version = New System.Windows.Forms.ListBox()
        Me.Group_CommandType = New System.Windows.Forms.GroupBox()
        Me.ListBox_CommandType = New System.Windows.Forms.ListBox()
        Me.Group_Location = New System.Windows.Forms.GroupBox()
        Me.ComboBox_Source = New System.Windows.Forms.ComboBox()
        Me.Label_Source = New System.Windows.Forms.Label()
        Me.TextBox_Player = New System.Windows.Forms.TextBox()
        Me.Label_Player = New System.Windows.Forms.Label()
        Me.Button_XYZ = New System.Windows.Forms.Button()
        Me.TextBox_Z = New System.Windows.Forms.TextBox()
        Me.TextBox_Y = New System.Windows.Forms.TextBox()
        Me.TextBox_X = New System.Windows.Forms.TextBox()
        Me.Label_XYZ = New System.Windows.Forms.Label()
        Me.Group_Instrument = New System.Windows.Forms.GroupBox()
        Me.ComboBox_Instrument = New System.Windows.Forms.ComboBox()
        Me.Group_Pitch = New System.Windows.Forms.GroupBox()
        Me.Button_Pitch_24 = New System.Windows.Forms.Button()
        Me.Button_Pitch_21 = New System.Windows.Forms.Button()
        Me.Button_Pitch_19 = New System.Windows.Forms.Button()
        Me.Button_Pitch_16 = New System.Windows.Forms.Button()
        Me.Button_Pitch_14 = New System.Windows.Forms.Button()
        Me.Button_Pitch_12 = New System.Windows.Forms.Button()
        Me.Button_Pitch_09 = New System.Windows.Forms.Button()
        Me.Button_Pitch_07 = New System.Windows.Forms.Button()
        Me.Button_Pitch_04 = New System.Windows.Forms.Button()
        Me.Button_Pitch_02 = New System.Windows.Forms.Button()
        Me.Button_Pitch_00 = New System.Windows.Forms.Button()
        Me.Button_Pitch_23 = New System.Windows.Forms.Button()
        Me.Button_Pitch_22 = New System.Windows.Forms.Button()
        Me.Button_Pitch_20 = New System.Windows.Forms.Button()
        Me.Button_Pitch_18 = New System.Windows.Forms.Button()
        Me.Button_Pitch_17 = New System.Windows.Forms.Button()
        Me.Button_Pitch_15 = New System.Windows.Forms.Button()
        Me.Button_Pitch_13 = New System.Windows.Forms.Button()
        Me.Button_Pitch_11 = New System.Windows.Forms.Button()
        Me.Button_Pitch_10 = New System.Windows.Forms.Button()
        Me.Button_Pitch_08 = New System.Windows.Forms.Button()
        Me.Button_Pitch_06 = New System.Windows.Forms.Button()
        Me.Button_Pitch_05 = New System.Windows.Forms.Button()
        Me.Button_Pitch_03 = New System.Windows.Forms.Button()
        Me.Button_Pitch_01 = New System.Windows.Forms.Button()
        Me.Label_Pitch = New System.Windows.Forms.Label()
        Me.Button_Copy = New System.Windows.Forms.Button()
        Me.Button_Output = New System.Windows.Forms.Button()
        Me.Text_Output = New System.Windows.Forms.TextBox()
        Me.Group_Volume = New System.Windows.Forms.GroupBox()
        Me.Label_Volume = New System.Windows.Forms.Label()
        Me.TrackBar_Volume = New System.Windows.Forms.TrackBar()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.Group_Version.SuspendLayout()
        Me.Group_CommandType.SuspendLayout()
        Me.Group_Location.SuspendLayout()
        Me.Group_Instrument.SuspendLayout()
        Me.Group_Pitch.SuspendLayout()
        Me.Group_Volume.SuspendLayout()
        CType(Me.TrackBar_Volume, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BottomMessage})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 494)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(578, 22)
        Me.StatusStrip1.TabIndex = 10
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'BottomMessage
        '
        Me.BottomMessage.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.BottomMessage.Name = "BottomMessage"
        Me.BottomMessage.Size = New System.Drawing.Size(200, 17)
        Me.BottomMessage.Text = "按 Ctrl+E 可以呼叫主選單。"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.目錄MToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(578, 24)
        Me.MenuStrip1.TabIndex = 9
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '目錄MToolStripMenuItem
        '
        Me.目錄MToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.複製指令ToolStripMenuItem, Me.呼叫主選單ToolStripMenuItem, Me.關閉此視窗ToolStripMenuItem, Me.結束整個程式ToolStripMenuItem})
        Me.目錄MToolStripMenuItem.Name = "目錄MToolStripMenuItem"
        Me.目錄MToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.目錄MToolStripMenuItem.Text = "目錄 (&M)"
        '
        '複製指令ToolStripMenuItem
        '
        Me.複製指令ToolStripMenuItem.Name = "複製指令ToolStripMenuItem"
        Me.複製指令ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.複製指令ToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.複製指令ToolStripMenuItem.Text = "複製指令 "
        '
        '呼叫主選單ToolStripMenuItem
        '
        Me.呼叫主選單ToolStripMenuItem.Name = "呼叫主選單ToolStripMenuItem"
        Me.呼叫主選單ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.呼叫主選單ToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.呼叫主選單ToolStripMenuItem.Text = "呼叫主選單 (&E)"
        '
        '關閉此視窗ToolStripMenuItem
        '
        Me.關閉此視窗ToolStripMenuItem.Name = "關閉此視窗ToolStripMenuItem"
        Me.關閉此視窗ToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.關閉此視窗ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.關閉此視窗ToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.關閉此視窗ToolStripMenuItem.Text = "關閉此視窗 (&W)"
        '
        '結束整個程式ToolStripMenuItem
        '
        Me.結束整個程式ToolStripMenuItem.Name = "結束整個程式ToolStripMenuItem"
        Me.結束整個程式ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.結束整個程式ToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.結束整個程式ToolStripMenuItem.Text = "結束整個程式 (&Q)"
        '
        'Group_Version
        '
        Me.Group_Version.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Version.Controls.Add(Me.ListBox_Version)
        Me.Group_Version.Location = New System.Drawing.Point(12, 27)
        Me.Group_Version.Name = "Group_Version"
        Me.Group_Version.Size = New System.Drawing.Size(260, 67)
        Me.Group_Version.TabIndex = 11
        Me.Group_Version.TabStop = False
        Me.Group_Version.Text = "使用的 Minecraft 版本"
        '
        'ListBox_Version
        '
        Me.ListBox_Version.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox_Version.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ListBox_Version.FormattingEnabled = True
        Me.ListBox_Version.ItemHeight = 16
        Me.ListBox_Version.Items.AddRange(New Object() {"Minecraft 1.8以下", "Minecraft 1.9+"})
        Me.ListBox_Version.Location = New System.Drawing.Point(6, 21)
        Me.ListBox_Version.Name = "ListBox_Version"
        Me.ListBox_Version.Size = New System.Drawing.Size(248, 36)
        Me.ListBox_Version.TabIndex = 0
        '
        'Group_CommandType
        '
        Me.Group_CommandType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_CommandType.Controls.Add(Me.ListBox_CommandType)
        Me.Group_CommandType.Location = New System.Drawing.Point(12, 100)
        Me.Group_CommandType.Name = "Group_CommandType"
        Me.Group_CommandType.Size = New System.Drawing.Size(260, 70)
        Me.Group_CommandType.TabIndex = 12
        Me.Group_CommandType.TabStop = False
        Me.Group_CommandType.Text = "聲音播放方式"
        '
        'ListBox_CommandType
        '
        Me.ListBox_CommandType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox_CommandType.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ListBox_CommandType.FormattingEnabled = True
        Me.ListBox_CommandType.ItemHeight = 16
        Me.ListBox_CommandType.Items.AddRange(New Object() {"Playsound 音量依距離減弱", "Execute 距離不影響音量"})
        Me.ListBox_CommandType.Location = New System.Drawing.Point(6, 21)
        Me.ListBox_CommandType.Name = "ListBox_CommandType"
        Me.ListBox_CommandType.Size = New System.Drawing.Size(248, 36)
        Me.ListBox_CommandType.TabIndex = 1
        '
        'Group_Location
        '
        Me.Group_Location.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Location.Controls.Add(Me.ComboBox_Source)
        Me.Group_Location.Controls.Add(Me.Label_Source)
        Me.Group_Location.Controls.Add(Me.TextBox_Player)
        Me.Group_Location.Controls.Add(Me.Label_Player)
        Me.Group_Location.Controls.Add(Me.Button_XYZ)
        Me.Group_Location.Controls.Add(Me.TextBox_Z)
        Me.Group_Location.Controls.Add(Me.TextBox_Y)
        Me.Group_Location.Controls.Add(Me.TextBox_X)
        Me.Group_Location.Controls.Add(Me.Label_XYZ)
        Me.Group_Location.Location = New System.Drawing.Point(278, 27)
        Me.Group_Location.Name = "Group_Location"
        Me.Group_Location.Size = New System.Drawing.Size(222, 206)
        Me.Group_Location.TabIndex = 13
        Me.Group_Location.TabStop = False
        Me.Group_Location.Text = "聲音播放位置與對象"
        '
        'ComboBox_Source
        '
        Me.ComboBox_Source.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox_Source.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Source.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ComboBox_Source.FormattingEnabled = True
        Me.ComboBox_Source.Items.AddRange(New Object() {"主音量", "背景音樂", "唱片機/音階盒", "天氣", "方塊", "敵對生物", "友好生物", "玩家", "環境音效/環境", "聲音/語音"})
        Me.ComboBox_Source.Location = New System.Drawing.Point(9, 170)
        Me.ComboBox_Source.Name = "ComboBox_Source"
        Me.ComboBox_Source.Size = New System.Drawing.Size(207, 24)
        Me.ComboBox_Source.TabIndex = 8
        '
        'Label_Source
        '
        Me.Label_Source.AutoSize = True
        Me.Label_Source.Location = New System.Drawing.Point(7, 155)
        Me.Label_Source.Name = "Label_Source"
        Me.Label_Source.Size = New System.Drawing.Size(133, 12)
        Me.Label_Source.TabIndex = 7
        Me.Label_Source.Text = "使用以下音量播放 (1.9+)"
        '
        'TextBox_Player
        '
        Me.TextBox_Player.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_Player.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TextBox_Player.Location = New System.Drawing.Point(8, 114)
        Me.TextBox_Player.Name = "TextBox_Player"
        Me.TextBox_Player.Size = New System.Drawing.Size(208, 27)
        Me.TextBox_Player.TabIndex = 6
        Me.TextBox_Player.Text = "@a"
        '
        'Label_Player
        '
        Me.Label_Player.AutoSize = True
        Me.Label_Player.Location = New System.Drawing.Point(6, 99)
        Me.Label_Player.Name = "Label_Player"
        Me.Label_Player.Size = New System.Drawing.Size(101, 12)
        Me.Label_Player.TabIndex = 5
        Me.Label_Player.Text = "播給這個玩家聽："
        '
        'Button_XYZ
        '
        Me.Button_XYZ.Location = New System.Drawing.Point(8, 61)
        Me.Button_XYZ.Name = "Button_XYZ"
        Me.Button_XYZ.Size = New System.Drawing.Size(208, 23)
        Me.Button_XYZ.TabIndex = 4
        Me.Button_XYZ.Text = "設定成與指令同一位置"
        Me.Button_XYZ.UseVisualStyleBackColor = True
        '
        'TextBox_Z
        '
        Me.TextBox_Z.Location = New System.Drawing.Point(150, 33)
        Me.TextBox_Z.Name = "TextBox_Z"
        Me.TextBox_Z.Size = New System.Drawing.Size(66, 22)
        Me.TextBox_Z.TabIndex = 3
        Me.TextBox_Z.Text = "~"
        Me.TextBox_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Y
        '
        Me.TextBox_Y.Location = New System.Drawing.Point(81, 33)
        Me.TextBox_Y.Name = "TextBox_Y"
        Me.TextBox_Y.Size = New System.Drawing.Size(63, 22)
        Me.TextBox_Y.TabIndex = 2
        Me.TextBox_Y.Text = "~"
        Me.TextBox_Y.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_X
        '
        Me.TextBox_X.Location = New System.Drawing.Point(8, 33)
        Me.TextBox_X.Name = "TextBox_X"
        Me.TextBox_X.Size = New System.Drawing.Size(67, 22)
        Me.TextBox_X.TabIndex = 1
        Me.TextBox_X.Text = "~"
        Me.TextBox_X.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_XYZ
        '
        Me.Label_XYZ.AutoSize = True
        Me.Label_XYZ.Location = New System.Drawing.Point(6, 18)
        Me.Label_XYZ.Name = "Label_XYZ"
        Me.Label_XYZ.Size = New System.Drawing.Size(69, 12)
        Me.Label_XYZ.TabIndex = 0
        Me.Label_XYZ.Text = "座標 (X,Y,Z)"
        '
        'Group_Instrument
        '
        Me.Group_Instrument.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Instrument.Controls.Add(Me.ComboBox_Instrument)
        Me.Group_Instrument.Location = New System.Drawing.Point(12, 176)
        Me.Group_Instrument.Name = "Group_Instrument"
        Me.Group_Instrument.Size = New System.Drawing.Size(260, 57)
        Me.Group_Instrument.TabIndex = 14
        Me.Group_Instrument.TabStop = False
        Me.Group_Instrument.Text = "樂器種類"
        '
        'ComboBox_Instrument
        '
        Me.ComboBox_Instrument.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox_Instrument.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Instrument.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ComboBox_Instrument.FormattingEnabled = True
        Me.ComboBox_Instrument.Items.AddRange(New Object() {"低音吉他/貝司/Bass", "小鼓", "嘀嗒聲/棍棒", "低音鼓/大鼓", "鋼琴/豎琴", "鈴鐺 (Minecraft 1.12)", "鐘 (Minecraft 1.12)", "長笛 (Minecraft 1.12)", "吉他 (Minecraft 1.12)", "木琴 (Minecraft 1.12)"})
        Me.ComboBox_Instrument.Location = New System.Drawing.Point(6, 21)
        Me.ComboBox_Instrument.Name = "ComboBox_Instrument"
        Me.ComboBox_Instrument.Size = New System.Drawing.Size(248, 24)
        Me.ComboBox_Instrument.TabIndex = 0
        '
        'Group_Pitch
        '
        Me.Group_Pitch.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Pitch.Controls.Add(Me.Button_Pitch_24)
        Me.Group_Pitch.Controls.Add(Me.Button_Pitch_21)
        Me.Group_Pitch.Controls.Add(Me.Button_Pitch_19)
        Me.Group_Pitch.Controls.Add(Me.Button_Pitch_16)
        Me.Group_Pitch.Controls.Add(Me.Button_Pitch_14)
        Me.Group_Pitch.Controls.Add(Me.Button_Pitch_12)
        Me.Group_Pitch.Controls.Add(Me.Button_Pitch_09)
        Me.Group_Pitch.Controls.Add(Me.Button_Pitch_07)
        Me.Group_Pitch.Controls.Add(Me.Button_Pitch_04)
        Me.Group_Pitch.Controls.Add(Me.Button_Pitch_02)
        Me.Group_Pitch.Controls.Add(Me.Button_Pitch_00)
        Me.Group_Pitch.Controls.Add(Me.Button_Pitch_23)
        Me.Group_Pitch.Controls.Add(Me.Button_Pitch_22)
        Me.Group_Pitch.Controls.Add(Me.Button_Pitch_20)
        Me.Group_Pitch.Controls.Add(Me.Button_Pitch_18)
        Me.Group_Pitch.Controls.Add(Me.Button_Pitch_17)
        Me.Group_Pitch.Controls.Add(Me.Button_Pitch_15)
        Me.Group_Pitch.Controls.Add(Me.Button_Pitch_13)
        Me.Group_Pitch.Controls.Add(Me.Button_Pitch_11)
        Me.Group_Pitch.Controls.Add(Me.Button_Pitch_10)
        Me.Group_Pitch.Controls.Add(Me.Button_Pitch_08)
        Me.Group_Pitch.Controls.Add(Me.Button_Pitch_06)
        Me.Group_Pitch.Controls.Add(Me.Button_Pitch_05)
        Me.Group_Pitch.Controls.Add(Me.Button_Pitch_03)
        Me.Group_Pitch.Controls.Add(Me.Button_Pitch_01)
        Me.Group_Pitch.Controls.Add(Me.Label_Pitch)
        Me.Group_Pitch.Location = New System.Drawing.Point(12, 239)
        Me.Group_Pitch.Name = "Group_Pitch"
        Me.Group_Pitch.Size = New System.Drawing.Size(554, 211)
        Me.Group_Pitch.TabIndex = 15
        Me.Group_Pitch.TabStop = False
        Me.Group_Pitch.Text = "決定音高 - 請點擊鋼琴琴鍵設定"
        '
        'Button_Pitch_24
        '
        Me.Button_Pitch_24.BackColor = System.Drawing.Color.Black
        Me.Button_Pitch_24.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Pitch_24.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Pitch_24.ForeColor = System.Drawing.Color.White
        Me.Button_Pitch_24.Location = New System.Drawing.Point(513, 44)
        Me.Button_Pitch_24.Name = "Button_Pitch_24"
        Me.Button_Pitch_24.Size = New System.Drawing.Size(27, 89)
        Me.Button_Pitch_24.TabIndex = 30
        Me.Button_Pitch_24.Text = "24" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F#"
        Me.Button_Pitch_24.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Pitch_24.UseVisualStyleBackColor = False
        '
        'Button_Pitch_21
        '
        Me.Button_Pitch_21.BackColor = System.Drawing.Color.Black
        Me.Button_Pitch_21.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Pitch_21.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Pitch_21.ForeColor = System.Drawing.Color.White
        Me.Button_Pitch_21.Location = New System.Drawing.Point(441, 44)
        Me.Button_Pitch_21.Name = "Button_Pitch_21"
        Me.Button_Pitch_21.Size = New System.Drawing.Size(27, 89)
        Me.Button_Pitch_21.TabIndex = 29
        Me.Button_Pitch_21.Text = "21" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D#"
        Me.Button_Pitch_21.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Pitch_21.UseVisualStyleBackColor = False
        '
        'Button_Pitch_19
        '
        Me.Button_Pitch_19.BackColor = System.Drawing.Color.Black
        Me.Button_Pitch_19.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Pitch_19.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Pitch_19.ForeColor = System.Drawing.Color.White
        Me.Button_Pitch_19.Location = New System.Drawing.Point(405, 44)
        Me.Button_Pitch_19.Name = "Button_Pitch_19"
        Me.Button_Pitch_19.Size = New System.Drawing.Size(27, 89)
        Me.Button_Pitch_19.TabIndex = 28
        Me.Button_Pitch_19.Text = "19" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C#"
        Me.Button_Pitch_19.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Pitch_19.UseVisualStyleBackColor = False
        '
        'Button_Pitch_16
        '
        Me.Button_Pitch_16.BackColor = System.Drawing.Color.Black
        Me.Button_Pitch_16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Pitch_16.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Pitch_16.ForeColor = System.Drawing.Color.White
        Me.Button_Pitch_16.Location = New System.Drawing.Point(333, 44)
        Me.Button_Pitch_16.Name = "Button_Pitch_16"
        Me.Button_Pitch_16.Size = New System.Drawing.Size(27, 89)
        Me.Button_Pitch_16.TabIndex = 27
        Me.Button_Pitch_16.Text = "16" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A#"
        Me.Button_Pitch_16.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Pitch_16.UseVisualStyleBackColor = False
        '
        'Button_Pitch_14
        '
        Me.Button_Pitch_14.BackColor = System.Drawing.Color.Black
        Me.Button_Pitch_14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Pitch_14.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Pitch_14.ForeColor = System.Drawing.Color.White
        Me.Button_Pitch_14.Location = New System.Drawing.Point(297, 44)
        Me.Button_Pitch_14.Name = "Button_Pitch_14"
        Me.Button_Pitch_14.Size = New System.Drawing.Size(27, 89)
        Me.Button_Pitch_14.TabIndex = 26
        Me.Button_Pitch_14.Text = "14" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "G#"
        Me.Button_Pitch_14.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Pitch_14.UseVisualStyleBackColor = False
        '
        'Button_Pitch_12
        '
        Me.Button_Pitch_12.BackColor = System.Drawing.Color.Black
        Me.Button_Pitch_12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Pitch_12.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Pitch_12.ForeColor = System.Drawing.Color.White
        Me.Button_Pitch_12.Location = New System.Drawing.Point(261, 44)
        Me.Button_Pitch_12.Name = "Button_Pitch_12"
        Me.Button_Pitch_12.Size = New System.Drawing.Size(27, 89)
        Me.Button_Pitch_12.TabIndex = 25
        Me.Button_Pitch_12.Text = "12" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F#"
        Me.Button_Pitch_12.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Pitch_12.UseVisualStyleBackColor = False
        '
        'Button_Pitch_09
        '
        Me.Button_Pitch_09.BackColor = System.Drawing.Color.Black
        Me.Button_Pitch_09.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Pitch_09.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Pitch_09.ForeColor = System.Drawing.Color.White
        Me.Button_Pitch_09.Location = New System.Drawing.Point(189, 44)
        Me.Button_Pitch_09.Name = "Button_Pitch_09"
        Me.Button_Pitch_09.Size = New System.Drawing.Size(27, 89)
        Me.Button_Pitch_09.TabIndex = 24
        Me.Button_Pitch_09.Text = "9" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D#"
        Me.Button_Pitch_09.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Pitch_09.UseVisualStyleBackColor = False
        '
        'Button_Pitch_07
        '
        Me.Button_Pitch_07.BackColor = System.Drawing.Color.Black
        Me.Button_Pitch_07.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Pitch_07.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Pitch_07.ForeColor = System.Drawing.Color.White
        Me.Button_Pitch_07.Location = New System.Drawing.Point(153, 44)
        Me.Button_Pitch_07.Name = "Button_Pitch_07"
        Me.Button_Pitch_07.Size = New System.Drawing.Size(27, 89)
        Me.Button_Pitch_07.TabIndex = 23
        Me.Button_Pitch_07.Text = "7" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C#"
        Me.Button_Pitch_07.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Pitch_07.UseVisualStyleBackColor = False
        '
        'Button_Pitch_04
        '
        Me.Button_Pitch_04.BackColor = System.Drawing.Color.Black
        Me.Button_Pitch_04.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Pitch_04.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Pitch_04.ForeColor = System.Drawing.Color.White
        Me.Button_Pitch_04.Location = New System.Drawing.Point(81, 44)
        Me.Button_Pitch_04.Name = "Button_Pitch_04"
        Me.Button_Pitch_04.Size = New System.Drawing.Size(27, 89)
        Me.Button_Pitch_04.TabIndex = 22
        Me.Button_Pitch_04.Text = "4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A#"
        Me.Button_Pitch_04.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Pitch_04.UseVisualStyleBackColor = False
        '
        'Button_Pitch_02
        '
        Me.Button_Pitch_02.BackColor = System.Drawing.Color.Black
        Me.Button_Pitch_02.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Pitch_02.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Pitch_02.ForeColor = System.Drawing.Color.White
        Me.Button_Pitch_02.Location = New System.Drawing.Point(45, 44)
        Me.Button_Pitch_02.Name = "Button_Pitch_02"
        Me.Button_Pitch_02.Size = New System.Drawing.Size(27, 89)
        Me.Button_Pitch_02.TabIndex = 21
        Me.Button_Pitch_02.Text = "2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "G#"
        Me.Button_Pitch_02.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Pitch_02.UseVisualStyleBackColor = False
        '
        'Button_Pitch_00
        '
        Me.Button_Pitch_00.BackColor = System.Drawing.Color.Black
        Me.Button_Pitch_00.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Pitch_00.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Pitch_00.ForeColor = System.Drawing.Color.White
        Me.Button_Pitch_00.Location = New System.Drawing.Point(8, 44)
        Me.Button_Pitch_00.Name = "Button_Pitch_00"
        Me.Button_Pitch_00.Size = New System.Drawing.Size(27, 89)
        Me.Button_Pitch_00.TabIndex = 15
        Me.Button_Pitch_00.Text = "0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F#"
        Me.Button_Pitch_00.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Pitch_00.UseVisualStyleBackColor = False
        '
        'Button_Pitch_23
        '
        Me.Button_Pitch_23.BackColor = System.Drawing.Color.White
        Me.Button_Pitch_23.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Pitch_23.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Pitch_23.ForeColor = System.Drawing.Color.Black
        Me.Button_Pitch_23.Location = New System.Drawing.Point(490, 44)
        Me.Button_Pitch_23.Name = "Button_Pitch_23"
        Me.Button_Pitch_23.Size = New System.Drawing.Size(37, 148)
        Me.Button_Pitch_23.TabIndex = 14
        Me.Button_Pitch_23.Text = "23" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F"
        Me.Button_Pitch_23.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Pitch_23.UseVisualStyleBackColor = False
        '
        'Button_Pitch_22
        '
        Me.Button_Pitch_22.BackColor = System.Drawing.Color.White
        Me.Button_Pitch_22.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Pitch_22.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Pitch_22.ForeColor = System.Drawing.Color.Black
        Me.Button_Pitch_22.Location = New System.Drawing.Point(454, 44)
        Me.Button_Pitch_22.Name = "Button_Pitch_22"
        Me.Button_Pitch_22.Size = New System.Drawing.Size(37, 148)
        Me.Button_Pitch_22.TabIndex = 13
        Me.Button_Pitch_22.Text = "22" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E"
        Me.Button_Pitch_22.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Pitch_22.UseVisualStyleBackColor = False
        '
        'Button_Pitch_20
        '
        Me.Button_Pitch_20.BackColor = System.Drawing.Color.White
        Me.Button_Pitch_20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Pitch_20.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Pitch_20.ForeColor = System.Drawing.Color.Black
        Me.Button_Pitch_20.Location = New System.Drawing.Point(418, 44)
        Me.Button_Pitch_20.Name = "Button_Pitch_20"
        Me.Button_Pitch_20.Size = New System.Drawing.Size(37, 148)
        Me.Button_Pitch_20.TabIndex = 12
        Me.Button_Pitch_20.Text = "20" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D"
        Me.Button_Pitch_20.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Pitch_20.UseVisualStyleBackColor = False
        '
        'Button_Pitch_18
        '
        Me.Button_Pitch_18.BackColor = System.Drawing.Color.White
        Me.Button_Pitch_18.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Pitch_18.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Pitch_18.ForeColor = System.Drawing.Color.Black
        Me.Button_Pitch_18.Location = New System.Drawing.Point(382, 44)
        Me.Button_Pitch_18.Name = "Button_Pitch_18"
        Me.Button_Pitch_18.Size = New System.Drawing.Size(37, 148)
        Me.Button_Pitch_18.TabIndex = 11
        Me.Button_Pitch_18.Text = "18" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C"
        Me.Button_Pitch_18.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Pitch_18.UseVisualStyleBackColor = False
        '
        'Button_Pitch_17
        '
        Me.Button_Pitch_17.BackColor = System.Drawing.Color.White
        Me.Button_Pitch_17.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Pitch_17.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Pitch_17.ForeColor = System.Drawing.Color.Black
        Me.Button_Pitch_17.Location = New System.Drawing.Point(346, 44)
        Me.Button_Pitch_17.Name = "Button_Pitch_17"
        Me.Button_Pitch_17.Size = New System.Drawing.Size(37, 148)
        Me.Button_Pitch_17.TabIndex = 10
        Me.Button_Pitch_17.Text = "17" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B"
        Me.Button_Pitch_17.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Pitch_17.UseVisualStyleBackColor = False
        '
        'Button_Pitch_15
        '
        Me.Button_Pitch_15.BackColor = System.Drawing.Color.White
        Me.Button_Pitch_15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Pitch_15.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Pitch_15.ForeColor = System.Drawing.Color.Black
        Me.Button_Pitch_15.Location = New System.Drawing.Point(310, 44)
        Me.Button_Pitch_15.Name = "Button_Pitch_15"
        Me.Button_Pitch_15.Size = New System.Drawing.Size(37, 148)
        Me.Button_Pitch_15.TabIndex = 9
        Me.Button_Pitch_15.Text = "15" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A"
        Me.Button_Pitch_15.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Pitch_15.UseVisualStyleBackColor = False
        '
        'Button_Pitch_13
        '
        Me.Button_Pitch_13.BackColor = System.Drawing.Color.White
        Me.Button_Pitch_13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Pitch_13.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Pitch_13.ForeColor = System.Drawing.Color.Black
        Me.Button_Pitch_13.Location = New System.Drawing.Point(274, 44)
        Me.Button_Pitch_13.Name = "Button_Pitch_13"
        Me.Button_Pitch_13.Size = New System.Drawing.Size(37, 148)
        Me.Button_Pitch_13.TabIndex = 8
        Me.Button_Pitch_13.Text = "13" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "G"
        Me.Button_Pitch_13.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Pitch_13.UseVisualStyleBackColor = False
        '
        'Button_Pitch_11
        '
        Me.Button_Pitch_11.BackColor = System.Drawing.Color.White
        Me.Button_Pitch_11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Pitch_11.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Pitch_11.ForeColor = System.Drawing.Color.Black
        Me.Button_Pitch_11.Location = New System.Drawing.Point(238, 44)
        Me.Button_Pitch_11.Name = "Button_Pitch_11"
        Me.Button_Pitch_11.Size = New System.Drawing.Size(37, 148)
        Me.Button_Pitch_11.TabIndex = 7
        Me.Button_Pitch_11.Text = "11" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F"
        Me.Button_Pitch_11.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Pitch_11.UseVisualStyleBackColor = False
        '
        'Button_Pitch_10
        '
        Me.Button_Pitch_10.BackColor = System.Drawing.Color.White
        Me.Button_Pitch_10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Pitch_10.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Pitch_10.ForeColor = System.Drawing.Color.Black
        Me.Button_Pitch_10.Location = New System.Drawing.Point(202, 44)
        Me.Button_Pitch_10.Name = "Button_Pitch_10"
        Me.Button_Pitch_10.Size = New System.Drawing.Size(37, 148)
        Me.Button_Pitch_10.TabIndex = 6
        Me.Button_Pitch_10.Text = "10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E"
        Me.Button_Pitch_10.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Pitch_10.UseVisualStyleBackColor = False
        '
        'Button_Pitch_08
        '
        Me.Button_Pitch_08.BackColor = System.Drawing.Color.White
        Me.Button_Pitch_08.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Pitch_08.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Pitch_08.ForeColor = System.Drawing.Color.Black
        Me.Button_Pitch_08.Location = New System.Drawing.Point(166, 44)
        Me.Button_Pitch_08.Name = "Button_Pitch_08"
        Me.Button_Pitch_08.Size = New System.Drawing.Size(37, 148)
        Me.Button_Pitch_08.TabIndex = 5
        Me.Button_Pitch_08.Text = "8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D"
        Me.Button_Pitch_08.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Pitch_08.UseVisualStyleBackColor = False
        '
        'Button_Pitch_06
        '
        Me.Button_Pitch_06.BackColor = System.Drawing.Color.White
        Me.Button_Pitch_06.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Pitch_06.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Pitch_06.ForeColor = System.Drawing.Color.Black
        Me.Button_Pitch_06.Location = New System.Drawing.Point(130, 44)
        Me.Button_Pitch_06.Name = "Button_Pitch_06"
        Me.Button_Pitch_06.Size = New System.Drawing.Size(37, 148)
        Me.Button_Pitch_06.TabIndex = 4
        Me.Button_Pitch_06.Text = "6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C"
        Me.Button_Pitch_06.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Pitch_06.UseVisualStyleBackColor = False
        '
        'Button_Pitch_05
        '
        Me.Button_Pitch_05.BackColor = System.Drawing.Color.White
        Me.Button_Pitch_05.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Pitch_05.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Pitch_05.ForeColor = System.Drawing.Color.Black
        Me.Button_Pitch_05.Location = New System.Drawing.Point(94, 44)
        Me.Button_Pitch_05.Name = "Button_Pitch_05"
        Me.Button_Pitch_05.Size = New System.Drawing.Size(37, 148)
        Me.Button_Pitch_05.TabIndex = 3
        Me.Button_Pitch_05.Text = "5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B"
        Me.Button_Pitch_05.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Pitch_05.UseVisualStyleBackColor = False
        '
        'Button_Pitch_03
        '
        Me.Button_Pitch_03.BackColor = System.Drawing.Color.White
        Me.Button_Pitch_03.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Pitch_03.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Pitch_03.ForeColor = System.Drawing.Color.Black
        Me.Button_Pitch_03.Location = New System.Drawing.Point(58, 44)
        Me.Button_Pitch_03.Name = "Button_Pitch_03"
        Me.Button_Pitch_03.Size = New System.Drawing.Size(37, 148)
        Me.Button_Pitch_03.TabIndex = 2
        Me.Button_Pitch_03.Text = "3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A"
        Me.Button_Pitch_03.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Pitch_03.UseVisualStyleBackColor = False
        '
        'Button_Pitch_01
        '
        Me.Button_Pitch_01.BackColor = System.Drawing.Color.White
        Me.Button_Pitch_01.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Pitch_01.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Pitch_01.ForeColor = System.Drawing.Color.Black
        Me.Button_Pitch_01.Location = New System.Drawing.Point(22, 44)
        Me.Button_Pitch_01.Name = "Button_Pitch_01"
        Me.Button_Pitch_01.Size = New System.Drawing.Size(37, 148)
        Me.Button_Pitch_01.TabIndex = 1
        Me.Button_Pitch_01.Text = "1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "G"
        Me.Button_Pitch_01.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Pitch_01.UseVisualStyleBackColor = False
        '
        'Label_Pitch
        '
        Me.Label_Pitch.AutoSize = True
        Me.Label_Pitch.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Pitch.Location = New System.Drawing.Point(6, 18)
        Me.Label_Pitch.Name = "Label_Pitch"
        Me.Label_Pitch.Size = New System.Drawing.Size(248, 16)
        Me.Label_Pitch.TabIndex = 0
        Me.Label_Pitch.Text = "目前設定音高為：F# (升Fa) ／ 0"
        '
        'Button_Copy
        '
        Me.Button_Copy.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button_Copy.Location = New System.Drawing.Point(138, 456)
        Me.Button_Copy.Name = "Button_Copy"
        Me.Button_Copy.Size = New System.Drawing.Size(66, 30)
        Me.Button_Copy.TabIndex = 18
        Me.Button_Copy.Text = "複製"
        Me.Button_Copy.UseVisualStyleBackColor = True
        '
        'Button_Output
        '
        Me.Button_Output.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button_Output.Location = New System.Drawing.Point(12, 456)
        Me.Button_Output.Name = "Button_Output"
        Me.Button_Output.Size = New System.Drawing.Size(120, 30)
        Me.Button_Output.TabIndex = 17
        Me.Button_Output.Text = "生成指令"
        Me.Button_Output.UseVisualStyleBackColor = True
        '
        'Text_Output
        '
        Me.Text_Output.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Text_Output.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Text_Output.Location = New System.Drawing.Point(210, 459)
        Me.Text_Output.Name = "Text_Output"
        Me.Text_Output.Size = New System.Drawing.Size(356, 27)
        Me.Text_Output.TabIndex = 19
        '
        'Group_Volume
        '
        Me.Group_Volume.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Volume.Controls.Add(Me.Label_Volume)
        Me.Group_Volume.Controls.Add(Me.TrackBar_Volume)
        Me.Group_Volume.Location = New System.Drawing.Point(506, 27)
        Me.Group_Volume.Name = "Group_Volume"
        Me.Group_Volume.Size = New System.Drawing.Size(60, 206)
        Me.Group_Volume.TabIndex = 20
        Me.Group_Volume.TabStop = False
        Me.Group_Volume.Text = "音量"
        '
        'Label_Volume
        '
        Me.Label_Volume.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Volume.Location = New System.Drawing.Point(6, 18)
        Me.Label_Volume.Name = "Label_Volume"
        Me.Label_Volume.Size = New System.Drawing.Size(48, 19)
        Me.Label_Volume.TabIndex = 2
        Me.Label_Volume.Text = "1"
        Me.Label_Volume.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TrackBar_Volume
        '
        Me.TrackBar_Volume.Location = New System.Drawing.Point(9, 36)
        Me.TrackBar_Volume.Maximum = 20
        Me.TrackBar_Volume.Name = "TrackBar_Volume"
        Me.TrackBar_Volume.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar_Volume.Size = New System.Drawing.Size(45, 161)
        Me.TrackBar_Volume.TabIndex = 1
        Me.TrackBar_Volume.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TrackBar_Volume.Value = 10
        '
        'Form_NoteBlock
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(578, 516)
        Me.Controls.Add(Me.Group_Volume)
        Me.Controls.Add(Me.Text_Output)
        Me.Controls.Add(Me.Button_Copy)
        Me.Controls.Add(Me.Button_Output)
        Me.Controls.Add(Me.Group_Pitch)
        Me.Controls.Add(Me.Group_Instrument)
        Me.Controls.Add(Me.Group_Location)
        Me.Controls.Add(Me.Group_CommandType)
        Me.Controls.Add(Me.Group_Version)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form_NoteBlock"
        Me.Text = "RWMCCG - 音階盒指令"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Group_Version.ResumeLayout(False)
        Me.Group_CommandType.ResumeLayout(False)
        Me.Group_Location.ResumeLayout(False)
        Me.Group_Location.PerformLayout()
        Me.Group_Instrument.ResumeLayout(False)
        Me.Group_Pitch.ResumeLayout(False)
        Me.Group_Pitch.PerformLayout()
        Me.Group_Volume.ResumeLayout(False)
        Me.Group_Volume.PerformLayout()
        CType(Me.TrackBar_Volume, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents BottomMessage As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 目錄MToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 複製指令ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 呼叫主選單ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 關閉此視窗ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 結束整個程式ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Group_Version As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox_Version As System.Windows.Forms.ListBox
    Friend WithEvents Group_CommandType As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox_CommandType As System.Windows.Forms.ListBox
    Friend WithEvents Group_Location As System.Windows.Forms.GroupBox
    Friend WithEvents Label_XYZ As System.Windows.Forms.Label
    Friend WithEvents TextBox_X As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Y As System.Windows.Forms.TextBox
    Friend WithEvents Button_XYZ As System.Windows.Forms.Button
    Friend WithEvents Label_Player As System.Windows.Forms.Label
    Friend WithEvents TextBox_Player As System.Windows.Forms.TextBox
    Friend WithEvents Group_Instrument As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox_Instrument As System.Windows.Forms.ComboBox
    Friend WithEvents Group_Pitch As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Pitch As System.Windows.Forms.Label
    Friend WithEvents Button_Copy As System.Windows.Forms.Button
    Friend WithEvents Button_Output As System.Windows.Forms.Button
    Friend WithEvents Text_Output As System.Windows.Forms.TextBox
    Friend WithEvents Group_Volume As System.Windows.Forms.GroupBox
    Friend WithEvents TrackBar_Volume As System.Windows.Forms.TrackBar
    Friend WithEvents Button_Pitch_01 As System.Windows.Forms.Button
    Friend WithEvents Button_Pitch_03 As System.Windows.Forms.Button
    Friend WithEvents Label_Source As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Source As System.Windows.Forms.ComboBox
    Friend WithEvents Button_Pitch_06 As System.Windows.Forms.Button
    Friend WithEvents Button_Pitch_05 As System.Windows.Forms.Button
    Friend WithEvents Button_Pitch_11 As System.Windows.Forms.Button
    Friend WithEvents Button_Pitch_10 As System.Windows.Forms.Button
    Friend WithEvents Button_Pitch_08 As System.Windows.Forms.Button
    Friend WithEvents Button_Pitch_23 As System.Windows.Forms.Button
    Friend WithEvents Button_Pitch_22 As System.Windows.Forms.Button
    Friend WithEvents Button_Pitch_20 As System.Windows.Forms.Button
    Friend WithEvents Button_Pitch_18 As System.Windows.Forms.Button
    Friend WithEvents Button_Pitch_17 As System.Windows.Forms.Button
    Friend WithEvents Button_Pitch_15 As System.Windows.Forms.Button
    Friend WithEvents Button_Pitch_13 As System.Windows.Forms.Button
    Friend WithEvents Label_Volume As System.Windows.Forms.Label
    Friend WithEvents Button_Pitch_00 As System.Windows.Forms.Button
    Friend WithEvents Button_Pitch_02 As System.Windows.Forms.Button
    Friend WithEvents Button_Pitch_04 As System.Windows.Forms.Button
    Friend WithEvents Button_Pitch_09 As System.Windows.Forms.Button
    Friend WithEvents Button_Pitch_07 As System.Windows.Forms.Button
    Friend WithEvents Button_Pitch_21 As System.Windows.Forms.Button
    Friend WithEvents Button_Pitch_19 As System.Windows.Forms.Button
    Friend WithEvents Button_Pitch_16 As System.Windows.Forms.Button
    Friend WithEvents Button_Pitch_14 As System.Windows.Forms.Button
    Friend WithEvents Button_Pitch_12 As System.Windows.Forms.Button
    Friend WithEvents Button_Pitch_24 As System.Windows.Forms.Button
End Class
