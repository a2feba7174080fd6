<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_CustomEntity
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_CustomEntity))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.BottomMessage = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.目錄MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.複製指令ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.呼叫主選單ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.關閉此視窗ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.結束整個程式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Group_Version = New System.Windows.Forms.GroupBox()
        Me.ComboBox_Version = New System.Windows.Forms.ComboBox()
        Me.Group_commandType = New System.Windows.Forms.GroupBox()
        Me.ComboBox_commandType = New System.Windows.Forms.ComboBox()
        Me.TabControl_commandType = New System.Windows.Forms.TabControl()
        Me.TabPage_ct_summon = New System.Windows.Forms.TabPage()
        Me.Group_ct_summon_1 = New System.Windows.Forms.GroupBox()
        Me.Button_summon_Position = New System.Windows.Forms.Button()
        Me.TextBox_summon_X = New System.Windows.Forms.TextBox()
        Me.TextBox_summon_Z = New System.Windows.Forms.TextBox()
        Me.TextBox_summon_Y = New System.Windows.Forms.TextBox()
        Me.Combo_entity_category = New System.Windows.Forms.ComboBox()
        Me.Group_entityType = New System.Windows.Forms.GroupBox()
        Me.ListBox_entity = New System.Windows.Forms.ListBox()
        Me.Button_Copy = New System.Windows.Forms.Button()
        Me.Button_Output = New System.Windows.Forms.Button()
        Me.Button_Clear = New System.Windows.Forms.Button()
        Me.Text_OutPut = New System.Windows.Forms.TextBox()
        Me.Group_nbt = New System.Windows.Forms.GroupBox()
        Me.TextBox_CustomName = New System.Windows.Forms.TextBox()
        Me.CheckBox_CustomName = New System.Windows.Forms.CheckBox()
        Me.Label_HP = New System.Windows.Forms.Label()
        Me.PictureBox_HP = New System.Windows.Forms.PictureBox()
        Me.NumericUpDown_HP = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_HP = New System.Windows.Forms.CheckBox()
        Me.Group_specific_tag = New System.Windows.Forms.GroupBox()
        Me.TabControl_specific_tag = New System.Windows.Forms.TabControl()
        Me.TabSpecificTag_00_NoSpecial = New System.Windows.Forms.TabPage()
        Me.Label_noSpecial = New System.Windows.Forms.Label()
        Me.TabSpecificTag_01_zombie = New System.Windows.Forms.TabPage()
        Me.TabSpecificTag_02_zombie_villager = New System.Windows.Forms.TabPage()
        Me.TabSpecificTag_03_husk = New System.Windows.Forms.TabPage()
        Me.CheckBox_CustomNameVisible = New System.Windows.Forms.CheckBox()
        Me.CheckBox_zombie_isBaby = New System.Windows.Forms.CheckBox()
        Me.CheckBox_zombie_CanBreakDoors = New System.Windows.Forms.CheckBox()
        Me.PictureBox_zombie = New System.Windows.Forms.PictureBox()
        Me.CheckBox_zombievillager_CanBreakDoors = New System.Windows.Forms.CheckBox()
        Me.CheckBox_zombievillager_IsBaby = New System.Windows.Forms.CheckBox()
        Me.PictureBox_zombievillager = New System.Windows.Forms.PictureBox()
        Me.CheckBox_husk_CanBreakDoors = New System.Windows.Forms.CheckBox()
        Me.CheckBox_husk_IsBaby = New System.Windows.Forms.CheckBox()
        Me.PictureBox_husk = New System.Windows.Forms.PictureBox()
        Me.CheckBox_zombievillager_Profession = New System.Windows.Forms.CheckBox()
        Me.ComboBox_zombievillager_Profession = New System.Windows.Forms.ComboBox()
        Me.TabSpecificTag_04_creeper = New System.Windows.Forms.TabPage()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.CheckBox_creeper_powered = New System.Windows.Forms.CheckBox()
        Me.CheckBox_creeper_ExplosionRadius = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_creeper_ExplosionRadius = New System.Windows.Forms.NumericUpDown()
        Me.Button_creeper_ExplosionRadius = New System.Windows.Forms.Button()
        Me.Button_creeper_Fuse = New System.Windows.Forms.Button()
        Me.NumericUpDown_creeper_Fuse = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_creeper_Fuse = New System.Windows.Forms.CheckBox()
        Me.CheckBox_creeper_ignited = New System.Windows.Forms.CheckBox()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.Group_Version.SuspendLayout()
        Me.Group_commandType.SuspendLayout()
        Me.TabControl_commandType.SuspendLayout()
        Me.TabPage_ct_summon.SuspendLayout()
        Me.Group_ct_summon_1.SuspendLayout()
        Me.Group_entityType.SuspendLayout()
        Me.Group_nbt.SuspendLayout()
        CType(Me.PictureBox_HP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_HP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_specific_tag.SuspendLayout()
        Me.TabControl_specific_tag.SuspendLayout()
        Me.TabSpecificTag_00_NoSpecial.SuspendLayout()
        Me.TabSpecificTag_01_zombie.SuspendLayout()
        Me.TabSpecificTag_02_zombie_villager.SuspendLayout()
        Me.TabSpecificTag_03_husk.SuspendLayout()
        CType(Me.PictureBox_zombie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_zombievillager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_husk, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabSpecificTag_04_creeper.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_creeper_ExplosionRadius, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_creeper_Fuse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BottomMessage})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 497)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(611, 22)
        Me.StatusStrip1.TabIndex = 14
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
        Me.MenuStrip1.Size = New System.Drawing.Size(611, 24)
        Me.MenuStrip1.TabIndex = 13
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
        Me.Group_Version.Controls.Add(Me.ComboBox_Version)
        Me.Group_Version.Location = New System.Drawing.Point(12, 27)
        Me.Group_Version.Name = "Group_Version"
        Me.Group_Version.Size = New System.Drawing.Size(227, 54)
        Me.Group_Version.TabIndex = 15
        Me.Group_Version.TabStop = False
        Me.Group_Version.Text = "選擇 Minecraft 版本"
        '
        'ComboBox_Version
        '
        Me.ComboBox_Version.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Version.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ComboBox_Version.FormattingEnabled = True
        Me.ComboBox_Version.Items.AddRange(New Object() {"Minecraft 1.11 ~ 1.12.2", "Minecraft 1.9 ~ 1.10 (未完成)", "Minecraft 1.8以前 (未完成)"})
        Me.ComboBox_Version.Location = New System.Drawing.Point(6, 21)
        Me.ComboBox_Version.Name = "ComboBox_Version"
        Me.ComboBox_Version.Size = New System.Drawing.Size(215, 24)
        Me.ComboBox_Version.TabIndex = 0
        '
        'Group_commandType
        '
        Me.Group_commandType.Controls.Add(Me.ComboBox_commandType)
        Me.Group_commandType.Controls.Add(Me.TabControl_commandType)
        Me.Group_commandType.Location = New System.Drawing.Point(12, 87)
        Me.Group_commandType.Name = "Group_commandType"
        Me.Group_commandType.Size = New System.Drawing.Size(227, 200)
        Me.Group_commandType.TabIndex = 16
        Me.Group_commandType.TabStop = False
        Me.Group_commandType.Text = "選擇指令種類"
        '
        'ComboBox_commandType
        '
        Me.ComboBox_commandType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_commandType.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ComboBox_commandType.FormattingEnabled = True
        Me.ComboBox_commandType.Items.AddRange(New Object() {"召喚實體指令 /summon"})
        Me.ComboBox_commandType.Location = New System.Drawing.Point(6, 21)
        Me.ComboBox_commandType.Name = "ComboBox_commandType"
        Me.ComboBox_commandType.Size = New System.Drawing.Size(215, 21)
        Me.ComboBox_commandType.TabIndex = 0
        '
        'TabControl_commandType
        '
        Me.TabControl_commandType.Controls.Add(Me.TabPage_ct_summon)
        Me.TabControl_commandType.Location = New System.Drawing.Point(6, 48)
        Me.TabControl_commandType.Name = "TabControl_commandType"
        Me.TabControl_commandType.SelectedIndex = 0
        Me.TabControl_commandType.Size = New System.Drawing.Size(215, 146)
        Me.TabControl_commandType.TabIndex = 1
        '
        'TabPage_ct_summon
        '
        Me.TabPage_ct_summon.Controls.Add(Me.Group_ct_summon_1)
        Me.TabPage_ct_summon.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_ct_summon.Name = "TabPage_ct_summon"
        Me.TabPage_ct_summon.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_ct_summon.Size = New System.Drawing.Size(207, 120)
        Me.TabPage_ct_summon.TabIndex = 0
        Me.TabPage_ct_summon.Text = "/summon指令特性"
        Me.TabPage_ct_summon.UseVisualStyleBackColor = True
        '
        'Group_ct_summon_1
        '
        Me.Group_ct_summon_1.Controls.Add(Me.Button_summon_Position)
        Me.Group_ct_summon_1.Controls.Add(Me.TextBox_summon_X)
        Me.Group_ct_summon_1.Controls.Add(Me.TextBox_summon_Z)
        Me.Group_ct_summon_1.Controls.Add(Me.TextBox_summon_Y)
        Me.Group_ct_summon_1.Location = New System.Drawing.Point(6, 6)
        Me.Group_ct_summon_1.Name = "Group_ct_summon_1"
        Me.Group_ct_summon_1.Size = New System.Drawing.Size(195, 108)
        Me.Group_ct_summon_1.TabIndex = 0
        Me.Group_ct_summon_1.TabStop = False
        Me.Group_ct_summon_1.Text = "召喚實體的位置"
        '
        'Button_summon_Position
        '
        Me.Button_summon_Position.Location = New System.Drawing.Point(6, 54)
        Me.Button_summon_Position.Name = "Button_summon_Position"
        Me.Button_summon_Position.Size = New System.Drawing.Size(183, 48)
        Me.Button_summon_Position.TabIndex = 20
        Me.Button_summon_Position.Text = "設定為和自己相同的座標"
        Me.Button_summon_Position.UseVisualStyleBackColor = True
        '
        'TextBox_summon_X
        '
        Me.TextBox_summon_X.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TextBox_summon_X.Location = New System.Drawing.Point(6, 21)
        Me.TextBox_summon_X.Name = "TextBox_summon_X"
        Me.TextBox_summon_X.Size = New System.Drawing.Size(59, 27)
        Me.TextBox_summon_X.TabIndex = 17
        Me.TextBox_summon_X.Text = "~"
        Me.TextBox_summon_X.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_summon_Z
        '
        Me.TextBox_summon_Z.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TextBox_summon_Z.Location = New System.Drawing.Point(135, 21)
        Me.TextBox_summon_Z.Name = "TextBox_summon_Z"
        Me.TextBox_summon_Z.Size = New System.Drawing.Size(54, 27)
        Me.TextBox_summon_Z.TabIndex = 19
        Me.TextBox_summon_Z.Text = "~"
        Me.TextBox_summon_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_summon_Y
        '
        Me.TextBox_summon_Y.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TextBox_summon_Y.Location = New System.Drawing.Point(71, 21)
        Me.TextBox_summon_Y.Name = "TextBox_summon_Y"
        Me.TextBox_summon_Y.Size = New System.Drawing.Size(58, 27)
        Me.TextBox_summon_Y.TabIndex = 18
        Me.TextBox_summon_Y.Text = "~"
        Me.TextBox_summon_Y.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Combo_entity_category
        '
        Me.Combo_entity_category.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_entity_category.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Combo_entity_category.FormattingEnabled = True
        Me.Combo_entity_category.Items.AddRange(New Object() {"怪物", "動物", "BOSS", "其他生物", "非生物-物件", "非生物-裝飾與方塊", "非生物-交通工具"})
        Me.Combo_entity_category.Location = New System.Drawing.Point(10, 21)
        Me.Combo_entity_category.Name = "Combo_entity_category"
        Me.Combo_entity_category.Size = New System.Drawing.Size(207, 24)
        Me.Combo_entity_category.TabIndex = 17
        '
        'Group_entityType
        '
        Me.Group_entityType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Group_entityType.Controls.Add(Me.ListBox_entity)
        Me.Group_entityType.Controls.Add(Me.Combo_entity_category)
        Me.Group_entityType.Location = New System.Drawing.Point(12, 295)
        Me.Group_entityType.Name = "Group_entityType"
        Me.Group_entityType.Size = New System.Drawing.Size(227, 163)
        Me.Group_entityType.TabIndex = 18
        Me.Group_entityType.TabStop = False
        Me.Group_entityType.Text = "選擇實體"
        '
        'ListBox_entity
        '
        Me.ListBox_entity.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListBox_entity.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ListBox_entity.FormattingEnabled = True
        Me.ListBox_entity.ItemHeight = 16
        Me.ListBox_entity.Items.AddRange(New Object() {"骷髏", "凋零骷髏", "殭屍", "村民殭屍", "屍殼", "苦力怕／高壓苦力怕", "蜘蛛", "洞穴蜘蛛", "史萊姆", "地獄幽靈(EOE)", "終界使者(安德)", "蠹魚", "終界蟎", "烈焰使者", "熔岩史萊姆", "女巫", "殭屍豬人", "深海守衛", "遠古守衛", "界伏蚌", "流髑", "衛道士", "喚魔者", "惱鬼"})
        Me.ListBox_entity.Location = New System.Drawing.Point(10, 51)
        Me.ListBox_entity.Name = "ListBox_entity"
        Me.ListBox_entity.Size = New System.Drawing.Size(207, 100)
        Me.ListBox_entity.TabIndex = 18
        '
        'Button_Copy
        '
        Me.Button_Copy.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button_Copy.Location = New System.Drawing.Point(103, 462)
        Me.Button_Copy.Name = "Button_Copy"
        Me.Button_Copy.Size = New System.Drawing.Size(72, 27)
        Me.Button_Copy.TabIndex = 22
        Me.Button_Copy.Text = "複製"
        Me.Button_Copy.UseVisualStyleBackColor = True
        '
        'Button_Output
        '
        Me.Button_Output.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button_Output.Location = New System.Drawing.Point(12, 462)
        Me.Button_Output.Name = "Button_Output"
        Me.Button_Output.Size = New System.Drawing.Size(85, 27)
        Me.Button_Output.TabIndex = 21
        Me.Button_Output.Text = "生成指令"
        Me.Button_Output.UseVisualStyleBackColor = True
        '
        'Button_Clear
        '
        Me.Button_Clear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button_Clear.Location = New System.Drawing.Point(181, 462)
        Me.Button_Clear.Name = "Button_Clear"
        Me.Button_Clear.Size = New System.Drawing.Size(75, 27)
        Me.Button_Clear.TabIndex = 20
        Me.Button_Clear.Text = "清空重填"
        Me.Button_Clear.UseVisualStyleBackColor = True
        '
        'Text_OutPut
        '
        Me.Text_OutPut.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Text_OutPut.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Text_OutPut.Location = New System.Drawing.Point(262, 462)
        Me.Text_OutPut.Name = "Text_OutPut"
        Me.Text_OutPut.Size = New System.Drawing.Size(337, 27)
        Me.Text_OutPut.TabIndex = 19
        '
        'Group_nbt
        '
        Me.Group_nbt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_nbt.Controls.Add(Me.CheckBox_CustomNameVisible)
        Me.Group_nbt.Controls.Add(Me.TextBox_CustomName)
        Me.Group_nbt.Controls.Add(Me.CheckBox_CustomName)
        Me.Group_nbt.Controls.Add(Me.Label_HP)
        Me.Group_nbt.Controls.Add(Me.PictureBox_HP)
        Me.Group_nbt.Controls.Add(Me.NumericUpDown_HP)
        Me.Group_nbt.Controls.Add(Me.CheckBox_HP)
        Me.Group_nbt.Location = New System.Drawing.Point(245, 27)
        Me.Group_nbt.Name = "Group_nbt"
        Me.Group_nbt.Size = New System.Drawing.Size(354, 206)
        Me.Group_nbt.TabIndex = 23
        Me.Group_nbt.TabStop = False
        Me.Group_nbt.Text = "通用屬性設置"
        '
        'TextBox_CustomName
        '
        Me.TextBox_CustomName.Location = New System.Drawing.Point(90, 58)
        Me.TextBox_CustomName.Name = "TextBox_CustomName"
        Me.TextBox_CustomName.Size = New System.Drawing.Size(87, 22)
        Me.TextBox_CustomName.TabIndex = 6
        '
        'CheckBox_CustomName
        '
        Me.CheckBox_CustomName.AutoSize = True
        Me.CheckBox_CustomName.Location = New System.Drawing.Point(17, 60)
        Me.CheckBox_CustomName.Name = "CheckBox_CustomName"
        Me.CheckBox_CustomName.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_CustomName.TabIndex = 5
        Me.CheckBox_CustomName.Text = "自訂名字"
        Me.CheckBox_CustomName.UseVisualStyleBackColor = True
        '
        'Label_HP
        '
        Me.Label_HP.AutoSize = True
        Me.Label_HP.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label_HP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Label_HP.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_HP.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label_HP.Location = New System.Drawing.Point(114, 27)
        Me.Label_HP.Name = "Label_HP"
        Me.Label_HP.Size = New System.Drawing.Size(36, 16)
        Me.Label_HP.TabIndex = 4
        Me.Label_HP.Text = "x 10"
        '
        'PictureBox_HP
        '
        Me.PictureBox_HP.Image = CType(resources.GetObject("PictureBox_HP.Image"), System.Drawing.Image)
        Me.PictureBox_HP.Location = New System.Drawing.Point(90, 25)
        Me.PictureBox_HP.Name = "PictureBox_HP"
        Me.PictureBox_HP.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox_HP.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_HP.TabIndex = 3
        Me.PictureBox_HP.TabStop = False
        '
        'NumericUpDown_HP
        '
        Me.NumericUpDown_HP.DecimalPlaces = 1
        Me.NumericUpDown_HP.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NumericUpDown_HP.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDown_HP.Location = New System.Drawing.Point(114, 25)
        Me.NumericUpDown_HP.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.NumericUpDown_HP.Name = "NumericUpDown_HP"
        Me.NumericUpDown_HP.Size = New System.Drawing.Size(63, 27)
        Me.NumericUpDown_HP.TabIndex = 2
        Me.NumericUpDown_HP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown_HP.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'CheckBox_HP
        '
        Me.CheckBox_HP.AutoSize = True
        Me.CheckBox_HP.Location = New System.Drawing.Point(17, 29)
        Me.CheckBox_HP.Name = "CheckBox_HP"
        Me.CheckBox_HP.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_HP.TabIndex = 1
        Me.CheckBox_HP.Text = "自訂血量"
        Me.CheckBox_HP.UseVisualStyleBackColor = True
        '
        'Group_specific_tag
        '
        Me.Group_specific_tag.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_specific_tag.Controls.Add(Me.TabControl_specific_tag)
        Me.Group_specific_tag.Location = New System.Drawing.Point(245, 239)
        Me.Group_specific_tag.Name = "Group_specific_tag"
        Me.Group_specific_tag.Size = New System.Drawing.Size(354, 219)
        Me.Group_specific_tag.TabIndex = 24
        Me.Group_specific_tag.TabStop = False
        Me.Group_specific_tag.Text = "實體專用屬性 ( 由系統自動切換 )"
        '
        'TabControl_specific_tag
        '
        Me.TabControl_specific_tag.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl_specific_tag.Controls.Add(Me.TabSpecificTag_00_NoSpecial)
        Me.TabControl_specific_tag.Controls.Add(Me.TabSpecificTag_01_zombie)
        Me.TabControl_specific_tag.Controls.Add(Me.TabSpecificTag_02_zombie_villager)
        Me.TabControl_specific_tag.Controls.Add(Me.TabSpecificTag_03_husk)
        Me.TabControl_specific_tag.Controls.Add(Me.TabSpecificTag_04_creeper)
        Me.TabControl_specific_tag.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl_specific_tag.Location = New System.Drawing.Point(3, 18)
        Me.TabControl_specific_tag.Name = "TabControl_specific_tag"
        Me.TabControl_specific_tag.SelectedIndex = 0
        Me.TabControl_specific_tag.Size = New System.Drawing.Size(348, 198)
        Me.TabControl_specific_tag.TabIndex = 2
        Me.TabControl_specific_tag.TabStop = False
        '
        'TabSpecificTag_00_NoSpecial
        '
        Me.TabSpecificTag_00_NoSpecial.Controls.Add(Me.Label_noSpecial)
        Me.TabSpecificTag_00_NoSpecial.Location = New System.Drawing.Point(4, 25)
        Me.TabSpecificTag_00_NoSpecial.Name = "TabSpecificTag_00_NoSpecial"
        Me.TabSpecificTag_00_NoSpecial.Padding = New System.Windows.Forms.Padding(3)
        Me.TabSpecificTag_00_NoSpecial.Size = New System.Drawing.Size(340, 169)
        Me.TabSpecificTag_00_NoSpecial.TabIndex = 0
        Me.TabSpecificTag_00_NoSpecial.Text = "無專用屬性"
        Me.TabSpecificTag_00_NoSpecial.UseVisualStyleBackColor = True
        '
        'Label_noSpecial
        '
        Me.Label_noSpecial.AutoSize = True
        Me.Label_noSpecial.Location = New System.Drawing.Point(125, 75)
        Me.Label_noSpecial.Name = "Label_noSpecial"
        Me.Label_noSpecial.Size = New System.Drawing.Size(85, 12)
        Me.Label_noSpecial.TabIndex = 1
        Me.Label_noSpecial.Text = "(沒有專用設定)"
        '
        'TabSpecificTag_01_zombie
        '
        Me.TabSpecificTag_01_zombie.Controls.Add(Me.CheckBox_zombie_CanBreakDoors)
        Me.TabSpecificTag_01_zombie.Controls.Add(Me.CheckBox_zombie_isBaby)
        Me.TabSpecificTag_01_zombie.Controls.Add(Me.PictureBox_zombie)
        Me.TabSpecificTag_01_zombie.Location = New System.Drawing.Point(4, 25)
        Me.TabSpecificTag_01_zombie.Name = "TabSpecificTag_01_zombie"
        Me.TabSpecificTag_01_zombie.Padding = New System.Windows.Forms.Padding(3)
        Me.TabSpecificTag_01_zombie.Size = New System.Drawing.Size(340, 169)
        Me.TabSpecificTag_01_zombie.TabIndex = 1
        Me.TabSpecificTag_01_zombie.Text = "殭屍"
        Me.TabSpecificTag_01_zombie.UseVisualStyleBackColor = True
        '
        'TabSpecificTag_02_zombie_villager
        '
        Me.TabSpecificTag_02_zombie_villager.Controls.Add(Me.ComboBox_zombievillager_Profession)
        Me.TabSpecificTag_02_zombie_villager.Controls.Add(Me.CheckBox_zombievillager_Profession)
        Me.TabSpecificTag_02_zombie_villager.Controls.Add(Me.CheckBox_zombievillager_CanBreakDoors)
        Me.TabSpecificTag_02_zombie_villager.Controls.Add(Me.CheckBox_zombievillager_IsBaby)
        Me.TabSpecificTag_02_zombie_villager.Controls.Add(Me.PictureBox_zombievillager)
        Me.TabSpecificTag_02_zombie_villager.Location = New System.Drawing.Point(4, 25)
        Me.TabSpecificTag_02_zombie_villager.Name = "TabSpecificTag_02_zombie_villager"
        Me.TabSpecificTag_02_zombie_villager.Padding = New System.Windows.Forms.Padding(3)
        Me.TabSpecificTag_02_zombie_villager.Size = New System.Drawing.Size(340, 169)
        Me.TabSpecificTag_02_zombie_villager.TabIndex = 2
        Me.TabSpecificTag_02_zombie_villager.Text = "村民殭屍"
        Me.TabSpecificTag_02_zombie_villager.UseVisualStyleBackColor = True
        '
        'TabSpecificTag_03_husk
        '
        Me.TabSpecificTag_03_husk.Controls.Add(Me.CheckBox_husk_CanBreakDoors)
        Me.TabSpecificTag_03_husk.Controls.Add(Me.CheckBox_husk_IsBaby)
        Me.TabSpecificTag_03_husk.Controls.Add(Me.PictureBox_husk)
        Me.TabSpecificTag_03_husk.Location = New System.Drawing.Point(4, 25)
        Me.TabSpecificTag_03_husk.Name = "TabSpecificTag_03_husk"
        Me.TabSpecificTag_03_husk.Padding = New System.Windows.Forms.Padding(3)
        Me.TabSpecificTag_03_husk.Size = New System.Drawing.Size(340, 169)
        Me.TabSpecificTag_03_husk.TabIndex = 3
        Me.TabSpecificTag_03_husk.Text = "屍殼"
        Me.TabSpecificTag_03_husk.UseVisualStyleBackColor = True
        '
        'CheckBox_CustomNameVisible
        '
        Me.CheckBox_CustomNameVisible.AutoSize = True
        Me.CheckBox_CustomNameVisible.Location = New System.Drawing.Point(17, 89)
        Me.CheckBox_CustomNameVisible.Name = "CheckBox_CustomNameVisible"
        Me.CheckBox_CustomNameVisible.Size = New System.Drawing.Size(164, 28)
        Me.CheckBox_CustomNameVisible.TabIndex = 25
        Me.CheckBox_CustomNameVisible.Text = "永遠顯示名條" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(不用靠近就可以看到名字)"
        Me.CheckBox_CustomNameVisible.UseVisualStyleBackColor = True
        '
        'CheckBox_zombie_isBaby
        '
        Me.CheckBox_zombie_isBaby.AutoSize = True
        Me.CheckBox_zombie_isBaby.Location = New System.Drawing.Point(36, 34)
        Me.CheckBox_zombie_isBaby.Name = "CheckBox_zombie_isBaby"
        Me.CheckBox_zombie_isBaby.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox_zombie_isBaby.TabIndex = 0
        Me.CheckBox_zombie_isBaby.Text = "小殭屍型態"
        Me.CheckBox_zombie_isBaby.UseVisualStyleBackColor = True
        '
        'CheckBox_zombie_CanBreakDoors
        '
        Me.CheckBox_zombie_CanBreakDoors.AutoSize = True
        Me.CheckBox_zombie_CanBreakDoors.Location = New System.Drawing.Point(36, 64)
        Me.CheckBox_zombie_CanBreakDoors.Name = "CheckBox_zombie_CanBreakDoors"
        Me.CheckBox_zombie_CanBreakDoors.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox_zombie_CanBreakDoors.TabIndex = 1
        Me.CheckBox_zombie_CanBreakDoors.Text = "可以破壞門"
        Me.CheckBox_zombie_CanBreakDoors.UseVisualStyleBackColor = True
        '
        'PictureBox_zombie
        '
        Me.PictureBox_zombie.Image = CType(resources.GetObject("PictureBox_zombie.Image"), System.Drawing.Image)
        Me.PictureBox_zombie.Location = New System.Drawing.Point(126, 6)
        Me.PictureBox_zombie.Name = "PictureBox_zombie"
        Me.PictureBox_zombie.Size = New System.Drawing.Size(208, 158)
        Me.PictureBox_zombie.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox_zombie.TabIndex = 2
        Me.PictureBox_zombie.TabStop = False
        '
        'CheckBox_zombievillager_CanBreakDoors
        '
        Me.CheckBox_zombievillager_CanBreakDoors.AutoSize = True
        Me.CheckBox_zombievillager_CanBreakDoors.Location = New System.Drawing.Point(36, 64)
        Me.CheckBox_zombievillager_CanBreakDoors.Name = "CheckBox_zombievillager_CanBreakDoors"
        Me.CheckBox_zombievillager_CanBreakDoors.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox_zombievillager_CanBreakDoors.TabIndex = 4
        Me.CheckBox_zombievillager_CanBreakDoors.Text = "可以破壞門"
        Me.CheckBox_zombievillager_CanBreakDoors.UseVisualStyleBackColor = True
        '
        'CheckBox_zombievillager_IsBaby
        '
        Me.CheckBox_zombievillager_IsBaby.AutoSize = True
        Me.CheckBox_zombievillager_IsBaby.Location = New System.Drawing.Point(36, 34)
        Me.CheckBox_zombievillager_IsBaby.Name = "CheckBox_zombievillager_IsBaby"
        Me.CheckBox_zombievillager_IsBaby.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox_zombievillager_IsBaby.TabIndex = 3
        Me.CheckBox_zombievillager_IsBaby.Text = "小殭屍型態"
        Me.CheckBox_zombievillager_IsBaby.UseVisualStyleBackColor = True
        '
        'PictureBox_zombievillager
        '
        Me.PictureBox_zombievillager.Image = CType(resources.GetObject("PictureBox_zombievillager.Image"), System.Drawing.Image)
        Me.PictureBox_zombievillager.Location = New System.Drawing.Point(126, 6)
        Me.PictureBox_zombievillager.Name = "PictureBox_zombievillager"
        Me.PictureBox_zombievillager.Size = New System.Drawing.Size(208, 158)
        Me.PictureBox_zombievillager.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox_zombievillager.TabIndex = 5
        Me.PictureBox_zombievillager.TabStop = False
        '
        'CheckBox_husk_CanBreakDoors
        '
        Me.CheckBox_husk_CanBreakDoors.AutoSize = True
        Me.CheckBox_husk_CanBreakDoors.Location = New System.Drawing.Point(36, 64)
        Me.CheckBox_husk_CanBreakDoors.Name = "CheckBox_husk_CanBreakDoors"
        Me.CheckBox_husk_CanBreakDoors.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox_husk_CanBreakDoors.TabIndex = 7
        Me.CheckBox_husk_CanBreakDoors.Text = "可以破壞門"
        Me.CheckBox_husk_CanBreakDoors.UseVisualStyleBackColor = True
        '
        'CheckBox_husk_IsBaby
        '
        Me.CheckBox_husk_IsBaby.AutoSize = True
        Me.CheckBox_husk_IsBaby.Location = New System.Drawing.Point(36, 34)
        Me.CheckBox_husk_IsBaby.Name = "CheckBox_husk_IsBaby"
        Me.CheckBox_husk_IsBaby.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox_husk_IsBaby.TabIndex = 6
        Me.CheckBox_husk_IsBaby.Text = "小屍殼型態"
        Me.CheckBox_husk_IsBaby.UseVisualStyleBackColor = True
        '
        'PictureBox_husk
        '
        Me.PictureBox_husk.Image = CType(resources.GetObject("PictureBox_husk.Image"), System.Drawing.Image)
        Me.PictureBox_husk.Location = New System.Drawing.Point(126, 6)
        Me.PictureBox_husk.Name = "PictureBox_husk"
        Me.PictureBox_husk.Size = New System.Drawing.Size(208, 158)
        Me.PictureBox_husk.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox_husk.TabIndex = 8
        Me.PictureBox_husk.TabStop = False
        '
        'CheckBox_zombievillager_Profession
        '
        Me.CheckBox_zombievillager_Profession.AutoSize = True
        Me.CheckBox_zombievillager_Profession.Location = New System.Drawing.Point(36, 93)
        Me.CheckBox_zombievillager_Profession.Name = "CheckBox_zombievillager_Profession"
        Me.CheckBox_zombievillager_Profession.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_zombievillager_Profession.TabIndex = 6
        Me.CheckBox_zombievillager_Profession.Text = "衣服顏色"
        Me.CheckBox_zombievillager_Profession.UseVisualStyleBackColor = True
        '
        'ComboBox_zombievillager_Profession
        '
        Me.ComboBox_zombievillager_Profession.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_zombievillager_Profession.FormattingEnabled = True
        Me.ComboBox_zombievillager_Profession.Items.AddRange(New Object() {"棕色長袍 (農民)", "白色長袍 (圖書管理員)", "紫色長袍 (牧師)", "黑色圍裙 (鐵匠)", "白色圍裙 (屠夫)", "綠色長袍 (傻子)"})
        Me.ComboBox_zombievillager_Profession.Location = New System.Drawing.Point(36, 115)
        Me.ComboBox_zombievillager_Profession.Name = "ComboBox_zombievillager_Profession"
        Me.ComboBox_zombievillager_Profession.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox_zombievillager_Profession.TabIndex = 7
        '
        'TabSpecificTag_04_creeper
        '
        Me.TabSpecificTag_04_creeper.Controls.Add(Me.CheckBox_creeper_ignited)
        Me.TabSpecificTag_04_creeper.Controls.Add(Me.Button_creeper_Fuse)
        Me.TabSpecificTag_04_creeper.Controls.Add(Me.NumericUpDown_creeper_Fuse)
        Me.TabSpecificTag_04_creeper.Controls.Add(Me.CheckBox_creeper_Fuse)
        Me.TabSpecificTag_04_creeper.Controls.Add(Me.Button_creeper_ExplosionRadius)
        Me.TabSpecificTag_04_creeper.Controls.Add(Me.NumericUpDown_creeper_ExplosionRadius)
        Me.TabSpecificTag_04_creeper.Controls.Add(Me.CheckBox_creeper_ExplosionRadius)
        Me.TabSpecificTag_04_creeper.Controls.Add(Me.CheckBox_creeper_powered)
        Me.TabSpecificTag_04_creeper.Controls.Add(Me.PictureBox1)
        Me.TabSpecificTag_04_creeper.Location = New System.Drawing.Point(4, 25)
        Me.TabSpecificTag_04_creeper.Name = "TabSpecificTag_04_creeper"
        Me.TabSpecificTag_04_creeper.Padding = New System.Windows.Forms.Padding(3)
        Me.TabSpecificTag_04_creeper.Size = New System.Drawing.Size(340, 169)
        Me.TabSpecificTag_04_creeper.TabIndex = 4
        Me.TabSpecificTag_04_creeper.Text = "苦力怕"
        Me.TabSpecificTag_04_creeper.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(234, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 158)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        'CheckBox_creeper_powered
        '
        Me.CheckBox_creeper_powered.AutoSize = True
        Me.CheckBox_creeper_powered.Location = New System.Drawing.Point(17, 21)
        Me.CheckBox_creeper_powered.Name = "CheckBox_creeper_powered"
        Me.CheckBox_creeper_powered.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox_creeper_powered.TabIndex = 10
        Me.CheckBox_creeper_powered.Text = "高壓苦力怕"
        Me.CheckBox_creeper_powered.UseVisualStyleBackColor = True
        '
        'CheckBox_creeper_ExplosionRadius
        '
        Me.CheckBox_creeper_ExplosionRadius.AutoSize = True
        Me.CheckBox_creeper_ExplosionRadius.Location = New System.Drawing.Point(17, 50)
        Me.CheckBox_creeper_ExplosionRadius.Name = "CheckBox_creeper_ExplosionRadius"
        Me.CheckBox_creeper_ExplosionRadius.Size = New System.Drawing.Size(96, 28)
        Me.CheckBox_creeper_ExplosionRadius.TabIndex = 10
        Me.CheckBox_creeper_ExplosionRadius.Text = "自訂爆炸半徑" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(單位：格)"
        Me.CheckBox_creeper_ExplosionRadius.UseVisualStyleBackColor = True
        '
        'NumericUpDown_creeper_ExplosionRadius
        '
        Me.NumericUpDown_creeper_ExplosionRadius.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NumericUpDown_creeper_ExplosionRadius.Location = New System.Drawing.Point(120, 50)
        Me.NumericUpDown_creeper_ExplosionRadius.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_creeper_ExplosionRadius.Name = "NumericUpDown_creeper_ExplosionRadius"
        Me.NumericUpDown_creeper_ExplosionRadius.Size = New System.Drawing.Size(60, 27)
        Me.NumericUpDown_creeper_ExplosionRadius.TabIndex = 11
        Me.NumericUpDown_creeper_ExplosionRadius.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown_creeper_ExplosionRadius.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Button_creeper_ExplosionRadius
        '
        Me.Button_creeper_ExplosionRadius.Location = New System.Drawing.Point(186, 50)
        Me.Button_creeper_ExplosionRadius.Name = "Button_creeper_ExplosionRadius"
        Me.Button_creeper_ExplosionRadius.Size = New System.Drawing.Size(42, 27)
        Me.Button_creeper_ExplosionRadius.TabIndex = 12
        Me.Button_creeper_ExplosionRadius.Text = "預設"
        Me.Button_creeper_ExplosionRadius.UseVisualStyleBackColor = True
        '
        'Button_creeper_Fuse
        '
        Me.Button_creeper_Fuse.Location = New System.Drawing.Point(186, 91)
        Me.Button_creeper_Fuse.Name = "Button_creeper_Fuse"
        Me.Button_creeper_Fuse.Size = New System.Drawing.Size(42, 27)
        Me.Button_creeper_Fuse.TabIndex = 15
        Me.Button_creeper_Fuse.Text = "預設"
        Me.Button_creeper_Fuse.UseVisualStyleBackColor = True
        '
        'NumericUpDown_creeper_Fuse
        '
        Me.NumericUpDown_creeper_Fuse.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NumericUpDown_creeper_Fuse.Location = New System.Drawing.Point(120, 91)
        Me.NumericUpDown_creeper_Fuse.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_creeper_Fuse.Name = "NumericUpDown_creeper_Fuse"
        Me.NumericUpDown_creeper_Fuse.Size = New System.Drawing.Size(60, 27)
        Me.NumericUpDown_creeper_Fuse.TabIndex = 14
        Me.NumericUpDown_creeper_Fuse.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown_creeper_Fuse.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'CheckBox_creeper_Fuse
        '
        Me.CheckBox_creeper_Fuse.AutoSize = True
        Me.CheckBox_creeper_Fuse.Location = New System.Drawing.Point(17, 91)
        Me.CheckBox_creeper_Fuse.Name = "CheckBox_creeper_Fuse"
        Me.CheckBox_creeper_Fuse.Size = New System.Drawing.Size(101, 28)
        Me.CheckBox_creeper_Fuse.TabIndex = 13
        Me.CheckBox_creeper_Fuse.Text = "自訂引爆時間" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(單位：1/20秒)"
        Me.CheckBox_creeper_Fuse.UseVisualStyleBackColor = True
        '
        'CheckBox_creeper_ignited
        '
        Me.CheckBox_creeper_ignited.AutoSize = True
        Me.CheckBox_creeper_ignited.Location = New System.Drawing.Point(17, 133)
        Me.CheckBox_creeper_ignited.Name = "CheckBox_creeper_ignited"
        Me.CheckBox_creeper_ignited.Size = New System.Drawing.Size(120, 16)
        Me.CheckBox_creeper_ignited.TabIndex = 16
        Me.CheckBox_creeper_ignited.Text = "一召喚就準備引爆"
        Me.CheckBox_creeper_ignited.UseVisualStyleBackColor = True
        '
        'Form_CustomEntity
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(611, 519)
        Me.Controls.Add(Me.Group_specific_tag)
        Me.Controls.Add(Me.Group_nbt)
        Me.Controls.Add(Me.Button_Copy)
        Me.Controls.Add(Me.Button_Output)
        Me.Controls.Add(Me.Button_Clear)
        Me.Controls.Add(Me.Text_OutPut)
        Me.Controls.Add(Me.Group_entityType)
        Me.Controls.Add(Me.Group_commandType)
        Me.Controls.Add(Me.Group_Version)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form_CustomEntity"
        Me.Text = "RWMCCG - 自定義實體指令"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Group_Version.ResumeLayout(False)
        Me.Group_commandType.ResumeLayout(False)
        Me.TabControl_commandType.ResumeLayout(False)
        Me.TabPage_ct_summon.ResumeLayout(False)
        Me.Group_ct_summon_1.ResumeLayout(False)
        Me.Group_ct_summon_1.PerformLayout()
        Me.Group_entityType.ResumeLayout(False)
        Me.Group_nbt.ResumeLayout(False)
        Me.Group_nbt.PerformLayout()
        CType(Me.PictureBox_HP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_HP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Group_specific_tag.ResumeLayout(False)
        Me.TabControl_specific_tag.ResumeLayout(False)
        Me.TabSpecificTag_00_NoSpecial.ResumeLayout(False)
        Me.TabSpecificTag_00_NoSpecial.PerformLayout()
        Me.TabSpecificTag_01_zombie.ResumeLayout(False)
        Me.TabSpecificTag_01_zombie.PerformLayout()
        Me.TabSpecificTag_02_zombie_villager.ResumeLayout(False)
        Me.TabSpecificTag_02_zombie_villager.PerformLayout()
        Me.TabSpecificTag_03_husk.ResumeLayout(False)
        Me.TabSpecificTag_03_husk.PerformLayout()
        CType(Me.PictureBox_zombie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_zombievillager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_husk, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabSpecificTag_04_creeper.ResumeLayout(False)
        Me.TabSpecificTag_04_creeper.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_creeper_ExplosionRadius, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_creeper_Fuse, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents ComboBox_Version As System.Windows.Forms.ComboBox
    Friend WithEvents Group_commandType As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox_commandType As System.Windows.Forms.ComboBox
    Friend WithEvents TabControl_commandType As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_ct_summon As System.Windows.Forms.TabPage
    Friend WithEvents Group_ct_summon_1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button_summon_Position As System.Windows.Forms.Button
    Friend WithEvents TextBox_summon_X As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_summon_Z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_summon_Y As System.Windows.Forms.TextBox
    Friend WithEvents Combo_entity_category As System.Windows.Forms.ComboBox
    Friend WithEvents Group_entityType As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox_entity As System.Windows.Forms.ListBox
    Friend WithEvents Button_Copy As System.Windows.Forms.Button
    Friend WithEvents Button_Output As System.Windows.Forms.Button
    Friend WithEvents Button_Clear As System.Windows.Forms.Button
    Friend WithEvents Text_OutPut As System.Windows.Forms.TextBox
    Friend WithEvents Group_nbt As System.Windows.Forms.GroupBox
    Friend WithEvents Group_specific_tag As System.Windows.Forms.GroupBox
    Friend WithEvents Label_noSpecial As System.Windows.Forms.Label
    Friend WithEvents TabControl_specific_tag As System.Windows.Forms.TabControl
    Friend WithEvents TabSpecificTag_00_NoSpecial As System.Windows.Forms.TabPage
    Friend WithEvents TabSpecificTag_01_zombie As System.Windows.Forms.TabPage
    Friend WithEvents TabSpecificTag_02_zombie_villager As System.Windows.Forms.TabPage
    Friend WithEvents TabSpecificTag_03_husk As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox_HP As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown_HP As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox_HP As System.Windows.Forms.PictureBox
    Friend WithEvents Label_HP As System.Windows.Forms.Label
    Friend WithEvents CheckBox_CustomName As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_CustomName As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_CustomNameVisible As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_zombie_isBaby As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_zombie_CanBreakDoors As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox_zombie As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox_zombievillager_CanBreakDoors As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_zombievillager_IsBaby As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox_zombievillager As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox_husk_CanBreakDoors As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_husk_IsBaby As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox_husk As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox_zombievillager_Profession As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox_zombievillager_Profession As System.Windows.Forms.ComboBox
    Friend WithEvents TabSpecificTag_04_creeper As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox_creeper_ExplosionRadius As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_creeper_powered As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown_creeper_ExplosionRadius As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button_creeper_ExplosionRadius As System.Windows.Forms.Button
    Friend WithEvents Button_creeper_Fuse As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown_creeper_Fuse As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox_creeper_Fuse As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_creeper_ignited As System.Windows.Forms.CheckBox
End Class
