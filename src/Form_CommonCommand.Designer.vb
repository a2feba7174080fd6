<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_CommonCommand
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_CommonCommand))
        Me.複製指令ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.呼叫主選單ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.關閉此視窗ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.結束整個程式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.目錄MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.BottomMessage = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Group_CommandBlock = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NumericUpDown_CommandBlock = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox_CommandBlock = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip_GiveCommandBlock = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.P最近的玩家ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.A所有玩家ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.R隨機玩家ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button_CommandBlock = New System.Windows.Forms.Button()
        Me.Group_ClearItemsOnGround = New System.Windows.Forms.GroupBox()
        Me.Button_ClearItemsOnGround = New System.Windows.Forms.Button()
        Me.Group_TpUp = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.NumericUpDown_TpUp = New System.Windows.Forms.NumericUpDown()
        Me.ContextMenuStrip_TpUp = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.往上5格ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.往上20格ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.往上100格ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.往上300格ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.往下300格ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.往下100格ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.往下20格ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.往下5格ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button_TpUp = New System.Windows.Forms.Button()
        Me.GroupBox_TextColor = New System.Windows.Forms.GroupBox()
        Me.ListBox_TextColor = New System.Windows.Forms.ListBox()
        Me.TextBox_TextColor = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip_TextColor = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.顏色ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.黑色ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.寶藍ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.深綠ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.青色ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.磚紅ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.紫色ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.橘色ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.淺灰ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.深灰ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.靛藍ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.A亮綠ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.B水藍ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C鮮紅ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.D桃紅ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.E黃色ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.F白色ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.字體ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KOD隨56awToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.L粗體ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.M刪除線ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.N底線ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.O斜體ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.R重置ResetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button_TextColor = New System.Windows.Forms.Button()
        Me.Group_WeatherClear = New System.Windows.Forms.GroupBox()
        Me.Button_WeatherClear = New System.Windows.Forms.Button()
        Me.Group_Difficulty = New System.Windows.Forms.GroupBox()
        Me.Button_Difficulty3 = New System.Windows.Forms.Button()
        Me.Button_Difficulty2 = New System.Windows.Forms.Button()
        Me.Button_Difficulty1 = New System.Windows.Forms.Button()
        Me.Button_Difficulty0 = New System.Windows.Forms.Button()
        Me.Group_GameMode = New System.Windows.Forms.GroupBox()
        Me.Button_GameMode2 = New System.Windows.Forms.Button()
        Me.Button_GameMode3 = New System.Windows.Forms.Button()
        Me.Button_GameMode1 = New System.Windows.Forms.Button()
        Me.Button_GameMode0 = New System.Windows.Forms.Button()
        Me.Group_TimeSet = New System.Windows.Forms.GroupBox()
        Me.Button_TimeSet18000 = New System.Windows.Forms.Button()
        Me.Button_TimeSet12000 = New System.Windows.Forms.Button()
        Me.Button_TimeSet6000 = New System.Windows.Forms.Button()
        Me.Button_TimeSet0 = New System.Windows.Forms.Button()
        Me.TabControl00 = New System.Windows.Forms.TabControl()
        Me.TabPage001 = New System.Windows.Forms.TabPage()
        Me.TabPage002 = New System.Windows.Forms.TabPage()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.Group_CommandBlock.SuspendLayout()
        CType(Me.NumericUpDown_CommandBlock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip_GiveCommandBlock.SuspendLayout()
        Me.Group_ClearItemsOnGround.SuspendLayout()
        Me.Group_TpUp.SuspendLayout()
        CType(Me.NumericUpDown_TpUp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip_TpUp.SuspendLayout()
        Me.GroupBox_TextColor.SuspendLayout()
        Me.ContextMenuStrip_TextColor.SuspendLayout()
        Me.Group_WeatherClear.SuspendLayout()
        Me.Group_Difficulty.SuspendLayout()
        Me.Group_GameMode.SuspendLayout()
        Me.Group_TimeSet.SuspendLayout()
        Me.TabControl00.SuspendLayout()
        Me.TabPage001.SuspendLayout()
        Me.TabPage002.SuspendLayout()
        Me.SuspendLayout()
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
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.目錄MToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(413, 24)
        Me.MenuStrip1.TabIndex = 8
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '目錄MToolStripMenuItem
        '
        Me.目錄MToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4})
        Me.目錄MToolStripMenuItem.Name = "目錄MToolStripMenuItem"
        Me.目錄MToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.目錄MToolStripMenuItem.Text = "目錄 (&M)"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(212, 22)
        Me.ToolStripMenuItem2.Text = "呼叫主選單 (&E)"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.ShortcutKeyDisplayString = ""
        Me.ToolStripMenuItem3.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(212, 22)
        Me.ToolStripMenuItem3.Text = "關閉此視窗 (&W)"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(212, 22)
        Me.ToolStripMenuItem4.Text = "結束整個程式 (&Q)"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BottomMessage})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 523)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(413, 22)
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
        'Group_CommandBlock
        '
        Me.Group_CommandBlock.Controls.Add(Me.Label3)
        Me.Group_CommandBlock.Controls.Add(Me.Label2)
        Me.Group_CommandBlock.Controls.Add(Me.NumericUpDown_CommandBlock)
        Me.Group_CommandBlock.Controls.Add(Me.PictureBox1)
        Me.Group_CommandBlock.Controls.Add(Me.Label1)
        Me.Group_CommandBlock.Controls.Add(Me.TextBox_CommandBlock)
        Me.Group_CommandBlock.Controls.Add(Me.Button_CommandBlock)
        Me.Group_CommandBlock.Location = New System.Drawing.Point(5, 6)
        Me.Group_CommandBlock.Name = "Group_CommandBlock"
        Me.Group_CommandBlock.Size = New System.Drawing.Size(369, 85)
        Me.Group_CommandBlock.TabIndex = 10
        Me.Group_CommandBlock.TabStop = False
        Me.Group_CommandBlock.Text = "給予指令方塊"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 60)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 12)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "↑獲得指令"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label2.Location = New System.Drawing.Point(228, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 13)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "個"
        '
        'NumericUpDown_CommandBlock
        '
        Me.NumericUpDown_CommandBlock.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NumericUpDown_CommandBlock.Location = New System.Drawing.Point(175, 28)
        Me.NumericUpDown_CommandBlock.Maximum = New Decimal(New Integer() {64, 0, 0, 0})
        Me.NumericUpDown_CommandBlock.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_CommandBlock.Name = "NumericUpDown_CommandBlock"
        Me.NumericUpDown_CommandBlock.Size = New System.Drawing.Size(51, 27)
        Me.NumericUpDown_CommandBlock.TabIndex = 16
        Me.NumericUpDown_CommandBlock.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown_CommandBlock.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(244, 20)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(150, 150)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(86, 58)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 12)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "↑玩家名或目標"
        '
        'TextBox_CommandBlock
        '
        Me.TextBox_CommandBlock.ContextMenuStrip = Me.ContextMenuStrip_GiveCommandBlock
        Me.TextBox_CommandBlock.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TextBox_CommandBlock.Location = New System.Drawing.Point(66, 28)
        Me.TextBox_CommandBlock.Name = "TextBox_CommandBlock"
        Me.TextBox_CommandBlock.Size = New System.Drawing.Size(103, 27)
        Me.TextBox_CommandBlock.TabIndex = 1
        Me.TextBox_CommandBlock.Text = "@p"
        '
        'ContextMenuStrip_GiveCommandBlock
        '
        Me.ContextMenuStrip_GiveCommandBlock.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.P最近的玩家ToolStripMenuItem, Me.A所有玩家ToolStripMenuItem, Me.R隨機玩家ToolStripMenuItem})
        Me.ContextMenuStrip_GiveCommandBlock.Name = "ContextMenuStrip_GiveCommandBlock"
        Me.ContextMenuStrip_GiveCommandBlock.Size = New System.Drawing.Size(166, 70)
        '
        'P最近的玩家ToolStripMenuItem
        '
        Me.P最近的玩家ToolStripMenuItem.Name = "P最近的玩家ToolStripMenuItem"
        Me.P最近的玩家ToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.P最近的玩家ToolStripMenuItem.Text = "@p - 最近的玩家"
        '
        'A所有玩家ToolStripMenuItem
        '
        Me.A所有玩家ToolStripMenuItem.Name = "A所有玩家ToolStripMenuItem"
        Me.A所有玩家ToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.A所有玩家ToolStripMenuItem.Text = "@a - 所有玩家"
        '
        'R隨機玩家ToolStripMenuItem
        '
        Me.R隨機玩家ToolStripMenuItem.Name = "R隨機玩家ToolStripMenuItem"
        Me.R隨機玩家ToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.R隨機玩家ToolStripMenuItem.Text = "@r - 隨機玩家"
        '
        'Button_CommandBlock
        '
        Me.Button_CommandBlock.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_CommandBlock.Location = New System.Drawing.Point(6, 21)
        Me.Button_CommandBlock.Name = "Button_CommandBlock"
        Me.Button_CommandBlock.Size = New System.Drawing.Size(54, 36)
        Me.Button_CommandBlock.TabIndex = 0
        Me.Button_CommandBlock.Text = "給予"
        Me.Button_CommandBlock.UseVisualStyleBackColor = True
        '
        'Group_ClearItemsOnGround
        '
        Me.Group_ClearItemsOnGround.Controls.Add(Me.Button_ClearItemsOnGround)
        Me.Group_ClearItemsOnGround.Location = New System.Drawing.Point(5, 97)
        Me.Group_ClearItemsOnGround.Name = "Group_ClearItemsOnGround"
        Me.Group_ClearItemsOnGround.Size = New System.Drawing.Size(192, 85)
        Me.Group_ClearItemsOnGround.TabIndex = 16
        Me.Group_ClearItemsOnGround.TabStop = False
        Me.Group_ClearItemsOnGround.Text = "清除整張地圖地上的所有道具"
        '
        'Button_ClearItemsOnGround
        '
        Me.Button_ClearItemsOnGround.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_ClearItemsOnGround.ForeColor = System.Drawing.Color.White
        Me.Button_ClearItemsOnGround.Image = CType(resources.GetObject("Button_ClearItemsOnGround.Image"), System.Drawing.Image)
        Me.Button_ClearItemsOnGround.Location = New System.Drawing.Point(6, 21)
        Me.Button_ClearItemsOnGround.Name = "Button_ClearItemsOnGround"
        Me.Button_ClearItemsOnGround.Size = New System.Drawing.Size(180, 58)
        Me.Button_ClearItemsOnGround.TabIndex = 0
        Me.Button_ClearItemsOnGround.Text = "按我清除地上道具"
        Me.Button_ClearItemsOnGround.UseVisualStyleBackColor = True
        '
        'Group_TpUp
        '
        Me.Group_TpUp.Controls.Add(Me.Label8)
        Me.Group_TpUp.Controls.Add(Me.Label6)
        Me.Group_TpUp.Controls.Add(Me.NumericUpDown_TpUp)
        Me.Group_TpUp.Controls.Add(Me.Label5)
        Me.Group_TpUp.Controls.Add(Me.Label4)
        Me.Group_TpUp.Controls.Add(Me.Button_TpUp)
        Me.Group_TpUp.Location = New System.Drawing.Point(205, 100)
        Me.Group_TpUp.Name = "Group_TpUp"
        Me.Group_TpUp.Size = New System.Drawing.Size(169, 82)
        Me.Group_TpUp.TabIndex = 17
        Me.Group_TpUp.TabStop = False
        Me.Group_TpUp.Text = "往上 tp 數格"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(98, 62)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 12)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "↑右鍵"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label6.Location = New System.Drawing.Point(144, 36)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(20, 13)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "格"
        '
        'NumericUpDown_TpUp
        '
        Me.NumericUpDown_TpUp.ContextMenuStrip = Me.ContextMenuStrip_TpUp
        Me.NumericUpDown_TpUp.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NumericUpDown_TpUp.Location = New System.Drawing.Point(87, 30)
        Me.NumericUpDown_TpUp.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NumericUpDown_TpUp.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.NumericUpDown_TpUp.Name = "NumericUpDown_TpUp"
        Me.NumericUpDown_TpUp.Size = New System.Drawing.Size(51, 27)
        Me.NumericUpDown_TpUp.TabIndex = 21
        Me.NumericUpDown_TpUp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown_TpUp.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ContextMenuStrip_TpUp
        '
        Me.ContextMenuStrip_TpUp.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.往上5格ToolStripMenuItem, Me.往上20格ToolStripMenuItem, Me.往上100格ToolStripMenuItem, Me.往上300格ToolStripMenuItem, Me.往下300格ToolStripMenuItem, Me.往下100格ToolStripMenuItem, Me.往下20格ToolStripMenuItem, Me.往下5格ToolStripMenuItem})
        Me.ContextMenuStrip_TpUp.Name = "ContextMenuStrip_TpUp"
        Me.ContextMenuStrip_TpUp.Size = New System.Drawing.Size(153, 202)
        '
        '往上5格ToolStripMenuItem
        '
        Me.往上5格ToolStripMenuItem.Image = CType(resources.GetObject("往上5格ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.往上5格ToolStripMenuItem.Name = "往上5格ToolStripMenuItem"
        Me.往上5格ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.往上5格ToolStripMenuItem.Text = "往上 5格"
        '
        '往上20格ToolStripMenuItem
        '
        Me.往上20格ToolStripMenuItem.Image = CType(resources.GetObject("往上20格ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.往上20格ToolStripMenuItem.Name = "往上20格ToolStripMenuItem"
        Me.往上20格ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.往上20格ToolStripMenuItem.Text = "往上 20格"
        '
        '往上100格ToolStripMenuItem
        '
        Me.往上100格ToolStripMenuItem.Image = CType(resources.GetObject("往上100格ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.往上100格ToolStripMenuItem.Name = "往上100格ToolStripMenuItem"
        Me.往上100格ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.往上100格ToolStripMenuItem.Text = "往上 100格"
        '
        '往上300格ToolStripMenuItem
        '
        Me.往上300格ToolStripMenuItem.Image = CType(resources.GetObject("往上300格ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.往上300格ToolStripMenuItem.Name = "往上300格ToolStripMenuItem"
        Me.往上300格ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.往上300格ToolStripMenuItem.Text = "往上 300格"
        '
        '往下300格ToolStripMenuItem
        '
        Me.往下300格ToolStripMenuItem.Image = CType(resources.GetObject("往下300格ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.往下300格ToolStripMenuItem.Name = "往下300格ToolStripMenuItem"
        Me.往下300格ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.往下300格ToolStripMenuItem.Text = "往下 300格"
        '
        '往下100格ToolStripMenuItem
        '
        Me.往下100格ToolStripMenuItem.Image = CType(resources.GetObject("往下100格ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.往下100格ToolStripMenuItem.Name = "往下100格ToolStripMenuItem"
        Me.往下100格ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.往下100格ToolStripMenuItem.Text = "往下 100格"
        '
        '往下20格ToolStripMenuItem
        '
        Me.往下20格ToolStripMenuItem.Image = CType(resources.GetObject("往下20格ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.往下20格ToolStripMenuItem.Name = "往下20格ToolStripMenuItem"
        Me.往下20格ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.往下20格ToolStripMenuItem.Text = "往下 20格"
        '
        '往下5格ToolStripMenuItem
        '
        Me.往下5格ToolStripMenuItem.Image = CType(resources.GetObject("往下5格ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.往下5格ToolStripMenuItem.Name = "往下5格ToolStripMenuItem"
        Me.往下5格ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.往下5格ToolStripMenuItem.Text = "往下 5格"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label5.Location = New System.Drawing.Point(65, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(20, 16)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "tp"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(19, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 12)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "↑獲得指令"
        '
        'Button_TpUp
        '
        Me.Button_TpUp.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_TpUp.ForeColor = System.Drawing.Color.Black
        Me.Button_TpUp.Location = New System.Drawing.Point(6, 21)
        Me.Button_TpUp.Name = "Button_TpUp"
        Me.Button_TpUp.Size = New System.Drawing.Size(57, 38)
        Me.Button_TpUp.TabIndex = 0
        Me.Button_TpUp.Text = "往上"
        Me.Button_TpUp.UseVisualStyleBackColor = True
        '
        'GroupBox_TextColor
        '
        Me.GroupBox_TextColor.Controls.Add(Me.ListBox_TextColor)
        Me.GroupBox_TextColor.Controls.Add(Me.TextBox_TextColor)
        Me.GroupBox_TextColor.Controls.Add(Me.Label7)
        Me.GroupBox_TextColor.Controls.Add(Me.Button_TextColor)
        Me.GroupBox_TextColor.Location = New System.Drawing.Point(5, 188)
        Me.GroupBox_TextColor.Name = "GroupBox_TextColor"
        Me.GroupBox_TextColor.Size = New System.Drawing.Size(169, 88)
        Me.GroupBox_TextColor.TabIndex = 18
        Me.GroupBox_TextColor.TabStop = False
        Me.GroupBox_TextColor.Text = "獲得顏色或字體碼"
        '
        'ListBox_TextColor
        '
        Me.ListBox_TextColor.Font = New System.Drawing.Font("新細明體", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ListBox_TextColor.FormattingEnabled = True
        Me.ListBox_TextColor.ItemHeight = 21
        Me.ListBox_TextColor.Items.AddRange(New Object() {"&", "§"})
        Me.ListBox_TextColor.Location = New System.Drawing.Point(6, 21)
        Me.ListBox_TextColor.Name = "ListBox_TextColor"
        Me.ListBox_TextColor.Size = New System.Drawing.Size(26, 46)
        Me.ListBox_TextColor.TabIndex = 19
        '
        'TextBox_TextColor
        '
        Me.TextBox_TextColor.BackColor = System.Drawing.Color.White
        Me.TextBox_TextColor.ContextMenuStrip = Me.ContextMenuStrip_TextColor
        Me.TextBox_TextColor.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TextBox_TextColor.ForeColor = System.Drawing.Color.Black
        Me.TextBox_TextColor.Location = New System.Drawing.Point(38, 32)
        Me.TextBox_TextColor.Name = "TextBox_TextColor"
        Me.TextBox_TextColor.Size = New System.Drawing.Size(66, 27)
        Me.TextBox_TextColor.TabIndex = 21
        Me.TextBox_TextColor.Text = "&0"
        '
        'ContextMenuStrip_TextColor
        '
        Me.ContextMenuStrip_TextColor.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.顏色ToolStripMenuItem, Me.字體ToolStripMenuItem})
        Me.ContextMenuStrip_TextColor.Name = "ContextMenuStrip_TextColor"
        Me.ContextMenuStrip_TextColor.Size = New System.Drawing.Size(99, 48)
        '
        '顏色ToolStripMenuItem
        '
        Me.顏色ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.黑色ToolStripMenuItem, Me.寶藍ToolStripMenuItem, Me.深綠ToolStripMenuItem, Me.青色ToolStripMenuItem, Me.磚紅ToolStripMenuItem, Me.紫色ToolStripMenuItem, Me.橘色ToolStripMenuItem, Me.淺灰ToolStripMenuItem, Me.深灰ToolStripMenuItem, Me.靛藍ToolStripMenuItem, Me.A亮綠ToolStripMenuItem, Me.B水藍ToolStripMenuItem, Me.C鮮紅ToolStripMenuItem, Me.D桃紅ToolStripMenuItem, Me.E黃色ToolStripMenuItem, Me.F白色ToolStripMenuItem})
        Me.顏色ToolStripMenuItem.Name = "顏色ToolStripMenuItem"
        Me.顏色ToolStripMenuItem.Size = New System.Drawing.Size(98, 22)
        Me.顏色ToolStripMenuItem.Text = "顏色"
        '
        '黑色ToolStripMenuItem
        '
        Me.黑色ToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.黑色ToolStripMenuItem.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.黑色ToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.黑色ToolStripMenuItem.Name = "黑色ToolStripMenuItem"
        Me.黑色ToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.黑色ToolStripMenuItem.Text = "0 黑色"
        '
        '寶藍ToolStripMenuItem
        '
        Me.寶藍ToolStripMenuItem.BackColor = System.Drawing.Color.DarkBlue
        Me.寶藍ToolStripMenuItem.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.寶藍ToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.寶藍ToolStripMenuItem.Name = "寶藍ToolStripMenuItem"
        Me.寶藍ToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.寶藍ToolStripMenuItem.Text = "1 寶藍"
        '
        '深綠ToolStripMenuItem
        '
        Me.深綠ToolStripMenuItem.BackColor = System.Drawing.Color.DarkGreen
        Me.深綠ToolStripMenuItem.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.深綠ToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.深綠ToolStripMenuItem.Name = "深綠ToolStripMenuItem"
        Me.深綠ToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.深綠ToolStripMenuItem.Text = "2 深綠"
        '
        '青色ToolStripMenuItem
        '
        Me.青色ToolStripMenuItem.BackColor = System.Drawing.Color.DarkCyan
        Me.青色ToolStripMenuItem.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.青色ToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.青色ToolStripMenuItem.Name = "青色ToolStripMenuItem"
        Me.青色ToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.青色ToolStripMenuItem.Text = "3 青色"
        '
        '磚紅ToolStripMenuItem
        '
        Me.磚紅ToolStripMenuItem.BackColor = System.Drawing.Color.DarkRed
        Me.磚紅ToolStripMenuItem.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.磚紅ToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.磚紅ToolStripMenuItem.Name = "磚紅ToolStripMenuItem"
        Me.磚紅ToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.磚紅ToolStripMenuItem.Text = "4 磚紅"
        '
        '紫色ToolStripMenuItem
        '
        Me.紫色ToolStripMenuItem.BackColor = System.Drawing.Color.Purple
        Me.紫色ToolStripMenuItem.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.紫色ToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.紫色ToolStripMenuItem.Name = "紫色ToolStripMenuItem"
        Me.紫色ToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.紫色ToolStripMenuItem.Text = "5 紫色"
        '
        '橘色ToolStripMenuItem
        '
        Me.橘色ToolStripMenuItem.BackColor = System.Drawing.Color.Orange
        Me.橘色ToolStripMenuItem.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.橘色ToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.橘色ToolStripMenuItem.Name = "橘色ToolStripMenuItem"
        Me.橘色ToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.橘色ToolStripMenuItem.Text = "6 橘色"
        '
        '淺灰ToolStripMenuItem
        '
        Me.淺灰ToolStripMenuItem.BackColor = System.Drawing.Color.Silver
        Me.淺灰ToolStripMenuItem.Name = "淺灰ToolStripMenuItem"
        Me.淺灰ToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.淺灰ToolStripMenuItem.Text = "7 淺灰"
        '
        '深灰ToolStripMenuItem
        '
        Me.深灰ToolStripMenuItem.BackColor = System.Drawing.Color.DimGray
        Me.深灰ToolStripMenuItem.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.深灰ToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.深灰ToolStripMenuItem.Name = "深灰ToolStripMenuItem"
        Me.深灰ToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.深灰ToolStripMenuItem.Text = "8 深灰"
        '
        '靛藍ToolStripMenuItem
        '
        Me.靛藍ToolStripMenuItem.BackColor = System.Drawing.Color.RoyalBlue
        Me.靛藍ToolStripMenuItem.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.靛藍ToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.靛藍ToolStripMenuItem.Name = "靛藍ToolStripMenuItem"
        Me.靛藍ToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.靛藍ToolStripMenuItem.Text = "9 靛藍"
        '
        'A亮綠ToolStripMenuItem
        '
        Me.A亮綠ToolStripMenuItem.BackColor = System.Drawing.Color.LawnGreen
        Me.A亮綠ToolStripMenuItem.Name = "A亮綠ToolStripMenuItem"
        Me.A亮綠ToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.A亮綠ToolStripMenuItem.Text = "A 亮綠"
        '
        'B水藍ToolStripMenuItem
        '
        Me.B水藍ToolStripMenuItem.BackColor = System.Drawing.Color.Aqua
        Me.B水藍ToolStripMenuItem.Name = "B水藍ToolStripMenuItem"
        Me.B水藍ToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.B水藍ToolStripMenuItem.Text = "B 水藍"
        '
        'C鮮紅ToolStripMenuItem
        '
        Me.C鮮紅ToolStripMenuItem.BackColor = System.Drawing.Color.Red
        Me.C鮮紅ToolStripMenuItem.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.C鮮紅ToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.C鮮紅ToolStripMenuItem.Name = "C鮮紅ToolStripMenuItem"
        Me.C鮮紅ToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.C鮮紅ToolStripMenuItem.Text = "C 鮮紅"
        '
        'D桃紅ToolStripMenuItem
        '
        Me.D桃紅ToolStripMenuItem.BackColor = System.Drawing.Color.Magenta
        Me.D桃紅ToolStripMenuItem.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.D桃紅ToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.D桃紅ToolStripMenuItem.Name = "D桃紅ToolStripMenuItem"
        Me.D桃紅ToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.D桃紅ToolStripMenuItem.Text = "D 桃紅"
        '
        'E黃色ToolStripMenuItem
        '
        Me.E黃色ToolStripMenuItem.BackColor = System.Drawing.Color.Yellow
        Me.E黃色ToolStripMenuItem.Name = "E黃色ToolStripMenuItem"
        Me.E黃色ToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.E黃色ToolStripMenuItem.Text = "E 黃色"
        '
        'F白色ToolStripMenuItem
        '
        Me.F白色ToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.F白色ToolStripMenuItem.Name = "F白色ToolStripMenuItem"
        Me.F白色ToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.F白色ToolStripMenuItem.Text = "F 白色"
        '
        '字體ToolStripMenuItem
        '
        Me.字體ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KOD隨56awToolStripMenuItem, Me.L粗體ToolStripMenuItem, Me.M刪除線ToolStripMenuItem, Me.N底線ToolStripMenuItem, Me.O斜體ToolStripMenuItem, Me.R重置ResetToolStripMenuItem})
        Me.字體ToolStripMenuItem.Name = "字體ToolStripMenuItem"
        Me.字體ToolStripMenuItem.Size = New System.Drawing.Size(98, 22)
        Me.字體ToolStripMenuItem.Text = "字體"
        '
        'KOD隨56awToolStripMenuItem
        '
        Me.KOD隨56awToolStripMenuItem.Name = "KOD隨56awToolStripMenuItem"
        Me.KOD隨56awToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.KOD隨56awToolStripMenuItem.Text = "K 亂碼#$@!^"
        '
        'L粗體ToolStripMenuItem
        '
        Me.L粗體ToolStripMenuItem.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.L粗體ToolStripMenuItem.Name = "L粗體ToolStripMenuItem"
        Me.L粗體ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.L粗體ToolStripMenuItem.Text = "L 粗體"
        '
        'M刪除線ToolStripMenuItem
        '
        Me.M刪除線ToolStripMenuItem.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Strikeout, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.M刪除線ToolStripMenuItem.Name = "M刪除線ToolStripMenuItem"
        Me.M刪除線ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.M刪除線ToolStripMenuItem.Text = "M 刪除線"
        '
        'N底線ToolStripMenuItem
        '
        Me.N底線ToolStripMenuItem.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.N底線ToolStripMenuItem.Name = "N底線ToolStripMenuItem"
        Me.N底線ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.N底線ToolStripMenuItem.Text = "N 底線"
        '
        'O斜體ToolStripMenuItem
        '
        Me.O斜體ToolStripMenuItem.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.O斜體ToolStripMenuItem.Name = "O斜體ToolStripMenuItem"
        Me.O斜體ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.O斜體ToolStripMenuItem.Text = "O 斜體"
        '
        'R重置ResetToolStripMenuItem
        '
        Me.R重置ResetToolStripMenuItem.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.R重置ResetToolStripMenuItem.Image = CType(resources.GetObject("R重置ResetToolStripMenuItem.Image"), System.Drawing.Image)
        Me.R重置ResetToolStripMenuItem.Name = "R重置ResetToolStripMenuItem"
        Me.R重置ResetToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.R重置ResetToolStripMenuItem.Text = "R 重置"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(50, 65)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(101, 12)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "↑按右鍵選擇顏色"
        '
        'Button_TextColor
        '
        Me.Button_TextColor.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_TextColor.ForeColor = System.Drawing.Color.Black
        Me.Button_TextColor.Location = New System.Drawing.Point(110, 24)
        Me.Button_TextColor.Name = "Button_TextColor"
        Me.Button_TextColor.Size = New System.Drawing.Size(53, 38)
        Me.Button_TextColor.TabIndex = 0
        Me.Button_TextColor.Text = "複製"
        Me.Button_TextColor.UseVisualStyleBackColor = True
        '
        'Group_WeatherClear
        '
        Me.Group_WeatherClear.Controls.Add(Me.Button_WeatherClear)
        Me.Group_WeatherClear.Location = New System.Drawing.Point(180, 188)
        Me.Group_WeatherClear.Name = "Group_WeatherClear"
        Me.Group_WeatherClear.Size = New System.Drawing.Size(194, 88)
        Me.Group_WeatherClear.TabIndex = 19
        Me.Group_WeatherClear.TabStop = False
        Me.Group_WeatherClear.Text = "關下雨"
        '
        'Button_WeatherClear
        '
        Me.Button_WeatherClear.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_WeatherClear.ForeColor = System.Drawing.Color.White
        Me.Button_WeatherClear.Image = CType(resources.GetObject("Button_WeatherClear.Image"), System.Drawing.Image)
        Me.Button_WeatherClear.Location = New System.Drawing.Point(6, 21)
        Me.Button_WeatherClear.Name = "Button_WeatherClear"
        Me.Button_WeatherClear.Size = New System.Drawing.Size(180, 61)
        Me.Button_WeatherClear.TabIndex = 0
        Me.Button_WeatherClear.Text = "按我關下雨"
        Me.Button_WeatherClear.UseVisualStyleBackColor = True
        '
        'Group_Difficulty
        '
        Me.Group_Difficulty.Controls.Add(Me.Button_Difficulty3)
        Me.Group_Difficulty.Controls.Add(Me.Button_Difficulty2)
        Me.Group_Difficulty.Controls.Add(Me.Button_Difficulty1)
        Me.Group_Difficulty.Controls.Add(Me.Button_Difficulty0)
        Me.Group_Difficulty.Location = New System.Drawing.Point(5, 282)
        Me.Group_Difficulty.Name = "Group_Difficulty"
        Me.Group_Difficulty.Size = New System.Drawing.Size(186, 99)
        Me.Group_Difficulty.TabIndex = 20
        Me.Group_Difficulty.TabStop = False
        Me.Group_Difficulty.Text = "調整難度"
        '
        'Button_Difficulty3
        '
        Me.Button_Difficulty3.BackColor = System.Drawing.Color.DarkRed
        Me.Button_Difficulty3.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Difficulty3.ForeColor = System.Drawing.Color.White
        Me.Button_Difficulty3.Location = New System.Drawing.Point(96, 59)
        Me.Button_Difficulty3.Name = "Button_Difficulty3"
        Me.Button_Difficulty3.Size = New System.Drawing.Size(84, 34)
        Me.Button_Difficulty3.TabIndex = 3
        Me.Button_Difficulty3.Text = "困難"
        Me.Button_Difficulty3.UseVisualStyleBackColor = False
        '
        'Button_Difficulty2
        '
        Me.Button_Difficulty2.BackColor = System.Drawing.Color.Goldenrod
        Me.Button_Difficulty2.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Difficulty2.ForeColor = System.Drawing.Color.White
        Me.Button_Difficulty2.Location = New System.Drawing.Point(6, 59)
        Me.Button_Difficulty2.Name = "Button_Difficulty2"
        Me.Button_Difficulty2.Size = New System.Drawing.Size(84, 34)
        Me.Button_Difficulty2.TabIndex = 2
        Me.Button_Difficulty2.Text = "普通"
        Me.Button_Difficulty2.UseVisualStyleBackColor = False
        '
        'Button_Difficulty1
        '
        Me.Button_Difficulty1.BackColor = System.Drawing.Color.Green
        Me.Button_Difficulty1.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Difficulty1.ForeColor = System.Drawing.Color.White
        Me.Button_Difficulty1.Location = New System.Drawing.Point(96, 21)
        Me.Button_Difficulty1.Name = "Button_Difficulty1"
        Me.Button_Difficulty1.Size = New System.Drawing.Size(84, 34)
        Me.Button_Difficulty1.TabIndex = 1
        Me.Button_Difficulty1.Text = "簡單"
        Me.Button_Difficulty1.UseVisualStyleBackColor = False
        '
        'Button_Difficulty0
        '
        Me.Button_Difficulty0.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button_Difficulty0.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Difficulty0.ForeColor = System.Drawing.Color.White
        Me.Button_Difficulty0.Location = New System.Drawing.Point(6, 21)
        Me.Button_Difficulty0.Name = "Button_Difficulty0"
        Me.Button_Difficulty0.Size = New System.Drawing.Size(84, 34)
        Me.Button_Difficulty0.TabIndex = 0
        Me.Button_Difficulty0.Text = "和平"
        Me.Button_Difficulty0.UseVisualStyleBackColor = False
        '
        'Group_GameMode
        '
        Me.Group_GameMode.Controls.Add(Me.Button_GameMode2)
        Me.Group_GameMode.Controls.Add(Me.Button_GameMode3)
        Me.Group_GameMode.Controls.Add(Me.Button_GameMode1)
        Me.Group_GameMode.Controls.Add(Me.Button_GameMode0)
        Me.Group_GameMode.Location = New System.Drawing.Point(197, 282)
        Me.Group_GameMode.Name = "Group_GameMode"
        Me.Group_GameMode.Size = New System.Drawing.Size(177, 99)
        Me.Group_GameMode.TabIndex = 21
        Me.Group_GameMode.TabStop = False
        Me.Group_GameMode.Text = "切換模式"
        '
        'Button_GameMode2
        '
        Me.Button_GameMode2.Image = CType(resources.GetObject("Button_GameMode2.Image"), System.Drawing.Image)
        Me.Button_GameMode2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_GameMode2.Location = New System.Drawing.Point(94, 59)
        Me.Button_GameMode2.Name = "Button_GameMode2"
        Me.Button_GameMode2.Size = New System.Drawing.Size(75, 34)
        Me.Button_GameMode2.TabIndex = 3
        Me.Button_GameMode2.Text = "冒險"
        Me.Button_GameMode2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_GameMode2.UseVisualStyleBackColor = True
        '
        'Button_GameMode3
        '
        Me.Button_GameMode3.Image = CType(resources.GetObject("Button_GameMode3.Image"), System.Drawing.Image)
        Me.Button_GameMode3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_GameMode3.Location = New System.Drawing.Point(8, 59)
        Me.Button_GameMode3.Name = "Button_GameMode3"
        Me.Button_GameMode3.Size = New System.Drawing.Size(75, 34)
        Me.Button_GameMode3.TabIndex = 2
        Me.Button_GameMode3.Text = "旁觀"
        Me.Button_GameMode3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_GameMode3.UseVisualStyleBackColor = True
        '
        'Button_GameMode1
        '
        Me.Button_GameMode1.Image = CType(resources.GetObject("Button_GameMode1.Image"), System.Drawing.Image)
        Me.Button_GameMode1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_GameMode1.Location = New System.Drawing.Point(8, 21)
        Me.Button_GameMode1.Name = "Button_GameMode1"
        Me.Button_GameMode1.Size = New System.Drawing.Size(75, 34)
        Me.Button_GameMode1.TabIndex = 1
        Me.Button_GameMode1.Text = "創造"
        Me.Button_GameMode1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_GameMode1.UseVisualStyleBackColor = True
        '
        'Button_GameMode0
        '
        Me.Button_GameMode0.Image = CType(resources.GetObject("Button_GameMode0.Image"), System.Drawing.Image)
        Me.Button_GameMode0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_GameMode0.Location = New System.Drawing.Point(94, 21)
        Me.Button_GameMode0.Name = "Button_GameMode0"
        Me.Button_GameMode0.Size = New System.Drawing.Size(75, 34)
        Me.Button_GameMode0.TabIndex = 0
        Me.Button_GameMode0.Text = "生存"
        Me.Button_GameMode0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_GameMode0.UseVisualStyleBackColor = True
        '
        'Group_TimeSet
        '
        Me.Group_TimeSet.Controls.Add(Me.Button_TimeSet18000)
        Me.Group_TimeSet.Controls.Add(Me.Button_TimeSet12000)
        Me.Group_TimeSet.Controls.Add(Me.Button_TimeSet6000)
        Me.Group_TimeSet.Controls.Add(Me.Button_TimeSet0)
        Me.Group_TimeSet.Location = New System.Drawing.Point(5, 387)
        Me.Group_TimeSet.Name = "Group_TimeSet"
        Me.Group_TimeSet.Size = New System.Drawing.Size(369, 74)
        Me.Group_TimeSet.TabIndex = 22
        Me.Group_TimeSet.TabStop = False
        Me.Group_TimeSet.Text = "切換時間為"
        '
        'Button_TimeSet18000
        '
        Me.Button_TimeSet18000.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_TimeSet18000.ForeColor = System.Drawing.Color.White
        Me.Button_TimeSet18000.Image = CType(resources.GetObject("Button_TimeSet18000.Image"), System.Drawing.Image)
        Me.Button_TimeSet18000.Location = New System.Drawing.Point(278, 21)
        Me.Button_TimeSet18000.Name = "Button_TimeSet18000"
        Me.Button_TimeSet18000.Size = New System.Drawing.Size(84, 47)
        Me.Button_TimeSet18000.TabIndex = 3
        Me.Button_TimeSet18000.Text = "午夜"
        Me.Button_TimeSet18000.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_TimeSet18000.UseVisualStyleBackColor = True
        '
        'Button_TimeSet12000
        '
        Me.Button_TimeSet12000.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_TimeSet12000.ForeColor = System.Drawing.Color.White
        Me.Button_TimeSet12000.Image = CType(resources.GetObject("Button_TimeSet12000.Image"), System.Drawing.Image)
        Me.Button_TimeSet12000.Location = New System.Drawing.Point(187, 21)
        Me.Button_TimeSet12000.Name = "Button_TimeSet12000"
        Me.Button_TimeSet12000.Size = New System.Drawing.Size(84, 47)
        Me.Button_TimeSet12000.TabIndex = 2
        Me.Button_TimeSet12000.Text = "黃昏"
        Me.Button_TimeSet12000.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_TimeSet12000.UseVisualStyleBackColor = True
        '
        'Button_TimeSet6000
        '
        Me.Button_TimeSet6000.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_TimeSet6000.ForeColor = System.Drawing.Color.White
        Me.Button_TimeSet6000.Image = CType(resources.GetObject("Button_TimeSet6000.Image"), System.Drawing.Image)
        Me.Button_TimeSet6000.Location = New System.Drawing.Point(97, 21)
        Me.Button_TimeSet6000.Name = "Button_TimeSet6000"
        Me.Button_TimeSet6000.Size = New System.Drawing.Size(84, 47)
        Me.Button_TimeSet6000.TabIndex = 1
        Me.Button_TimeSet6000.Text = "中午"
        Me.Button_TimeSet6000.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_TimeSet6000.UseVisualStyleBackColor = True
        '
        'Button_TimeSet0
        '
        Me.Button_TimeSet0.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_TimeSet0.ForeColor = System.Drawing.Color.White
        Me.Button_TimeSet0.Image = CType(resources.GetObject("Button_TimeSet0.Image"), System.Drawing.Image)
        Me.Button_TimeSet0.Location = New System.Drawing.Point(7, 21)
        Me.Button_TimeSet0.Name = "Button_TimeSet0"
        Me.Button_TimeSet0.Size = New System.Drawing.Size(84, 47)
        Me.Button_TimeSet0.TabIndex = 0
        Me.Button_TimeSet0.Text = "日出"
        Me.Button_TimeSet0.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_TimeSet0.UseVisualStyleBackColor = True
        '
        'TabControl00
        '
        Me.TabControl00.Controls.Add(Me.TabPage001)
        Me.TabControl00.Controls.Add(Me.TabPage002)
        Me.TabControl00.Location = New System.Drawing.Point(12, 27)
        Me.TabControl00.Name = "TabControl00"
        Me.TabControl00.SelectedIndex = 0
        Me.TabControl00.Size = New System.Drawing.Size(389, 493)
        Me.TabControl00.TabIndex = 23
        '
        'TabPage001
        '
        Me.TabPage001.Controls.Add(Me.Group_CommandBlock)
        Me.TabPage001.Controls.Add(Me.Group_TimeSet)
        Me.TabPage001.Controls.Add(Me.Group_TpUp)
        Me.TabPage001.Controls.Add(Me.Group_GameMode)
        Me.TabPage001.Controls.Add(Me.Group_ClearItemsOnGround)
        Me.TabPage001.Controls.Add(Me.GroupBox_TextColor)
        Me.TabPage001.Controls.Add(Me.Group_Difficulty)
        Me.TabPage001.Controls.Add(Me.Group_WeatherClear)
        Me.TabPage001.Location = New System.Drawing.Point(4, 22)
        Me.TabPage001.Name = "TabPage001"
        Me.TabPage001.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage001.Size = New System.Drawing.Size(381, 467)
        Me.TabPage001.TabIndex = 0
        Me.TabPage001.Text = "1"
        Me.TabPage001.UseVisualStyleBackColor = True
        '
        'TabPage002
        '
        Me.TabPage002.Controls.Add(Me.Label9)
        Me.TabPage002.Location = New System.Drawing.Point(4, 22)
        Me.TabPage002.Name = "TabPage002"
        Me.TabPage002.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage002.Size = New System.Drawing.Size(381, 467)
        Me.TabPage002.TabIndex = 1
        Me.TabPage002.Text = "2"
        Me.TabPage002.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("新細明體", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label9.Location = New System.Drawing.Point(136, 59)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(106, 24)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "尚待新增"
        '
        'Form_CommonCommand
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(413, 545)
        Me.Controls.Add(Me.TabControl00)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form_CommonCommand"
        Me.Text = "RWMCCG - 常用指令集"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.Group_CommandBlock.ResumeLayout(False)
        Me.Group_CommandBlock.PerformLayout()
        CType(Me.NumericUpDown_CommandBlock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip_GiveCommandBlock.ResumeLayout(False)
        Me.Group_ClearItemsOnGround.ResumeLayout(False)
        Me.Group_TpUp.ResumeLayout(False)
        Me.Group_TpUp.PerformLayout()
        CType(Me.NumericUpDown_TpUp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip_TpUp.ResumeLayout(False)
        Me.GroupBox_TextColor.ResumeLayout(False)
        Me.GroupBox_TextColor.PerformLayout()
        Me.ContextMenuStrip_TextColor.ResumeLayout(False)
        Me.Group_WeatherClear.ResumeLayout(False)
        Me.Group_Difficulty.ResumeLayout(False)
        Me.Group_GameMode.ResumeLayout(False)
        Me.Group_TimeSet.ResumeLayout(False)
        Me.TabControl00.ResumeLayout(False)
        Me.TabPage001.ResumeLayout(False)
        Me.TabPage002.ResumeLayout(False)
        Me.TabPage002.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents 複製指令ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 呼叫主選單ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 關閉此視窗ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 結束整個程式ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 目錄MToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents BottomMessage As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Group_CommandBlock As System.Windows.Forms.GroupBox
    Friend WithEvents Button_CommandBlock As System.Windows.Forms.Button
    Friend WithEvents TextBox_CommandBlock As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_CommandBlock As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Group_ClearItemsOnGround As System.Windows.Forms.GroupBox
    Friend WithEvents Button_ClearItemsOnGround As System.Windows.Forms.Button
    Friend WithEvents ContextMenuStrip_GiveCommandBlock As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents P最近的玩家ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A所有玩家ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents R隨機玩家ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Group_TpUp As System.Windows.Forms.GroupBox
    Friend WithEvents Button_TpUp As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_TpUp As System.Windows.Forms.NumericUpDown
    Friend WithEvents ContextMenuStrip_TpUp As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 往上5格ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 往上20格ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 往上100格ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 往上300格ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox_TextColor As System.Windows.Forms.GroupBox
    Friend WithEvents Button_TextColor As System.Windows.Forms.Button
    Friend WithEvents TextBox_TextColor As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ListBox_TextColor As System.Windows.Forms.ListBox
    Friend WithEvents ContextMenuStrip_TextColor As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 顏色ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 黑色ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 寶藍ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 深綠ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 青色ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 磚紅ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 字體ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 紫色ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 橘色ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 淺灰ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 深灰ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 靛藍ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A亮綠ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents B水藍ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C鮮紅ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents D桃紅ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents E黃色ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents F白色ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents KOD隨56awToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents L粗體ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M刪除線ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents N底線ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents O斜體ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents R重置ResetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Group_WeatherClear As System.Windows.Forms.GroupBox
    Friend WithEvents Button_WeatherClear As System.Windows.Forms.Button
    Friend WithEvents Group_Difficulty As System.Windows.Forms.GroupBox
    Friend WithEvents Button_Difficulty1 As System.Windows.Forms.Button
    Friend WithEvents Button_Difficulty0 As System.Windows.Forms.Button
    Friend WithEvents Button_Difficulty3 As System.Windows.Forms.Button
    Friend WithEvents Button_Difficulty2 As System.Windows.Forms.Button
    Friend WithEvents Group_GameMode As System.Windows.Forms.GroupBox
    Friend WithEvents Button_GameMode0 As System.Windows.Forms.Button
    Friend WithEvents Button_GameMode1 As System.Windows.Forms.Button
    Friend WithEvents Button_GameMode2 As System.Windows.Forms.Button
    Friend WithEvents Button_GameMode3 As System.Windows.Forms.Button
    Friend WithEvents Group_TimeSet As System.Windows.Forms.GroupBox
    Friend WithEvents Button_TimeSet0 As System.Windows.Forms.Button
    Friend WithEvents Button_TimeSet18000 As System.Windows.Forms.Button
    Friend WithEvents Button_TimeSet12000 As System.Windows.Forms.Button
    Friend WithEvents Button_TimeSet6000 As System.Windows.Forms.Button
    Friend WithEvents TabControl00 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage001 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage002 As System.Windows.Forms.TabPage
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents 往下300格ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 往下100格ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 往下20格ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 往下5格ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
