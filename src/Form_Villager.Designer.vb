<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Villager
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
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("不指定顏色與職業")
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"棕色 - 農民"}, 0, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("新細明體", 10.0!))
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"白色 - 圖書管理員"}, 1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("新細明體", 10.0!))
        Dim ListViewItem4 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"紫色 - 神職人員"}, 2, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("新細明體", 10.0!))
        Dim ListViewItem5 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"黑圍裙 - 鍛工"}, 3, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("新細明體", 10.0!))
        Dim ListViewItem6 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"白圍裙 - 皮匠"}, 4, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("新細明體", 10.0!))
        Dim ListViewItem7 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("綠色 - 傻子", 5)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Villager))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.BottomMessage = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.目錄MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.複製指令ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.呼叫主選單ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.關閉此視窗ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.結束整個程式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Group_Profession = New System.Windows.Forms.GroupBox()
        Me.ListBox_Career = New System.Windows.Forms.ListBox()
        Me.Label_Career = New System.Windows.Forms.Label()
        Me.Label_Profession = New System.Windows.Forms.Label()
        Me.ListView_Profession = New System.Windows.Forms.ListView()
        Me.ImageList_Profession = New System.Windows.Forms.ImageList(Me.components)
        Me.Text_OutPut = New System.Windows.Forms.TextBox()
        Me.Button_Output = New System.Windows.Forms.Button()
        Me.Button_Copy = New System.Windows.Forms.Button()
        Me.Group_Position = New System.Windows.Forms.GroupBox()
        Me.Button_Position = New System.Windows.Forms.Button()
        Me.TextBox_Z = New System.Windows.Forms.TextBox()
        Me.TextBox_Y = New System.Windows.Forms.TextBox()
        Me.TextBox_X = New System.Windows.Forms.TextBox()
        Me.Group_Version = New System.Windows.Forms.GroupBox()
        Me.Radio_after_1_11 = New System.Windows.Forms.RadioButton()
        Me.Radio_before_1_11 = New System.Windows.Forms.RadioButton()
        Me.Group_Output = New System.Windows.Forms.GroupBox()
        Me.Button_ClearAll = New System.Windows.Forms.Button()
        Me.Group_Options = New System.Windows.Forms.GroupBox()
        Me.TabControl_Options = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Group_Attributes = New System.Windows.Forms.GroupBox()
        Me.Check_NoMove = New System.Windows.Forms.CheckBox()
        Me.Check_NOAI = New System.Windows.Forms.CheckBox()
        Me.Check_CannotPickUpLoot = New System.Windows.Forms.CheckBox()
        Me.Check_Silent = New System.Windows.Forms.CheckBox()
        Me.Check_Persistent = New System.Windows.Forms.CheckBox()
        Me.Check_Invulnerable = New System.Windows.Forms.CheckBox()
        Me.Group_CustomName = New System.Windows.Forms.GroupBox()
        Me.Check_CustomNameVisible = New System.Windows.Forms.CheckBox()
        Me.TextBox_CustomName = New System.Windows.Forms.TextBox()
        Me.Check_CustomName = New System.Windows.Forms.CheckBox()
        Me.Check_NoNewOffer = New System.Windows.Forms.CheckBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Group_TradeList = New System.Windows.Forms.GroupBox()
        Me.Check_UseCustomTrade = New System.Windows.Forms.CheckBox()
        Me.Label_AboutSelectItem = New System.Windows.Forms.Label()
        Me.Label_SelectIndex = New System.Windows.Forms.Label()
        Me.Button_ClearList = New System.Windows.Forms.Button()
        Me.Button_DeleteItem = New System.Windows.Forms.Button()
        Me.List_AboutItem = New System.Windows.Forms.ListBox()
        Me.List_Trade = New System.Windows.Forms.ListBox()
        Me.Group_AddItems = New System.Windows.Forms.GroupBox()
        Me.Label_CustomItem_hint = New System.Windows.Forms.Label()
        Me.Group_InA = New System.Windows.Forms.GroupBox()
        Me.TextBox_InANBTTag = New System.Windows.Forms.TextBox()
        Me.Label_InA3 = New System.Windows.Forms.Label()
        Me.TextBox_InAmain = New System.Windows.Forms.TextBox()
        Me.TextBox_InAsub = New System.Windows.Forms.TextBox()
        Me.Label_InA2 = New System.Windows.Forms.Label()
        Me.NumericUpDown_InA = New System.Windows.Forms.NumericUpDown()
        Me.Label_InA1 = New System.Windows.Forms.Label()
        Me.Group_InB = New System.Windows.Forms.GroupBox()
        Me.TextBox_InBNBTTag = New System.Windows.Forms.TextBox()
        Me.Label_InB3 = New System.Windows.Forms.Label()
        Me.TextBox_InBmain = New System.Windows.Forms.TextBox()
        Me.TextBox_InBsub = New System.Windows.Forms.TextBox()
        Me.Label_InB2 = New System.Windows.Forms.Label()
        Me.NumericUpDown_InB = New System.Windows.Forms.NumericUpDown()
        Me.Label_InB1 = New System.Windows.Forms.Label()
        Me.Label_button_Out = New System.Windows.Forms.Label()
        Me.Label_button_InB = New System.Windows.Forms.Label()
        Me.Label_villager_hint = New System.Windows.Forms.Label()
        Me.Label_button_InA = New System.Windows.Forms.Label()
        Me.PictureBox_villager = New System.Windows.Forms.PictureBox()
        Me.Label_villager_panel = New System.Windows.Forms.Label()
        Me.Group_Out = New System.Windows.Forms.GroupBox()
        Me.TextBox_OutNBTTag = New System.Windows.Forms.TextBox()
        Me.Label_Out3 = New System.Windows.Forms.Label()
        Me.TextBox_Outmain = New System.Windows.Forms.TextBox()
        Me.TextBox_Outsub = New System.Windows.Forms.TextBox()
        Me.Label_Out2 = New System.Windows.Forms.Label()
        Me.NumericUpDown_Out = New System.Windows.Forms.NumericUpDown()
        Me.Label_Out1 = New System.Windows.Forms.Label()
        Me.Button_CallCustomItem = New System.Windows.Forms.Button()
        Me.Button_AddItem = New System.Windows.Forms.Button()
        Me.Button_ResetItem = New System.Windows.Forms.Button()
        Me.TextBox_AboutItem = New System.Windows.Forms.TextBox()
        Me.Label_AboutItem = New System.Windows.Forms.Label()
        Me.Check_NOrewardXP = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_maxUses = New System.Windows.Forms.NumericUpDown()
        Me.Check_maxUses = New System.Windows.Forms.CheckBox()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.Group_Profession.SuspendLayout()
        Me.Group_Position.SuspendLayout()
        Me.Group_Version.SuspendLayout()
        Me.Group_Output.SuspendLayout()
        Me.Group_Options.SuspendLayout()
        Me.TabControl_Options.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Group_Attributes.SuspendLayout()
        Me.Group_CustomName.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Group_TradeList.SuspendLayout()
        Me.Group_AddItems.SuspendLayout()
        Me.Group_InA.SuspendLayout()
        CType(Me.NumericUpDown_InA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_InB.SuspendLayout()
        CType(Me.NumericUpDown_InB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_villager, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Out.SuspendLayout()
        CType(Me.NumericUpDown_Out, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_maxUses, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BottomMessage})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 581)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(682, 22)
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
        Me.MenuStrip1.Size = New System.Drawing.Size(682, 24)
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
        'Group_Profession
        '
        Me.Group_Profession.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Group_Profession.Controls.Add(Me.ListBox_Career)
        Me.Group_Profession.Controls.Add(Me.Label_Career)
        Me.Group_Profession.Controls.Add(Me.Label_Profession)
        Me.Group_Profession.Controls.Add(Me.ListView_Profession)
        Me.Group_Profession.Location = New System.Drawing.Point(12, 169)
        Me.Group_Profession.Name = "Group_Profession"
        Me.Group_Profession.Size = New System.Drawing.Size(232, 336)
        Me.Group_Profession.TabIndex = 13
        Me.Group_Profession.TabStop = False
        Me.Group_Profession.Text = "選擇衣服顏色、職業"
        '
        'ListBox_Career
        '
        Me.ListBox_Career.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListBox_Career.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ListBox_Career.FormattingEnabled = True
        Me.ListBox_Career.ItemHeight = 16
        Me.ListBox_Career.Items.AddRange(New Object() {"(不指定)"})
        Me.ListBox_Career.Location = New System.Drawing.Point(6, 274)
        Me.ListBox_Career.Name = "ListBox_Career"
        Me.ListBox_Career.Size = New System.Drawing.Size(220, 52)
        Me.ListBox_Career.TabIndex = 3
        '
        'Label_Career
        '
        Me.Label_Career.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label_Career.AutoSize = True
        Me.Label_Career.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Career.Location = New System.Drawing.Point(6, 255)
        Me.Label_Career.Name = "Label_Career"
        Me.Label_Career.Size = New System.Drawing.Size(104, 16)
        Me.Label_Career.TabIndex = 2
        Me.Label_Career.Text = "選擇子職業："
        '
        'Label_Profession
        '
        Me.Label_Profession.AutoSize = True
        Me.Label_Profession.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Profession.Location = New System.Drawing.Point(6, 18)
        Me.Label_Profession.Name = "Label_Profession"
        Me.Label_Profession.Size = New System.Drawing.Size(216, 16)
        Me.Label_Profession.TabIndex = 1
        Me.Label_Profession.Text = "目前選擇：不指定顏色與職業"
        '
        'ListView_Profession
        '
        Me.ListView_Profession.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListView_Profession.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem2, ListViewItem3, ListViewItem4, ListViewItem5, ListViewItem6, ListViewItem7})
        Me.ListView_Profession.LargeImageList = Me.ImageList_Profession
        Me.ListView_Profession.Location = New System.Drawing.Point(6, 37)
        Me.ListView_Profession.Name = "ListView_Profession"
        Me.ListView_Profession.Size = New System.Drawing.Size(220, 215)
        Me.ListView_Profession.SmallImageList = Me.ImageList_Profession
        Me.ListView_Profession.TabIndex = 0
        Me.ListView_Profession.UseCompatibleStateImageBehavior = False
        Me.ListView_Profession.View = System.Windows.Forms.View.SmallIcon
        '
        'ImageList_Profession
        '
        Me.ImageList_Profession.ImageStream = CType(resources.GetObject("ImageList_Profession.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList_Profession.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList_Profession.Images.SetKeyName(0, "村民-農民.png")
        Me.ImageList_Profession.Images.SetKeyName(1, "村民-圖書管理員.png")
        Me.ImageList_Profession.Images.SetKeyName(2, "村民-神職人員.png")
        Me.ImageList_Profession.Images.SetKeyName(3, "村民-鍛工.png")
        Me.ImageList_Profession.Images.SetKeyName(4, "村民-皮匠.png")
        Me.ImageList_Profession.Images.SetKeyName(5, "村民-傻子.png")
        '
        'Text_OutPut
        '
        Me.Text_OutPut.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Text_OutPut.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Text_OutPut.Location = New System.Drawing.Point(248, 22)
        Me.Text_OutPut.Name = "Text_OutPut"
        Me.Text_OutPut.Size = New System.Drawing.Size(404, 27)
        Me.Text_OutPut.TabIndex = 14
        '
        'Button_Output
        '
        Me.Button_Output.Location = New System.Drawing.Point(6, 21)
        Me.Button_Output.Name = "Button_Output"
        Me.Button_Output.Size = New System.Drawing.Size(75, 27)
        Me.Button_Output.TabIndex = 15
        Me.Button_Output.Text = "生成"
        Me.Button_Output.UseVisualStyleBackColor = True
        '
        'Button_Copy
        '
        Me.Button_Copy.Location = New System.Drawing.Point(87, 21)
        Me.Button_Copy.Name = "Button_Copy"
        Me.Button_Copy.Size = New System.Drawing.Size(75, 27)
        Me.Button_Copy.TabIndex = 16
        Me.Button_Copy.Text = "複製"
        Me.Button_Copy.UseVisualStyleBackColor = True
        '
        'Group_Position
        '
        Me.Group_Position.Controls.Add(Me.Button_Position)
        Me.Group_Position.Controls.Add(Me.TextBox_Z)
        Me.Group_Position.Controls.Add(Me.TextBox_Y)
        Me.Group_Position.Controls.Add(Me.TextBox_X)
        Me.Group_Position.Location = New System.Drawing.Point(12, 80)
        Me.Group_Position.Name = "Group_Position"
        Me.Group_Position.Size = New System.Drawing.Size(232, 83)
        Me.Group_Position.TabIndex = 17
        Me.Group_Position.TabStop = False
        Me.Group_Position.Text = "生成位置"
        '
        'Button_Position
        '
        Me.Button_Position.Location = New System.Drawing.Point(6, 49)
        Me.Button_Position.Name = "Button_Position"
        Me.Button_Position.Size = New System.Drawing.Size(220, 28)
        Me.Button_Position.TabIndex = 3
        Me.Button_Position.Text = "設定為和自己相同的座標"
        Me.Button_Position.UseVisualStyleBackColor = True
        '
        'TextBox_Z
        '
        Me.TextBox_Z.Location = New System.Drawing.Point(157, 21)
        Me.TextBox_Z.Name = "TextBox_Z"
        Me.TextBox_Z.Size = New System.Drawing.Size(69, 22)
        Me.TextBox_Z.TabIndex = 2
        Me.TextBox_Z.Text = "~"
        Me.TextBox_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Y
        '
        Me.TextBox_Y.Location = New System.Drawing.Point(81, 21)
        Me.TextBox_Y.Name = "TextBox_Y"
        Me.TextBox_Y.Size = New System.Drawing.Size(69, 22)
        Me.TextBox_Y.TabIndex = 1
        Me.TextBox_Y.Text = "~"
        Me.TextBox_Y.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_X
        '
        Me.TextBox_X.Location = New System.Drawing.Point(6, 21)
        Me.TextBox_X.Name = "TextBox_X"
        Me.TextBox_X.Size = New System.Drawing.Size(69, 22)
        Me.TextBox_X.TabIndex = 0
        Me.TextBox_X.Text = "~"
        Me.TextBox_X.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Group_Version
        '
        Me.Group_Version.Controls.Add(Me.Radio_after_1_11)
        Me.Group_Version.Controls.Add(Me.Radio_before_1_11)
        Me.Group_Version.Location = New System.Drawing.Point(12, 27)
        Me.Group_Version.Name = "Group_Version"
        Me.Group_Version.Size = New System.Drawing.Size(232, 47)
        Me.Group_Version.TabIndex = 18
        Me.Group_Version.TabStop = False
        Me.Group_Version.Text = "選擇 MineCraft 版本"
        '
        'Radio_after_1_11
        '
        Me.Radio_after_1_11.AutoSize = True
        Me.Radio_after_1_11.Checked = True
        Me.Radio_after_1_11.Location = New System.Drawing.Point(136, 21)
        Me.Radio_after_1_11.Name = "Radio_after_1_11"
        Me.Radio_after_1_11.Size = New System.Drawing.Size(68, 16)
        Me.Radio_after_1_11.TabIndex = 1
        Me.Radio_after_1_11.TabStop = True
        Me.Radio_after_1_11.Text = "1.11過後"
        Me.Radio_after_1_11.UseVisualStyleBackColor = True
        '
        'Radio_before_1_11
        '
        Me.Radio_before_1_11.AutoSize = True
        Me.Radio_before_1_11.Location = New System.Drawing.Point(27, 21)
        Me.Radio_before_1_11.Name = "Radio_before_1_11"
        Me.Radio_before_1_11.Size = New System.Drawing.Size(68, 16)
        Me.Radio_before_1_11.TabIndex = 0
        Me.Radio_before_1_11.Text = "1.11以前"
        Me.Radio_before_1_11.UseVisualStyleBackColor = True
        '
        'Group_Output
        '
        Me.Group_Output.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Output.Controls.Add(Me.Button_ClearAll)
        Me.Group_Output.Controls.Add(Me.Button_Output)
        Me.Group_Output.Controls.Add(Me.Button_Copy)
        Me.Group_Output.Controls.Add(Me.Text_OutPut)
        Me.Group_Output.Location = New System.Drawing.Point(12, 511)
        Me.Group_Output.Name = "Group_Output"
        Me.Group_Output.Size = New System.Drawing.Size(658, 58)
        Me.Group_Output.TabIndex = 19
        Me.Group_Output.TabStop = False
        Me.Group_Output.Text = "輸出欄位"
        '
        'Button_ClearAll
        '
        Me.Button_ClearAll.Location = New System.Drawing.Point(167, 21)
        Me.Button_ClearAll.Name = "Button_ClearAll"
        Me.Button_ClearAll.Size = New System.Drawing.Size(75, 27)
        Me.Button_ClearAll.TabIndex = 17
        Me.Button_ClearAll.Text = "清除全部"
        Me.Button_ClearAll.UseVisualStyleBackColor = True
        '
        'Group_Options
        '
        Me.Group_Options.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Options.Controls.Add(Me.TabControl_Options)
        Me.Group_Options.Location = New System.Drawing.Point(250, 27)
        Me.Group_Options.Name = "Group_Options"
        Me.Group_Options.Size = New System.Drawing.Size(420, 478)
        Me.Group_Options.TabIndex = 20
        Me.Group_Options.TabStop = False
        Me.Group_Options.Text = "參數調整 ( 可拉大視窗 )"
        '
        'TabControl_Options
        '
        Me.TabControl_Options.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl_Options.Controls.Add(Me.TabPage1)
        Me.TabControl_Options.Controls.Add(Me.TabPage2)
        Me.TabControl_Options.Location = New System.Drawing.Point(6, 21)
        Me.TabControl_Options.Name = "TabControl_Options"
        Me.TabControl_Options.SelectedIndex = 0
        Me.TabControl_Options.Size = New System.Drawing.Size(408, 451)
        Me.TabControl_Options.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Group_Attributes)
        Me.TabPage1.Controls.Add(Me.Check_NOAI)
        Me.TabPage1.Controls.Add(Me.Check_CannotPickUpLoot)
        Me.TabPage1.Controls.Add(Me.Check_Silent)
        Me.TabPage1.Controls.Add(Me.Check_Persistent)
        Me.TabPage1.Controls.Add(Me.Check_Invulnerable)
        Me.TabPage1.Controls.Add(Me.Group_CustomName)
        Me.TabPage1.Controls.Add(Me.Check_NoNewOffer)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(400, 425)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "村民參數"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Group_Attributes
        '
        Me.Group_Attributes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Attributes.Controls.Add(Me.Check_NoMove)
        Me.Group_Attributes.Location = New System.Drawing.Point(6, 268)
        Me.Group_Attributes.Name = "Group_Attributes"
        Me.Group_Attributes.Size = New System.Drawing.Size(388, 61)
        Me.Group_Attributes.TabIndex = 8
        Me.Group_Attributes.TabStop = False
        Me.Group_Attributes.Text = "附加能力"
        '
        'Check_NoMove
        '
        Me.Check_NoMove.AutoSize = True
        Me.Check_NoMove.Location = New System.Drawing.Point(9, 22)
        Me.Check_NoMove.Name = "Check_NoMove"
        Me.Check_NoMove.Size = New System.Drawing.Size(242, 28)
        Me.Check_NoMove.TabIndex = 2
        Me.Check_NoMove.Text = "不會移動   ( 跟「沒有AI」不一樣 )" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "( 村民可以轉身、被推動，會受重力影響 )"
        Me.Check_NoMove.UseVisualStyleBackColor = True
        '
        'Check_NOAI
        '
        Me.Check_NOAI.AutoSize = True
        Me.Check_NOAI.Location = New System.Drawing.Point(15, 234)
        Me.Check_NOAI.Name = "Check_NOAI"
        Me.Check_NOAI.Size = New System.Drawing.Size(254, 28)
        Me.Check_NOAI.TabIndex = 7
        Me.Check_NOAI.Text = "沒有AI" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "( 不受重力影響、不會移動、轉身或被推動 )"
        Me.Check_NOAI.UseVisualStyleBackColor = True
        '
        'Check_CannotPickUpLoot
        '
        Me.Check_CannotPickUpLoot.AutoSize = True
        Me.Check_CannotPickUpLoot.Location = New System.Drawing.Point(15, 200)
        Me.Check_CannotPickUpLoot.Name = "Check_CannotPickUpLoot"
        Me.Check_CannotPickUpLoot.Size = New System.Drawing.Size(230, 28)
        Me.Check_CannotPickUpLoot.TabIndex = 6
        Me.Check_CannotPickUpLoot.Text = "不能撿道具" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "( 類似「mobGriefing」世界規則的功能 )"
        Me.Check_CannotPickUpLoot.UseVisualStyleBackColor = True
        '
        'Check_Silent
        '
        Me.Check_Silent.AutoSize = True
        Me.Check_Silent.Location = New System.Drawing.Point(15, 166)
        Me.Check_Silent.Name = "Check_Silent"
        Me.Check_Silent.Size = New System.Drawing.Size(182, 28)
        Me.Check_Silent.TabIndex = 5
        Me.Check_Silent.Text = "不會有村民的聲音" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "( 包括受傷、腳步聲、對話聲 )"
        Me.Check_Silent.UseVisualStyleBackColor = True
        '
        'Check_Persistent
        '
        Me.Check_Persistent.AutoSize = True
        Me.Check_Persistent.Checked = True
        Me.Check_Persistent.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check_Persistent.Location = New System.Drawing.Point(15, 144)
        Me.Check_Persistent.Name = "Check_Persistent"
        Me.Check_Persistent.Size = New System.Drawing.Size(96, 16)
        Me.Check_Persistent.TabIndex = 4
        Me.Check_Persistent.Text = "不會自然消失"
        Me.Check_Persistent.UseVisualStyleBackColor = True
        '
        'Check_Invulnerable
        '
        Me.Check_Invulnerable.AutoSize = True
        Me.Check_Invulnerable.Location = New System.Drawing.Point(15, 122)
        Me.Check_Invulnerable.Name = "Check_Invulnerable"
        Me.Check_Invulnerable.Size = New System.Drawing.Size(257, 16)
        Me.Check_Invulnerable.TabIndex = 3
        Me.Check_Invulnerable.Text = "啟用無敵狀態 ( 只有創造模式可以殺死村民 )"
        Me.Check_Invulnerable.UseVisualStyleBackColor = True
        '
        'Group_CustomName
        '
        Me.Group_CustomName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_CustomName.Controls.Add(Me.Check_CustomNameVisible)
        Me.Group_CustomName.Controls.Add(Me.TextBox_CustomName)
        Me.Group_CustomName.Controls.Add(Me.Check_CustomName)
        Me.Group_CustomName.Location = New System.Drawing.Point(6, 10)
        Me.Group_CustomName.Name = "Group_CustomName"
        Me.Group_CustomName.Size = New System.Drawing.Size(388, 72)
        Me.Group_CustomName.TabIndex = 2
        Me.Group_CustomName.TabStop = False
        Me.Group_CustomName.Text = "自定義名字相關"
        '
        'Check_CustomNameVisible
        '
        Me.Check_CustomNameVisible.AutoSize = True
        Me.Check_CustomNameVisible.Location = New System.Drawing.Point(9, 47)
        Me.Check_CustomNameVisible.Name = "Check_CustomNameVisible"
        Me.Check_CustomNameVisible.Size = New System.Drawing.Size(240, 16)
        Me.Check_CustomNameVisible.TabIndex = 2
        Me.Check_CustomNameVisible.Text = "滑鼠就算沒有移到村民身上也會顯示名字"
        Me.Check_CustomNameVisible.UseVisualStyleBackColor = True
        '
        'TextBox_CustomName
        '
        Me.TextBox_CustomName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_CustomName.Location = New System.Drawing.Point(116, 19)
        Me.TextBox_CustomName.Name = "TextBox_CustomName"
        Me.TextBox_CustomName.Size = New System.Drawing.Size(266, 22)
        Me.TextBox_CustomName.TabIndex = 1
        '
        'Check_CustomName
        '
        Me.Check_CustomName.AutoSize = True
        Me.Check_CustomName.Location = New System.Drawing.Point(9, 21)
        Me.Check_CustomName.Name = "Check_CustomName"
        Me.Check_CustomName.Size = New System.Drawing.Size(108, 16)
        Me.Check_CustomName.TabIndex = 0
        Me.Check_CustomName.Text = "使用這個名字："
        Me.Check_CustomName.UseVisualStyleBackColor = True
        '
        'Check_NoNewOffer
        '
        Me.Check_NoNewOffer.AutoSize = True
        Me.Check_NoNewOffer.Location = New System.Drawing.Point(15, 88)
        Me.Check_NoNewOffer.Name = "Check_NoNewOffer"
        Me.Check_NoNewOffer.Size = New System.Drawing.Size(242, 28)
        Me.Check_NoNewOffer.TabIndex = 1
        Me.Check_NoNewOffer.Text = "不會產生原版交易組合和新的交易" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "( 勾選前需要指定衣服顏色和一個子職業 )"
        Me.Check_NoNewOffer.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Group_TradeList)
        Me.TabPage2.Controls.Add(Me.Group_AddItems)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(400, 425)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "交易項目"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Group_TradeList
        '
        Me.Group_TradeList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_TradeList.Controls.Add(Me.Check_UseCustomTrade)
        Me.Group_TradeList.Controls.Add(Me.Label_AboutSelectItem)
        Me.Group_TradeList.Controls.Add(Me.Label_SelectIndex)
        Me.Group_TradeList.Controls.Add(Me.Button_ClearList)
        Me.Group_TradeList.Controls.Add(Me.Button_DeleteItem)
        Me.Group_TradeList.Controls.Add(Me.List_AboutItem)
        Me.Group_TradeList.Controls.Add(Me.List_Trade)
        Me.Group_TradeList.Location = New System.Drawing.Point(6, 261)
        Me.Group_TradeList.Name = "Group_TradeList"
        Me.Group_TradeList.Size = New System.Drawing.Size(388, 158)
        Me.Group_TradeList.TabIndex = 1
        Me.Group_TradeList.TabStop = False
        Me.Group_TradeList.Text = "交易列表"
        '
        'Check_UseCustomTrade
        '
        Me.Check_UseCustomTrade.AutoSize = True
        Me.Check_UseCustomTrade.Location = New System.Drawing.Point(10, 20)
        Me.Check_UseCustomTrade.Name = "Check_UseCustomTrade"
        Me.Check_UseCustomTrade.Size = New System.Drawing.Size(108, 16)
        Me.Check_UseCustomTrade.TabIndex = 6
        Me.Check_UseCustomTrade.Text = "使用此自訂交易"
        Me.Check_UseCustomTrade.UseVisualStyleBackColor = True
        '
        'Label_AboutSelectItem
        '
        Me.Label_AboutSelectItem.AutoSize = True
        Me.Label_AboutSelectItem.ForeColor = System.Drawing.Color.Brown
        Me.Label_AboutSelectItem.Location = New System.Drawing.Point(8, 64)
        Me.Label_AboutSelectItem.Name = "Label_AboutSelectItem"
        Me.Label_AboutSelectItem.Size = New System.Drawing.Size(65, 24)
        Me.Label_AboutSelectItem.TabIndex = 5
        Me.Label_AboutSelectItem.Text = "商品說明：" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-"
        '
        'Label_SelectIndex
        '
        Me.Label_SelectIndex.AutoSize = True
        Me.Label_SelectIndex.Location = New System.Drawing.Point(8, 45)
        Me.Label_SelectIndex.Name = "Label_SelectIndex"
        Me.Label_SelectIndex.Size = New System.Drawing.Size(111, 12)
        Me.Label_SelectIndex.TabIndex = 4
        Me.Label_SelectIndex.Text = "第 - 頁商品已被選擇"
        '
        'Button_ClearList
        '
        Me.Button_ClearList.Image = CType(resources.GetObject("Button_ClearList.Image"), System.Drawing.Image)
        Me.Button_ClearList.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_ClearList.Location = New System.Drawing.Point(18, 119)
        Me.Button_ClearList.Name = "Button_ClearList"
        Me.Button_ClearList.Size = New System.Drawing.Size(89, 23)
        Me.Button_ClearList.TabIndex = 3
        Me.Button_ClearList.Text = "清除全部"
        Me.Button_ClearList.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_ClearList.UseVisualStyleBackColor = True
        '
        'Button_DeleteItem
        '
        Me.Button_DeleteItem.Image = CType(resources.GetObject("Button_DeleteItem.Image"), System.Drawing.Image)
        Me.Button_DeleteItem.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_DeleteItem.Location = New System.Drawing.Point(18, 91)
        Me.Button_DeleteItem.Name = "Button_DeleteItem"
        Me.Button_DeleteItem.Size = New System.Drawing.Size(89, 23)
        Me.Button_DeleteItem.TabIndex = 2
        Me.Button_DeleteItem.Text = "刪除一項"
        Me.Button_DeleteItem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_DeleteItem.UseVisualStyleBackColor = True
        '
        'List_AboutItem
        '
        Me.List_AboutItem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.List_AboutItem.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.List_AboutItem.FormattingEnabled = True
        Me.List_AboutItem.ItemHeight = 12
        Me.List_AboutItem.Location = New System.Drawing.Point(137, 136)
        Me.List_AboutItem.Name = "List_AboutItem"
        Me.List_AboutItem.Size = New System.Drawing.Size(170, 16)
        Me.List_AboutItem.TabIndex = 1
        Me.List_AboutItem.Visible = False
        '
        'List_Trade
        '
        Me.List_Trade.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.List_Trade.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.List_Trade.FormattingEnabled = True
        Me.List_Trade.ItemHeight = 16
        Me.List_Trade.Location = New System.Drawing.Point(137, 20)
        Me.List_Trade.Name = "List_Trade"
        Me.List_Trade.Size = New System.Drawing.Size(245, 132)
        Me.List_Trade.TabIndex = 0
        '
        'Group_AddItems
        '
        Me.Group_AddItems.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_AddItems.Controls.Add(Me.Label_CustomItem_hint)
        Me.Group_AddItems.Controls.Add(Me.Group_InA)
        Me.Group_AddItems.Controls.Add(Me.Group_InB)
        Me.Group_AddItems.Controls.Add(Me.Label_button_Out)
        Me.Group_AddItems.Controls.Add(Me.Label_button_InB)
        Me.Group_AddItems.Controls.Add(Me.Label_villager_hint)
        Me.Group_AddItems.Controls.Add(Me.Label_button_InA)
        Me.Group_AddItems.Controls.Add(Me.PictureBox_villager)
        Me.Group_AddItems.Controls.Add(Me.Label_villager_panel)
        Me.Group_AddItems.Controls.Add(Me.Group_Out)
        Me.Group_AddItems.Controls.Add(Me.Button_CallCustomItem)
        Me.Group_AddItems.Controls.Add(Me.Button_AddItem)
        Me.Group_AddItems.Controls.Add(Me.Button_ResetItem)
        Me.Group_AddItems.Controls.Add(Me.TextBox_AboutItem)
        Me.Group_AddItems.Controls.Add(Me.Label_AboutItem)
        Me.Group_AddItems.Controls.Add(Me.Check_NOrewardXP)
        Me.Group_AddItems.Controls.Add(Me.NumericUpDown_maxUses)
        Me.Group_AddItems.Controls.Add(Me.Check_maxUses)
        Me.Group_AddItems.Location = New System.Drawing.Point(6, 10)
        Me.Group_AddItems.Name = "Group_AddItems"
        Me.Group_AddItems.Size = New System.Drawing.Size(388, 245)
        Me.Group_AddItems.TabIndex = 0
        Me.Group_AddItems.TabStop = False
        Me.Group_AddItems.Text = "增加交易項目"
        '
        'Label_CustomItem_hint
        '
        Me.Label_CustomItem_hint.AutoSize = True
        Me.Label_CustomItem_hint.Location = New System.Drawing.Point(290, 21)
        Me.Label_CustomItem_hint.Name = "Label_CustomItem_hint"
        Me.Label_CustomItem_hint.Size = New System.Drawing.Size(65, 12)
        Me.Label_CustomItem_hint.TabIndex = 37
        Me.Label_CustomItem_hint.Text = "選擇道具↓"
        '
        'Group_InA
        '
        Me.Group_InA.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_InA.Controls.Add(Me.TextBox_InANBTTag)
        Me.Group_InA.Controls.Add(Me.Label_InA3)
        Me.Group_InA.Controls.Add(Me.TextBox_InAmain)
        Me.Group_InA.Controls.Add(Me.TextBox_InAsub)
        Me.Group_InA.Controls.Add(Me.Label_InA2)
        Me.Group_InA.Controls.Add(Me.NumericUpDown_InA)
        Me.Group_InA.Controls.Add(Me.Label_InA1)
        Me.Group_InA.Location = New System.Drawing.Point(6, 102)
        Me.Group_InA.Name = "Group_InA"
        Me.Group_InA.Size = New System.Drawing.Size(376, 83)
        Me.Group_InA.TabIndex = 36
        Me.Group_InA.TabStop = False
        Me.Group_InA.Text = "付出物品1 ( ■□  □ )"
        '
        'TextBox_InANBTTag
        '
        Me.TextBox_InANBTTag.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_InANBTTag.Location = New System.Drawing.Point(137, 49)
        Me.TextBox_InANBTTag.Name = "TextBox_InANBTTag"
        Me.TextBox_InANBTTag.Size = New System.Drawing.Size(233, 22)
        Me.TextBox_InANBTTag.TabIndex = 21
        '
        'Label_InA3
        '
        Me.Label_InA3.AutoSize = True
        Me.Label_InA3.Location = New System.Drawing.Point(11, 52)
        Me.Label_InA3.Name = "Label_InA3"
        Me.Label_InA3.Size = New System.Drawing.Size(125, 12)
        Me.Label_InA3.TabIndex = 20
        Me.Label_InA3.Text = "物品的NBTtag (選填)："
        '
        'TextBox_InAmain
        '
        Me.TextBox_InAmain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_InAmain.Location = New System.Drawing.Point(142, 21)
        Me.TextBox_InAmain.Name = "TextBox_InAmain"
        Me.TextBox_InAmain.Size = New System.Drawing.Size(148, 22)
        Me.TextBox_InAmain.TabIndex = 17
        '
        'TextBox_InAsub
        '
        Me.TextBox_InAsub.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_InAsub.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TextBox_InAsub.Location = New System.Drawing.Point(333, 20)
        Me.TextBox_InAsub.Name = "TextBox_InAsub"
        Me.TextBox_InAsub.Size = New System.Drawing.Size(37, 22)
        Me.TextBox_InAsub.TabIndex = 19
        Me.TextBox_InAsub.Text = "0"
        '
        'Label_InA2
        '
        Me.Label_InA2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_InA2.AutoSize = True
        Me.Label_InA2.Location = New System.Drawing.Point(295, 22)
        Me.Label_InA2.Name = "Label_InA2"
        Me.Label_InA2.Size = New System.Drawing.Size(41, 12)
        Me.Label_InA2.TabIndex = 18
        Me.Label_InA2.Text = "副ID："
        '
        'NumericUpDown_InA
        '
        Me.NumericUpDown_InA.Location = New System.Drawing.Point(13, 21)
        Me.NumericUpDown_InA.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_InA.Minimum = New Decimal(New Integer() {128, 0, 0, -2147483648})
        Me.NumericUpDown_InA.Name = "NumericUpDown_InA"
        Me.NumericUpDown_InA.Size = New System.Drawing.Size(46, 22)
        Me.NumericUpDown_InA.TabIndex = 15
        Me.NumericUpDown_InA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown_InA.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label_InA1
        '
        Me.Label_InA1.AutoSize = True
        Me.Label_InA1.Location = New System.Drawing.Point(65, 23)
        Me.Label_InA1.Name = "Label_InA1"
        Me.Label_InA1.Size = New System.Drawing.Size(77, 12)
        Me.Label_InA1.TabIndex = 16
        Me.Label_InA1.Text = "個，物品ID："
        '
        'Group_InB
        '
        Me.Group_InB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_InB.Controls.Add(Me.TextBox_InBNBTTag)
        Me.Group_InB.Controls.Add(Me.Label_InB3)
        Me.Group_InB.Controls.Add(Me.TextBox_InBmain)
        Me.Group_InB.Controls.Add(Me.TextBox_InBsub)
        Me.Group_InB.Controls.Add(Me.Label_InB2)
        Me.Group_InB.Controls.Add(Me.NumericUpDown_InB)
        Me.Group_InB.Controls.Add(Me.Label_InB1)
        Me.Group_InB.Location = New System.Drawing.Point(6, 102)
        Me.Group_InB.Name = "Group_InB"
        Me.Group_InB.Size = New System.Drawing.Size(376, 83)
        Me.Group_InB.TabIndex = 35
        Me.Group_InB.TabStop = False
        Me.Group_InB.Text = "付出物品2 ( □■  □ 、可不填 )"
        Me.Group_InB.Visible = False
        '
        'TextBox_InBNBTTag
        '
        Me.TextBox_InBNBTTag.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_InBNBTTag.Location = New System.Drawing.Point(137, 49)
        Me.TextBox_InBNBTTag.Name = "TextBox_InBNBTTag"
        Me.TextBox_InBNBTTag.Size = New System.Drawing.Size(233, 22)
        Me.TextBox_InBNBTTag.TabIndex = 21
        '
        'Label_InB3
        '
        Me.Label_InB3.AutoSize = True
        Me.Label_InB3.Location = New System.Drawing.Point(11, 52)
        Me.Label_InB3.Name = "Label_InB3"
        Me.Label_InB3.Size = New System.Drawing.Size(125, 12)
        Me.Label_InB3.TabIndex = 20
        Me.Label_InB3.Text = "物品的NBTtag (選填)："
        '
        'TextBox_InBmain
        '
        Me.TextBox_InBmain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_InBmain.Location = New System.Drawing.Point(142, 21)
        Me.TextBox_InBmain.Name = "TextBox_InBmain"
        Me.TextBox_InBmain.Size = New System.Drawing.Size(148, 22)
        Me.TextBox_InBmain.TabIndex = 17
        '
        'TextBox_InBsub
        '
        Me.TextBox_InBsub.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_InBsub.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TextBox_InBsub.Location = New System.Drawing.Point(333, 20)
        Me.TextBox_InBsub.Name = "TextBox_InBsub"
        Me.TextBox_InBsub.Size = New System.Drawing.Size(37, 22)
        Me.TextBox_InBsub.TabIndex = 19
        Me.TextBox_InBsub.Text = "0"
        '
        'Label_InB2
        '
        Me.Label_InB2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_InB2.AutoSize = True
        Me.Label_InB2.Location = New System.Drawing.Point(295, 22)
        Me.Label_InB2.Name = "Label_InB2"
        Me.Label_InB2.Size = New System.Drawing.Size(41, 12)
        Me.Label_InB2.TabIndex = 18
        Me.Label_InB2.Text = "副ID："
        '
        'NumericUpDown_InB
        '
        Me.NumericUpDown_InB.Location = New System.Drawing.Point(13, 21)
        Me.NumericUpDown_InB.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_InB.Minimum = New Decimal(New Integer() {128, 0, 0, -2147483648})
        Me.NumericUpDown_InB.Name = "NumericUpDown_InB"
        Me.NumericUpDown_InB.Size = New System.Drawing.Size(46, 22)
        Me.NumericUpDown_InB.TabIndex = 15
        Me.NumericUpDown_InB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown_InB.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label_InB1
        '
        Me.Label_InB1.AutoSize = True
        Me.Label_InB1.Location = New System.Drawing.Point(65, 23)
        Me.Label_InB1.Name = "Label_InB1"
        Me.Label_InB1.Size = New System.Drawing.Size(77, 12)
        Me.Label_InB1.TabIndex = 16
        Me.Label_InB1.Text = "個，物品ID："
        '
        'Label_button_Out
        '
        Me.Label_button_Out.BackColor = System.Drawing.SystemColors.Control
        Me.Label_button_Out.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_button_Out.ForeColor = System.Drawing.Color.White
        Me.Label_button_Out.Image = CType(resources.GetObject("Label_button_Out.Image"), System.Drawing.Image)
        Me.Label_button_Out.Location = New System.Drawing.Point(215, 49)
        Me.Label_button_Out.Name = "Label_button_Out"
        Me.Label_button_Out.Size = New System.Drawing.Size(36, 36)
        Me.Label_button_Out.TabIndex = 34
        Me.Label_button_Out.Text = "3"
        Me.Label_button_Out.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_button_InB
        '
        Me.Label_button_InB.BackColor = System.Drawing.SystemColors.Control
        Me.Label_button_InB.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_button_InB.ForeColor = System.Drawing.Color.White
        Me.Label_button_InB.Image = CType(resources.GetObject("Label_button_InB.Image"), System.Drawing.Image)
        Me.Label_button_InB.Location = New System.Drawing.Point(94, 49)
        Me.Label_button_InB.Name = "Label_button_InB"
        Me.Label_button_InB.Size = New System.Drawing.Size(36, 36)
        Me.Label_button_InB.TabIndex = 33
        Me.Label_button_InB.Text = "2"
        Me.Label_button_InB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_villager_hint
        '
        Me.Label_villager_hint.AutoSize = True
        Me.Label_villager_hint.BackColor = System.Drawing.Color.LightGray
        Me.Label_villager_hint.Location = New System.Drawing.Point(14, 26)
        Me.Label_villager_hint.Name = "Label_villager_hint"
        Me.Label_villager_hint.Size = New System.Drawing.Size(125, 12)
        Me.Label_villager_hint.TabIndex = 32
        Me.Label_villager_hint.Text = "點擊交易的格子來編輯"
        '
        'Label_button_InA
        '
        Me.Label_button_InA.BackColor = System.Drawing.SystemColors.Control
        Me.Label_button_InA.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_button_InA.ForeColor = System.Drawing.Color.Gold
        Me.Label_button_InA.Image = CType(resources.GetObject("Label_button_InA.Image"), System.Drawing.Image)
        Me.Label_button_InA.Location = New System.Drawing.Point(41, 49)
        Me.Label_button_InA.Name = "Label_button_InA"
        Me.Label_button_InA.Size = New System.Drawing.Size(36, 36)
        Me.Label_button_InA.TabIndex = 31
        Me.Label_button_InA.Text = ">1<"
        Me.Label_button_InA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox_villager
        '
        Me.PictureBox_villager.BackColor = System.Drawing.Color.LightGray
        Me.PictureBox_villager.Image = CType(resources.GetObject("PictureBox_villager.Image"), System.Drawing.Image)
        Me.PictureBox_villager.Location = New System.Drawing.Point(152, 52)
        Me.PictureBox_villager.Name = "PictureBox_villager"
        Me.PictureBox_villager.Size = New System.Drawing.Size(44, 30)
        Me.PictureBox_villager.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_villager.TabIndex = 30
        Me.PictureBox_villager.TabStop = False
        '
        'Label_villager_panel
        '
        Me.Label_villager_panel.BackColor = System.Drawing.Color.LightGray
        Me.Label_villager_panel.Location = New System.Drawing.Point(6, 18)
        Me.Label_villager_panel.Name = "Label_villager_panel"
        Me.Label_villager_panel.Size = New System.Drawing.Size(278, 78)
        Me.Label_villager_panel.TabIndex = 29
        '
        'Group_Out
        '
        Me.Group_Out.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Out.Controls.Add(Me.TextBox_OutNBTTag)
        Me.Group_Out.Controls.Add(Me.Label_Out3)
        Me.Group_Out.Controls.Add(Me.TextBox_Outmain)
        Me.Group_Out.Controls.Add(Me.TextBox_Outsub)
        Me.Group_Out.Controls.Add(Me.Label_Out2)
        Me.Group_Out.Controls.Add(Me.NumericUpDown_Out)
        Me.Group_Out.Controls.Add(Me.Label_Out1)
        Me.Group_Out.Location = New System.Drawing.Point(6, 102)
        Me.Group_Out.Name = "Group_Out"
        Me.Group_Out.Size = New System.Drawing.Size(376, 83)
        Me.Group_Out.TabIndex = 28
        Me.Group_Out.TabStop = False
        Me.Group_Out.Text = "獲得物品 ( □□  ■ )"
        Me.Group_Out.Visible = False
        '
        'TextBox_OutNBTTag
        '
        Me.TextBox_OutNBTTag.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_OutNBTTag.Location = New System.Drawing.Point(137, 49)
        Me.TextBox_OutNBTTag.Name = "TextBox_OutNBTTag"
        Me.TextBox_OutNBTTag.Size = New System.Drawing.Size(233, 22)
        Me.TextBox_OutNBTTag.TabIndex = 21
        '
        'Label_Out3
        '
        Me.Label_Out3.AutoSize = True
        Me.Label_Out3.Location = New System.Drawing.Point(11, 52)
        Me.Label_Out3.Name = "Label_Out3"
        Me.Label_Out3.Size = New System.Drawing.Size(125, 12)
        Me.Label_Out3.TabIndex = 20
        Me.Label_Out3.Text = "物品的NBTtag (選填)："
        '
        'TextBox_Outmain
        '
        Me.TextBox_Outmain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_Outmain.Location = New System.Drawing.Point(142, 21)
        Me.TextBox_Outmain.Name = "TextBox_Outmain"
        Me.TextBox_Outmain.Size = New System.Drawing.Size(148, 22)
        Me.TextBox_Outmain.TabIndex = 17
        '
        'TextBox_Outsub
        '
        Me.TextBox_Outsub.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_Outsub.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TextBox_Outsub.Location = New System.Drawing.Point(333, 20)
        Me.TextBox_Outsub.Name = "TextBox_Outsub"
        Me.TextBox_Outsub.Size = New System.Drawing.Size(37, 22)
        Me.TextBox_Outsub.TabIndex = 19
        Me.TextBox_Outsub.Text = "0"
        '
        'Label_Out2
        '
        Me.Label_Out2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Out2.AutoSize = True
        Me.Label_Out2.Location = New System.Drawing.Point(295, 22)
        Me.Label_Out2.Name = "Label_Out2"
        Me.Label_Out2.Size = New System.Drawing.Size(41, 12)
        Me.Label_Out2.TabIndex = 18
        Me.Label_Out2.Text = "副ID："
        '
        'NumericUpDown_Out
        '
        Me.NumericUpDown_Out.Location = New System.Drawing.Point(13, 21)
        Me.NumericUpDown_Out.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_Out.Minimum = New Decimal(New Integer() {128, 0, 0, -2147483648})
        Me.NumericUpDown_Out.Name = "NumericUpDown_Out"
        Me.NumericUpDown_Out.Size = New System.Drawing.Size(46, 22)
        Me.NumericUpDown_Out.TabIndex = 15
        Me.NumericUpDown_Out.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown_Out.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label_Out1
        '
        Me.Label_Out1.AutoSize = True
        Me.Label_Out1.Location = New System.Drawing.Point(65, 23)
        Me.Label_Out1.Name = "Label_Out1"
        Me.Label_Out1.Size = New System.Drawing.Size(77, 12)
        Me.Label_Out1.TabIndex = 16
        Me.Label_Out1.Text = "個，物品ID："
        '
        'Button_CallCustomItem
        '
        Me.Button_CallCustomItem.Location = New System.Drawing.Point(290, 36)
        Me.Button_CallCustomItem.Name = "Button_CallCustomItem"
        Me.Button_CallCustomItem.Size = New System.Drawing.Size(92, 60)
        Me.Button_CallCustomItem.TabIndex = 27
        Me.Button_CallCustomItem.Text = "呼叫" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "自定義道具"
        Me.Button_CallCustomItem.UseVisualStyleBackColor = True
        '
        'Button_AddItem
        '
        Me.Button_AddItem.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_AddItem.Image = CType(resources.GetObject("Button_AddItem.Image"), System.Drawing.Image)
        Me.Button_AddItem.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_AddItem.Location = New System.Drawing.Point(302, 216)
        Me.Button_AddItem.Name = "Button_AddItem"
        Me.Button_AddItem.Size = New System.Drawing.Size(76, 23)
        Me.Button_AddItem.TabIndex = 7
        Me.Button_AddItem.Text = "增加此物"
        Me.Button_AddItem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_AddItem.UseVisualStyleBackColor = True
        '
        'Button_ResetItem
        '
        Me.Button_ResetItem.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_ResetItem.Image = CType(resources.GetObject("Button_ResetItem.Image"), System.Drawing.Image)
        Me.Button_ResetItem.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_ResetItem.Location = New System.Drawing.Point(192, 216)
        Me.Button_ResetItem.Name = "Button_ResetItem"
        Me.Button_ResetItem.Size = New System.Drawing.Size(104, 23)
        Me.Button_ResetItem.TabIndex = 1
        Me.Button_ResetItem.Text = "清除以上商品"
        Me.Button_ResetItem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_ResetItem.UseVisualStyleBackColor = True
        '
        'TextBox_AboutItem
        '
        Me.TextBox_AboutItem.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_AboutItem.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TextBox_AboutItem.ForeColor = System.Drawing.Color.Brown
        Me.TextBox_AboutItem.Location = New System.Drawing.Point(316, 191)
        Me.TextBox_AboutItem.Name = "TextBox_AboutItem"
        Me.TextBox_AboutItem.Size = New System.Drawing.Size(62, 22)
        Me.TextBox_AboutItem.TabIndex = 6
        '
        'Label_AboutItem
        '
        Me.Label_AboutItem.AutoSize = True
        Me.Label_AboutItem.Location = New System.Drawing.Point(206, 197)
        Me.Label_AboutItem.Name = "Label_AboutItem"
        Me.Label_AboutItem.Size = New System.Drawing.Size(106, 12)
        Me.Label_AboutItem.TabIndex = 5
        Me.Label_AboutItem.Text = "說明 ( 不影響指令 )"
        '
        'Check_NOrewardXP
        '
        Me.Check_NOrewardXP.AutoSize = True
        Me.Check_NOrewardXP.Checked = True
        Me.Check_NOrewardXP.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check_NOrewardXP.Location = New System.Drawing.Point(10, 220)
        Me.Check_NOrewardXP.Name = "Check_NOrewardXP"
        Me.Check_NOrewardXP.Size = New System.Drawing.Size(132, 16)
        Me.Check_NOrewardXP.TabIndex = 4
        Me.Check_NOrewardXP.Text = "交易不會獲得經驗值"
        Me.Check_NOrewardXP.UseVisualStyleBackColor = True
        '
        'NumericUpDown_maxUses
        '
        Me.NumericUpDown_maxUses.Location = New System.Drawing.Point(124, 192)
        Me.NumericUpDown_maxUses.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NumericUpDown_maxUses.Name = "NumericUpDown_maxUses"
        Me.NumericUpDown_maxUses.Size = New System.Drawing.Size(65, 22)
        Me.NumericUpDown_maxUses.TabIndex = 2
        Me.NumericUpDown_maxUses.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown_maxUses.Value = New Decimal(New Integer() {999999, 0, 0, 0})
        '
        'Check_maxUses
        '
        Me.Check_maxUses.AutoSize = True
        Me.Check_maxUses.Checked = True
        Me.Check_maxUses.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check_maxUses.Location = New System.Drawing.Point(10, 193)
        Me.Check_maxUses.Name = "Check_maxUses"
        Me.Check_maxUses.Size = New System.Drawing.Size(120, 16)
        Me.Check_maxUses.TabIndex = 3
        Me.Check_maxUses.Text = "自訂可交易次數："
        Me.Check_maxUses.UseVisualStyleBackColor = True
        '
        'Form_Villager
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(682, 603)
        Me.Controls.Add(Me.Group_Options)
        Me.Controls.Add(Me.Group_Output)
        Me.Controls.Add(Me.Group_Version)
        Me.Controls.Add(Me.Group_Position)
        Me.Controls.Add(Me.Group_Profession)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form_Villager"
        Me.Text = "RWMCCG - 自定義村民指令"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Group_Profession.ResumeLayout(False)
        Me.Group_Profession.PerformLayout()
        Me.Group_Position.ResumeLayout(False)
        Me.Group_Position.PerformLayout()
        Me.Group_Version.ResumeLayout(False)
        Me.Group_Version.PerformLayout()
        Me.Group_Output.ResumeLayout(False)
        Me.Group_Output.PerformLayout()
        Me.Group_Options.ResumeLayout(False)
        Me.TabControl_Options.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Group_Attributes.ResumeLayout(False)
        Me.Group_Attributes.PerformLayout()
        Me.Group_CustomName.ResumeLayout(False)
        Me.Group_CustomName.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.Group_TradeList.ResumeLayout(False)
        Me.Group_TradeList.PerformLayout()
        Me.Group_AddItems.ResumeLayout(False)
        Me.Group_AddItems.PerformLayout()
        Me.Group_InA.ResumeLayout(False)
        Me.Group_InA.PerformLayout()
        CType(Me.NumericUpDown_InA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Group_InB.ResumeLayout(False)
        Me.Group_InB.PerformLayout()
        CType(Me.NumericUpDown_InB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_villager, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Group_Out.ResumeLayout(False)
        Me.Group_Out.PerformLayout()
        CType(Me.NumericUpDown_Out, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_maxUses, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents Group_Profession As System.Windows.Forms.GroupBox
    Friend WithEvents ImageList_Profession As System.Windows.Forms.ImageList
    Friend WithEvents ListView_Profession As System.Windows.Forms.ListView
    Friend WithEvents Label_Profession As System.Windows.Forms.Label
    Friend WithEvents Text_OutPut As System.Windows.Forms.TextBox
    Friend WithEvents Button_Output As System.Windows.Forms.Button
    Friend WithEvents Button_Copy As System.Windows.Forms.Button
    Friend WithEvents Group_Position As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_X As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Y As System.Windows.Forms.TextBox
    Friend WithEvents Button_Position As System.Windows.Forms.Button
    Friend WithEvents Group_Version As System.Windows.Forms.GroupBox
    Friend WithEvents Radio_before_1_11 As System.Windows.Forms.RadioButton
    Friend WithEvents Radio_after_1_11 As System.Windows.Forms.RadioButton
    Friend WithEvents Group_Output As System.Windows.Forms.GroupBox
    Friend WithEvents Group_Options As System.Windows.Forms.GroupBox
    Friend WithEvents TabControl_Options As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Check_NoNewOffer As System.Windows.Forms.CheckBox
    Friend WithEvents Label_Career As System.Windows.Forms.Label
    Friend WithEvents ListBox_Career As System.Windows.Forms.ListBox
    Friend WithEvents Group_CustomName As System.Windows.Forms.GroupBox
    Friend WithEvents Button_ClearAll As System.Windows.Forms.Button
    Friend WithEvents Check_CustomName As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_CustomName As System.Windows.Forms.TextBox
    Friend WithEvents Check_CustomNameVisible As System.Windows.Forms.CheckBox
    Friend WithEvents Check_Invulnerable As System.Windows.Forms.CheckBox
    Friend WithEvents Check_Persistent As System.Windows.Forms.CheckBox
    Friend WithEvents Check_Silent As System.Windows.Forms.CheckBox
    Friend WithEvents Check_CannotPickUpLoot As System.Windows.Forms.CheckBox
    Friend WithEvents Check_NOAI As System.Windows.Forms.CheckBox
    Friend WithEvents Group_Attributes As System.Windows.Forms.GroupBox
    Friend WithEvents Check_NoMove As System.Windows.Forms.CheckBox
    Friend WithEvents Group_AddItems As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_Outsub As System.Windows.Forms.TextBox
    Friend WithEvents Label_Out2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Outmain As System.Windows.Forms.TextBox
    Friend WithEvents Label_Out1 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_Out As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_maxUses As System.Windows.Forms.NumericUpDown
    Friend WithEvents Check_maxUses As System.Windows.Forms.CheckBox
    Friend WithEvents Check_NOrewardXP As System.Windows.Forms.CheckBox
    Friend WithEvents Label_AboutItem As System.Windows.Forms.Label
    Friend WithEvents TextBox_AboutItem As System.Windows.Forms.TextBox
    Friend WithEvents Group_TradeList As System.Windows.Forms.GroupBox
    Friend WithEvents List_Trade As System.Windows.Forms.ListBox
    Friend WithEvents Button_ResetItem As System.Windows.Forms.Button
    Friend WithEvents Button_AddItem As System.Windows.Forms.Button
    Friend WithEvents List_AboutItem As System.Windows.Forms.ListBox
    Friend WithEvents Button_DeleteItem As System.Windows.Forms.Button
    Friend WithEvents Button_ClearList As System.Windows.Forms.Button
    Friend WithEvents Label_SelectIndex As System.Windows.Forms.Label
    Friend WithEvents Label_AboutSelectItem As System.Windows.Forms.Label
    Friend WithEvents Check_UseCustomTrade As System.Windows.Forms.CheckBox
    Friend WithEvents Button_CallCustomItem As System.Windows.Forms.Button
    Friend WithEvents Group_Out As System.Windows.Forms.GroupBox
    Friend WithEvents Label_button_Out As System.Windows.Forms.Label
    Friend WithEvents Label_button_InB As System.Windows.Forms.Label
    Friend WithEvents Label_villager_hint As System.Windows.Forms.Label
    Friend WithEvents Label_button_InA As System.Windows.Forms.Label
    Friend WithEvents PictureBox_villager As System.Windows.Forms.PictureBox
    Friend WithEvents Label_villager_panel As System.Windows.Forms.Label
    Friend WithEvents TextBox_OutNBTTag As System.Windows.Forms.TextBox
    Friend WithEvents Label_Out3 As System.Windows.Forms.Label
    Friend WithEvents Group_InA As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_InANBTTag As System.Windows.Forms.TextBox
    Friend WithEvents Label_InA3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_InAmain As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_InAsub As System.Windows.Forms.TextBox
    Friend WithEvents Label_InA2 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_InA As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_InA1 As System.Windows.Forms.Label
    Friend WithEvents Group_InB As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_InBNBTTag As System.Windows.Forms.TextBox
    Friend WithEvents Label_InB3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_InBmain As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_InBsub As System.Windows.Forms.TextBox
    Friend WithEvents Label_InB2 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_InB As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_InB1 As System.Windows.Forms.Label
    Friend WithEvents Label_CustomItem_hint As System.Windows.Forms.Label

End Class
