Partial Class Form_TechnicalBlock
    Inherits System.Windows.Forms.Form

    'NOTE: 以下為 Windows Form 設計工具所需的程式碼
    '請使用表單設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_TechnicalBlock))
        '
        'Group_IDtype
        '
        Me.Group_IDtype.Controls.Add(Me.ListBox_IDType)
        Me.Group_IDtype.Location = New System.Drawing.Point(12, 373)
        Me.Group_IDtype.Name = "Group_IDtype"
        Me.Group_IDtype.Size = New System.Drawing.Size(288, 66)
        Me.Group_IDtype.TabIndex = 13
        Me.Group_IDtype.TabStop = False
        Me.Group_IDtype.Text = "方塊ID類型"
        '
        'ListBox_IDType
        '
        Me.ListBox_IDType.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ListBox_IDType.FormattingEnabled = True
        Me.ListBox_IDType.ItemHeight = 16
        Me.ListBox_IDType.Items.AddRange(New Object() {"英文型ID - Minecraft 1.7 以上建議使用", "數字型ID - Minecraft 1.7.10 以下可用"})
        Me.ListBox_IDType.Location = New System.Drawing.Point(6, 21)
        Me.ListBox_IDType.Name = "ListBox_IDType"
        Me.ListBox_IDType.Size = New System.Drawing.Size(276, 36)
        Me.ListBox_IDType.TabIndex = 0
        '
        'Button_Output
        '
        Me.Button_Output.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button_Output.Location = New System.Drawing.Point(12, 445)
        Me.Button_Output.Name = "Button_Output"
        Me.Button_Output.Size = New System.Drawing.Size(94, 26)
        Me.Button_Output.TabIndex = 14
        Me.Button_Output.Text = "生成指令"
        Me.Button_Output.UseVisualStyleBackColor = True
        '
        'Button_Copy
        '
        Me.Button_Copy.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button_Copy.Location = New System.Drawing.Point(112, 445)
        Me.Button_Copy.Name = "Button_Copy"
        Me.Button_Copy.Size = New System.Drawing.Size(71, 26)
        Me.Button_Copy.TabIndex = 15
        Me.Button_Copy.Text = "複製"
        Me.Button_Copy.UseVisualStyleBackColor = True
        '
        'Text_OutPut
        '
        Me.Text_OutPut.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Text_OutPut.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Text_OutPut.Location = New System.Drawing.Point(189, 446)
        Me.Text_OutPut.Name = "Text_OutPut"
        Me.Text_OutPut.Size = New System.Drawing.Size(413, 27)
        Me.Text_OutPut.TabIndex = 16
        '
        'TabControl_Blocks
        '
        Me.TabControl_Blocks.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl_Blocks.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0009)
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0011)
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0017_12)
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0017_13)
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0017_14)
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0017_15)
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0034)
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0043_8)
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0043_9)
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0046_1)
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0051)
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0059)
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0060)
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0062)
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0074)
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0075)
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0083)
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0086)
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0090)
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0092)
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0094)
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0099)
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0100)
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0104)
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0105)
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0118)
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0119)
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0127)
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0137)
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0141)
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0142)
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0150)
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0162_12)
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0162_13)
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0166)
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0170)
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0207)
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0208)
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0209)
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0210)
        Me.TabControl_Blocks.Controls.Add(Me.TabPage_0211)
        Me.TabControl_Blocks.Location = New System.Drawing.Point(306, 27)
        Me.TabControl_Blocks.Name = "TabControl_Blocks"
        Me.TabControl_Blocks.SelectedIndex = 0
        Me.TabControl_Blocks.Size = New System.Drawing.Size(296, 419)
        Me.TabControl_Blocks.TabIndex = 17
        '
        'TabPage_0009
        '
        Me.TabPage_0009.Controls.Add(Me.Group_Block0009_02)
        Me.TabPage_0009.Controls.Add(Me.Group_Block0009_01)
        Me.TabPage_0009.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0009.Name = "TabPage_0009"
        Me.TabPage_0009.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_0009.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0009.TabIndex = 0
        Me.TabPage_0009.Text = "水(源)"
        Me.TabPage_0009.UseVisualStyleBackColor = True
        '
        'Group_Block0009_02
        '
        Me.Group_Block0009_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0009_02.Controls.Add(Me.Label_Block0009_02)
        Me.Group_Block0009_02.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Group_Block0009_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Group_Block0009_02.Location = New System.Drawing.Point(3, 72)
        Me.Group_Block0009_02.Name = "Group_Block0009_02"
        Me.Group_Block0009_02.Size = New System.Drawing.Size(282, 40)
        Me.Group_Block0009_02.TabIndex = 2
        Me.Group_Block0009_02.TabStop = False
        Me.Group_Block0009_02.Text = "使用限制"
        '
        'Label_Block0009_02
        '
        Me.Label_Block0009_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0009_02.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Block0009_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Block0009_02.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0009_02.Name = "Label_Block0009_02"
        Me.Label_Block0009_02.Size = New System.Drawing.Size(270, 19)
        Me.Label_Block0009_02.TabIndex = 0
        Me.Label_Block0009_02.Text = "此方塊於 Minecraft 1.8 以上版本無法give"
        '
        'Group_Block0009_01
        '
        Me.Group_Block0009_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0009_01.Controls.Add(Me.Label_Block0009_01)
        Me.Group_Block0009_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0009_01.Name = "Group_Block0009_01"
        Me.Group_Block0009_01.Size = New System.Drawing.Size(282, 51)
        Me.Group_Block0009_01.TabIndex = 1
        Me.Group_Block0009_01.TabStop = False
        Me.Group_Block0009_01.Text = "特性"
        '
        'Label_Block0009_01
        '
        Me.Label_Block0009_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0009_01.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0009_01.Name = "Label_Block0009_01"
        Me.Label_Block0009_01.Size = New System.Drawing.Size(270, 26)
        Me.Label_Block0009_01.TabIndex = 0
        Me.Label_Block0009_01.Text = "不會流動的水方塊，若旁邊有方塊更新，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "則會開始流動。"
        '
        'TabPage_0011
        '
        Me.TabPage_0011.Controls.Add(Me.Group_Block0011_02)
        Me.TabPage_0011.Controls.Add(Me.Group_Block0011_01)
        Me.TabPage_0011.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0011.Name = "TabPage_0011"
        Me.TabPage_0011.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_0011.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0011.TabIndex = 1
        Me.TabPage_0011.Text = "岩漿(源)"
        Me.TabPage_0011.UseVisualStyleBackColor = True
        '
        'Group_Block0011_02
        '
        Me.Group_Block0011_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0011_02.Controls.Add(Me.Label_Block0011_02)
        Me.Group_Block0011_02.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Group_Block0011_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Group_Block0011_02.Location = New System.Drawing.Point(3, 72)
        Me.Group_Block0011_02.Name = "Group_Block0011_02"
        Me.Group_Block0011_02.Size = New System.Drawing.Size(282, 40)
        Me.Group_Block0011_02.TabIndex = 4
        Me.Group_Block0011_02.TabStop = False
        Me.Group_Block0011_02.Text = "使用限制"
        '
        'Label_Block0011_02
        '
        Me.Label_Block0011_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0011_02.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Block0011_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Block0011_02.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0011_02.Name = "Label_Block0011_02"
        Me.Label_Block0011_02.Size = New System.Drawing.Size(270, 19)
        Me.Label_Block0011_02.TabIndex = 0
        Me.Label_Block0011_02.Text = "此方塊於 Minecraft 1.8 以上版本無法give"
        '
        'Group_Block0011_01
        '
        Me.Group_Block0011_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0011_01.Controls.Add(Me.Label_Block0011_01)
        Me.Group_Block0011_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0011_01.Name = "Group_Block0011_01"
        Me.Group_Block0011_01.Size = New System.Drawing.Size(282, 51)
        Me.Group_Block0011_01.TabIndex = 3
        Me.Group_Block0011_01.TabStop = False
        Me.Group_Block0011_01.Text = "特性"
        '
        'Label_Block0011_01
        '
        Me.Label_Block0011_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0011_01.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0011_01.Name = "Label_Block0011_01"
        Me.Label_Block0011_01.Size = New System.Drawing.Size(270, 26)
        Me.Label_Block0011_01.TabIndex = 0
        Me.Label_Block0011_01.Text = "不會流動的岩漿方塊，若旁邊有方塊更新，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "則會開始流動。"
        '
        'TabPage_0017_12
        '
        Me.TabPage_0017_12.Controls.Add(Me.PictureBox_Block0017_12_02)
        Me.TabPage_0017_12.Controls.Add(Me.Group_Block0017_12_02)
        Me.TabPage_0017_12.Controls.Add(Me.Group_Block0017_12_01)
        Me.TabPage_0017_12.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0017_12.Name = "TabPage_0017_12"
        Me.TabPage_0017_12.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0017_12.TabIndex = 2
        Me.TabPage_0017_12.Text = "橡木原木(六面樹皮)"
        Me.TabPage_0017_12.UseVisualStyleBackColor = True
        '
        'PictureBox_Block0017_12_02
        '
        Me.PictureBox_Block0017_12_02.Image = CType(resources.GetObject("PictureBox_Block0017_12_02.Image"), System.Drawing.Image)
        Me.PictureBox_Block0017_12_02.Location = New System.Drawing.Point(38, 182)
        Me.PictureBox_Block0017_12_02.Name = "PictureBox_Block0017_12_02"
        Me.PictureBox_Block0017_12_02.Size = New System.Drawing.Size(200, 172)
        Me.PictureBox_Block0017_12_02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Block0017_12_02.TabIndex = 7
        Me.PictureBox_Block0017_12_02.TabStop = False
        '
        'Group_Block0017_12_02
        '
        Me.Group_Block0017_12_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0017_12_02.Controls.Add(Me.PictureBox_Block0017_12_01)
        Me.Group_Block0017_12_02.Controls.Add(Me.Label_Block0017_12_02)
        Me.Group_Block0017_12_02.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Group_Block0017_12_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Group_Block0017_12_02.Location = New System.Drawing.Point(3, 63)
        Me.Group_Block0017_12_02.Name = "Group_Block0017_12_02"
        Me.Group_Block0017_12_02.Size = New System.Drawing.Size(282, 59)
        Me.Group_Block0017_12_02.TabIndex = 6
        Me.Group_Block0017_12_02.TabStop = False
        Me.Group_Block0017_12_02.Text = "使用限制"
        '
        'PictureBox_Block0017_12_01
        '
        Me.PictureBox_Block0017_12_01.Image = CType(resources.GetObject("PictureBox_Block0017_12_01.Image"), System.Drawing.Image)
        Me.PictureBox_Block0017_12_01.Location = New System.Drawing.Point(8, 18)
        Me.PictureBox_Block0017_12_01.Name = "PictureBox_Block0017_12_01"
        Me.PictureBox_Block0017_12_01.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox_Block0017_12_01.TabIndex = 1
        Me.PictureBox_Block0017_12_01.TabStop = False
        '
        'Label_Block0017_12_02
        '
        Me.Label_Block0017_12_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0017_12_02.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Block0017_12_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Block0017_12_02.Location = New System.Drawing.Point(46, 18)
        Me.Label_Block0017_12_02.Name = "Label_Block0017_12_02"
        Me.Label_Block0017_12_02.Size = New System.Drawing.Size(230, 32)
        Me.Label_Block0017_12_02.TabIndex = 0
        Me.Label_Block0017_12_02.Text = "此方塊於 Minecraft 1.8 以上版本" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "give會失去材質"
        '
        'Group_Block0017_12_01
        '
        Me.Group_Block0017_12_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0017_12_01.Controls.Add(Me.Label_Block0017_12_01)
        Me.Group_Block0017_12_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0017_12_01.Name = "Group_Block0017_12_01"
        Me.Group_Block0017_12_01.Size = New System.Drawing.Size(282, 42)
        Me.Group_Block0017_12_01.TabIndex = 5
        Me.Group_Block0017_12_01.TabStop = False
        Me.Group_Block0017_12_01.Text = "特性"
        '
        'Label_Block0017_12_01
        '
        Me.Label_Block0017_12_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0017_12_01.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0017_12_01.Name = "Label_Block0017_12_01"
        Me.Label_Block0017_12_01.Size = New System.Drawing.Size(270, 19)
        Me.Label_Block0017_12_01.TabIndex = 0
        Me.Label_Block0017_12_01.Text = "這種原木方塊的六面都會是樹皮的材質。"
        '
        'TabPage_0017_13
        '
        Me.TabPage_0017_13.Controls.Add(Me.PictureBox_Block0017_13_02)
        Me.TabPage_0017_13.Controls.Add(Me.Group_Block0017_13_02)
        Me.TabPage_0017_13.Controls.Add(Me.Group_Block0017_13_01)
        Me.TabPage_0017_13.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0017_13.Name = "TabPage_0017_13"
        Me.TabPage_0017_13.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0017_13.TabIndex = 3
        Me.TabPage_0017_13.Text = "杉木原木(六面樹皮)"
        Me.TabPage_0017_13.UseVisualStyleBackColor = True
        '
        'PictureBox_Block0017_13_02
        '
        Me.PictureBox_Block0017_13_02.Image = CType(resources.GetObject("PictureBox_Block0017_13_02.Image"), System.Drawing.Image)
        Me.PictureBox_Block0017_13_02.Location = New System.Drawing.Point(40, 178)
        Me.PictureBox_Block0017_13_02.Name = "PictureBox_Block0017_13_02"
        Me.PictureBox_Block0017_13_02.Size = New System.Drawing.Size(207, 181)
        Me.PictureBox_Block0017_13_02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Block0017_13_02.TabIndex = 10
        Me.PictureBox_Block0017_13_02.TabStop = False
        '
        'Group_Block0017_13_02
        '
        Me.Group_Block0017_13_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0017_13_02.Controls.Add(Me.PictureBox_Block0017_13_01)
        Me.Group_Block0017_13_02.Controls.Add(Me.Label_Block0017_13_02)
        Me.Group_Block0017_13_02.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Group_Block0017_13_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Group_Block0017_13_02.Location = New System.Drawing.Point(3, 63)
        Me.Group_Block0017_13_02.Name = "Group_Block0017_13_02"
        Me.Group_Block0017_13_02.Size = New System.Drawing.Size(282, 59)
        Me.Group_Block0017_13_02.TabIndex = 9
        Me.Group_Block0017_13_02.TabStop = False
        Me.Group_Block0017_13_02.Text = "使用限制"
        '
        'PictureBox_Block0017_13_01
        '
        Me.PictureBox_Block0017_13_01.Image = CType(resources.GetObject("PictureBox_Block0017_13_01.Image"), System.Drawing.Image)
        Me.PictureBox_Block0017_13_01.Location = New System.Drawing.Point(8, 18)
        Me.PictureBox_Block0017_13_01.Name = "PictureBox_Block0017_13_01"
        Me.PictureBox_Block0017_13_01.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox_Block0017_13_01.TabIndex = 1
        Me.PictureBox_Block0017_13_01.TabStop = False
        '
        'Label_Block0017_13_02
        '
        Me.Label_Block0017_13_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0017_13_02.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Block0017_13_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Block0017_13_02.Location = New System.Drawing.Point(46, 18)
        Me.Label_Block0017_13_02.Name = "Label_Block0017_13_02"
        Me.Label_Block0017_13_02.Size = New System.Drawing.Size(230, 32)
        Me.Label_Block0017_13_02.TabIndex = 0
        Me.Label_Block0017_13_02.Text = "此方塊於 Minecraft 1.8 以上版本" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "give會失去材質"
        '
        'Group_Block0017_13_01
        '
        Me.Group_Block0017_13_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0017_13_01.Controls.Add(Me.Label_Block0017_13_01)
        Me.Group_Block0017_13_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0017_13_01.Name = "Group_Block0017_13_01"
        Me.Group_Block0017_13_01.Size = New System.Drawing.Size(282, 42)
        Me.Group_Block0017_13_01.TabIndex = 8
        Me.Group_Block0017_13_01.TabStop = False
        Me.Group_Block0017_13_01.Text = "特性"
        '
        'Label_Block0017_13_01
        '
        Me.Label_Block0017_13_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0017_13_01.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0017_13_01.Name = "Label_Block0017_13_01"
        Me.Label_Block0017_13_01.Size = New System.Drawing.Size(270, 19)
        Me.Label_Block0017_13_01.TabIndex = 0
        Me.Label_Block0017_13_01.Text = "這種原木方塊的六面都會是樹皮的材質。"
        '
        'TabPage_0017_14
        '
        Me.TabPage_0017_14.Controls.Add(Me.PictureBox_Block0017_14_02)
        Me.TabPage_0017_14.Controls.Add(Me.Group_Block0017_14_02)
        Me.TabPage_0017_14.Controls.Add(Me.Group_Block0017_14_01)
        Me.TabPage_0017_14.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0017_14.Name = "TabPage_0017_14"
        Me.TabPage_0017_14.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0017_14.TabIndex = 4
        Me.TabPage_0017_14.Text = "樺木原木(六面樹皮)"
        Me.TabPage_0017_14.UseVisualStyleBackColor = True
        '
        'PictureBox_Block0017_14_02
        '
        Me.PictureBox_Block0017_14_02.Image = CType(resources.GetObject("PictureBox_Block0017_14_02.Image"), System.Drawing.Image)
        Me.PictureBox_Block0017_14_02.Location = New System.Drawing.Point(35, 173)
        Me.PictureBox_Block0017_14_02.Name = "PictureBox_Block0017_14_02"
        Me.PictureBox_Block0017_14_02.Size = New System.Drawing.Size(211, 193)
        Me.PictureBox_Block0017_14_02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Block0017_14_02.TabIndex = 13
        Me.PictureBox_Block0017_14_02.TabStop = False
        '
        'Group_Block0017_14_02
        '
        Me.Group_Block0017_14_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0017_14_02.Controls.Add(Me.PictureBox_Block0017_14_01)
        Me.Group_Block0017_14_02.Controls.Add(Me.Label_Block0017_14_02)
        Me.Group_Block0017_14_02.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Group_Block0017_14_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Group_Block0017_14_02.Location = New System.Drawing.Point(3, 63)
        Me.Group_Block0017_14_02.Name = "Group_Block0017_14_02"
        Me.Group_Block0017_14_02.Size = New System.Drawing.Size(282, 59)
        Me.Group_Block0017_14_02.TabIndex = 12
        Me.Group_Block0017_14_02.TabStop = False
        Me.Group_Block0017_14_02.Text = "使用限制"
        '
        'PictureBox_Block0017_14_01
        '
        Me.PictureBox_Block0017_14_01.Image = CType(resources.GetObject("PictureBox_Block0017_14_01.Image"), System.Drawing.Image)
        Me.PictureBox_Block0017_14_01.Location = New System.Drawing.Point(8, 18)
        Me.PictureBox_Block0017_14_01.Name = "PictureBox_Block0017_14_01"
        Me.PictureBox_Block0017_14_01.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox_Block0017_14_01.TabIndex = 1
        Me.PictureBox_Block0017_14_01.TabStop = False
        '
        'Label_Block0017_14_02
        '
        Me.Label_Block0017_14_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0017_14_02.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Block0017_14_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Block0017_14_02.Location = New System.Drawing.Point(46, 18)
        Me.Label_Block0017_14_02.Name = "Label_Block0017_14_02"
        Me.Label_Block0017_14_02.Size = New System.Drawing.Size(230, 32)
        Me.Label_Block0017_14_02.TabIndex = 0
        Me.Label_Block0017_14_02.Text = "此方塊於 Minecraft 1.8 以上版本" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "give會失去材質"
        '
        'Group_Block0017_14_01
        '
        Me.Group_Block0017_14_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0017_14_01.Controls.Add(Me.Label_Block0017_14_01)
        Me.Group_Block0017_14_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0017_14_01.Name = "Group_Block0017_14_01"
        Me.Group_Block0017_14_01.Size = New System.Drawing.Size(282, 42)
        Me.Group_Block0017_14_01.TabIndex = 11
        Me.Group_Block0017_14_01.TabStop = False
        Me.Group_Block0017_14_01.Text = "特性"
        '
        'Label_Block0017_14_01
        '
        Me.Label_Block0017_14_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0017_14_01.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0017_14_01.Name = "Label_Block0017_14_01"
        Me.Label_Block0017_14_01.Size = New System.Drawing.Size(270, 19)
        Me.Label_Block0017_14_01.TabIndex = 0
        Me.Label_Block0017_14_01.Text = "這種原木方塊的六面都會是樹皮的材質。"
        '
        'TabPage_0017_15
        '
        Me.TabPage_0017_15.Controls.Add(Me.PictureBox_Block0017_15_02)
        Me.TabPage_0017_15.Controls.Add(Me.Group_Block0017_15_02)
        Me.TabPage_0017_15.Controls.Add(Me.Group_Block0017_15_01)
        Me.TabPage_0017_15.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0017_15.Name = "TabPage_0017_15"
        Me.TabPage_0017_15.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0017_15.TabIndex = 5
        Me.TabPage_0017_15.Text = "叢林木原木(六面樹皮)"
        Me.TabPage_0017_15.UseVisualStyleBackColor = True
        '
        'PictureBox_Block0017_15_02
        '
        Me.PictureBox_Block0017_15_02.Image = CType(resources.GetObject("PictureBox_Block0017_15_02.Image"), System.Drawing.Image)
        Me.PictureBox_Block0017_15_02.Location = New System.Drawing.Point(25, 174)
        Me.PictureBox_Block0017_15_02.Name = "PictureBox_Block0017_15_02"
        Me.PictureBox_Block0017_15_02.Size = New System.Drawing.Size(228, 193)
        Me.PictureBox_Block0017_15_02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Block0017_15_02.TabIndex = 13
        Me.PictureBox_Block0017_15_02.TabStop = False
        '
        'Group_Block0017_15_02
        '
        Me.Group_Block0017_15_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0017_15_02.Controls.Add(Me.PictureBox_Block0017_15_01)
        Me.Group_Block0017_15_02.Controls.Add(Me.Label_Block0017_15_02)
        Me.Group_Block0017_15_02.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Group_Block0017_15_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Group_Block0017_15_02.Location = New System.Drawing.Point(3, 63)
        Me.Group_Block0017_15_02.Name = "Group_Block0017_15_02"
        Me.Group_Block0017_15_02.Size = New System.Drawing.Size(282, 59)
        Me.Group_Block0017_15_02.TabIndex = 12
        Me.Group_Block0017_15_02.TabStop = False
        Me.Group_Block0017_15_02.Text = "使用限制"
        '
        'PictureBox_Block0017_15_01
        '
        Me.PictureBox_Block0017_15_01.Image = CType(resources.GetObject("PictureBox_Block0017_15_01.Image"), System.Drawing.Image)
        Me.PictureBox_Block0017_15_01.Location = New System.Drawing.Point(8, 18)
        Me.PictureBox_Block0017_15_01.Name = "PictureBox_Block0017_15_01"
        Me.PictureBox_Block0017_15_01.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox_Block0017_15_01.TabIndex = 1
        Me.PictureBox_Block0017_15_01.TabStop = False
        '
        'Label_Block0017_15_02
        '
        Me.Label_Block0017_15_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0017_15_02.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Block0017_15_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Block0017_15_02.Location = New System.Drawing.Point(46, 18)
        Me.Label_Block0017_15_02.Name = "Label_Block0017_15_02"
        Me.Label_Block0017_15_02.Size = New System.Drawing.Size(230, 32)
        Me.Label_Block0017_15_02.TabIndex = 0
        Me.Label_Block0017_15_02.Text = "此方塊於 Minecraft 1.8 以上版本" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "give會失去材質"
        '
        'Group_Block0017_15_01
        '
        Me.Group_Block0017_15_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0017_15_01.Controls.Add(Me.Label_Block0017_15_01)
        Me.Group_Block0017_15_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0017_15_01.Name = "Group_Block0017_15_01"
        Me.Group_Block0017_15_01.Size = New System.Drawing.Size(282, 42)
        Me.Group_Block0017_15_01.TabIndex = 11
        Me.Group_Block0017_15_01.TabStop = False
        Me.Group_Block0017_15_01.Text = "特性"
        '
        'Label_Block0017_15_01
        '
        Me.Label_Block0017_15_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0017_15_01.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0017_15_01.Name = "Label_Block0017_15_01"
        Me.Label_Block0017_15_01.Size = New System.Drawing.Size(270, 19)
        Me.Label_Block0017_15_01.TabIndex = 0
        Me.Label_Block0017_15_01.Text = "這種原木方塊的六面都會是樹皮的材質。"
        '
        'TabPage_0034
        '
        Me.TabPage_0034.Controls.Add(Me.Group_Block0034_03)
        Me.TabPage_0034.Controls.Add(Me.PictureBox_Block0034_01)
        Me.TabPage_0034.Controls.Add(Me.Group_Block0034_02)
        Me.TabPage_0034.Controls.Add(Me.Group_Block0034_01)
        Me.TabPage_0034.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0034.Name = "TabPage_0034"
        Me.TabPage_0034.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0034.TabIndex = 6
        Me.TabPage_0034.Text = "活塞臂"
        Me.TabPage_0034.UseVisualStyleBackColor = True
        '
        'Group_Block0034_03
        '
        Me.Group_Block0034_03.Controls.Add(Me.ComboBox_Block0034_01)
        Me.Group_Block0034_03.Location = New System.Drawing.Point(23, 292)
        Me.Group_Block0034_03.Name = "Group_Block0034_03"
        Me.Group_Block0034_03.Size = New System.Drawing.Size(237, 57)
        Me.Group_Block0034_03.TabIndex = 17
        Me.Group_Block0034_03.TabStop = False
        Me.Group_Block0034_03.Text = "活塞臂面向 (以活塞頭為準)"
        '
        'ComboBox_Block0034_01
        '
        Me.ComboBox_Block0034_01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Block0034_01.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ComboBox_Block0034_01.FormattingEnabled = True
        Me.ComboBox_Block0034_01.Items.AddRange(New Object() {"向下", "向上", "向北", "向南", "向西", "向東"})
        Me.ComboBox_Block0034_01.Location = New System.Drawing.Point(6, 21)
        Me.ComboBox_Block0034_01.Name = "ComboBox_Block0034_01"
        Me.ComboBox_Block0034_01.Size = New System.Drawing.Size(225, 24)
        Me.ComboBox_Block0034_01.TabIndex = 0
        '
        'PictureBox_Block0034_01
        '
        Me.PictureBox_Block0034_01.Image = CType(resources.GetObject("PictureBox_Block0034_01.Image"), System.Drawing.Image)
        Me.PictureBox_Block0034_01.Location = New System.Drawing.Point(72, 132)
        Me.PictureBox_Block0034_01.Name = "PictureBox_Block0034_01"
        Me.PictureBox_Block0034_01.Size = New System.Drawing.Size(140, 131)
        Me.PictureBox_Block0034_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Block0034_01.TabIndex = 16
        Me.PictureBox_Block0034_01.TabStop = False
        '
        'Group_Block0034_02
        '
        Me.Group_Block0034_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0034_02.Controls.Add(Me.Label_Block0034_02)
        Me.Group_Block0034_02.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Group_Block0034_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Group_Block0034_02.Location = New System.Drawing.Point(3, 83)
        Me.Group_Block0034_02.Name = "Group_Block0034_02"
        Me.Group_Block0034_02.Size = New System.Drawing.Size(282, 43)
        Me.Group_Block0034_02.TabIndex = 15
        Me.Group_Block0034_02.TabStop = False
        Me.Group_Block0034_02.Text = "使用限制"
        '
        'Label_Block0034_02
        '
        Me.Label_Block0034_02.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0034_02.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Block0034_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Block0034_02.Location = New System.Drawing.Point(8, 18)
        Me.Label_Block0034_02.Name = "Label_Block0034_02"
        Me.Label_Block0034_02.Size = New System.Drawing.Size(268, 22)
        Me.Label_Block0034_02.TabIndex = 0
        Me.Label_Block0034_02.Text = "此方塊於 Minecraft 1.7.2 以上版本無法give"
        '
        'Group_Block0034_01
        '
        Me.Group_Block0034_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0034_01.Controls.Add(Me.Label_Block0034_01)
        Me.Group_Block0034_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0034_01.Name = "Group_Block0034_01"
        Me.Group_Block0034_01.Size = New System.Drawing.Size(282, 62)
        Me.Group_Block0034_01.TabIndex = 14
        Me.Group_Block0034_01.TabStop = False
        Me.Group_Block0034_01.Text = "特性"
        '
        'Label_Block0034_01
        '
        Me.Label_Block0034_01.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0034_01.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0034_01.Name = "Label_Block0034_01"
        Me.Label_Block0034_01.Size = New System.Drawing.Size(270, 41)
        Me.Label_Block0034_01.TabIndex = 0
        Me.Label_Block0034_01.Text = "只有活塞的前段，若旁邊有方塊更新，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "將會自動消失；其尾端長度超過一格，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "其將會插進附著的方塊。"
        '
        'TabPage_0043_8
        '
        Me.TabPage_0043_8.Controls.Add(Me.PictureBox_Block0043_8_01)
        Me.TabPage_0043_8.Controls.Add(Me.Group_Block0043_8_02)
        Me.TabPage_0043_8.Controls.Add(Me.Group_Block0043_8_01)
        Me.TabPage_0043_8.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0043_8.Name = "TabPage_0043_8"
        Me.TabPage_0043_8.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0043_8.TabIndex = 7
        Me.TabPage_0043_8.Text = "平滑的雙層石半磚"
        Me.TabPage_0043_8.UseVisualStyleBackColor = True
        '
        'PictureBox_Block0043_8_01
        '
        Me.PictureBox_Block0043_8_01.Image = CType(resources.GetObject("PictureBox_Block0043_8_01.Image"), System.Drawing.Image)
        Me.PictureBox_Block0043_8_01.Location = New System.Drawing.Point(42, 143)
        Me.PictureBox_Block0043_8_01.Name = "PictureBox_Block0043_8_01"
        Me.PictureBox_Block0043_8_01.Size = New System.Drawing.Size(200, 193)
        Me.PictureBox_Block0043_8_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Block0043_8_01.TabIndex = 19
        Me.PictureBox_Block0043_8_01.TabStop = False
        '
        'Group_Block0043_8_02
        '
        Me.Group_Block0043_8_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0043_8_02.Controls.Add(Me.Label_Block0043_8_02)
        Me.Group_Block0043_8_02.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Group_Block0043_8_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Group_Block0043_8_02.Location = New System.Drawing.Point(3, 63)
        Me.Group_Block0043_8_02.Name = "Group_Block0043_8_02"
        Me.Group_Block0043_8_02.Size = New System.Drawing.Size(282, 43)
        Me.Group_Block0043_8_02.TabIndex = 18
        Me.Group_Block0043_8_02.TabStop = False
        Me.Group_Block0043_8_02.Text = "使用限制"
        '
        'Label_Block0043_8_02
        '
        Me.Label_Block0043_8_02.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0043_8_02.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Block0043_8_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Block0043_8_02.Location = New System.Drawing.Point(8, 18)
        Me.Label_Block0043_8_02.Name = "Label_Block0043_8_02"
        Me.Label_Block0043_8_02.Size = New System.Drawing.Size(268, 22)
        Me.Label_Block0043_8_02.TabIndex = 0
        Me.Label_Block0043_8_02.Text = "此方塊於 Minecraft 1.8 以上版本無法give"
        '
        'Group_Block0043_8_01
        '
        Me.Group_Block0043_8_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0043_8_01.Controls.Add(Me.Label_Block0043_8_01)
        Me.Group_Block0043_8_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0043_8_01.Name = "Group_Block0043_8_01"
        Me.Group_Block0043_8_01.Size = New System.Drawing.Size(282, 42)
        Me.Group_Block0043_8_01.TabIndex = 17
        Me.Group_Block0043_8_01.TabStop = False
        Me.Group_Block0043_8_01.Text = "特性"
        '
        'Label_Block0043_8_01
        '
        Me.Label_Block0043_8_01.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0043_8_01.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0043_8_01.Name = "Label_Block0043_8_01"
        Me.Label_Block0043_8_01.Size = New System.Drawing.Size(270, 21)
        Me.Label_Block0043_8_01.TabIndex = 0
        Me.Label_Block0043_8_01.Text = "六面都是石半磚材質的全磚，屬於實體方塊。"
        '
        'TabPage_0043_9
        '
        Me.TabPage_0043_9.Controls.Add(Me.PictureBox_Block0043_9_01)
        Me.TabPage_0043_9.Controls.Add(Me.Group_Block0043_9_02)
        Me.TabPage_0043_9.Controls.Add(Me.Group_Block0043_9_01)
        Me.TabPage_0043_9.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0043_9.Name = "TabPage_0043_9"
        Me.TabPage_0043_9.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0043_9.TabIndex = 8
        Me.TabPage_0043_9.Text = "平滑的雙層砂岩半磚"
        Me.TabPage_0043_9.UseVisualStyleBackColor = True
        '
        'PictureBox_Block0043_9_01
        '
        Me.PictureBox_Block0043_9_01.Image = CType(resources.GetObject("PictureBox_Block0043_9_01.Image"), System.Drawing.Image)
        Me.PictureBox_Block0043_9_01.Location = New System.Drawing.Point(-3, 164)
        Me.PictureBox_Block0043_9_01.Name = "PictureBox_Block0043_9_01"
        Me.PictureBox_Block0043_9_01.Size = New System.Drawing.Size(289, 160)
        Me.PictureBox_Block0043_9_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Block0043_9_01.TabIndex = 22
        Me.PictureBox_Block0043_9_01.TabStop = False
        '
        'Group_Block0043_9_02
        '
        Me.Group_Block0043_9_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0043_9_02.Controls.Add(Me.Label_Block0043_9_02)
        Me.Group_Block0043_9_02.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Group_Block0043_9_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Group_Block0043_9_02.Location = New System.Drawing.Point(3, 88)
        Me.Group_Block0043_9_02.Name = "Group_Block0043_9_02"
        Me.Group_Block0043_9_02.Size = New System.Drawing.Size(282, 43)
        Me.Group_Block0043_9_02.TabIndex = 21
        Me.Group_Block0043_9_02.TabStop = False
        Me.Group_Block0043_9_02.Text = "使用限制"
        '
        'Label_Block0043_9_02
        '
        Me.Label_Block0043_9_02.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0043_9_02.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Block0043_9_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Block0043_9_02.Location = New System.Drawing.Point(8, 18)
        Me.Label_Block0043_9_02.Name = "Label_Block0043_9_02"
        Me.Label_Block0043_9_02.Size = New System.Drawing.Size(268, 22)
        Me.Label_Block0043_9_02.TabIndex = 0
        Me.Label_Block0043_9_02.Text = "此方塊於 Minecraft 1.8 以上版本無法give"
        '
        'Group_Block0043_9_01
        '
        Me.Group_Block0043_9_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0043_9_01.Controls.Add(Me.Label_Block0043_9_01)
        Me.Group_Block0043_9_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0043_9_01.Name = "Group_Block0043_9_01"
        Me.Group_Block0043_9_01.Size = New System.Drawing.Size(282, 67)
        Me.Group_Block0043_9_01.TabIndex = 20
        Me.Group_Block0043_9_01.TabStop = False
        Me.Group_Block0043_9_01.Text = "特性"
        '
        'Label_Block0043_9_01
        '
        Me.Label_Block0043_9_01.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0043_9_01.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0043_9_01.Name = "Label_Block0043_9_01"
        Me.Label_Block0043_9_01.Size = New System.Drawing.Size(270, 46)
        Me.Label_Block0043_9_01.TabIndex = 0
        Me.Label_Block0043_9_01.Text = "六面都是砂岩頂端材質的全磚，屬於實體方塊。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "下方有與其他砂岩的比較，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "這個ID給的是最右邊那種方塊。"
        '
        'TabPage_0046_1
        '
        Me.TabPage_0046_1.Controls.Add(Me.Group_Block0046_1_02)
        Me.TabPage_0046_1.Controls.Add(Me.Group_Block0046_1_01)
        Me.TabPage_0046_1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0046_1.Name = "TabPage_0046_1"
        Me.TabPage_0046_1.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0046_1.TabIndex = 40
        Me.TabPage_0046_1.Text = "危險的TNT"
        Me.TabPage_0046_1.UseVisualStyleBackColor = True
        '
        'Group_Block0046_1_02
        '
        Me.Group_Block0046_1_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0046_1_02.Controls.Add(Me.Label_Block0046_1_02)
        Me.Group_Block0046_1_02.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Group_Block0046_1_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Group_Block0046_1_02.Location = New System.Drawing.Point(3, 137)
        Me.Group_Block0046_1_02.Name = "Group_Block0046_1_02"
        Me.Group_Block0046_1_02.Size = New System.Drawing.Size(282, 53)
        Me.Group_Block0046_1_02.TabIndex = 7
        Me.Group_Block0046_1_02.TabStop = False
        Me.Group_Block0046_1_02.Text = "使用限制"
        '
        'Label_Block0046_1_02
        '
        Me.Label_Block0046_1_02.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0046_1_02.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Block0046_1_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Block0046_1_02.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0046_1_02.Name = "Label_Block0046_1_02"
        Me.Label_Block0046_1_02.Size = New System.Drawing.Size(270, 32)
        Me.Label_Block0046_1_02.TabIndex = 0
        Me.Label_Block0046_1_02.Text = "此方塊使用 give 獲得時會是一般的TNT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "只有使用 setblock 指令會有左鍵引爆的特性"
        '
        'Group_Block0046_1_01
        '
        Me.Group_Block0046_1_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0046_1_01.Controls.Add(Me.Label_Block0046_1_01)
        Me.Group_Block0046_1_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0046_1_01.Name = "Group_Block0046_1_01"
        Me.Group_Block0046_1_01.Size = New System.Drawing.Size(282, 116)
        Me.Group_Block0046_1_01.TabIndex = 6
        Me.Group_Block0046_1_01.TabStop = False
        Me.Group_Block0046_1_01.Text = "特性"
        '
        'Label_Block0046_1_01
        '
        Me.Label_Block0046_1_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0046_1_01.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0046_1_01.Name = "Label_Block0046_1_01"
        Me.Label_Block0046_1_01.Size = New System.Drawing.Size(270, 89)
        Me.Label_Block0046_1_01.TabIndex = 0
        Me.Label_Block0046_1_01.Text = "此方塊使用 /setblock 放置後，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "無論在哪種遊戲模式下 (生存、創造、冒險)，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "使用左鍵破壞此方塊，將會直接點燃此TNT，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "無法用滑鼠將其回收或摧毀。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "唯一安全不引爆的移除方法，是使用指令：" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「/setblock ~ ~ ~ air」將該方塊清除。"
        '
        'TabPage_0051
        '
        Me.TabPage_0051.Controls.Add(Me.Group_Block0051_02)
        Me.TabPage_0051.Controls.Add(Me.Group_Block0051_01)
        Me.TabPage_0051.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0051.Name = "TabPage_0051"
        Me.TabPage_0051.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0051.TabIndex = 9
        Me.TabPage_0051.Text = "火"
        Me.TabPage_0051.UseVisualStyleBackColor = True
        '
        'Group_Block0051_02
        '
        Me.Group_Block0051_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0051_02.Controls.Add(Me.Label_Block0051_02)
        Me.Group_Block0051_02.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Group_Block0051_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Group_Block0051_02.Location = New System.Drawing.Point(3, 137)
        Me.Group_Block0051_02.Name = "Group_Block0051_02"
        Me.Group_Block0051_02.Size = New System.Drawing.Size(282, 40)
        Me.Group_Block0051_02.TabIndex = 6
        Me.Group_Block0051_02.TabStop = False
        Me.Group_Block0051_02.Text = "使用限制"
        '
        'Label_Block0051_02
        '
        Me.Label_Block0051_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0051_02.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Block0051_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Block0051_02.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0051_02.Name = "Label_Block0051_02"
        Me.Label_Block0051_02.Size = New System.Drawing.Size(270, 19)
        Me.Label_Block0051_02.TabIndex = 0
        Me.Label_Block0051_02.Text = "此方塊於 Minecraft 1.8 以上版本無法give"
        '
        'Group_Block0051_01
        '
        Me.Group_Block0051_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0051_01.Controls.Add(Me.Label_Block0051_01)
        Me.Group_Block0051_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0051_01.Name = "Group_Block0051_01"
        Me.Group_Block0051_01.Size = New System.Drawing.Size(282, 116)
        Me.Group_Block0051_01.TabIndex = 5
        Me.Group_Block0051_01.TabStop = False
        Me.Group_Block0051_01.Text = "特性"
        '
        'Label_Block0051_01
        '
        Me.Label_Block0051_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0051_01.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0051_01.Name = "Label_Block0051_01"
        Me.Label_Block0051_01.Size = New System.Drawing.Size(270, 89)
        Me.Label_Block0051_01.TabIndex = 0
        Me.Label_Block0051_01.Text = "此方塊放置的作用與打火石相同，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "可用來點火與起用地獄門；" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "但與打火石不同的是，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "用發射器無法將此物品使用於方塊上，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "其將會發射出一個道具而非使地板點燃；" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "另外此道具可合成鎖鏈系列裝備，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "但此配方在1.8後因無法獲得火而無用。"
    End Sub
End Class
