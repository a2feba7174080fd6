<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_CustomSkull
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

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ListViewGroup1 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("bririnia", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup2 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("方塊", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup3 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("人臉", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("bririnia (GarveDor)", "GarveDor.png")
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("仙人掌 (MHF_Cactus)", "MHF_Cactus.png")
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("蛋糕 (MHF_Cake)", "MHF_Cake.png")
        Dim ListViewItem4 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("箱子 (MHF_Chest)", "MHF_Chest.png")
        Dim ListViewItem5 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("棕可可豆 (MHF_CoconutB)", "MHF_CoconutB.png")
        Dim ListViewItem6 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("青可可豆 (MHF_CoconutG)", "MHF_CoconutG.png")
        Dim ListViewItem7 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("西瓜 (MHF_Melon)", "MHF_Melon.png")
        Dim ListViewItem8 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("橡木原木 (MHF_OakLog)", "MHF_OakLog.png")
        Dim ListViewItem9 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("綠禮物 (MHF_Present1)", "MHF_Present1.png")
        Dim ListViewItem10 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("紅禮物 (MHF_Present2)", "MHF_Present2.png")
        Dim ListViewItem11 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("南瓜 (MHF_Pumpkin)", "MHF_Pumpkin.png")
        Dim ListViewItem12 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("TNT (MHF_TNT)", "MHF_TNT.png")
        Dim ListViewItem13 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("TNT2 (MHF_TNT2)", "MHF_TNT2.png")
        Dim ListViewItem14 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("史帝夫 (Steve)", "Steve.png")
        Dim ListViewItem15 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Alex (MHF_Alex)", "MHF_Alex.png")
        Dim ListViewItem16 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("notch", "notch.png")
        Dim ListViewItem17 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("HIM (Herobrine)", "Herobrine.png")
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_CustomSkull))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.BottomMessage = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.目錄MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.複製指令ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.呼叫主選單ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.關閉此視窗ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.結束整個程式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBox_Output = New System.Windows.Forms.TextBox()
        Me.Button_Copy = New System.Windows.Forms.Button()
        Me.Group_Output = New System.Windows.Forms.GroupBox()
        Me.Button_Output = New System.Windows.Forms.Button()
        Me.GroupBox_Type = New System.Windows.Forms.GroupBox()
        Me.TextBox_GivePlayer = New System.Windows.Forms.TextBox()
        Me.Button_Position = New System.Windows.Forms.Button()
        Me.TextBox_Z = New System.Windows.Forms.TextBox()
        Me.TextBox_Y = New System.Windows.Forms.TextBox()
        Me.TextBox_X = New System.Windows.Forms.TextBox()
        Me.Radio_Type02 = New System.Windows.Forms.RadioButton()
        Me.Radio_Type01 = New System.Windows.Forms.RadioButton()
        Me.PictureBox_Preview = New System.Windows.Forms.PictureBox()
        Me.Group_Preview = New System.Windows.Forms.GroupBox()
        Me.Group_Internet = New System.Windows.Forms.GroupBox()
        Me.LinkLabel_mchead = New System.Windows.Forms.LinkLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Group_Input = New System.Windows.Forms.GroupBox()
        Me.Radio_SkullKeep = New System.Windows.Forms.RadioButton()
        Me.Radio_SkullChange = New System.Windows.Forms.RadioButton()
        Me.TextBox_ID = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ImageList_Skull = New System.Windows.Forms.ImageList(Me.components)
        Me.ListView_Skull = New System.Windows.Forms.ListView()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.Group_Output.SuspendLayout()
        Me.GroupBox_Type.SuspendLayout()
        CType(Me.PictureBox_Preview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Preview.SuspendLayout()
        Me.Group_Internet.SuspendLayout()
        Me.Group_Input.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BottomMessage})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 438)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(721, 22)
        Me.StatusStrip1.TabIndex = 12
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
        Me.MenuStrip1.Size = New System.Drawing.Size(721, 24)
        Me.MenuStrip1.TabIndex = 11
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
        'TextBox_Output
        '
        Me.TextBox_Output.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.TextBox_Output.Location = New System.Drawing.Point(6, 50)
        Me.TextBox_Output.Name = "TextBox_Output"
        Me.TextBox_Output.Size = New System.Drawing.Size(400, 22)
        Me.TextBox_Output.TabIndex = 13
        '
        'Button_Copy
        '
        Me.Button_Copy.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Button_Copy.Location = New System.Drawing.Point(87, 21)
        Me.Button_Copy.Name = "Button_Copy"
        Me.Button_Copy.Size = New System.Drawing.Size(75, 23)
        Me.Button_Copy.TabIndex = 14
        Me.Button_Copy.Text = "複製"
        Me.Button_Copy.UseVisualStyleBackColor = True
        '
        'Group_Output
        '
        Me.Group_Output.Controls.Add(Me.Button_Output)
        Me.Group_Output.Controls.Add(Me.TextBox_Output)
        Me.Group_Output.Controls.Add(Me.Button_Copy)
        Me.Group_Output.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Group_Output.Location = New System.Drawing.Point(12, 342)
        Me.Group_Output.Name = "Group_Output"
        Me.Group_Output.Size = New System.Drawing.Size(412, 83)
        Me.Group_Output.TabIndex = 15
        Me.Group_Output.TabStop = False
        Me.Group_Output.Text = "輸出欄"
        '
        'Button_Output
        '
        Me.Button_Output.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Button_Output.Location = New System.Drawing.Point(6, 21)
        Me.Button_Output.Name = "Button_Output"
        Me.Button_Output.Size = New System.Drawing.Size(75, 23)
        Me.Button_Output.TabIndex = 15
        Me.Button_Output.Text = "生成"
        Me.Button_Output.UseVisualStyleBackColor = True
        '
        'GroupBox_Type
        '
        Me.GroupBox_Type.Controls.Add(Me.TextBox_GivePlayer)
        Me.GroupBox_Type.Controls.Add(Me.Button_Position)
        Me.GroupBox_Type.Controls.Add(Me.TextBox_Z)
        Me.GroupBox_Type.Controls.Add(Me.TextBox_Y)
        Me.GroupBox_Type.Controls.Add(Me.TextBox_X)
        Me.GroupBox_Type.Controls.Add(Me.Radio_Type02)
        Me.GroupBox_Type.Controls.Add(Me.Radio_Type01)
        Me.GroupBox_Type.Location = New System.Drawing.Point(12, 37)
        Me.GroupBox_Type.Name = "GroupBox_Type"
        Me.GroupBox_Type.Size = New System.Drawing.Size(207, 148)
        Me.GroupBox_Type.TabIndex = 16
        Me.GroupBox_Type.TabStop = False
        Me.GroupBox_Type.Text = "決定指令種類"
        '
        'TextBox_GivePlayer
        '
        Me.TextBox_GivePlayer.BackColor = System.Drawing.Color.White
        Me.TextBox_GivePlayer.ForeColor = System.Drawing.Color.Black
        Me.TextBox_GivePlayer.Location = New System.Drawing.Point(125, 16)
        Me.TextBox_GivePlayer.Name = "TextBox_GivePlayer"
        Me.TextBox_GivePlayer.Size = New System.Drawing.Size(71, 22)
        Me.TextBox_GivePlayer.TabIndex = 8
        Me.TextBox_GivePlayer.Text = "@p"
        '
        'Button_Position
        '
        Me.Button_Position.Location = New System.Drawing.Point(34, 104)
        Me.Button_Position.Name = "Button_Position"
        Me.Button_Position.Size = New System.Drawing.Size(162, 33)
        Me.Button_Position.TabIndex = 7
        Me.Button_Position.Text = "放在和自己相同的座標"
        Me.Button_Position.UseVisualStyleBackColor = True
        '
        'TextBox_Z
        '
        Me.TextBox_Z.Location = New System.Drawing.Point(146, 76)
        Me.TextBox_Z.Name = "TextBox_Z"
        Me.TextBox_Z.Size = New System.Drawing.Size(50, 22)
        Me.TextBox_Z.TabIndex = 6
        Me.TextBox_Z.Text = "~"
        Me.TextBox_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Y
        '
        Me.TextBox_Y.Location = New System.Drawing.Point(90, 76)
        Me.TextBox_Y.Name = "TextBox_Y"
        Me.TextBox_Y.Size = New System.Drawing.Size(50, 22)
        Me.TextBox_Y.TabIndex = 5
        Me.TextBox_Y.Text = "~"
        Me.TextBox_Y.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_X
        '
        Me.TextBox_X.Location = New System.Drawing.Point(34, 76)
        Me.TextBox_X.Name = "TextBox_X"
        Me.TextBox_X.Size = New System.Drawing.Size(50, 22)
        Me.TextBox_X.TabIndex = 4
        Me.TextBox_X.Text = "~"
        Me.TextBox_X.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Radio_Type02
        '
        Me.Radio_Type02.AutoSize = True
        Me.Radio_Type02.Enabled = False
        Me.Radio_Type02.Location = New System.Drawing.Point(17, 44)
        Me.Radio_Type02.Name = "Radio_Type02"
        Me.Radio_Type02.Size = New System.Drawing.Size(168, 28)
        Me.Radio_Type02.TabIndex = 1
        Me.Radio_Type02.Text = "/setblock 放置方塊 ( 開發中 )" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "於座標："
        Me.Radio_Type02.UseVisualStyleBackColor = True
        '
        'Radio_Type01
        '
        Me.Radio_Type01.AutoSize = True
        Me.Radio_Type01.Checked = True
        Me.Radio_Type01.Location = New System.Drawing.Point(17, 22)
        Me.Radio_Type01.Name = "Radio_Type01"
        Me.Radio_Type01.Size = New System.Drawing.Size(109, 16)
        Me.Radio_Type01.TabIndex = 0
        Me.Radio_Type01.TabStop = True
        Me.Radio_Type01.Text = "/give 頭顱道具給"
        Me.Radio_Type01.UseVisualStyleBackColor = True
        '
        'PictureBox_Preview
        '
        Me.PictureBox_Preview.Location = New System.Drawing.Point(6, 21)
        Me.PictureBox_Preview.Name = "PictureBox_Preview"
        Me.PictureBox_Preview.Size = New System.Drawing.Size(180, 191)
        Me.PictureBox_Preview.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Preview.TabIndex = 17
        Me.PictureBox_Preview.TabStop = False
        '
        'Group_Preview
        '
        Me.Group_Preview.Controls.Add(Me.PictureBox_Preview)
        Me.Group_Preview.Location = New System.Drawing.Point(225, 37)
        Me.Group_Preview.Name = "Group_Preview"
        Me.Group_Preview.Size = New System.Drawing.Size(199, 219)
        Me.Group_Preview.TabIndex = 18
        Me.Group_Preview.TabStop = False
        Me.Group_Preview.Text = "預覽頭顱 ( 請耐心等候載入 )"
        '
        'Group_Internet
        '
        Me.Group_Internet.Controls.Add(Me.LinkLabel_mchead)
        Me.Group_Internet.Controls.Add(Me.Label2)
        Me.Group_Internet.Controls.Add(Me.Label1)
        Me.Group_Internet.Location = New System.Drawing.Point(12, 191)
        Me.Group_Internet.Name = "Group_Internet"
        Me.Group_Internet.Size = New System.Drawing.Size(207, 65)
        Me.Group_Internet.TabIndex = 19
        Me.Group_Internet.TabStop = False
        Me.Group_Internet.Text = "預覽功能相關"
        '
        'LinkLabel_mchead
        '
        Me.LinkLabel_mchead.AutoSize = True
        Me.LinkLabel_mchead.Location = New System.Drawing.Point(96, 39)
        Me.LinkLabel_mchead.Name = "LinkLabel_mchead"
        Me.LinkLabel_mchead.Size = New System.Drawing.Size(96, 12)
        Me.LinkLabel_mchead.TabIndex = 2
        Me.LinkLabel_mchead.TabStop = True
        Me.LinkLabel_mchead.Tag = "https://mc-heads.net/"
        Me.LinkLabel_mchead.Text = "http://mc-heads.net/"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "預覽圖源來自"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(185, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "預覽功能需要網路才能正常運作！"
        '
        'Group_Input
        '
        Me.Group_Input.Controls.Add(Me.Radio_SkullKeep)
        Me.Group_Input.Controls.Add(Me.Radio_SkullChange)
        Me.Group_Input.Controls.Add(Me.TextBox_ID)
        Me.Group_Input.Controls.Add(Me.Label3)
        Me.Group_Input.Location = New System.Drawing.Point(12, 262)
        Me.Group_Input.Name = "Group_Input"
        Me.Group_Input.Size = New System.Drawing.Size(365, 74)
        Me.Group_Input.TabIndex = 20
        Me.Group_Input.TabStop = False
        Me.Group_Input.Text = "輸入欄 ( 頭顱不存在時可能會顯示成史帝夫 )"
        '
        'Radio_SkullKeep
        '
        Me.Radio_SkullKeep.AutoSize = True
        Me.Radio_SkullKeep.Enabled = False
        Me.Radio_SkullKeep.Location = New System.Drawing.Point(213, 40)
        Me.Radio_SkullKeep.Name = "Radio_SkullKeep"
        Me.Radio_SkullKeep.Size = New System.Drawing.Size(143, 28)
        Me.Radio_SkullKeep.TabIndex = 3
        Me.Radio_SkullKeep.Text = "永遠顯示為目前預覽圖" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "( 需要網路、未開發 )"
        Me.Radio_SkullKeep.UseVisualStyleBackColor = True
        '
        'Radio_SkullChange
        '
        Me.Radio_SkullChange.AutoSize = True
        Me.Radio_SkullChange.Checked = True
        Me.Radio_SkullChange.Location = New System.Drawing.Point(213, 19)
        Me.Radio_SkullChange.Name = "Radio_SkullChange"
        Me.Radio_SkullChange.Size = New System.Drawing.Size(133, 16)
        Me.Radio_SkullChange.TabIndex = 2
        Me.Radio_SkullChange.TabStop = True
        Me.Radio_SkullChange.Text = "隨玩家SKIN更改頭顱"
        Me.Radio_SkullChange.UseVisualStyleBackColor = True
        '
        'TextBox_ID
        '
        Me.TextBox_ID.BackColor = System.Drawing.Color.White
        Me.TextBox_ID.ForeColor = System.Drawing.Color.Black
        Me.TextBox_ID.Location = New System.Drawing.Point(17, 38)
        Me.TextBox_ID.Name = "TextBox_ID"
        Me.TextBox_ID.Size = New System.Drawing.Size(181, 22)
        Me.TextBox_ID.TabIndex = 1
        Me.TextBox_ID.Text = "GarveDor"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(15, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "玩家ID："
        '
        'ImageList_Skull
        '
        Me.ImageList_Skull.ImageStream = CType(resources.GetObject("ImageList_Skull.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList_Skull.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList_Skull.Images.SetKeyName(0, "GarveDor.png")
        Me.ImageList_Skull.Images.SetKeyName(1, "MHF_Cactus.png")
        Me.ImageList_Skull.Images.SetKeyName(2, "MHF_Cake.png")
        Me.ImageList_Skull.Images.SetKeyName(3, "MHF_Chest.png")
        Me.ImageList_Skull.Images.SetKeyName(4, "MHF_CoconutB.png")
        Me.ImageList_Skull.Images.SetKeyName(5, "MHF_CoconutG.png")
        Me.ImageList_Skull.Images.SetKeyName(6, "MHF_Melon.png")
        Me.ImageList_Skull.Images.SetKeyName(7, "MHF_OakLog.png")
        Me.ImageList_Skull.Images.SetKeyName(8, "MHF_Present1.png")
        Me.ImageList_Skull.Images.SetKeyName(9, "MHF_Present2.png")
        Me.ImageList_Skull.Images.SetKeyName(10, "MHF_Pumpkin.png")
        Me.ImageList_Skull.Images.SetKeyName(11, "MHF_TNT.png")
        Me.ImageList_Skull.Images.SetKeyName(12, "MHF_TNT2.png")
        Me.ImageList_Skull.Images.SetKeyName(13, "Steve.png")
        Me.ImageList_Skull.Images.SetKeyName(14, "MHF_Alex.png")
        Me.ImageList_Skull.Images.SetKeyName(15, "notch.png")
        Me.ImageList_Skull.Images.SetKeyName(16, "Herobrine.png")
        '
        'ListView_Skull
        '
        ListViewGroup1.Header = "bririnia"
        ListViewGroup1.Name = "ListViewGroup_RW"
        ListViewGroup2.Header = "方塊"
        ListViewGroup2.Name = "ListViewGroup_Block"
        ListViewGroup3.Header = "人臉"
        ListViewGroup3.Name = "ListViewGroup_Human"
        Me.ListView_Skull.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup1, ListViewGroup2, ListViewGroup3})
        ListViewItem1.Group = ListViewGroup1
        ListViewItem2.Group = ListViewGroup2
        ListViewItem3.Group = ListViewGroup2
        ListViewItem4.Group = ListViewGroup2
        ListViewItem5.Group = ListViewGroup2
        ListViewItem6.Group = ListViewGroup2
        ListViewItem7.Group = ListViewGroup2
        ListViewItem8.Group = ListViewGroup2
        ListViewItem9.Group = ListViewGroup2
        ListViewItem10.Group = ListViewGroup2
        ListViewItem11.Group = ListViewGroup2
        ListViewItem12.Group = ListViewGroup2
        ListViewItem13.Group = ListViewGroup2
        ListViewItem14.Group = ListViewGroup3
        ListViewItem15.Group = ListViewGroup3
        ListViewItem16.Group = ListViewGroup3
        ListViewItem17.Group = ListViewGroup3
        Me.ListView_Skull.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem2, ListViewItem3, ListViewItem4, ListViewItem5, ListViewItem6, ListViewItem7, ListViewItem8, ListViewItem9, ListViewItem10, ListViewItem11, ListViewItem12, ListViewItem13, ListViewItem14, ListViewItem15, ListViewItem16, ListViewItem17})
        Me.ListView_Skull.LargeImageList = Me.ImageList_Skull
        Me.ListView_Skull.Location = New System.Drawing.Point(6, 21)
        Me.ListView_Skull.Name = "ListView_Skull"
        Me.ListView_Skull.Size = New System.Drawing.Size(267, 356)
        Me.ListView_Skull.SmallImageList = Me.ImageList_Skull
        Me.ListView_Skull.TabIndex = 21
        Me.ListView_Skull.UseCompatibleStateImageBehavior = False
        Me.ListView_Skull.View = System.Windows.Forms.View.SmallIcon
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ListView_Skull)
        Me.GroupBox1.Location = New System.Drawing.Point(430, 37)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(279, 388)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "選擇特殊頭顱"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(383, 291)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 24)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "匯入" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "←──"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Form_CustomSkull
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(721, 460)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Group_Input)
        Me.Controls.Add(Me.Group_Internet)
        Me.Controls.Add(Me.Group_Preview)
        Me.Controls.Add(Me.GroupBox_Type)
        Me.Controls.Add(Me.Group_Output)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form_CustomSkull"
        Me.Text = "RWMCCG - 自定義頭顱指令"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Group_Output.ResumeLayout(False)
        Me.Group_Output.PerformLayout()
        Me.GroupBox_Type.ResumeLayout(False)
        Me.GroupBox_Type.PerformLayout()
        CType(Me.PictureBox_Preview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Group_Preview.ResumeLayout(False)
        Me.Group_Preview.PerformLayout()
        Me.Group_Internet.ResumeLayout(False)
        Me.Group_Internet.PerformLayout()
        Me.Group_Input.ResumeLayout(False)
        Me.Group_Input.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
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
    Friend WithEvents TextBox_Output As System.Windows.Forms.TextBox
    Friend WithEvents Button_Copy As System.Windows.Forms.Button
    Friend WithEvents Group_Output As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox_Type As System.Windows.Forms.GroupBox
    Friend WithEvents Radio_Type02 As System.Windows.Forms.RadioButton
    Friend WithEvents Radio_Type01 As System.Windows.Forms.RadioButton
    Friend WithEvents Button_Position As System.Windows.Forms.Button
    Friend WithEvents TextBox_Z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Y As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_X As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox_Preview As System.Windows.Forms.PictureBox
    Friend WithEvents Group_Preview As System.Windows.Forms.GroupBox
    Friend WithEvents Group_Internet As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel_mchead As System.Windows.Forms.LinkLabel
    Friend WithEvents Group_Input As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_ID As System.Windows.Forms.TextBox
    Friend WithEvents Button_Output As System.Windows.Forms.Button
    Friend WithEvents ImageList_Skull As System.Windows.Forms.ImageList
    Friend WithEvents ListView_Skull As System.Windows.Forms.ListView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Radio_SkullChange As System.Windows.Forms.RadioButton
    Friend WithEvents Radio_SkullKeep As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox_GivePlayer As System.Windows.Forms.TextBox
End Class
