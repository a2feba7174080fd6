Partial Class Form_TechnicalBlock
    Inherits System.Windows.Forms.Form

    'Windows 窗體設計工具需要以下的程序
    '可以使用 Windows 窗體設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_TechnicalBlock))
        '
        'PictureBox_Block0099_02
        '
        Me.PictureBox_Block0099_02.Size = New System.Drawing.Size(198, 177)
        Me.PictureBox_Block0099_02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Block0099_02.TabIndex = 11
        Me.PictureBox_Block0099_02.TabStop = False
        '
        'Group_Block0099_02
        '
        Me.Group_Block0099_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0099_02.Controls.Add(Me.PictureBox_Block0099_01)
        Me.Group_Block0099_02.Controls.Add(Me.Label_Block0099_02)
        Me.Group_Block0099_02.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Group_Block0099_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Group_Block0099_02.Location = New System.Drawing.Point(3, 109)
        Me.Group_Block0099_02.Name = "Group_Block0099_02"
        Me.Group_Block0099_02.Size = New System.Drawing.Size(282, 64)
        Me.Group_Block0099_02.TabIndex = 10
        Me.Group_Block0099_02.TabStop = False
        Me.Group_Block0099_02.Text = "使用限制"
        '
        'PictureBox_Block0099_01
        '
        Me.PictureBox_Block0099_01.Image = CType(resources.GetObject("PictureBox_Block0099_01.Image"), System.Drawing.Image)
        Me.PictureBox_Block0099_01.Location = New System.Drawing.Point(8, 18)
        Me.PictureBox_Block0099_01.Name = "PictureBox_Block0099_01"
        Me.PictureBox_Block0099_01.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox_Block0099_01.TabIndex = 1
        Me.PictureBox_Block0099_01.TabStop = False
        '
        'Label_Block0099_02
        '
        Me.Label_Block0099_02.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0099_02.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Block0099_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Block0099_02.Location = New System.Drawing.Point(46, 18)
        Me.Label_Block0099_02.Name = "Label_Block0099_02"
        Me.Label_Block0099_02.Size = New System.Drawing.Size(230, 43)
        Me.Label_Block0099_02.TabIndex = 0
        Me.Label_Block0099_02.Text = "此方塊於 Minecraft 1.8~1.8.9 版本" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "give會失去材質" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1.9過後這個BUG已被修復"
        '
        'Group_Block0099_01
        '
        Me.Group_Block0099_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0099_01.Controls.Add(Me.Label_Block0099_01)
        Me.Group_Block0099_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0099_01.Name = "Group_Block0099_01"
        Me.Group_Block0099_01.Size = New System.Drawing.Size(282, 88)
        Me.Group_Block0099_01.TabIndex = 9
        Me.Group_Block0099_01.TabStop = False
        Me.Group_Block0099_01.Text = "特性"
        '
        'Label_Block0099_01
        '
        Me.Label_Block0099_01.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0099_01.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0099_01.Name = "Label_Block0099_01"
        Me.Label_Block0099_01.Size = New System.Drawing.Size(270, 67)
        Me.Label_Block0099_01.TabIndex = 0
        Me.Label_Block0099_01.Text = "此方塊用指令方塊放在地上" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "將是六面皆為棕色蘑菇磚的外觀，多用於建材；" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MineCra" & _
            "ft 1.7 以前拿蘑菇方塊道具放地上時" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "會變成菇菌磚外表；" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "而 MineCraft 1.8" & _
            " 過後則是會變成六面蘑菇磚。"
        '
        'TabPage_0100
        '
        Me.TabPage_0100.Controls.Add(Me.PictureBox_Block0100_02)
        Me.TabPage_0100.Controls.Add(Me.Group_Block0100_02)
        Me.TabPage_0100.Controls.Add(Me.Group_Block0100_01)
        Me.TabPage_0100.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0100.Name = "TabPage_0100"
        Me.TabPage_0100.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0100.TabIndex = 21
        Me.TabPage_0100.Text = "紅蘑菇方塊"
        Me.TabPage_0100.UseVisualStyleBackColor = True
        '
        'PictureBox_Block0100_02
        '
        Me.PictureBox_Block0100_02.Image = CType(resources.GetObject("PictureBox_Block0100_02.Image"), System.Drawing.Image)
        Me.PictureBox_Block0100_02.Location = New System.Drawing.Point(42, 188)
        Me.PictureBox_Block0100_02.Name = "PictureBox_Block0100_02"
        Me.PictureBox_Block0100_02.Size = New System.Drawing.Size(198, 177)
        Me.PictureBox_Block0100_02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Block0100_02.TabIndex = 14
        Me.PictureBox_Block0100_02.TabStop = False
        '
        'Group_Block0100_02
        '
        Me.Group_Block0100_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0100_02.Controls.Add(Me.PictureBox_Block0100_01)
        Me.Group_Block0100_02.Controls.Add(Me.Label_Block0100_02)
        Me.Group_Block0100_02.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Group_Block0100_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Group_Block0100_02.Location = New System.Drawing.Point(3, 109)
        Me.Group_Block0100_02.Name = "Group_Block0100_02"
        Me.Group_Block0100_02.Size = New System.Drawing.Size(282, 64)
        Me.Group_Block0100_02.TabIndex = 13
        Me.Group_Block0100_02.TabStop = False
        Me.Group_Block0100_02.Text = "使用限制"
        '
        'PictureBox_Block0100_01
        '
        Me.PictureBox_Block0100_01.Image = CType(resources.GetObject("PictureBox_Block0100_01.Image"), System.Drawing.Image)
        Me.PictureBox_Block0100_01.Location = New System.Drawing.Point(8, 18)
        Me.PictureBox_Block0100_01.Name = "PictureBox_Block0100_01"
        Me.PictureBox_Block0100_01.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox_Block0100_01.TabIndex = 1
        Me.PictureBox_Block0100_01.TabStop = False
        '
        'Label_Block0100_02
        '
        Me.Label_Block0100_02.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0100_02.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Block0100_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Block0100_02.Location = New System.Drawing.Point(46, 18)
        Me.Label_Block0100_02.Name = "Label_Block0100_02"
        Me.Label_Block0100_02.Size = New System.Drawing.Size(230, 43)
        Me.Label_Block0100_02.TabIndex = 0
        Me.Label_Block0100_02.Text = "此方塊於 Minecraft 1.8~1.8.9 版本" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "give會失去材質" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1.9過後這個BUG已被修復"
        '
        'Group_Block0100_01
        '
        Me.Group_Block0100_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0100_01.Controls.Add(Me.Label_Block0100_01)
        Me.Group_Block0100_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0100_01.Name = "Group_Block0100_01"
        Me.Group_Block0100_01.Size = New System.Drawing.Size(282, 88)
        Me.Group_Block0100_01.TabIndex = 12
        Me.Group_Block0100_01.TabStop = False
        Me.Group_Block0100_01.Text = "特性"
        '
        'Label_Block0100_01
        '
        Me.Label_Block0100_01.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0100_01.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0100_01.Name = "Label_Block0100_01"
        Me.Label_Block0100_01.Size = New System.Drawing.Size(270, 67)
        Me.Label_Block0100_01.TabIndex = 0
        Me.Label_Block0100_01.Text = "此方塊用指令方塊放在地上" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "將是六面皆為紅色蘑菇磚的外觀，多用於建材；" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MineCra" & _
            "ft 1.7 以前拿蘑菇方塊道具放地上時" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "會變成菇菌磚外表；" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "而 MineCraft 1.8" & _
            " 過後則是會變成六面蘑菇磚。"
        '
        'TabPage_0104
        '
        Me.TabPage_0104.Controls.Add(Me.Group_Block0104_03)
        Me.TabPage_0104.Controls.Add(Me.PictureBox_Block0104_01)
        Me.TabPage_0104.Controls.Add(Me.Group_Block0104_02)
        Me.TabPage_0104.Controls.Add(Me.Group_Block0104_01)
        Me.TabPage_0104.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0104.Name = "TabPage_0104"
        Me.TabPage_0104.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0104.TabIndex = 22
        Me.TabPage_0104.Text = "南瓜梗"
        Me.TabPage_0104.UseVisualStyleBackColor = True
        '
        'Group_Block0104_03
        '
        Me.Group_Block0104_03.Controls.Add(Me.ComboBox_Block0104_01)
        Me.Group_Block0104_03.Location = New System.Drawing.Point(25, 321)
        Me.Group_Block0104_03.Name = "Group_Block0104_03"
        Me.Group_Block0104_03.Size = New System.Drawing.Size(237, 57)
        Me.Group_Block0104_03.TabIndex = 25
        Me.Group_Block0104_03.TabStop = False
        Me.Group_Block0104_03.Text = "成長階段設定"
        '
        'ComboBox_Block0104_01
        '
        Me.ComboBox_Block0104_01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Block0104_01.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ComboBox_Block0104_01.FormattingEnabled = True
        Me.ComboBox_Block0104_01.Items.AddRange(New Object() {"0 (剛種下)", "1", "2", "3", "4", "5", "6", "7 (完全成熟)"})
        Me.ComboBox_Block0104_01.Location = New System.Drawing.Point(6, 21)
        Me.ComboBox_Block0104_01.Name = "ComboBox_Block0104_01"
        Me.ComboBox_Block0104_01.Size = New System.Drawing.Size(225, 24)
        Me.ComboBox_Block0104_01.TabIndex = 0
        '
        'PictureBox_Block0104_01
        '
        Me.PictureBox_Block0104_01.Image = CType(resources.GetObject("PictureBox_Block0104_01.Image"), System.Drawing.Image)
        Me.PictureBox_Block0104_01.Location = New System.Drawing.Point(25, 174)
        Me.PictureBox_Block0104_01.Name = "PictureBox_Block0104_01"
        Me.PictureBox_Block0104_01.Size = New System.Drawing.Size(244, 135)
        Me.PictureBox_Block0104_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Block0104_01.TabIndex = 24
        Me.PictureBox_Block0104_01.TabStop = False
        '
        'Group_Block0104_02
        '
        Me.Group_Block0104_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0104_02.Controls.Add(Me.Label_Block0104_02)
        Me.Group_Block0104_02.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Group_Block0104_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Group_Block0104_02.Location = New System.Drawing.Point(3, 121)
        Me.Group_Block0104_02.Name = "Group_Block0104_02"
        Me.Group_Block0104_02.Size = New System.Drawing.Size(282, 43)
        Me.Group_Block0104_02.TabIndex = 23
        Me.Group_Block0104_02.TabStop = False
        Me.Group_Block0104_02.Text = "使用限制"
        '
        'Label_Block0104_02
        '
        Me.Label_Block0104_02.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0104_02.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Block0104_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Block0104_02.Location = New System.Drawing.Point(8, 18)
        Me.Label_Block0104_02.Name = "Label_Block0104_02"
        Me.Label_Block0104_02.Size = New System.Drawing.Size(268, 22)
        Me.Label_Block0104_02.TabIndex = 0
        Me.Label_Block0104_02.Text = "此方塊於 Minecraft 1.7.2 以上版本無法give"
        '
        'Group_Block0104_01
        '
        Me.Group_Block0104_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0104_01.Controls.Add(Me.Label_Block0104_01)
        Me.Group_Block0104_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0104_01.Name = "Group_Block0104_01"
        Me.Group_Block0104_01.Size = New System.Drawing.Size(282, 100)
        Me.Group_Block0104_01.TabIndex = 22
        Me.Group_Block0104_01.TabStop = False
        Me.Group_Block0104_01.Text = "特性"
        '
        'Label_Block0104_01
        '
        Me.Label_Block0104_01.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0104_01.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0104_01.Name = "Label_Block0104_01"
        Me.Label_Block0104_01.Size = New System.Drawing.Size(270, 79)
        Me.Label_Block0104_01.TabIndex = 0
        Me.Label_Block0104_01.Text = "此為南瓜梗的方塊型態，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "從種下到熟成共分為八個成長階段，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "其分別對應到八個外觀，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "每個" & _
            "階段的樣貌請見下圖；" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "當成熟時會在梗旁邊生成一個南瓜，且當此方塊被放在不是耕地的方塊上時，將會自動掉落。"
        '
        'TabPage_0105
        '
        Me.TabPage_0105.Controls.Add(Me.Group_Block0105_03)
        Me.TabPage_0105.Controls.Add(Me.PictureBox_Block0105_01)
        Me.TabPage_0105.Controls.Add(Me.Group_Block0105_02)
        Me.TabPage_0105.Controls.Add(Me.Group_Block0105_01)
        Me.TabPage_0105.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0105.Name = "TabPage_0105"
        Me.TabPage_0105.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0105.TabIndex = 23
        Me.TabPage_0105.Text = "西瓜梗"
        Me.TabPage_0105.UseVisualStyleBackColor = True
        '
        'Group_Block0105_03
        '
        Me.Group_Block0105_03.Controls.Add(Me.ComboBox_Block0105_01)
        Me.Group_Block0105_03.Location = New System.Drawing.Point(25, 321)
        Me.Group_Block0105_03.Name = "Group_Block0105_03"
        Me.Group_Block0105_03.Size = New System.Drawing.Size(237, 57)
        Me.Group_Block0105_03.TabIndex = 29
        Me.Group_Block0105_03.TabStop = False
        Me.Group_Block0105_03.Text = "成長階段設定"
        '
        'ComboBox_Block0105_01
        '
        Me.ComboBox_Block0105_01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Block0105_01.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ComboBox_Block0105_01.FormattingEnabled = True
        Me.ComboBox_Block0105_01.Items.AddRange(New Object() {"0 (剛種下)", "1", "2", "3", "4", "5", "6", "7 (完全成熟)"})
        Me.ComboBox_Block0105_01.Location = New System.Drawing.Point(6, 21)
        Me.ComboBox_Block0105_01.Name = "ComboBox_Block0105_01"
        Me.ComboBox_Block0105_01.Size = New System.Drawing.Size(225, 24)
        Me.ComboBox_Block0105_01.TabIndex = 0
        '
        'PictureBox_Block0105_01
        '
        Me.PictureBox_Block0105_01.Image = CType(resources.GetObject("PictureBox_Block0105_01.Image"), System.Drawing.Image)
        Me.PictureBox_Block0105_01.Location = New System.Drawing.Point(25, 174)
        Me.PictureBox_Block0105_01.Name = "PictureBox_Block0105_01"
        Me.PictureBox_Block0105_01.Size = New System.Drawing.Size(244, 135)
        Me.PictureBox_Block0105_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Block0105_01.TabIndex = 28
        Me.PictureBox_Block0105_01.TabStop = False
        '
        'Group_Block0105_02
        '
        Me.Group_Block0105_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0105_02.Controls.Add(Me.Label_Block0105_02)
        Me.Group_Block0105_02.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Group_Block0105_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Group_Block0105_02.Location = New System.Drawing.Point(3, 121)
        Me.Group_Block0105_02.Name = "Group_Block0105_02"
        Me.Group_Block0105_02.Size = New System.Drawing.Size(282, 43)
        Me.Group_Block0105_02.TabIndex = 27
        Me.Group_Block0105_02.TabStop = False
        Me.Group_Block0105_02.Text = "使用限制"
        '
        'Label_Block0105_02
        '
        Me.Label_Block0105_02.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0105_02.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Block0105_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Block0105_02.Location = New System.Drawing.Point(8, 18)
        Me.Label_Block0105_02.Name = "Label_Block0105_02"
        Me.Label_Block0105_02.Size = New System.Drawing.Size(268, 22)
        Me.Label_Block0105_02.TabIndex = 0
        Me.Label_Block0105_02.Text = "此方塊於 Minecraft 1.7.2 以上版本無法give"
        '
        'Group_Block0105_01
        '
        Me.Group_Block0105_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0105_01.Controls.Add(Me.Label_Block0105_01)
        Me.Group_Block0105_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0105_01.Name = "Group_Block0105_01"
        Me.Group_Block0105_01.Size = New System.Drawing.Size(282, 100)
        Me.Group_Block0105_01.TabIndex = 26
        Me.Group_Block0105_01.TabStop = False
        Me.Group_Block0105_01.Text = "特性"
        '
        'Label_Block0105_01
        '
        Me.Label_Block0105_01.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0105_01.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0105_01.Name = "Label_Block0105_01"
        Me.Label_Block0105_01.Size = New System.Drawing.Size(270, 79)
        Me.Label_Block0105_01.TabIndex = 0
        Me.Label_Block0105_01.Text = "此為西瓜梗的方塊型態，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "從種下到熟成共分為八個成長階段，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "其分別對應到八個外觀，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "每個" & _
            "階段的樣貌請見下圖；" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "當成熟時會在梗旁邊生成一個西瓜，且當此方塊被放在不是耕地的方塊上時，將會自動掉落。"
        '
        'TabPage_0118
        '
        Me.TabPage_0118.Controls.Add(Me.Group_Block0118_03)
        Me.TabPage_0118.Controls.Add(Me.PictureBox_Block0118_01)
        Me.TabPage_0118.Controls.Add(Me.Group_Block0118_02)
        Me.TabPage_0118.Controls.Add(Me.Group_Block0118_01)
        Me.TabPage_0118.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0118.Name = "TabPage_0118"
        Me.TabPage_0118.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0118.TabIndex = 24
        Me.TabPage_0118.Text = "鍋釜方塊"
        Me.TabPage_0118.UseVisualStyleBackColor = True
        '
        'Group_Block0118_03
        '
        Me.Group_Block0118_03.Controls.Add(Me.ComboBox_Block0118_01)
        Me.Group_Block0118_03.Location = New System.Drawing.Point(26, 306)
        Me.Group_Block0118_03.Name = "Group_Block0118_03"
        Me.Group_Block0118_03.Size = New System.Drawing.Size(237, 57)
        Me.Group_Block0118_03.TabIndex = 33
        Me.Group_Block0118_03.TabStop = False
        Me.Group_Block0118_03.Text = "水量設定"
        '
        'ComboBox_Block0118_01
        '
        Me.ComboBox_Block0118_01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Block0118_01.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ComboBox_Block0118_01.FormattingEnabled = True
        Me.ComboBox_Block0118_01.Items.AddRange(New Object() {"0 (空)", "1", "2", "3 (裝滿水)"})
        Me.ComboBox_Block0118_01.Location = New System.Drawing.Point(6, 21)
        Me.ComboBox_Block0118_01.Name = "ComboBox_Block0118_01"
        Me.ComboBox_Block0118_01.Size = New System.Drawing.Size(225, 24)
        Me.ComboBox_Block0118_01.TabIndex = 0
        '
        'PictureBox_Block0118_01
        '
        Me.PictureBox_Block0118_01.Image = CType(resources.GetObject("PictureBox_Block0118_01.Image"), System.Drawing.Image)
        Me.PictureBox_Block0118_01.Location = New System.Drawing.Point(30, 200)
        Me.PictureBox_Block0118_01.Name = "PictureBox_Block0118_01"
        Me.PictureBox_Block0118_01.Size = New System.Drawing.Size(227, 84)
        Me.PictureBox_Block0118_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Block0118_01.TabIndex = 32
        Me.PictureBox_Block0118_01.TabStop = False
        '
        'Group_Block0118_02
        '
        Me.Group_Block0118_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0118_02.Controls.Add(Me.Label_Block0118_02)
        Me.Group_Block0118_02.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Group_Block0118_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Group_Block0118_02.Location = New System.Drawing.Point(3, 99)
        Me.Group_Block0118_02.Name = "Group_Block0118_02"
        Me.Group_Block0118_02.Size = New System.Drawing.Size(282, 43)
        Me.Group_Block0118_02.TabIndex = 31
        Me.Group_Block0118_02.TabStop = False
        Me.Group_Block0118_02.Text = "使用限制"
        '
        'Label_Block0118_02
        '
        Me.Label_Block0118_02.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0118_02.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Block0118_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Block0118_02.Location = New System.Drawing.Point(8, 18)
        Me.Label_Block0118_02.Name = "Label_Block0118_02"
        Me.Label_Block0118_02.Size = New System.Drawing.Size(268, 22)
        Me.Label_Block0118_02.TabIndex = 0
        Me.Label_Block0118_02.Text = "此方塊於 Minecraft 1.7.2 以上版本無法give"
        '
        'Group_Block0118_01
        '
        Me.Group_Block0118_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0118_01.Controls.Add(Me.Label_Block0118_01)
        Me.Group_Block0118_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0118_01.Name = "Group_Block0118_01"
        Me.Group_Block0118_01.Size = New System.Drawing.Size(282, 78)
        Me.Group_Block0118_01.TabIndex = 30
        Me.Group_Block0118_01.TabStop = False
        Me.Group_Block0118_01.Text = "特性"
        '
        'Label_Block0118_01
        '
        Me.Label_Block0118_01.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0118_01.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0118_01.Name = "Label_Block0118_01"
        Me.Label_Block0118_01.Size = New System.Drawing.Size(270, 57)
        Me.Label_Block0118_01.TabIndex = 0
        Me.Label_Block0118_01.Text = "鍋釜方塊內若有裝水，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "可以用來清洗染過色的皮革裝、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "讓玻璃瓶裝水、幫" & _
            "著火的玩家滅火，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "每使用一次，鍋內的水量將會減少一階段。"
        '
        'TabPage_0119
        '
        Me.TabPage_0119.Controls.Add(Me.PictureBox_Block0119_01)
        Me.TabPage_0119.Controls.Add(Me.Group_Block0119_02)
        Me.TabPage_0119.Controls.Add(Me.Group_Block0119_01)
        Me.TabPage_0119.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0119.Name = "TabPage_0119"
        Me.TabPage_0119.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0119.TabIndex = 25
        Me.TabPage_0119.Text = "終界傳送門"
        Me.TabPage_0119.UseVisualStyleBackColor = True
        '
        'PictureBox_Block0119_01
        '
        Me.PictureBox_Block0119_01.Image = CType(resources.GetObject("PictureBox_Block0119_01.Image"), System.Drawing.Image)
        Me.PictureBox_Block0119_01.Location = New System.Drawing.Point(19, 189)
        Me.PictureBox_Block0119_01.Name = "PictureBox_Block0119_01"
        Me.PictureBox_Block0119_01.Size = New System.Drawing.Size(249, 168)
        Me.PictureBox_Block0119_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Block0119_01.TabIndex = 35
        Me.PictureBox_Block0119_01.TabStop = False
        '
        'Group_Block0119_02
        '
        Me.Group_Block0119_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0119_02.Controls.Add(Me.Label_Block0119_02)
        Me.Group_Block0119_02.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Group_Block0119_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Group_Block0119_02.Location = New System.Drawing.Point(3, 99)
        Me.Group_Block0119_02.Name = "Group_Block0119_02"
        Me.Group_Block0119_02.Size = New System.Drawing.Size(282, 43)
        Me.Group_Block0119_02.TabIndex = 34
        Me.Group_Block0119_02.TabStop = False
        Me.Group_Block0119_02.Text = "使用限制"
        '
        'Label_Block0119_02
        '
        Me.Label_Block0119_02.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0119_02.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Block0119_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Block0119_02.Location = New System.Drawing.Point(8, 18)
        Me.Label_Block0119_02.Name = "Label_Block0119_02"
        Me.Label_Block0119_02.Size = New System.Drawing.Size(268, 22)
        Me.Label_Block0119_02.TabIndex = 0
        Me.Label_Block0119_02.Text = "此方塊於 Minecraft 1.8 以上版本無法give"
        '
        'Group_Block0119_01
        '
        Me.Group_Block0119_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0119_01.Controls.Add(Me.Label_Block0119_01)
        Me.Group_Block0119_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0119_01.Name = "Group_Block0119_01"
        Me.Group_Block0119_01.Size = New System.Drawing.Size(282, 78)
        Me.Group_Block0119_01.TabIndex = 33
        Me.Group_Block0119_01.TabStop = False
        Me.Group_Block0119_01.Text = "特性"
        '
        'Label_Block0119_01
        '
        Me.Label_Block0119_01.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0119_01.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0119_01.Name = "Label_Block0119_01"
        Me.Label_Block0119_01.Size = New System.Drawing.Size(270, 57)
        Me.Label_Block0119_01.TabIndex = 0
        Me.Label_Block0119_01.Text = "當玩家接觸此方塊將可進入終界；" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "此方塊外表只有最上層有材質，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "且材質會隨著玩家的視角" & _
            "而移動；" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "同時此方塊附近會散發出灰色粒子。"
        '
        'TabPage_0127
        '
        Me.TabPage_0127.Controls.Add(Me.PictureBox_Block0127_01)
        Me.TabPage_0127.Controls.Add(Me.Group_Block0127_03)
        Me.TabPage_0127.Controls.Add(Me.Group_Block0127_02)
        Me.TabPage_0127.Controls.Add(Me.Group_Block0127_01)
        Me.TabPage_0127.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0127.Name = "TabPage_0127"
        Me.TabPage_0127.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0127.TabIndex = 26
        Me.TabPage_0127.Text = "可可豆(方塊)"
        Me.TabPage_0127.UseVisualStyleBackColor = True
        '
        'PictureBox_Block0127_01
        '
        Me.PictureBox_Block0127_01.Image = CType(resources.GetObject("PictureBox_Block0127_01.Image"), System.Drawing.Image)
        Me.PictureBox_Block0127_01.Location = New System.Drawing.Point(40, 177)
        Me.PictureBox_Block0127_01.Name = "PictureBox_Block0127_01"
        Me.PictureBox_Block0127_01.Size = New System.Drawing.Size(206, 101)
        Me.PictureBox_Block0127_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Block0127_01.TabIndex = 40
        Me.PictureBox_Block0127_01.TabStop = False
        '
        'Group_Block0127_03
        '
        Me.Group_Block0127_03.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0127_03.Controls.Add(Me.ComboBox_Block0127_02)
        Me.Group_Block0127_03.Controls.Add(Me.ComboBox_Block0127_01)
        Me.Group_Block0127_03.Location = New System.Drawing.Point(24, 287)
        Me.Group_Block0127_03.Name = "Group_Block0127_03"
        Me.Group_Block0127_03.Size = New System.Drawing.Size(237, 86)
        Me.Group_Block0127_03.TabIndex = 39
        Me.Group_Block0127_03.TabStop = False
        Me.Group_Block0127_03.Text = "附著方向／生長階段設定"
        '
        'ComboBox_Block0127_02
        '
        Me.ComboBox_Block0127_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox_Block0127_02.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Block0127_02.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ComboBox_Block0127_02.FormattingEnabled = True
        Me.ComboBox_Block0127_02.Items.AddRange(New Object() {"剛種下", "半熟", "完全成熟"})
        Me.ComboBox_Block0127_02.Location = New System.Drawing.Point(6, 51)
        Me.ComboBox_Block0127_02.Name = "ComboBox_Block0127_02"
        Me.ComboBox_Block0127_02.Size = New System.Drawing.Size(225, 24)
        Me.ComboBox_Block0127_02.TabIndex = 0
        '
        'ComboBox_Block0127_01
        '
        Me.ComboBox_Block0127_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox_Block0127_01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Block0127_01.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ComboBox_Block0127_01.FormattingEnabled = True
        Me.ComboBox_Block0127_01.Items.AddRange(New Object() {"向南", "向西", "向北", "向東"})
        Me.ComboBox_Block0127_01.Location = New System.Drawing.Point(6, 21)
        Me.ComboBox_Block0127_01.Name = "ComboBox_Block0127_01"
        Me.ComboBox_Block0127_01.Size = New System.Drawing.Size(225, 24)
        Me.ComboBox_Block0127_01.TabIndex = 0
        '
        'Group_Block0127_02
        '
        Me.Group_Block0127_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0127_02.Controls.Add(Me.Label_Block0127_02)
        Me.Group_Block0127_02.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Group_Block0127_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Group_Block0127_02.Location = New System.Drawing.Point(3, 122)
        Me.Group_Block0127_02.Name = "Group_Block0127_02"
        Me.Group_Block0127_02.Size = New System.Drawing.Size(282, 40)
        Me.Group_Block0127_02.TabIndex = 38
        Me.Group_Block0127_02.TabStop = False
        Me.Group_Block0127_02.Text = "使用限制"
        '
        'Label_Block0127_02
        '
        Me.Label_Block0127_02.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0127_02.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Block0127_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Block0127_02.Location = New System.Drawing.Point(8, 18)
        Me.Label_Block0127_02.Name = "Label_Block0127_02"
        Me.Label_Block0127_02.Size = New System.Drawing.Size(268, 19)
        Me.Label_Block0127_02.TabIndex = 0
        Me.Label_Block0127_02.Text = "此方塊於 Minecraft 1.8 以上版本無法give"
        '
        'Group_Block0127_01
        '
        Me.Group_Block0127_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0127_01.Controls.Add(Me.Label_Block0127_01)
        Me.Group_Block0127_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0127_01.Name = "Group_Block0127_01"
        Me.Group_Block0127_01.Size = New System.Drawing.Size(282, 101)
        Me.Group_Block0127_01.TabIndex = 37
        Me.Group_Block0127_01.TabStop = False
        Me.Group_Block0127_01.Text = "特性"
        '
        'Label_Block0127_01
        '
        Me.Label_Block0127_01.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0127_01.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0127_01.Name = "Label_Block0127_01"
        Me.Label_Block0127_01.Size = New System.Drawing.Size(270, 80)
        Me.Label_Block0127_01.TabIndex = 0
        Me.Label_Block0127_01.Text = "此為需要附著在叢林原木上才能生長的作物，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "可用來當作跑酷中較難的地板" & _
            "；" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "若用指令放置可可豆，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "且沒有使其附著在叢林原木上，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "過一段時間後可" & _
            "可豆會自動掉落，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "並變成普通道具的可可豆。"
        '
        'TabPage_0137
        '
        Me.TabPage_0137.Controls.Add(Me.CheckBox_Block0137_01)
        Me.TabPage_0137.Controls.Add(Me.Group_Block0137_02)
        Me.TabPage_0137.Controls.Add(Me.Group_Block0137_01)
        Me.TabPage_0137.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0137.Name = "TabPage_0137"
        Me.TabPage_0137.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0137.TabIndex = 27
        Me.TabPage_0137.Text = "指令方塊(脈衝式)"
        Me.TabPage_0137.UseVisualStyleBackColor = True
        '
        'CheckBox_Block0137_01
        '
        Me.CheckBox_Block0137_01.AutoSize = True
        Me.CheckBox_Block0137_01.Checked = True
        Me.CheckBox_Block0137_01.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Block0137_01.Location = New System.Drawing.Point(24, 270)
        Me.CheckBox_Block0137_01.Name = "CheckBox_Block0137_01"
        Me.CheckBox_Block0137_01.Size = New System.Drawing.Size(146, 16)
        Me.CheckBox_Block0137_01.TabIndex = 2
        Me.CheckBox_Block0137_01.Text = "調整以下設定 (1.9以上)"
        Me.CheckBox_Block0137_01.UseVisualStyleBackColor = True
        '
        'Group_Block0137_02
        '
        Me.Group_Block0137_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0137_02.Controls.Add(Me.ComboBox_Block0137_02)
        Me.Group_Block0137_02.Controls.Add(Me.ComboBox_Block0137_01)
        Me.Group_Block0137_02.Location = New System.Drawing.Point(24, 292)
        Me.Group_Block0137_02.Name = "Group_Block0137_02"
        Me.Group_Block0137_02.Size = New System.Drawing.Size(237, 86)
        Me.Group_Block0137_02.TabIndex = 40
        Me.Group_Block0137_02.TabStop = False
        Me.Group_Block0137_02.Text = "指向方向／條件設定 (1.9以上)"
        '
        'ComboBox_Block0137_02
        '
        Me.ComboBox_Block0137_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox_Block0137_02.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Block0137_02.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ComboBox_Block0137_02.FormattingEnabled = True
        Me.ComboBox_Block0137_02.Items.AddRange(New Object() {"無條件", "有條件"})
        Me.ComboBox_Block0137_02.Location = New System.Drawing.Point(6, 51)
        Me.ComboBox_Block0137_02.Name = "ComboBox_Block0137_02"
        Me.ComboBox_Block0137_02.Size = New System.Drawing.Size(225, 24)
        Me.ComboBox_Block0137_02.TabIndex = 1
        '
        'ComboBox_Block0137_01
        '
        Me.ComboBox_Block0137_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox_Block0137_01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Block0137_01.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ComboBox_Block0137_01.FormattingEnabled = True
        Me.ComboBox_Block0137_01.Items.AddRange(New Object() {"向下", "向上", "向北", "向南", "向西", "向東"})
        Me.ComboBox_Block0137_01.Location = New System.Drawing.Point(6, 21)
        Me.ComboBox_Block0137_01.Name = "ComboBox_Block0137_01"
        Me.ComboBox_Block0137_01.Size = New System.Drawing.Size(225, 24)
        Me.ComboBox_Block0137_01.TabIndex = 0
        '
        'Group_Block0137_01
        '
        Me.Group_Block0137_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0137_01.Controls.Add(Me.Label_Block0137_01)
        Me.Group_Block0137_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0137_01.Name = "Group_Block0137_01"
        Me.Group_Block0137_01.Size = New System.Drawing.Size(282, 185)
        Me.Group_Block0137_01.TabIndex = 38
        Me.Group_Block0137_01.TabStop = False
        Me.Group_Block0137_01.Text = "特性"
        '
        'Label_Block0137_01
        '
        Me.Label_Block0137_01.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0137_01.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0137_01.Name = "Label_Block0137_01"
        Me.Label_Block0137_01.Size = New System.Drawing.Size(270, 164)
        Me.Label_Block0137_01.TabIndex = 0
        Me.Label_Block0137_01.Text = resources.GetString("Label_Block0137_01.Text")
        '
        'TabPage_0141
        '
        Me.TabPage_0141.Controls.Add(Me.Group_Block0141_03)
        Me.TabPage_0141.Controls.Add(Me.PictureBox_Block0141_01)
        Me.TabPage_0141.Controls.Add(Me.Group_Block0141_02)
        Me.TabPage_0141.Controls.Add(Me.Group_Block0141_01)
        Me.TabPage_0141.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0141.Name = "TabPage_0141"
        Me.TabPage_0141.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0141.TabIndex = 28
        Me.TabPage_0141.Text = "紅蘿蔔方塊"
        Me.TabPage_0141.UseVisualStyleBackColor = True
        '
        'Group_Block0141_03
        '
        Me.Group_Block0141_03.Controls.Add(Me.ComboBox_Block0141_01)
        Me.Group_Block0141_03.Location = New System.Drawing.Point(25, 321)
        Me.Group_Block0141_03.Name = "Group_Block0141_03"
        Me.Group_Block0141_03.Size = New System.Drawing.Size(237, 57)
        Me.Group_Block0141_03.TabIndex = 25
        Me.Group_Block0141_03.TabStop = False
        Me.Group_Block0141_03.Text = "成長階段設定"
        '
        'ComboBox_Block0141_01
        '
        Me.ComboBox_Block0141_01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Block0141_01.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ComboBox_Block0141_01.FormattingEnabled = True
        Me.ComboBox_Block0141_01.Items.AddRange(New Object() {"0 (剛種下)", "1", "2", "3", "4", "5", "6", "7 (完全成熟)"})
        Me.ComboBox_Block0141_01.Location = New System.Drawing.Point(6, 21)
        Me.ComboBox_Block0141_01.Name = "ComboBox_Block0141_01"
        Me.ComboBox_Block0141_01.Size = New System.Drawing.Size(225, 24)
        Me.ComboBox_Block0141_01.TabIndex = 0
        '
        'PictureBox_Block0141_01
        '
        Me.PictureBox_Block0141_01.Image = CType(resources.GetObject("PictureBox_Block0141_01.Image"), System.Drawing.Image)
        Me.PictureBox_Block0141_01.Location = New System.Drawing.Point(18, 203)
        Me.PictureBox_Block0141_01.Name = "PictureBox_Block0141_01"
        Me.PictureBox_Block0141_01.Size = New System.Drawing.Size(250, 106)
        Me.PictureBox_Block0141_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Block0141_01.TabIndex = 24
        Me.PictureBox_Block0141_01.TabStop = False
        '
        'Group_Block0141_02
        '
        Me.Group_Block0141_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0141_02.Controls.Add(Me.Label_Block0141_02)
        Me.Group_Block0141_02.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Group_Block0141_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Group_Block0141_02.Location = New System.Drawing.Point(3, 137)
        Me.Group_Block0141_02.Name = "Group_Block0141_02"
        Me.Group_Block0141_02.Size = New System.Drawing.Size(282, 43)
        Me.Group_Block0141_02.TabIndex = 23
        Me.Group_Block0141_02.TabStop = False
        Me.Group_Block0141_02.Text = "使用限制"
        '
        'Label_Block0141_02
        '
        Me.Label_Block0141_02.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0141_02.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Block0141_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Block0141_02.Location = New System.Drawing.Point(8, 18)
        Me.Label_Block0141_02.Name = "Label_Block0141_02"
        Me.Label_Block0141_02.Size = New System.Drawing.Size(268, 22)
        Me.Label_Block0141_02.TabIndex = 0
        Me.Label_Block0141_02.Text = "此方塊於 Minecraft 1.8 以上版本無法give"
        '
        'Group_Block0141_01
        '
        Me.Group_Block0141_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0141_01.Controls.Add(Me.Label_Block0141_01)
        Me.Group_Block0141_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0141_01.Name = "Group_Block0141_01"
        Me.Group_Block0141_01.Size = New System.Drawing.Size(282, 116)
        Me.Group_Block0141_01.TabIndex = 22
        Me.Group_Block0141_01.TabStop = False
        Me.Group_Block0141_01.Text = "特性"
        '
        'Label_Block0141_01
        '
        Me.Label_Block0141_01.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0141_01.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0141_01.Name = "Label_Block0141_01"
        Me.Label_Block0141_01.Size = New System.Drawing.Size(270, 95)
        Me.Label_Block0141_01.TabIndex = 0
        Me.Label_Block0141_01.Text = "此為胡蘿蔔農作物的方塊型態，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "從種下到熟成共分為八個成長階段，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "但只對應" & _
            "到四個外觀，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "每個階段的樣貌請見下圖；" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "當成熟時可收穫1~4個胡蘿蔔，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "且當此方塊被放在不是耕地的方塊上時，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "將會自動掉落。"
        '
        'TabPage_0142
        '
        Me.TabPage_0142.Controls.Add(Me.Group_Block0142_03)
        Me.TabPage_0142.Controls.Add(Me.PictureBox_Block0142_01)
        Me.TabPage_0142.Controls.Add(Me.Group_Block0142_02)
        Me.TabPage_0142.Controls.Add(Me.Group_Block0142_01)
        Me.TabPage_0142.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0142.Name = "TabPage_0142"
        Me.TabPage_0142.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0142.TabIndex = 29
        Me.TabPage_0142.Text = "馬鈴薯方塊"
        Me.TabPage_0142.UseVisualStyleBackColor = True
        '
        'Group_Block0142_03
        '
        Me.Group_Block0142_03.Controls.Add(Me.ComboBox_Block0142_01)
        Me.Group_Block0142_03.Location = New System.Drawing.Point(25, 321)
        Me.Group_Block0142_03.Name = "Group_Block0142_03"
        Me.Group_Block0142_03.Size = New System.Drawing.Size(237, 57)
        Me.Group_Block0142_03.TabIndex = 29
        Me.Group_Block0142_03.TabStop = False
        Me.Group_Block0142_03.Text = "成長階段設定"
        '
        'ComboBox_Block0142_01
        '
        Me.ComboBox_Block0142_01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Block0142_01.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ComboBox_Block0142_01.FormattingEnabled = True
        Me.ComboBox_Block0142_01.Items.AddRange(New Object() {"0 (剛種下)", "1", "2", "3", "4", "5", "6", "7 (完全成熟)"})
        Me.ComboBox_Block0142_01.Location = New System.Drawing.Point(6, 21)
        Me.ComboBox_Block0142_01.Name = "ComboBox_Block0142_01"
        Me.ComboBox_Block0142_01.Size = New System.Drawing.Size(225, 24)
        Me.ComboBox_Block0142_01.TabIndex = 0
        '
        'PictureBox_Block0142_01
        '
        Me.PictureBox_Block0142_01.Image = CType(resources.GetObject("PictureBox_Block0142_01.Image"), System.Drawing.Image)
        Me.PictureBox_Block0142_01.Location = New System.Drawing.Point(11, 202)
        Me.PictureBox_Block0142_01.Name = "PictureBox_Block0142_01"
        Me.PictureBox_Block0142_01.Size = New System.Drawing.Size(263, 108)
        Me.PictureBox_Block0142_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Block0142_01.TabIndex = 28
        Me.PictureBox_Block0142_01.TabStop = False
        '
        'Group_Block0142_02
        '
        Me.Group_Block0142_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0142_02.Controls.Add(Me.Label_Block0142_02)
        Me.Group_Block0142_02.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Group_Block0142_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Group_Block0142_02.Location = New System.Drawing.Point(3, 143)
        Me.Group_Block0142_02.Name = "Group_Block0142_02"
        Me.Group_Block0142_02.Size = New System.Drawing.Size(282, 43)
        Me.Group_Block0142_02.TabIndex = 27
        Me.Group_Block0142_02.TabStop = False
        Me.Group_Block0142_02.Text = "使用限制"
        '
        'Label_Block0142_02
        '
        Me.Label_Block0142_02.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0142_02.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Block0142_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Block0142_02.Location = New System.Drawing.Point(8, 18)
        Me.Label_Block0142_02.Name = "Label_Block0142_02"
        Me.Label_Block0142_02.Size = New System.Drawing.Size(268, 22)
        Me.Label_Block0142_02.TabIndex = 0
        Me.Label_Block0142_02.Text = "此方塊於 Minecraft 1.8 以上版本無法give"
        '
        'Group_Block0142_01
        '
        Me.Group_Block0142_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0142_01.Controls.Add(Me.Label_Block0142_01)
        Me.Group_Block0142_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0142_01.Name = "Group_Block0142_01"
        Me.Group_Block0142_01.Size = New System.Drawing.Size(282, 122)
        Me.Group_Block0142_01.TabIndex = 26
        Me.Group_Block0142_01.TabStop = False
        Me.Group_Block0142_01.Text = "特性"
        '
        'Label_Block0142_01
        '
        Me.Label_Block0142_01.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0142_01.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0142_01.Name = "Label_Block0142_01"
        Me.Label_Block0142_01.Size = New System.Drawing.Size(270, 101)
        Me.Label_Block0142_01.TabIndex = 0
        Me.Label_Block0142_01.Text = "此為馬鈴薯農作物的方塊型態，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "從種下到熟成共分為八個成長階段，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "但只對應" & _
            "到四個外觀，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "每個階段的樣貌請見下圖；" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "當成熟時可收穫1~4個馬鈴薯，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "採收時有 2% 機率採收到" & _
            "一個毒馬鈴薯，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "且當此方塊被放在不是耕地的方塊上時，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "將會自動掉落。"
        '
        'TabPage_0150
        '
        Me.TabPage_0150.Controls.Add(Me.PictureBox_Block0150_01)
        Me.TabPage_0150.Controls.Add(Me.Group_Block0150_03)

    End Sub

End Class
