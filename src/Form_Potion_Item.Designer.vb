<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Potion_Item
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Potion_Item))
        Dim ListViewGroup1 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("藥水種類", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("普通藥水", 0)
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("飛濺藥水", 1)
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("滯留藥水", 2)
        Dim ListViewItem4 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("藥水箭", 3)
        Dim ListViewGroup2 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("藥水顏色外觀", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewItem5 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("粉紅色　(回復藥水)", 0)
        Dim ListViewItem6 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("天藍色　(迅捷藥水)", 1)
        Dim ListViewItem7 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("綠色　　(劇毒藥水)", 2)
        Dim ListViewItem8 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("深紅色　(力量藥水)", 3)
        Dim ListViewItem9 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("琥珀色　(抗火藥水)", 4)
        Dim ListViewItem10 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("中藍色　(夜視藥水)", 5)
        Dim ListViewItem11 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("灰色　　(虛弱藥水)", 6)
        Dim ListViewItem12 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("灰藍色　(緩速藥水)", 7)
        Dim ListViewItem13 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("藍色　　(水下呼吸藥水)", 8)
        Dim ListViewItem14 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("淺灰色　(隱身藥水)", 9)
        Dim ListViewItem15 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("鮮紅色　(治療藥水)", 10)
        Dim ListViewItem16 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("亮綠色　(跳躍藥水)", 11)
        Dim ListViewItem17 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("栗子色　(傷害藥水)", 12)
        Dim ListViewItem18 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("移動加速", 1)
        Dim ListViewItem19 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("移動減速", 2)
        Dim ListViewItem20 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("挖掘加速", 3)
        Dim ListViewItem21 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("挖掘減速", 4)
        Dim ListViewItem22 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("強力", 5)
        Dim ListViewItem23 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("立即治療", 6)
        Dim ListViewItem24 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("立即傷害", 7)
        Dim ListViewItem25 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("跳躍提升", 8)
        Dim ListViewItem26 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("噁心", 9)
        Dim ListViewItem27 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("回復", 10)
        Dim ListViewItem28 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("抗性", 11)
        Dim ListViewItem29 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("抗火性", 12)
        Dim ListViewItem30 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("水中呼吸", 13)
        Dim ListViewItem31 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("隱身", 14)
        Dim ListViewItem32 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("失明", 15)
        Dim ListViewItem33 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("夜視", 16)
        Dim ListViewItem34 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("飢餓", 17)
        Dim ListViewItem35 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("虛弱", 18)
        Dim ListViewItem36 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("中毒", 19)
        Dim ListViewItem37 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("凋零", 20)
        Dim ListViewItem38 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("生命值提升", 21)
        Dim ListViewItem39 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("吸收", 22)
        Dim ListViewItem40 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("飽食", 23)
        Dim ListViewItem41 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("發光", 24)
        Dim ListViewItem42 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("飄浮", 25)
        Dim ListViewItem43 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("幸運", 26)
        Dim ListViewItem44 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("霉運", 27)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.BottomMessage = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.目錄MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.複製指令ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.呼叫主選單ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.關閉此視窗ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.結束整個程式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox_image = New System.Windows.Forms.PictureBox()
        Me.GroupBox_MinecraftVersion = New System.Windows.Forms.GroupBox()
        Me.ListBox_version = New System.Windows.Forms.ListBox()
        Me.TabControl_potionType = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ColorReview = New System.Windows.Forms.Label()
        Me.Button_color = New System.Windows.Forms.Button()
        Me.Check_color = New System.Windows.Forms.CheckBox()
        Me.Label_potion_19 = New System.Windows.Forms.Label()
        Me.ImageList_19 = New System.Windows.Forms.ImageList(Me.components)
        Me.ListView_19 = New System.Windows.Forms.ListView()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.CheckBox_18splash = New System.Windows.Forms.CheckBox()
        Me.Label_potion_18 = New System.Windows.Forms.Label()
        Me.ImageList_18 = New System.Windows.Forms.ImageList(Me.components)
        Me.ListView_18 = New System.Windows.Forms.ListView()
        Me.ListBox_effect_list = New System.Windows.Forms.ListBox()
        Me.ContextMenuStrip_effect_list = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.加入效果ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.刪除效果ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.清空全部ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox_effect_kind = New System.Windows.Forms.GroupBox()
        Me.TabControl_effect = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label_Selected = New System.Windows.Forms.Label()
        Me.ImageList_effect = New System.Windows.Forms.ImageList(Me.components)
        Me.ListView_effect = New System.Windows.Forms.ListView()
        Me.Label_Hint = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button_Lv255 = New System.Windows.Forms.Button()
        Me.Button_Lv0 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.UpDown_Level = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button_Forever = New System.Windows.Forms.Button()
        Me.Button_0time = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.UpDown_Seconds = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox_effect_list = New System.Windows.Forms.GroupBox()
        Me.Label_effect_list_rightclick_hint = New System.Windows.Forms.Label()
        Me.Button_ClearAll = New System.Windows.Forms.Button()
        Me.Button_delete = New System.Windows.Forms.Button()
        Me.Button_add = New System.Windows.Forms.Button()
        Me.Label_effect_list_hint = New System.Windows.Forms.Label()
        Me.GroupBox_itemSettings = New System.Windows.Forms.GroupBox()
        Me.Button_iteminfo_biggerwindow = New System.Windows.Forms.Button()
        Me.Button_target = New System.Windows.Forms.Button()
        Me.TextBox_player = New System.Windows.Forms.TextBox()
        Me.TextBox_iteminfo = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox_itemname = New System.Windows.Forms.TextBox()
        Me.UpDown_items = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label_add_effect_hint = New System.Windows.Forms.Label()
        Me.Button_ResetData = New System.Windows.Forms.Button()
        Me.Button_Copy = New System.Windows.Forms.Button()
        Me.Button_Output = New System.Windows.Forms.Button()
        Me.Text_Output = New System.Windows.Forms.TextBox()
        Me.ColorDialog_Potion = New System.Windows.Forms.ColorDialog()
        Me.GroupBox_output = New System.Windows.Forms.GroupBox()
        Me.Button_Export = New System.Windows.Forms.Button()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox_image, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_MinecraftVersion.SuspendLayout()
        Me.TabControl_potionType.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.ContextMenuStrip_effect_list.SuspendLayout()
        Me.GroupBox_effect_kind.SuspendLayout()
        Me.TabControl_effect.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.UpDown_Level, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.UpDown_Seconds, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_effect_list.SuspendLayout()
        Me.GroupBox_itemSettings.SuspendLayout()
        CType(Me.UpDown_items, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_output.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BottomMessage})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 577)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(812, 22)
        Me.StatusStrip1.TabIndex = 9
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
        Me.MenuStrip1.Size = New System.Drawing.Size(812, 24)
        Me.MenuStrip1.TabIndex = 10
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
        'PictureBox_image
        '
        Me.PictureBox_image.Image = CType(resources.GetObject("PictureBox_image.Image"), System.Drawing.Image)
        Me.PictureBox_image.Location = New System.Drawing.Point(268, 47)
        Me.PictureBox_image.Name = "PictureBox_image"
        Me.PictureBox_image.Size = New System.Drawing.Size(18, 26)
        Me.PictureBox_image.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_image.TabIndex = 11
        Me.PictureBox_image.TabStop = False
        '
        'GroupBox_MinecraftVersion
        '
        Me.GroupBox_MinecraftVersion.Controls.Add(Me.ListBox_version)
        Me.GroupBox_MinecraftVersion.Controls.Add(Me.PictureBox_image)
        Me.GroupBox_MinecraftVersion.Location = New System.Drawing.Point(12, 39)
        Me.GroupBox_MinecraftVersion.Name = "GroupBox_MinecraftVersion"
        Me.GroupBox_MinecraftVersion.Size = New System.Drawing.Size(296, 85)
        Me.GroupBox_MinecraftVersion.TabIndex = 12
        Me.GroupBox_MinecraftVersion.TabStop = False
        Me.GroupBox_MinecraftVersion.Text = "選擇 Minecraft 版本"
        '
        'ListBox_version
        '
        Me.ListBox_version.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ListBox_version.FormattingEnabled = True
        Me.ListBox_version.ItemHeight = 16
        Me.ListBox_version.Items.AddRange(New Object() {"Minecraft 1.11", "Minecraft 1.9 與 1.10", "Minecraft 1.8 以下(含)"})
        Me.ListBox_version.Location = New System.Drawing.Point(12, 21)
        Me.ListBox_version.Name = "ListBox_version"
        Me.ListBox_version.Size = New System.Drawing.Size(248, 52)
        Me.ListBox_version.TabIndex = 13
        '
        'TabControl_potionType
        '
        Me.TabControl_potionType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TabControl_potionType.Controls.Add(Me.TabPage1)
        Me.TabControl_potionType.Controls.Add(Me.TabPage2)
        Me.TabControl_potionType.Location = New System.Drawing.Point(12, 130)
        Me.TabControl_potionType.Name = "TabControl_potionType"
        Me.TabControl_potionType.SelectedIndex = 0
        Me.TabControl_potionType.Size = New System.Drawing.Size(296, 226)
        Me.TabControl_potionType.TabIndex = 13
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ColorReview)
        Me.TabPage1.Controls.Add(Me.Button_color)
        Me.TabPage1.Controls.Add(Me.Check_color)
        Me.TabPage1.Controls.Add(Me.Label_potion_19)
        Me.TabPage1.Controls.Add(Me.ListView_19)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(288, 200)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "1.9 以上 專用屬性"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'ColorReview
        '
        Me.ColorReview.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ColorReview.BackColor = System.Drawing.Color.Black
        Me.ColorReview.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ColorReview.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ColorReview.ForeColor = System.Drawing.Color.White
        Me.ColorReview.Location = New System.Drawing.Point(8, 167)
        Me.ColorReview.Name = "ColorReview"
        Me.ColorReview.Size = New System.Drawing.Size(112, 22)
        Me.ColorReview.TabIndex = 10
        Me.ColorReview.Text = "顏色預覽"
        Me.ColorReview.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_color
        '
        Me.Button_color.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button_color.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_color.Location = New System.Drawing.Point(129, 167)
        Me.Button_color.Name = "Button_color"
        Me.Button_color.Size = New System.Drawing.Size(149, 23)
        Me.Button_color.TabIndex = 4
        Me.Button_color.Text = "選擇藥水顏色"
        Me.Button_color.UseVisualStyleBackColor = False
        '
        'Check_color
        '
        Me.Check_color.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Check_color.AutoSize = True
        Me.Check_color.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Check_color.Location = New System.Drawing.Point(12, 146)
        Me.Check_color.Name = "Check_color"
        Me.Check_color.Size = New System.Drawing.Size(245, 20)
        Me.Check_color.TabIndex = 3
        Me.Check_color.Text = "使用自定義藥水顏色 (1.11適用)"
        Me.Check_color.UseVisualStyleBackColor = True
        '
        'Label_potion_19
        '
        Me.Label_potion_19.AutoSize = True
        Me.Label_potion_19.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_potion_19.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_potion_19.ImageIndex = 0
        Me.Label_potion_19.ImageList = Me.ImageList_19
        Me.Label_potion_19.Location = New System.Drawing.Point(9, 12)
        Me.Label_potion_19.Name = "Label_potion_19"
        Me.Label_potion_19.Size = New System.Drawing.Size(184, 16)
        Me.Label_potion_19.TabIndex = 2
        Me.Label_potion_19.Text = "目前選擇：普通藥水        "
        '
        'ImageList_19
        '
        Me.ImageList_19.ImageStream = CType(resources.GetObject("ImageList_19.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList_19.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList_19.Images.SetKeyName(0, "1_9-0普通藥水.gif")
        Me.ImageList_19.Images.SetKeyName(1, "1_9-1飛濺藥水.gif")
        Me.ImageList_19.Images.SetKeyName(2, "1_9-2滯留藥水.gif")
        Me.ImageList_19.Images.SetKeyName(3, "0440-藥水箭.png")
        '
        'ListView_19
        '
        Me.ListView_19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListView_19.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        ListViewGroup1.Header = "藥水種類"
        ListViewGroup1.Name = "ListViewGroup1"
        Me.ListView_19.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup1})
        ListViewItem1.Group = ListViewGroup1
        ListViewItem2.Group = ListViewGroup1
        ListViewItem3.Group = ListViewGroup1
        ListViewItem4.Group = ListViewGroup1
        Me.ListView_19.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem2, ListViewItem3, ListViewItem4})
        Me.ListView_19.LargeImageList = Me.ImageList_19
        Me.ListView_19.Location = New System.Drawing.Point(11, 31)
        Me.ListView_19.Name = "ListView_19"
        Me.ListView_19.Size = New System.Drawing.Size(258, 112)
        Me.ListView_19.SmallImageList = Me.ImageList_19
        Me.ListView_19.TabIndex = 0
        Me.ListView_19.UseCompatibleStateImageBehavior = False
        Me.ListView_19.View = System.Windows.Forms.View.SmallIcon
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.CheckBox_18splash)
        Me.TabPage2.Controls.Add(Me.Label_potion_18)
        Me.TabPage2.Controls.Add(Me.ListView_18)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(288, 200)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "1.8 以下(含) 專用屬性"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'CheckBox_18splash
        '
        Me.CheckBox_18splash.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBox_18splash.AutoSize = True
        Me.CheckBox_18splash.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.CheckBox_18splash.Image = CType(resources.GetObject("CheckBox_18splash.Image"), System.Drawing.Image)
        Me.CheckBox_18splash.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CheckBox_18splash.Location = New System.Drawing.Point(8, 158)
        Me.CheckBox_18splash.Name = "CheckBox_18splash"
        Me.CheckBox_18splash.Size = New System.Drawing.Size(277, 32)
        Me.CheckBox_18splash.TabIndex = 5
        Me.CheckBox_18splash.Text = "       飛濺藥水 (勾選會變成左邊這種)"
        Me.CheckBox_18splash.UseVisualStyleBackColor = True
        '
        'Label_potion_18
        '
        Me.Label_potion_18.AutoSize = True
        Me.Label_potion_18.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_potion_18.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_potion_18.ImageIndex = 0
        Me.Label_potion_18.ImageList = Me.ImageList_18
        Me.Label_potion_18.Location = New System.Drawing.Point(8, 12)
        Me.Label_potion_18.Name = "Label_potion_18"
        Me.Label_potion_18.Size = New System.Drawing.Size(238, 16)
        Me.Label_potion_18.TabIndex = 4
        Me.Label_potion_18.Text = "目前選擇：粉紅色 (回復藥水)      "
        '
        'ImageList_18
        '
        Me.ImageList_18.ImageStream = CType(resources.GetObject("ImageList_18.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList_18.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList_18.Images.SetKeyName(0, "1_8-8193回復藥水.gif")
        Me.ImageList_18.Images.SetKeyName(1, "1_8-8194迅捷藥水.gif")
        Me.ImageList_18.Images.SetKeyName(2, "1_8-8196劇毒藥水.gif")
        Me.ImageList_18.Images.SetKeyName(3, "1_8-8201力量藥水.gif")
        Me.ImageList_18.Images.SetKeyName(4, "1_8-8227抗火藥水.gif")
        Me.ImageList_18.Images.SetKeyName(5, "1_8-8230夜視藥水.gif")
        Me.ImageList_18.Images.SetKeyName(6, "1_8-8232虛弱藥水.gif")
        Me.ImageList_18.Images.SetKeyName(7, "1_8-8234緩速藥水.gif")
        Me.ImageList_18.Images.SetKeyName(8, "1_8-8237水下呼吸藥水.gif")
        Me.ImageList_18.Images.SetKeyName(9, "1_8-8238隱身藥水.gif")
        Me.ImageList_18.Images.SetKeyName(10, "1_8-8261治療藥水.gif")
        Me.ImageList_18.Images.SetKeyName(11, "1_8-8267跳躍藥水.gif")
        Me.ImageList_18.Images.SetKeyName(12, "1_8-8268傷害藥水.gif")
        '
        'ListView_18
        '
        Me.ListView_18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListView_18.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        ListViewGroup2.Header = "藥水顏色外觀"
        ListViewGroup2.Name = "ListViewGroup1"
        Me.ListView_18.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup2})
        ListViewItem5.Group = ListViewGroup2
        ListViewItem6.Group = ListViewGroup2
        ListViewItem7.Group = ListViewGroup2
        ListViewItem8.Group = ListViewGroup2
        ListViewItem9.Group = ListViewGroup2
        ListViewItem10.Group = ListViewGroup2
        ListViewItem11.Group = ListViewGroup2
        ListViewItem12.Group = ListViewGroup2
        ListViewItem13.Group = ListViewGroup2
        ListViewItem14.Group = ListViewGroup2
        ListViewItem15.Group = ListViewGroup2
        ListViewItem16.Group = ListViewGroup2
        ListViewItem17.Group = ListViewGroup2
        Me.ListView_18.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem5, ListViewItem6, ListViewItem7, ListViewItem8, ListViewItem9, ListViewItem10, ListViewItem11, ListViewItem12, ListViewItem13, ListViewItem14, ListViewItem15, ListViewItem16, ListViewItem17})
        Me.ListView_18.LargeImageList = Me.ImageList_18
        Me.ListView_18.Location = New System.Drawing.Point(11, 31)
        Me.ListView_18.Name = "ListView_18"
        Me.ListView_18.Size = New System.Drawing.Size(267, 126)
        Me.ListView_18.SmallImageList = Me.ImageList_18
        Me.ListView_18.TabIndex = 3
        Me.ListView_18.UseCompatibleStateImageBehavior = False
        Me.ListView_18.View = System.Windows.Forms.View.SmallIcon
        '
        'ListBox_effect_list
        '
        Me.ListBox_effect_list.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox_effect_list.ContextMenuStrip = Me.ContextMenuStrip_effect_list
        Me.ListBox_effect_list.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ListBox_effect_list.FormattingEnabled = True
        Me.ListBox_effect_list.ItemHeight = 16
        Me.ListBox_effect_list.Location = New System.Drawing.Point(9, 46)
        Me.ListBox_effect_list.Name = "ListBox_effect_list"
        Me.ListBox_effect_list.Size = New System.Drawing.Size(349, 132)
        Me.ListBox_effect_list.TabIndex = 14
        '
        'ContextMenuStrip_effect_list
        '
        Me.ContextMenuStrip_effect_list.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.加入效果ToolStripMenuItem, Me.刪除效果ToolStripMenuItem, Me.ToolStripSeparator1, Me.清空全部ToolStripMenuItem})
        Me.ContextMenuStrip_effect_list.Name = "ContextMenuStrip_effect_list"
        Me.ContextMenuStrip_effect_list.Size = New System.Drawing.Size(123, 76)
        '
        '加入效果ToolStripMenuItem
        '
        Me.加入效果ToolStripMenuItem.Image = CType(resources.GetObject("加入效果ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.加入效果ToolStripMenuItem.Name = "加入效果ToolStripMenuItem"
        Me.加入效果ToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.加入效果ToolStripMenuItem.Text = "加入效果"
        '
        '刪除效果ToolStripMenuItem
        '
        Me.刪除效果ToolStripMenuItem.Image = CType(resources.GetObject("刪除效果ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.刪除效果ToolStripMenuItem.Name = "刪除效果ToolStripMenuItem"
        Me.刪除效果ToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.刪除效果ToolStripMenuItem.Text = "刪除效果"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(119, 6)
        '
        '清空全部ToolStripMenuItem
        '
        Me.清空全部ToolStripMenuItem.Image = CType(resources.GetObject("清空全部ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.清空全部ToolStripMenuItem.Name = "清空全部ToolStripMenuItem"
        Me.清空全部ToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.清空全部ToolStripMenuItem.Text = "清空全部"
        '
        'GroupBox_effect_kind
        '
        Me.GroupBox_effect_kind.Controls.Add(Me.TabControl_effect)
        Me.GroupBox_effect_kind.Location = New System.Drawing.Point(314, 139)
        Me.GroupBox_effect_kind.Name = "GroupBox_effect_kind"
        Me.GroupBox_effect_kind.Size = New System.Drawing.Size(342, 227)
        Me.GroupBox_effect_kind.TabIndex = 15
        Me.GroupBox_effect_kind.TabStop = False
        Me.GroupBox_effect_kind.Text = "選擇要添加的藥水效果"
        '
        'TabControl_effect
        '
        Me.TabControl_effect.Controls.Add(Me.TabPage3)
        Me.TabControl_effect.Controls.Add(Me.TabPage4)
        Me.TabControl_effect.Location = New System.Drawing.Point(9, 21)
        Me.TabControl_effect.Name = "TabControl_effect"
        Me.TabControl_effect.SelectedIndex = 0
        Me.TabControl_effect.Size = New System.Drawing.Size(327, 200)
        Me.TabControl_effect.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label_Selected)
        Me.TabPage3.Controls.Add(Me.ListView_effect)
        Me.TabPage3.Controls.Add(Me.Label_Hint)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(319, 174)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "藥水效果種類"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label_Selected
        '
        Me.Label_Selected.AutoSize = True
        Me.Label_Selected.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Selected.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Selected.ImageIndex = 1
        Me.Label_Selected.ImageList = Me.ImageList_effect
        Me.Label_Selected.Location = New System.Drawing.Point(20, 8)
        Me.Label_Selected.Name = "Label_Selected"
        Me.Label_Selected.Size = New System.Drawing.Size(265, 16)
        Me.Label_Selected.TabIndex = 14
        Me.Label_Selected.Text = "目前已經選擇：1 號 - 移動加速　      "
        '
        'ImageList_effect
        '
        Me.ImageList_effect.ImageStream = CType(resources.GetObject("ImageList_effect.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList_effect.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList_effect.Images.SetKeyName(0, "00牛奶.gif")
        Me.ImageList_effect.Images.SetKeyName(1, "01移動加速.gif")
        Me.ImageList_effect.Images.SetKeyName(2, "02移動減速.gif")
        Me.ImageList_effect.Images.SetKeyName(3, "03挖掘加速.gif")
        Me.ImageList_effect.Images.SetKeyName(4, "04挖掘減速.gif")
        Me.ImageList_effect.Images.SetKeyName(5, "05強力.gif")
        Me.ImageList_effect.Images.SetKeyName(6, "06立即治療(自繪).gif")
        Me.ImageList_effect.Images.SetKeyName(7, "07立即傷害(自繪).gif")
        Me.ImageList_effect.Images.SetKeyName(8, "08跳躍提升.gif")
        Me.ImageList_effect.Images.SetKeyName(9, "09噁心.gif")
        Me.ImageList_effect.Images.SetKeyName(10, "10回復.gif")
        Me.ImageList_effect.Images.SetKeyName(11, "11抗性.gif")
        Me.ImageList_effect.Images.SetKeyName(12, "12抗火性.gif")
        Me.ImageList_effect.Images.SetKeyName(13, "13水中呼吸.gif")
        Me.ImageList_effect.Images.SetKeyName(14, "14隱身.gif")
        Me.ImageList_effect.Images.SetKeyName(15, "15失明.gif")
        Me.ImageList_effect.Images.SetKeyName(16, "16夜視.gif")
        Me.ImageList_effect.Images.SetKeyName(17, "17飢餓.gif")
        Me.ImageList_effect.Images.SetKeyName(18, "18虛弱.gif")
        Me.ImageList_effect.Images.SetKeyName(19, "19中毒.gif")
        Me.ImageList_effect.Images.SetKeyName(20, "20凋零.gif")
        Me.ImageList_effect.Images.SetKeyName(21, "21生命值提升.gif")
        Me.ImageList_effect.Images.SetKeyName(22, "22吸收.gif")
        Me.ImageList_effect.Images.SetKeyName(23, "23飽食(自繪).gif")
        Me.ImageList_effect.Images.SetKeyName(24, "24發光.gif")
        Me.ImageList_effect.Images.SetKeyName(25, "25飄浮.gif")
        Me.ImageList_effect.Images.SetKeyName(26, "26幸運.gif")
        Me.ImageList_effect.Images.SetKeyName(27, "27霉運.gif")
        '
        'ListView_effect
        '
        Me.ListView_effect.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView_effect.AutoArrange = False
        Me.ListView_effect.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        ListViewItem18.StateImageIndex = 0
        ListViewItem19.StateImageIndex = 0
        ListViewItem20.StateImageIndex = 0
        ListViewItem21.StateImageIndex = 0
        ListViewItem22.StateImageIndex = 0
        ListViewItem23.StateImageIndex = 0
        ListViewItem24.StateImageIndex = 0
        ListViewItem25.StateImageIndex = 0
        ListViewItem26.StateImageIndex = 0
        ListViewItem27.StateImageIndex = 0
        ListViewItem28.StateImageIndex = 0
        ListViewItem29.StateImageIndex = 0
        ListViewItem30.StateImageIndex = 0
        ListViewItem31.StateImageIndex = 0
        ListViewItem32.StateImageIndex = 0
        ListViewItem33.StateImageIndex = 0
        ListViewItem34.StateImageIndex = 0
        ListViewItem35.StateImageIndex = 0
        ListViewItem36.StateImageIndex = 0
        ListViewItem37.StateImageIndex = 0
        ListViewItem38.StateImageIndex = 0
        ListViewItem39.StateImageIndex = 0
        ListViewItem40.StateImageIndex = 0
        ListViewItem41.StateImageIndex = 0
        ListViewItem42.StateImageIndex = 0
        ListViewItem43.StateImageIndex = 0
        ListViewItem44.StateImageIndex = 0
        Me.ListView_effect.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem18, ListViewItem19, ListViewItem20, ListViewItem21, ListViewItem22, ListViewItem23, ListViewItem24, ListViewItem25, ListViewItem26, ListViewItem27, ListViewItem28, ListViewItem29, ListViewItem30, ListViewItem31, ListViewItem32, ListViewItem33, ListViewItem34, ListViewItem35, ListViewItem36, ListViewItem37, ListViewItem38, ListViewItem39, ListViewItem40, ListViewItem41, ListViewItem42, ListViewItem43, ListViewItem44})
        Me.ListView_effect.LargeImageList = Me.ImageList_effect
        Me.ListView_effect.Location = New System.Drawing.Point(23, 27)
        Me.ListView_effect.MultiSelect = False
        Me.ListView_effect.Name = "ListView_effect"
        Me.ListView_effect.Size = New System.Drawing.Size(274, 121)
        Me.ListView_effect.TabIndex = 12
        Me.ListView_effect.TileSize = New System.Drawing.Size(50, 50)
        Me.ListView_effect.UseCompatibleStateImageBehavior = False
        '
        'Label_Hint
        '
        Me.Label_Hint.AutoSize = True
        Me.Label_Hint.ForeColor = System.Drawing.Color.Black
        Me.Label_Hint.Location = New System.Drawing.Point(21, 151)
        Me.Label_Hint.Name = "Label_Hint"
        Me.Label_Hint.Size = New System.Drawing.Size(278, 12)
        Me.Label_Hint.TabIndex = 13
        Me.Label_Hint.Text = "提示：藥水效果功能只支援 Minecraft 1.5 以上的版本"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox5)
        Me.TabPage4.Controls.Add(Me.GroupBox4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(319, 174)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "藥水效果等級、持續時間"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Controls.Add(Me.Button_Lv255)
        Me.GroupBox5.Controls.Add(Me.Button_Lv0)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.UpDown_Level)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 7)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(307, 94)
        Me.GroupBox5.TabIndex = 3
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "倍率、等級 ( 範圍 0~255 )"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(62, 58)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(178, 24)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "真正的等級 = 此項倍率 + 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "如：移動加速 + 1級 = 移動加速 II"
        '
        'Button_Lv255
        '
        Me.Button_Lv255.Location = New System.Drawing.Point(207, 23)
        Me.Button_Lv255.Name = "Button_Lv255"
        Me.Button_Lv255.Size = New System.Drawing.Size(76, 27)
        Me.Button_Lv255.TabIndex = 4
        Me.Button_Lv255.Text = "設為 255"
        Me.Button_Lv255.UseVisualStyleBackColor = True
        '
        'Button_Lv0
        '
        Me.Button_Lv0.Location = New System.Drawing.Point(142, 23)
        Me.Button_Lv0.Name = "Button_Lv0"
        Me.Button_Lv0.Size = New System.Drawing.Size(59, 27)
        Me.Button_Lv0.TabIndex = 3
        Me.Button_Lv0.Text = "設為 0"
        Me.Button_Lv0.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label5.Location = New System.Drawing.Point(112, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 16)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "級"
        '
        'UpDown_Level
        '
        Me.UpDown_Level.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.UpDown_Level.Location = New System.Drawing.Point(23, 21)
        Me.UpDown_Level.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.UpDown_Level.Name = "UpDown_Level"
        Me.UpDown_Level.Size = New System.Drawing.Size(82, 27)
        Me.UpDown_Level.TabIndex = 1
        Me.UpDown_Level.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button_Forever)
        Me.GroupBox4.Controls.Add(Me.Button_0time)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.UpDown_Seconds)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 107)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(307, 58)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "藥效持續時間 ( 0 秒等同解除效果 )"
        '
        'Button_Forever
        '
        Me.Button_Forever.Location = New System.Drawing.Point(225, 23)
        Me.Button_Forever.Name = "Button_Forever"
        Me.Button_Forever.Size = New System.Drawing.Size(58, 23)
        Me.Button_Forever.TabIndex = 3
        Me.Button_Forever.Text = "永久"
        Me.Button_Forever.UseVisualStyleBackColor = True
        '
        'Button_0time
        '
        Me.Button_0time.Location = New System.Drawing.Point(142, 21)
        Me.Button_0time.Name = "Button_0time"
        Me.Button_0time.Size = New System.Drawing.Size(77, 25)
        Me.Button_0time.TabIndex = 2
        Me.Button_0time.Text = "解除效果"
        Me.Button_0time.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label3.Location = New System.Drawing.Point(112, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 16)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "秒"
        '
        'UpDown_Seconds
        '
        Me.UpDown_Seconds.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.UpDown_Seconds.Location = New System.Drawing.Point(23, 19)
        Me.UpDown_Seconds.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.UpDown_Seconds.Name = "UpDown_Seconds"
        Me.UpDown_Seconds.Size = New System.Drawing.Size(82, 27)
        Me.UpDown_Seconds.TabIndex = 0
        Me.UpDown_Seconds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UpDown_Seconds.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'GroupBox_effect_list
        '
        Me.GroupBox_effect_list.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_effect_list.Controls.Add(Me.Label_effect_list_rightclick_hint)
        Me.GroupBox_effect_list.Controls.Add(Me.Button_ClearAll)
        Me.GroupBox_effect_list.Controls.Add(Me.Button_delete)
        Me.GroupBox_effect_list.Controls.Add(Me.Button_add)
        Me.GroupBox_effect_list.Controls.Add(Me.Label_effect_list_hint)
        Me.GroupBox_effect_list.Controls.Add(Me.ListBox_effect_list)
        Me.GroupBox_effect_list.Location = New System.Drawing.Point(314, 372)
        Me.GroupBox_effect_list.Name = "GroupBox_effect_list"
        Me.GroupBox_effect_list.Size = New System.Drawing.Size(486, 193)
        Me.GroupBox_effect_list.TabIndex = 16
        Me.GroupBox_effect_list.TabStop = False
        Me.GroupBox_effect_list.Text = "包含的藥水效果"
        '
        'Label_effect_list_rightclick_hint
        '
        Me.Label_effect_list_rightclick_hint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_effect_list_rightclick_hint.AutoSize = True
        Me.Label_effect_list_rightclick_hint.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_effect_list_rightclick_hint.Location = New System.Drawing.Point(377, 115)
        Me.Label_effect_list_rightclick_hint.Name = "Label_effect_list_rightclick_hint"
        Me.Label_effect_list_rightclick_hint.Size = New System.Drawing.Size(88, 48)
        Me.Label_effect_list_rightclick_hint.TabIndex = 18
        Me.Label_effect_list_rightclick_hint.Text = "可對左表" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "按滑鼠右鍵" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "進行處理"
        '
        'Button_ClearAll
        '
        Me.Button_ClearAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_ClearAll.Image = CType(resources.GetObject("Button_ClearAll.Image"), System.Drawing.Image)
        Me.Button_ClearAll.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_ClearAll.Location = New System.Drawing.Point(380, 83)
        Me.Button_ClearAll.Name = "Button_ClearAll"
        Me.Button_ClearAll.Size = New System.Drawing.Size(85, 23)
        Me.Button_ClearAll.TabIndex = 17
        Me.Button_ClearAll.Text = "清空全部"
        Me.Button_ClearAll.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_ClearAll.UseVisualStyleBackColor = True
        '
        'Button_delete
        '
        Me.Button_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_delete.Image = CType(resources.GetObject("Button_delete.Image"), System.Drawing.Image)
        Me.Button_delete.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_delete.Location = New System.Drawing.Point(380, 54)
        Me.Button_delete.Name = "Button_delete"
        Me.Button_delete.Size = New System.Drawing.Size(85, 23)
        Me.Button_delete.TabIndex = 16
        Me.Button_delete.Text = "刪除效果"
        Me.Button_delete.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_delete.UseVisualStyleBackColor = True
        '
        'Button_add
        '
        Me.Button_add.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_add.Image = CType(resources.GetObject("Button_add.Image"), System.Drawing.Image)
        Me.Button_add.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_add.Location = New System.Drawing.Point(380, 25)
        Me.Button_add.Name = "Button_add"
        Me.Button_add.Size = New System.Drawing.Size(86, 23)
        Me.Button_add.TabIndex = 15
        Me.Button_add.Text = "加入效果"
        Me.Button_add.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_add.UseVisualStyleBackColor = True
        '
        'Label_effect_list_hint
        '
        Me.Label_effect_list_hint.AutoSize = True
        Me.Label_effect_list_hint.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_effect_list_hint.Location = New System.Drawing.Point(6, 25)
        Me.Label_effect_list_hint.Name = "Label_effect_list_hint"
        Me.Label_effect_list_hint.Size = New System.Drawing.Size(364, 16)
        Me.Label_effect_list_hint.TabIndex = 15
        Me.Label_effect_list_hint.Text = "藥水效果　 , 效果ID , 效果等級 , 時間(刻) , 時間(秒)"
        '
        'GroupBox_itemSettings
        '
        Me.GroupBox_itemSettings.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_itemSettings.Controls.Add(Me.Button_iteminfo_biggerwindow)
        Me.GroupBox_itemSettings.Controls.Add(Me.Button_target)
        Me.GroupBox_itemSettings.Controls.Add(Me.TextBox_player)
        Me.GroupBox_itemSettings.Controls.Add(Me.TextBox_iteminfo)
        Me.GroupBox_itemSettings.Controls.Add(Me.Label8)
        Me.GroupBox_itemSettings.Controls.Add(Me.Label10)
        Me.GroupBox_itemSettings.Controls.Add(Me.TextBox_itemname)
        Me.GroupBox_itemSettings.Controls.Add(Me.UpDown_items)
        Me.GroupBox_itemSettings.Controls.Add(Me.Label9)
        Me.GroupBox_itemSettings.Controls.Add(Me.Label7)
        Me.GroupBox_itemSettings.Location = New System.Drawing.Point(12, 362)
        Me.GroupBox_itemSettings.Name = "GroupBox_itemSettings"
        Me.GroupBox_itemSettings.Size = New System.Drawing.Size(296, 203)
        Me.GroupBox_itemSettings.TabIndex = 17
        Me.GroupBox_itemSettings.TabStop = False
        Me.GroupBox_itemSettings.Text = "道具設定"
        '
        'Button_iteminfo_biggerwindow
        '
        Me.Button_iteminfo_biggerwindow.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Button_iteminfo_biggerwindow.Location = New System.Drawing.Point(257, 127)
        Me.Button_iteminfo_biggerwindow.Name = "Button_iteminfo_biggerwindow"
        Me.Button_iteminfo_biggerwindow.Size = New System.Drawing.Size(29, 65)
        Me.Button_iteminfo_biggerwindow.TabIndex = 3
        Me.Button_iteminfo_biggerwindow.Text = "放" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "大"
        Me.Button_iteminfo_biggerwindow.UseVisualStyleBackColor = True
        '
        'Button_target
        '
        Me.Button_target.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_target.Location = New System.Drawing.Point(257, 24)
        Me.Button_target.Name = "Button_target"
        Me.Button_target.Size = New System.Drawing.Size(29, 27)
        Me.Button_target.TabIndex = 7
        Me.Button_target.Text = "…"
        Me.Button_target.UseVisualStyleBackColor = True
        '
        'TextBox_player
        '
        Me.TextBox_player.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.TextBox_player.Location = New System.Drawing.Point(55, 24)
        Me.TextBox_player.Name = "TextBox_player"
        Me.TextBox_player.Size = New System.Drawing.Size(196, 27)
        Me.TextBox_player.TabIndex = 6
        Me.TextBox_player.Text = "@p"
        '
        'TextBox_iteminfo
        '
        Me.TextBox_iteminfo.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_iteminfo.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox_iteminfo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_iteminfo.Location = New System.Drawing.Point(12, 127)
        Me.TextBox_iteminfo.Multiline = True
        Me.TextBox_iteminfo.Name = "TextBox_iteminfo"
        Me.TextBox_iteminfo.Size = New System.Drawing.Size(239, 65)
        Me.TextBox_iteminfo.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label8.Location = New System.Drawing.Point(147, 56)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 16)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "瓶藥水"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Label10.Location = New System.Drawing.Point(10, 112)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(202, 12)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "道具說明 ( 紫色字，可不填，可多行 )"
        '
        'TextBox_itemname
        '
        Me.TextBox_itemname.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.TextBox_itemname.Location = New System.Drawing.Point(146, 87)
        Me.TextBox_itemname.Name = "TextBox_itemname"
        Me.TextBox_itemname.Size = New System.Drawing.Size(140, 22)
        Me.TextBox_itemname.TabIndex = 5
        '
        'UpDown_items
        '
        Me.UpDown_items.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.UpDown_items.Location = New System.Drawing.Point(55, 54)
        Me.UpDown_items.Maximum = New Decimal(New Integer() {64, 0, 0, 0})
        Me.UpDown_items.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.UpDown_items.Name = "UpDown_items"
        Me.UpDown_items.Size = New System.Drawing.Size(86, 27)
        Me.UpDown_items.TabIndex = 2
        Me.UpDown_items.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UpDown_items.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Label9.Location = New System.Drawing.Point(10, 90)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(130, 12)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "藥水道具名字 ( 可不填 )"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label7.Location = New System.Drawing.Point(9, 27)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 16)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "給予"
        '
        'Label_add_effect_hint
        '
        Me.Label_add_effect_hint.AutoSize = True
        Me.Label_add_effect_hint.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_add_effect_hint.Location = New System.Drawing.Point(662, 296)
        Me.Label_add_effect_hint.Name = "Label_add_effect_hint"
        Me.Label_add_effect_hint.Size = New System.Drawing.Size(136, 64)
        Me.Label_add_effect_hint.TabIndex = 18
        Me.Label_add_effect_hint.Text = "想加入左方效果" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "請按「加入效果」" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "────┐" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　↓"
        '
        'Button_ResetData
        '
        Me.Button_ResetData.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Button_ResetData.Location = New System.Drawing.Point(287, 17)
        Me.Button_ResetData.Name = "Button_ResetData"
        Me.Button_ResetData.Size = New System.Drawing.Size(71, 34)
        Me.Button_ResetData.TabIndex = 22
        Me.Button_ResetData.Text = "清空重填"
        Me.Button_ResetData.UseVisualStyleBackColor = True
        '
        'Button_Copy
        '
        Me.Button_Copy.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Copy.Location = New System.Drawing.Point(160, 17)
        Me.Button_Copy.Name = "Button_Copy"
        Me.Button_Copy.Size = New System.Drawing.Size(121, 34)
        Me.Button_Copy.TabIndex = 21
        Me.Button_Copy.Text = "複製"
        Me.Button_Copy.UseVisualStyleBackColor = True
        '
        'Button_Output
        '
        Me.Button_Output.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button_Output.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Output.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_Output.Location = New System.Drawing.Point(9, 17)
        Me.Button_Output.Name = "Button_Output"
        Me.Button_Output.Size = New System.Drawing.Size(145, 34)
        Me.Button_Output.TabIndex = 20
        Me.Button_Output.Text = "生成指令"
        Me.Button_Output.UseVisualStyleBackColor = False
        '
        'Text_Output
        '
        Me.Text_Output.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Text_Output.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Text_Output.Location = New System.Drawing.Point(9, 57)
        Me.Text_Output.Name = "Text_Output"
        Me.Text_Output.Size = New System.Drawing.Size(348, 27)
        Me.Text_Output.TabIndex = 23
        '
        'GroupBox_output
        '
        Me.GroupBox_output.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_output.Controls.Add(Me.Button_Export)
        Me.GroupBox_output.Controls.Add(Me.Text_Output)
        Me.GroupBox_output.Controls.Add(Me.Button_Output)
        Me.GroupBox_output.Controls.Add(Me.Button_ResetData)
        Me.GroupBox_output.Controls.Add(Me.Button_Copy)
        Me.GroupBox_output.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.GroupBox_output.Location = New System.Drawing.Point(314, 39)
        Me.GroupBox_output.Name = "GroupBox_output"
        Me.GroupBox_output.Size = New System.Drawing.Size(486, 94)
        Me.GroupBox_output.TabIndex = 24
        Me.GroupBox_output.TabStop = False
        Me.GroupBox_output.Text = "輸出欄"
        '
        'Button_Export
        '
        Me.Button_Export.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Export.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Export.Location = New System.Drawing.Point(363, 17)
        Me.Button_Export.Name = "Button_Export"
        Me.Button_Export.Size = New System.Drawing.Size(117, 67)
        Me.Button_Export.TabIndex = 24
        Me.Button_Export.Text = "匯出藥水…"
        Me.Button_Export.UseVisualStyleBackColor = True
        '
        'Form_Potion_Item
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(812, 599)
        Me.Controls.Add(Me.GroupBox_itemSettings)
        Me.Controls.Add(Me.GroupBox_output)
        Me.Controls.Add(Me.GroupBox_effect_list)
        Me.Controls.Add(Me.GroupBox_effect_kind)
        Me.Controls.Add(Me.GroupBox_MinecraftVersion)
        Me.Controls.Add(Me.Label_add_effect_hint)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.TabControl_potionType)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form_Potion_Item"
        Me.Text = "RWMCCG - 藥水道具指令"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox_image, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_MinecraftVersion.ResumeLayout(False)
        Me.GroupBox_MinecraftVersion.PerformLayout()
        Me.TabControl_potionType.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ContextMenuStrip_effect_list.ResumeLayout(False)
        Me.GroupBox_effect_kind.ResumeLayout(False)
        Me.TabControl_effect.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.UpDown_Level, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.UpDown_Seconds, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_effect_list.ResumeLayout(False)
        Me.GroupBox_effect_list.PerformLayout()
        Me.GroupBox_itemSettings.ResumeLayout(False)
        Me.GroupBox_itemSettings.PerformLayout()
        CType(Me.UpDown_items, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_output.ResumeLayout(False)
        Me.GroupBox_output.PerformLayout()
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
    Friend WithEvents PictureBox_image As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox_MinecraftVersion As System.Windows.Forms.GroupBox
    Friend WithEvents TabControl_potionType As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ImageList_19 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList_18 As System.Windows.Forms.ImageList
    Friend WithEvents ListView_19 As System.Windows.Forms.ListView
    Friend WithEvents Label_potion_19 As System.Windows.Forms.Label
    Friend WithEvents Label_potion_18 As System.Windows.Forms.Label
    Friend WithEvents ListView_18 As System.Windows.Forms.ListView
    Friend WithEvents CheckBox_18splash As System.Windows.Forms.CheckBox
    Friend WithEvents ListBox_effect_list As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox_effect_kind As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Selected As System.Windows.Forms.Label
    Friend WithEvents Label_Hint As System.Windows.Forms.Label
    Friend WithEvents ListView_effect As System.Windows.Forms.ListView
    Friend WithEvents ImageList_effect As System.Windows.Forms.ImageList
    Friend WithEvents GroupBox_effect_list As System.Windows.Forms.GroupBox
    Friend WithEvents Label_effect_list_hint As System.Windows.Forms.Label
    Friend WithEvents Button_add As System.Windows.Forms.Button
    Friend WithEvents Button_delete As System.Windows.Forms.Button
    Friend WithEvents TabControl_effect As System.Windows.Forms.TabControl
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Button_Forever As System.Windows.Forms.Button
    Friend WithEvents Button_0time As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents UpDown_Seconds As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button_Lv255 As System.Windows.Forms.Button
    Friend WithEvents Button_Lv0 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents UpDown_Level As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button_ClearAll As System.Windows.Forms.Button
    Friend WithEvents Label_effect_list_rightclick_hint As System.Windows.Forms.Label
    Friend WithEvents GroupBox_itemSettings As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents UpDown_items As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox_itemname As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox_iteminfo As System.Windows.Forms.TextBox
    Friend WithEvents Label_add_effect_hint As System.Windows.Forms.Label
    Friend WithEvents Button_ResetData As System.Windows.Forms.Button
    Friend WithEvents Button_Copy As System.Windows.Forms.Button
    Friend WithEvents Button_Output As System.Windows.Forms.Button
    Friend WithEvents Text_Output As System.Windows.Forms.TextBox
    Friend WithEvents ContextMenuStrip_effect_list As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 加入效果ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 刪除效果ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 清空全部ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button_iteminfo_biggerwindow As System.Windows.Forms.Button
    Friend WithEvents ListBox_version As System.Windows.Forms.ListBox
    Friend WithEvents Check_color As System.Windows.Forms.CheckBox
    Friend WithEvents Button_color As System.Windows.Forms.Button
    Friend WithEvents ColorDialog_Potion As System.Windows.Forms.ColorDialog
    Friend WithEvents ColorReview As System.Windows.Forms.Label
    Friend WithEvents TextBox_player As System.Windows.Forms.TextBox
    Friend WithEvents Button_target As System.Windows.Forms.Button
    Friend WithEvents GroupBox_output As System.Windows.Forms.GroupBox
    Friend WithEvents Button_Export As System.Windows.Forms.Button
End Class
