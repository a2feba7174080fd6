Partial Class Form_TechnicalBlock
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_TechnicalBlock))
        '
        'TabPage_0059
        '
        Me.TabPage_0059.Controls.Add(Me.Group_Block0059_03)
        Me.TabPage_0059.Controls.Add(Me.PictureBox_Block0059_01)
        Me.TabPage_0059.Controls.Add(Me.Group_Block0059_02)
        Me.TabPage_0059.Controls.Add(Me.Group_Block0059_01)
        Me.TabPage_0059.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0059.Name = "TabPage_0059"
        Me.TabPage_0059.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0059.TabIndex = 10
        Me.TabPage_0059.Text = "小麥作物方塊"
        Me.TabPage_0059.UseVisualStyleBackColor = True
        '
        'Group_Block0059_03
        '
        Me.Group_Block0059_03.Controls.Add(Me.ComboBox_Block0059_01)
        Me.Group_Block0059_03.Location = New System.Drawing.Point(25, 321)
        Me.Group_Block0059_03.Name = "Group_Block0059_03"
        Me.Group_Block0059_03.Size = New System.Drawing.Size(237, 57)
        Me.Group_Block0059_03.TabIndex = 21
        Me.Group_Block0059_03.TabStop = False
        Me.Group_Block0059_03.Text = "成長階段設定"
        '
        'ComboBox_Block0059_01
        '
        Me.ComboBox_Block0059_01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Block0059_01.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ComboBox_Block0059_01.FormattingEnabled = True
        Me.ComboBox_Block0059_01.Items.AddRange(New Object() {"0 (剛種下)", "1", "2", "3", "4", "5", "6", "7 (完全成熟)"})
        Me.ComboBox_Block0059_01.Location = New System.Drawing.Point(6, 21)
        Me.ComboBox_Block0059_01.Name = "ComboBox_Block0059_01"
        Me.ComboBox_Block0059_01.Size = New System.Drawing.Size(225, 24)
        Me.ComboBox_Block0059_01.TabIndex = 0
        '
        'PictureBox_Block0059_01
        '
        Me.PictureBox_Block0059_01.Image = CType(resources.GetObject("PictureBox_Block0059_01.Image"), System.Drawing.Image)
        Me.PictureBox_Block0059_01.Location = New System.Drawing.Point(9, 211)
        Me.PictureBox_Block0059_01.Name = "PictureBox_Block0059_01"
        Me.PictureBox_Block0059_01.Size = New System.Drawing.Size(270, 98)
        Me.PictureBox_Block0059_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Block0059_01.TabIndex = 20
        Me.PictureBox_Block0059_01.TabStop = False
        '
        'Group_Block0059_02
        '
        Me.Group_Block0059_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0059_02.Controls.Add(Me.Label_Block0059_02)
        Me.Group_Block0059_02.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Group_Block0059_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Group_Block0059_02.Location = New System.Drawing.Point(3, 137)
        Me.Group_Block0059_02.Name = "Group_Block0059_02"
        Me.Group_Block0059_02.Size = New System.Drawing.Size(282, 43)
        Me.Group_Block0059_02.TabIndex = 19
        Me.Group_Block0059_02.TabStop = False
        Me.Group_Block0059_02.Text = "使用限制"
        '
        'Label_Block0059_02
        '
        Me.Label_Block0059_02.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0059_02.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Block0059_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Block0059_02.Location = New System.Drawing.Point(8, 18)
        Me.Label_Block0059_02.Name = "Label_Block0059_02"
        Me.Label_Block0059_02.Size = New System.Drawing.Size(268, 22)
        Me.Label_Block0059_02.TabIndex = 0
        Me.Label_Block0059_02.Text = "此方塊於 Minecraft 1.8 以上版本無法give"
        '
        'Group_Block0059_01
        '
        Me.Group_Block0059_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0059_01.Controls.Add(Me.Label_Block0059_01)
        Me.Group_Block0059_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0059_01.Name = "Group_Block0059_01"
        Me.Group_Block0059_01.Size = New System.Drawing.Size(282, 116)
        Me.Group_Block0059_01.TabIndex = 18
        Me.Group_Block0059_01.TabStop = False
        Me.Group_Block0059_01.Text = "特性"
        '
        'Label_Block0059_01
        '
        Me.Label_Block0059_01.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0059_01.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0059_01.Name = "Label_Block0059_01"
        Me.Label_Block0059_01.Size = New System.Drawing.Size(270, 95)
        Me.Label_Block0059_01.TabIndex = 0
        Me.Label_Block0059_01.Text = "此為小麥農作物的方塊型態，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "從種下到熟成共分為八個成長階段，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "其分別對應到八個" & _
            "外觀，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "每個階段的樣貌請見下圖；" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "當成熟時可收穫1個小麥與0~3個小麥種子，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "且當此方塊被放在不是耕地的方塊上時，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "將會自動掉落。"
        '
        'TabPage_0060
        '
        Me.TabPage_0060.Controls.Add(Me.Group_Block0060_02)
        Me.TabPage_0060.Controls.Add(Me.Group_Block0060_01)
        Me.TabPage_0060.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0060.Name = "TabPage_0060"
        Me.TabPage_0060.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0060.TabIndex = 11
        Me.TabPage_0060.Text = "耕地"
        Me.TabPage_0060.UseVisualStyleBackColor = True
        '
        'Group_Block0060_02
        '
        Me.Group_Block0060_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0060_02.Controls.Add(Me.PictureBox_Block0060_01)
        Me.Group_Block0060_02.Controls.Add(Me.Label_Block0060_02)
        Me.Group_Block0060_02.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Group_Block0060_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Group_Block0060_02.Location = New System.Drawing.Point(3, 109)
        Me.Group_Block0060_02.Name = "Group_Block0060_02"
        Me.Group_Block0060_02.Size = New System.Drawing.Size(282, 64)
        Me.Group_Block0060_02.TabIndex = 8
        Me.Group_Block0060_02.TabStop = False
        Me.Group_Block0060_02.Text = "使用限制"
        '
        'PictureBox_Block0060_01
        '
        Me.PictureBox_Block0060_01.Image = CType(resources.GetObject("PictureBox_Block0060_01.Image"), System.Drawing.Image)
        Me.PictureBox_Block0060_01.Location = New System.Drawing.Point(8, 18)
        Me.PictureBox_Block0060_01.Name = "PictureBox_Block0060_01"
        Me.PictureBox_Block0060_01.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox_Block0060_01.TabIndex = 1
        Me.PictureBox_Block0060_01.TabStop = False
        '
        'Label_Block0060_02
        '
        Me.Label_Block0060_02.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0060_02.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Block0060_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Block0060_02.Location = New System.Drawing.Point(46, 18)
        Me.Label_Block0060_02.Name = "Label_Block0060_02"
        Me.Label_Block0060_02.Size = New System.Drawing.Size(230, 43)
        Me.Label_Block0060_02.TabIndex = 0
        Me.Label_Block0060_02.Text = "此方塊於 Minecraft 1.8~1.8.9 版本" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "give會失去材質" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1.9過後這個BUG已被修復"
        '
        'Group_Block0060_01
        '
        Me.Group_Block0060_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0060_01.Controls.Add(Me.Label_Block0060_01)
        Me.Group_Block0060_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0060_01.Name = "Group_Block0060_01"
        Me.Group_Block0060_01.Size = New System.Drawing.Size(282, 88)
        Me.Group_Block0060_01.TabIndex = 7
        Me.Group_Block0060_01.TabStop = False
        Me.Group_Block0060_01.Text = "特性"
        '
        'Label_Block0060_01
        '
        Me.Label_Block0060_01.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0060_01.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0060_01.Name = "Label_Block0060_01"
        Me.Label_Block0060_01.Size = New System.Drawing.Size(270, 67)
        Me.Label_Block0060_01.TabIndex = 0
        Me.Label_Block0060_01.Text = "此方塊可用於種植作物，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "放置時不用鋤頭鋤過就會直接是耕地；" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "當生物從一格高以上的高度落下並採到此方塊時，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "此方塊將會變成普通的泥土；" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "此方塊無法過電 (無法被紅石訊號充能)"
        '
        'TabPage_0062
        '
        Me.TabPage_0062.Controls.Add(Me.Group_Block0062_03)
        Me.TabPage_0062.Controls.Add(Me.PictureBox_Block0062_02)
        Me.TabPage_0062.Controls.Add(Me.Group_Block0062_02)
        Me.TabPage_0062.Controls.Add(Me.Group_Block0062_01)
        Me.TabPage_0062.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0062.Name = "TabPage_0062"
        Me.TabPage_0062.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0062.TabIndex = 12
        Me.TabPage_0062.Text = "燃燒中的熔爐"
        Me.TabPage_0062.UseVisualStyleBackColor = True
        '
        'Group_Block0062_03
        '
        Me.Group_Block0062_03.Controls.Add(Me.ComboBox_Block0062_01)
        Me.Group_Block0062_03.Location = New System.Drawing.Point(26, 330)
        Me.Group_Block0062_03.Name = "Group_Block0062_03"
        Me.Group_Block0062_03.Size = New System.Drawing.Size(237, 57)
        Me.Group_Block0062_03.TabIndex = 18
        Me.Group_Block0062_03.TabStop = False
        Me.Group_Block0062_03.Text = "熔爐面向"
        '
        'ComboBox_Block0062_01
        '
        Me.ComboBox_Block0062_01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Block0062_01.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ComboBox_Block0062_01.FormattingEnabled = True
        Me.ComboBox_Block0062_01.Items.AddRange(New Object() {"2 向北", "3 向南", "4 向西", "5 向東"})
        Me.ComboBox_Block0062_01.Location = New System.Drawing.Point(6, 21)
        Me.ComboBox_Block0062_01.Name = "ComboBox_Block0062_01"
        Me.ComboBox_Block0062_01.Size = New System.Drawing.Size(225, 24)
        Me.ComboBox_Block0062_01.TabIndex = 0
        '
        'PictureBox_Block0062_02
        '
        Me.PictureBox_Block0062_02.Image = CType(resources.GetObject("PictureBox_Block0062_02.Image"), System.Drawing.Image)
        Me.PictureBox_Block0062_02.Location = New System.Drawing.Point(76, 191)
        Me.PictureBox_Block0062_02.Name = "PictureBox_Block0062_02"
        Me.PictureBox_Block0062_02.Size = New System.Drawing.Size(138, 123)
        Me.PictureBox_Block0062_02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Block0062_02.TabIndex = 11
        Me.PictureBox_Block0062_02.TabStop = False
        '
        'Group_Block0062_02
        '
        Me.Group_Block0062_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0062_02.Controls.Add(Me.PictureBox_Block0062_01)
        Me.Group_Block0062_02.Controls.Add(Me.Label_Block0062_02)
        Me.Group_Block0062_02.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Group_Block0062_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Group_Block0062_02.Location = New System.Drawing.Point(3, 121)
        Me.Group_Block0062_02.Name = "Group_Block0062_02"
        Me.Group_Block0062_02.Size = New System.Drawing.Size(282, 64)
        Me.Group_Block0062_02.TabIndex = 10
        Me.Group_Block0062_02.TabStop = False
        Me.Group_Block0062_02.Text = "使用限制"
        '
        'PictureBox_Block0062_01
        '
        Me.PictureBox_Block0062_01.Image = CType(resources.GetObject("PictureBox_Block0062_01.Image"), System.Drawing.Image)
        Me.PictureBox_Block0062_01.Location = New System.Drawing.Point(8, 18)
        Me.PictureBox_Block0062_01.Name = "PictureBox_Block0062_01"
        Me.PictureBox_Block0062_01.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox_Block0062_01.TabIndex = 1
        Me.PictureBox_Block0062_01.TabStop = False
        '
        'Label_Block0062_02
        '
        Me.Label_Block0062_02.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0062_02.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Block0062_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Block0062_02.Location = New System.Drawing.Point(46, 18)
        Me.Label_Block0062_02.Name = "Label_Block0062_02"
        Me.Label_Block0062_02.Size = New System.Drawing.Size(230, 43)
        Me.Label_Block0062_02.TabIndex = 0
        Me.Label_Block0062_02.Text = "此方塊於 Minecraft 1.8~1.8.9 版本" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "give會失去材質" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1.9過後這個道具已無法用give獲得"
        '
        'Group_Block0062_01
        '
        Me.Group_Block0062_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0062_01.Controls.Add(Me.Label_Block0062_01)
        Me.Group_Block0062_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0062_01.Name = "Group_Block0062_01"
        Me.Group_Block0062_01.Size = New System.Drawing.Size(282, 100)
        Me.Group_Block0062_01.TabIndex = 9
        Me.Group_Block0062_01.TabStop = False
        Me.Group_Block0062_01.Text = "特性"
        '
        'Label_Block0062_01
        '
        Me.Label_Block0062_01.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0062_01.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0062_01.Name = "Label_Block0062_01"
        Me.Label_Block0062_01.Size = New System.Drawing.Size(270, 79)
        Me.Label_Block0062_01.TabIndex = 0
        Me.Label_Block0062_01.Text = "此方塊為熔爐燃燒物品時的外觀，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "當用這種熔爐燒過東西後，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "其外觀將會變回普通熔爐；" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "即使有其他方塊在此方塊旁邊更新，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "此方塊也不會變回普通熔爐，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "因此無法當作BUD使用。"
        '
        'TabPage_0074
        '
        Me.TabPage_0074.Controls.Add(Me.Group_Block0074_02)
        Me.TabPage_0074.Controls.Add(Me.PictureBox_Block0074_01)
        Me.TabPage_0074.Controls.Add(Me.Group_Block0074_01)
        Me.TabPage_0074.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0074.Name = "TabPage_0074"
        Me.TabPage_0074.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0074.TabIndex = 13
        Me.TabPage_0074.Text = "發亮紅石礦"
        Me.TabPage_0074.UseVisualStyleBackColor = True
        '
        'Group_Block0074_02
        '
        Me.Group_Block0074_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0074_02.Controls.Add(Me.Label_Block0074_02)
        Me.Group_Block0074_02.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Group_Block0074_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Group_Block0074_02.Location = New System.Drawing.Point(3, 137)
        Me.Group_Block0074_02.Name = "Group_Block0074_02"
        Me.Group_Block0074_02.Size = New System.Drawing.Size(282, 43)
        Me.Group_Block0074_02.TabIndex = 20
        Me.Group_Block0074_02.TabStop = False
        Me.Group_Block0074_02.Text = "使用限制"
        '
        'Label_Block0074_02
        '
        Me.Label_Block0074_02.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0074_02.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Block0074_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Block0074_02.Location = New System.Drawing.Point(8, 18)
        Me.Label_Block0074_02.Name = "Label_Block0074_02"
        Me.Label_Block0074_02.Size = New System.Drawing.Size(268, 22)
        Me.Label_Block0074_02.TabIndex = 0
        Me.Label_Block0074_02.Text = "此方塊於 Minecraft 1.7.2 以上版本無法give"
        '
        'PictureBox_Block0074_01
        '
        Me.PictureBox_Block0074_01.Image = CType(resources.GetObject("PictureBox_Block0074_01.Image"), System.Drawing.Image)
        Me.PictureBox_Block0074_01.Location = New System.Drawing.Point(58, 200)
        Me.PictureBox_Block0074_01.Name = "PictureBox_Block0074_01"
        Me.PictureBox_Block0074_01.Size = New System.Drawing.Size(175, 178)
        Me.PictureBox_Block0074_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Block0074_01.TabIndex = 14
        Me.PictureBox_Block0074_01.TabStop = False
        '
        'Group_Block0074_01
        '
        Me.Group_Block0074_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0074_01.Controls.Add(Me.Label_Block0074_01)
        Me.Group_Block0074_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0074_01.Name = "Group_Block0074_01"
        Me.Group_Block0074_01.Size = New System.Drawing.Size(282, 116)
        Me.Group_Block0074_01.TabIndex = 12
        Me.Group_Block0074_01.TabStop = False
        Me.Group_Block0074_01.Text = "特性"
        '
        'Label_Block0074_01
        '
        Me.Label_Block0074_01.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0074_01.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0074_01.Name = "Label_Block0074_01"
        Me.Label_Block0074_01.Size = New System.Drawing.Size(270, 95)
        Me.Label_Block0074_01.TabIndex = 0
        Me.Label_Block0074_01.Text = "此方塊為紅石礦發亮時的外觀，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "當玩家用腳踩了紅石礦或點擊紅石礦時" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "將會使紅石礦暫時變成此種外觀，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "這種外觀在一段不固定時間後" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "將會自動變回普通紅石礦，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "召喚出" & _
            "來的發亮紅石礦亦是；" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "且此種紅石礦因ID會改變，可製成BUD使用。"
        '
        'TabPage_0075
        '
        Me.TabPage_0075.Controls.Add(Me.Group_Block0075_02)
        Me.TabPage_0075.Controls.Add(Me.PictureBox_Block0075_01)
        Me.TabPage_0075.Controls.Add(Me.Group_Block0075_01)
        Me.TabPage_0075.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0075.Name = "TabPage_0075"
        Me.TabPage_0075.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0075.TabIndex = 14
        Me.TabPage_0075.Text = "熄滅的紅石火把"
        Me.TabPage_0075.UseVisualStyleBackColor = True
        '
        'Group_Block0075_02
        '
        Me.Group_Block0075_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0075_02.Controls.Add(Me.Label_Block0075_02)
        Me.Group_Block0075_02.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Group_Block0075_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Group_Block0075_02.Location = New System.Drawing.Point(3, 75)
        Me.Group_Block0075_02.Name = "Group_Block0075_02"
        Me.Group_Block0075_02.Size = New System.Drawing.Size(282, 43)
        Me.Group_Block0075_02.TabIndex = 23
        Me.Group_Block0075_02.TabStop = False
        Me.Group_Block0075_02.Text = "使用限制"
        '
        'Label_Block0075_02
        '
        Me.Label_Block0075_02.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0075_02.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Block0075_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Block0075_02.Location = New System.Drawing.Point(8, 18)
        Me.Label_Block0075_02.Name = "Label_Block0075_02"
        Me.Label_Block0075_02.Size = New System.Drawing.Size(268, 22)
        Me.Label_Block0075_02.TabIndex = 0
        Me.Label_Block0075_02.Text = "此方塊於 Minecraft 1.7.2 以上版本無法give"
        '
        'PictureBox_Block0075_01
        '
        Me.PictureBox_Block0075_01.Image = CType(resources.GetObject("PictureBox_Block0075_01.Image"), System.Drawing.Image)
        Me.PictureBox_Block0075_01.Location = New System.Drawing.Point(94, 148)
        Me.PictureBox_Block0075_01.Name = "PictureBox_Block0075_01"
        Me.PictureBox_Block0075_01.Size = New System.Drawing.Size(95, 107)
        Me.PictureBox_Block0075_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Block0075_01.TabIndex = 22
        Me.PictureBox_Block0075_01.TabStop = False
        '
        'Group_Block0075_01
        '
        Me.Group_Block0075_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0075_01.Controls.Add(Me.Label_Block0075_01)
        Me.Group_Block0075_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0075_01.Name = "Group_Block0075_01"
        Me.Group_Block0075_01.Size = New System.Drawing.Size(282, 54)
        Me.Group_Block0075_01.TabIndex = 21
        Me.Group_Block0075_01.TabStop = False
        Me.Group_Block0075_01.Text = "特性"
        '
        'Label_Block0075_01
        '
        Me.Label_Block0075_01.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0075_01.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0075_01.Name = "Label_Block0075_01"
        Me.Label_Block0075_01.Size = New System.Drawing.Size(270, 33)
        Me.Label_Block0075_01.TabIndex = 0
        Me.Label_Block0075_01.Text = "此為紅石火把熄滅時的狀態，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "當旁邊有方塊更新時，將會變回正常發電狀態。"
        '
        'TabPage_0083
        '
        Me.TabPage_0083.Controls.Add(Me.Group_Block0083_03)
        Me.TabPage_0083.Controls.Add(Me.Group_Block0083_02)
        Me.TabPage_0083.Controls.Add(Me.PictureBox_Block0083_01)
        Me.TabPage_0083.Controls.Add(Me.Group_Block0083_01)
        Me.TabPage_0083.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0083.Name = "TabPage_0083"
        Me.TabPage_0083.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0083.TabIndex = 15
        Me.TabPage_0083.Text = "甘蔗(方塊)"
        Me.TabPage_0083.UseVisualStyleBackColor = True
        '
        'Group_Block0083_03
        '
        Me.Group_Block0083_03.Controls.Add(Me.NumericUpDown_Block0083_01)
        Me.Group_Block0083_03.Location = New System.Drawing.Point(146, 228)
        Me.Group_Block0083_03.Name = "Group_Block0083_03"
        Me.Group_Block0083_03.Size = New System.Drawing.Size(128, 56)
        Me.Group_Block0083_03.TabIndex = 27
        Me.Group_Block0083_03.TabStop = False
        Me.Group_Block0083_03.Text = "生長進度 (0~15)"
        '
        'NumericUpDown_Block0083_01
        '
        Me.NumericUpDown_Block0083_01.Font = New System.Drawing.Font("新細明體", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NumericUpDown_Block0083_01.Location = New System.Drawing.Point(32, 17)
        Me.NumericUpDown_Block0083_01.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown_Block0083_01.Name = "NumericUpDown_Block0083_01"
        Me.NumericUpDown_Block0083_01.Size = New System.Drawing.Size(67, 33)
        Me.NumericUpDown_Block0083_01.TabIndex = 0
        Me.NumericUpDown_Block0083_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Group_Block0083_02
        '
        Me.Group_Block0083_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0083_02.Controls.Add(Me.Label_Block0083_02)
        Me.Group_Block0083_02.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Group_Block0083_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Group_Block0083_02.Location = New System.Drawing.Point(3, 107)
        Me.Group_Block0083_02.Name = "Group_Block0083_02"
        Me.Group_Block0083_02.Size = New System.Drawing.Size(282, 43)
        Me.Group_Block0083_02.TabIndex = 26
        Me.Group_Block0083_02.TabStop = False
        Me.Group_Block0083_02.Text = "使用限制"
        '
        'Label_Block0083_02
        '
        Me.Label_Block0083_02.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0083_02.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Block0083_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Block0083_02.Location = New System.Drawing.Point(8, 18)
        Me.Label_Block0083_02.Name = "Label_Block0083_02"
        Me.Label_Block0083_02.Size = New System.Drawing.Size(268, 22)
        Me.Label_Block0083_02.TabIndex = 0
        Me.Label_Block0083_02.Text = "此方塊於 Minecraft 1.7.2 以上版本無法give"
        '
        'PictureBox_Block0083_01
        '
        Me.PictureBox_Block0083_01.Image = CType(resources.GetObject("PictureBox_Block0083_01.Image"), System.Drawing.Image)
        Me.PictureBox_Block0083_01.Location = New System.Drawing.Point(12, 166)
        Me.PictureBox_Block0083_01.Name = "PictureBox_Block0083_01"
        Me.PictureBox_Block0083_01.Size = New System.Drawing.Size(128, 198)
        Me.PictureBox_Block0083_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Block0083_01.TabIndex = 25
        Me.PictureBox_Block0083_01.TabStop = False
        '
        'Group_Block0083_01
        '
        Me.Group_Block0083_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0083_01.Controls.Add(Me.Label_Block0083_01)
        Me.Group_Block0083_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0083_01.Name = "Group_Block0083_01"
        Me.Group_Block0083_01.Size = New System.Drawing.Size(282, 86)
        Me.Group_Block0083_01.TabIndex = 24
        Me.Group_Block0083_01.TabStop = False
        Me.Group_Block0083_01.Text = "特性"
        '
        'Label_Block0083_01
        '
        Me.Label_Block0083_01.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0083_01.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0083_01.Name = "Label_Block0083_01"
        Me.Label_Block0083_01.Size = New System.Drawing.Size(270, 65)
        Me.Label_Block0083_01.TabIndex = 0
        Me.Label_Block0083_01.Text = "此為甘蔗被種在地上時的方塊形式。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "當該方塊的生長進度 (副ID) 等於15時，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "其將會「嘗試」在上方長出一個新的甘蔗方塊，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "但並不會一到15便立刻長出，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "而且它不會長超過最大限制的3格高。"
        '
        'TabPage_0086
        '
        Me.TabPage_0086.Controls.Add(Me.Group_Block0086_02)
        Me.TabPage_0086.Controls.Add(Me.PictureBox_Block0086_02)
        Me.TabPage_0086.Controls.Add(Me.Group_Block0086_01)
        Me.TabPage_0086.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0086.Name = "TabPage_0086"
        Me.TabPage_0086.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0086.TabIndex = 16
        Me.TabPage_0086.Text = "無臉南瓜"
        Me.TabPage_0086.UseVisualStyleBackColor = True
        '
        'Group_Block0086_02
        '
        Me.Group_Block0086_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0086_02.Controls.Add(Me.Label_Block0086_03)
        Me.Group_Block0086_02.Controls.Add(Me.PictureBox_Block0086_01)
        Me.Group_Block0086_02.Controls.Add(Me.Label_Block0086_02)
        Me.Group_Block0086_02.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Group_Block0086_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Group_Block0086_02.Location = New System.Drawing.Point(3, 73)
        Me.Group_Block0086_02.Name = "Group_Block0086_02"
        Me.Group_Block0086_02.Size = New System.Drawing.Size(282, 90)
        Me.Group_Block0086_02.TabIndex = 29
        Me.Group_Block0086_02.TabStop = False
        Me.Group_Block0086_02.Text = "使用限制"
        '
        'Label_Block0086_03
        '
        Me.Label_Block0086_03.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0086_03.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Block0086_03.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Block0086_03.Location = New System.Drawing.Point(6, 53)
        Me.Label_Block0086_03.Name = "Label_Block0086_03"
        Me.Label_Block0086_03.Size = New System.Drawing.Size(270, 34)
        Me.Label_Block0086_03.TabIndex = 2
        Me.Label_Block0086_03.Text = "且 Minecraft 1.8 過後，無臉效果失效" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "只能 setblock 出一個正常有臉的南瓜"
        '
        'PictureBox_Block0086_01
        '
        Me.PictureBox_Block0086_01.Image = CType(resources.GetObject("PictureBox_Block0086_01.Image"), System.Drawing.Image)
        Me.PictureBox_Block0086_01.Location = New System.Drawing.Point(8, 18)
        Me.PictureBox_Block0086_01.Name = "PictureBox_Block0086_01"
        Me.PictureBox_Block0086_01.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox_Block0086_01.TabIndex = 1
        Me.PictureBox_Block0086_01.TabStop = False
        '
        'Label_Block0086_02
        '
        Me.Label_Block0086_02.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0086_02.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Block0086_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Block0086_02.Location = New System.Drawing.Point(46, 18)
        Me.Label_Block0086_02.Name = "Label_Block0086_02"
        Me.Label_Block0086_02.Size = New System.Drawing.Size(230, 32)
        Me.Label_Block0086_02.TabIndex = 0
        Me.Label_Block0086_02.Text = "此方塊於 Minecraft 1.8 以上版本" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "give會失去材質"
        '
        'PictureBox_Block0086_02
        '
        Me.PictureBox_Block0086_02.Image = CType(resources.GetObject("PictureBox_Block0086_02.Image"), System.Drawing.Image)
        Me.PictureBox_Block0086_02.Location = New System.Drawing.Point(101, 199)
        Me.PictureBox_Block0086_02.Name = "PictureBox_Block0086_02"
        Me.PictureBox_Block0086_02.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox_Block0086_02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_Block0086_02.TabIndex = 28
        Me.PictureBox_Block0086_02.TabStop = False
        '
        'Group_Block0086_01
        '
        Me.Group_Block0086_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0086_01.Controls.Add(Me.Label_Block0086_01)
        Me.Group_Block0086_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0086_01.Name = "Group_Block0086_01"
        Me.Group_Block0086_01.Size = New System.Drawing.Size(282, 53)
        Me.Group_Block0086_01.TabIndex = 27
        Me.Group_Block0086_01.TabStop = False
        Me.Group_Block0086_01.Text = "特性"
        '
        'Label_Block0086_01
        '
        Me.Label_Block0086_01.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0086_01.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0086_01.Name = "Label_Block0086_01"
        Me.Label_Block0086_01.Size = New System.Drawing.Size(270, 32)
        Me.Label_Block0086_01.TabIndex = 0
        Me.Label_Block0086_01.Text = "一般南瓜在其中一面會有萬聖節南瓜燈的臉，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "但這種南瓜是任何一面都沒有臉的。"
        '
        'TabPage_0090
        '
        Me.TabPage_0090.Controls.Add(Me.Group_Block0090_03)
        Me.TabPage_0090.Controls.Add(Me.Group_Block0090_02)
        Me.TabPage_0090.Controls.Add(Me.Group_Block0090_01)
        Me.TabPage_0090.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0090.Name = "TabPage_0090"
        Me.TabPage_0090.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0090.TabIndex = 17
        Me.TabPage_0090.Text = "地獄傳送門"
        Me.TabPage_0090.UseVisualStyleBackColor = True
        '
        'Group_Block0090_03
        '
        Me.Group_Block0090_03.Controls.Add(Me.ComboBox_Block0090_01)
        Me.Group_Block0090_03.Location = New System.Drawing.Point(24, 311)
        Me.Group_Block0090_03.Name = "Group_Block0090_03"
        Me.Group_Block0090_03.Size = New System.Drawing.Size(237, 57)
        Me.Group_Block0090_03.TabIndex = 29
        Me.Group_Block0090_03.TabStop = False
        Me.Group_Block0090_03.Text = "傳送門延伸方向"
        '
        'ComboBox_Block0090_01
        '
        Me.ComboBox_Block0090_01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Block0090_01.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ComboBox_Block0090_01.FormattingEnabled = True
        Me.ComboBox_Block0090_01.Items.AddRange(New Object() {"東西向", "南北向"})
        Me.ComboBox_Block0090_01.Location = New System.Drawing.Point(6, 21)
        Me.ComboBox_Block0090_01.Name = "ComboBox_Block0090_01"
        Me.ComboBox_Block0090_01.Size = New System.Drawing.Size(225, 24)
        Me.ComboBox_Block0090_01.TabIndex = 0
        '
        'Group_Block0090_02
        '
        Me.Group_Block0090_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0090_02.Controls.Add(Me.Label_Block0090_02)
        Me.Group_Block0090_02.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Group_Block0090_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Group_Block0090_02.Location = New System.Drawing.Point(3, 97)
        Me.Group_Block0090_02.Name = "Group_Block0090_02"
        Me.Group_Block0090_02.Size = New System.Drawing.Size(282, 43)
        Me.Group_Block0090_02.TabIndex = 28
        Me.Group_Block0090_02.TabStop = False
        Me.Group_Block0090_02.Text = "使用限制"
        '
        'Label_Block0090_02
        '
        Me.Label_Block0090_02.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0090_02.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Block0090_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Block0090_02.Location = New System.Drawing.Point(8, 18)
        Me.Label_Block0090_02.Name = "Label_Block0090_02"
        Me.Label_Block0090_02.Size = New System.Drawing.Size(268, 22)
        Me.Label_Block0090_02.TabIndex = 0
        Me.Label_Block0090_02.Text = "此方塊於 Minecraft 1.8 以上版本無法give"
        '
        'Group_Block0090_01
        '
        Me.Group_Block0090_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0090_01.Controls.Add(Me.Label_Block0090_01)
        Me.Group_Block0090_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0090_01.Name = "Group_Block0090_01"
        Me.Group_Block0090_01.Size = New System.Drawing.Size(282, 76)
        Me.Group_Block0090_01.TabIndex = 27
        Me.Group_Block0090_01.TabStop = False
        Me.Group_Block0090_01.Text = "特性"
        '
        'Label_Block0090_01
        '
        Me.Label_Block0090_01.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0090_01.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0090_01.Name = "Label_Block0090_01"
        Me.Label_Block0090_01.Size = New System.Drawing.Size(270, 55)
        Me.Label_Block0090_01.TabIndex = 0
        Me.Label_Block0090_01.Text = "玩家接觸此方塊即可進入地獄；" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "此方塊無法連續手動放置兩個以上，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "連在一起的地獄傳送門會自動消失，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "若其旁邊的方塊有改" & _
            "變，該傳送門也會消失。"
        '
        'TabPage_0092
        '
        Me.TabPage_0092.Controls.Add(Me.Group_Block0092_03)
        Me.TabPage_0092.Controls.Add(Me.Group_Block0092_02)
        Me.TabPage_0092.Controls.Add(Me.Group_Block0092_01)
        Me.TabPage_0092.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0092.Name = "TabPage_0092"
        Me.TabPage_0092.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0092.TabIndex = 18
        Me.TabPage_0092.Text = "蛋糕(方塊型態)"
        Me.TabPage_0092.UseVisualStyleBackColor = True
        '
        'Group_Block0092_03
        '
        Me.Group_Block0092_03.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0092_03.Controls.Add(Me.ComboBox_Block0092_01)
        Me.Group_Block0092_03.Location = New System.Drawing.Point(24, 311)
        Me.Group_Block0092_03.Name = "Group_Block0092_03"
        Me.Group_Block0092_03.Size = New System.Drawing.Size(237, 57)
        Me.Group_Block0092_03.TabIndex = 32
        Me.Group_Block0092_03.TabStop = False
        Me.Group_Block0092_03.Text = "蛋糕的狀態"
        '
        'ComboBox_Block0092_01
        '
        Me.ComboBox_Block0092_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox_Block0092_01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Block0092_01.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ComboBox_Block0092_01.FormattingEnabled = True
        Me.ComboBox_Block0092_01.Items.AddRange(New Object() {"完整的蛋糕", "被吃了1口", "被吃了2口", "被吃了3口", "被吃了4口", "被吃了5口", "被吃了6口 (1.8以上)"})
        Me.ComboBox_Block0092_01.Location = New System.Drawing.Point(6, 21)
        Me.ComboBox_Block0092_01.Name = "ComboBox_Block0092_01"
        Me.ComboBox_Block0092_01.Size = New System.Drawing.Size(225, 24)
        Me.ComboBox_Block0092_01.TabIndex = 0
        '
        'Group_Block0092_02
        '
        Me.Group_Block0092_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0092_02.Controls.Add(Me.Label_Block0092_02)
        Me.Group_Block0092_02.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Group_Block0092_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Group_Block0092_02.Location = New System.Drawing.Point(3, 110)
        Me.Group_Block0092_02.Name = "Group_Block0092_02"
        Me.Group_Block0092_02.Size = New System.Drawing.Size(282, 53)
        Me.Group_Block0092_02.TabIndex = 31
        Me.Group_Block0092_02.TabStop = False
        Me.Group_Block0092_02.Text = "使用限制"
        '
        'Label_Block0092_02
        '
        Me.Label_Block0092_02.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0092_02.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Block0092_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Block0092_02.Location = New System.Drawing.Point(8, 18)
        Me.Label_Block0092_02.Name = "Label_Block0092_02"
        Me.Label_Block0092_02.Size = New System.Drawing.Size(268, 32)
        Me.Label_Block0092_02.TabIndex = 0
        Me.Label_Block0092_02.Text = "此方塊於 Minecraft 1.7.2 以上版本無法give" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "另外注意各版本的蛋糕片數上限"
        '
        'Group_Block0092_01
        '
        Me.Group_Block0092_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0092_01.Controls.Add(Me.Label_Block0092_01)
        Me.Group_Block0092_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0092_01.Name = "Group_Block0092_01"
        Me.Group_Block0092_01.Size = New System.Drawing.Size(282, 89)
        Me.Group_Block0092_01.TabIndex = 30
        Me.Group_Block0092_01.TabStop = False
        Me.Group_Block0092_01.Text = "特性"
        '
        'Label_Block0092_01
        '
        Me.Label_Block0092_01.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0092_01.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0092_01.Name = "Label_Block0092_01"
        Me.Label_Block0092_01.Size = New System.Drawing.Size(270, 68)
        Me.Label_Block0092_01.TabIndex = 0
        Me.Label_Block0092_01.Text = "此為蛋糕放在地上的方塊型態，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "蛋糕的下方必須有其他方塊，否則會消失。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Minecraft 1.8 過後的蛋糕可以吃 7 次，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "在此之前蛋糕都只" & _
            "能吃 6 次，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "但每吃一片補充的飽食度都是 1格。"
        '
        'TabPage_0094
        '
        Me.TabPage_0094.Controls.Add(Me.PictureBox_Block0094_01)
        Me.TabPage_0094.Controls.Add(Me.Group_Block0094_03)
        Me.TabPage_0094.Controls.Add(Me.Group_Block0094_02)
        Me.TabPage_0094.Controls.Add(Me.Group_Block0094_01)
        Me.TabPage_0094.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0094.Name = "TabPage_0094"
        Me.TabPage_0094.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0094.TabIndex = 19
        Me.TabPage_0094.Text = "充能的紅石中繼器"
        Me.TabPage_0094.UseVisualStyleBackColor = True
        '
        'PictureBox_Block0094_01
        '
        Me.PictureBox_Block0094_01.Image = CType(resources.GetObject("PictureBox_Block0094_01.Image"), System.Drawing.Image)
        Me.PictureBox_Block0094_01.Location = New System.Drawing.Point(67, 143)
        Me.PictureBox_Block0094_01.Name = "PictureBox_Block0094_01"
        Me.PictureBox_Block0094_01.Size = New System.Drawing.Size(151, 115)
        Me.PictureBox_Block0094_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Block0094_01.TabIndex = 36
        Me.PictureBox_Block0094_01.TabStop = False
        '
        'Group_Block0094_03
        '
        Me.Group_Block0094_03.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0094_03.Controls.Add(Me.ComboBox_Block0094_02)
        Me.Group_Block0094_03.Controls.Add(Me.ComboBox_Block0094_01)
        Me.Group_Block0094_03.Location = New System.Drawing.Point(24, 287)
        Me.Group_Block0094_03.Name = "Group_Block0094_03"
        Me.Group_Block0094_03.Size = New System.Drawing.Size(237, 86)
        Me.Group_Block0094_03.TabIndex = 35
        Me.Group_Block0094_03.TabStop = False
        Me.Group_Block0094_03.Text = "放置方向／延遲時間設定"
        '
        'ComboBox_Block0094_02
        '
        Me.ComboBox_Block0094_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox_Block0094_02.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Block0094_02.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ComboBox_Block0094_02.FormattingEnabled = True
        Me.ComboBox_Block0094_02.Items.AddRange(New Object() {"延遲 1 tick", "延遲 2 ticks", "延遲 3 ticks", "延遲 4 ticks"})
        Me.ComboBox_Block0094_02.Location = New System.Drawing.Point(6, 51)
        Me.ComboBox_Block0094_02.Name = "ComboBox_Block0094_02"
        Me.ComboBox_Block0094_02.Size = New System.Drawing.Size(225, 24)
        Me.ComboBox_Block0094_02.TabIndex = 0
        '
        'ComboBox_Block0094_01
        '
        Me.ComboBox_Block0094_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox_Block0094_01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Block0094_01.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ComboBox_Block0094_01.FormattingEnabled = True
        Me.ComboBox_Block0094_01.Items.AddRange(New Object() {"向北", "向東", "向南", "向西"})
        Me.ComboBox_Block0094_01.Location = New System.Drawing.Point(6, 21)
        Me.ComboBox_Block0094_01.Name = "ComboBox_Block0094_01"
        Me.ComboBox_Block0094_01.Size = New System.Drawing.Size(225, 24)
        Me.ComboBox_Block0094_01.TabIndex = 0
        '
        'Group_Block0094_02
        '
        Me.Group_Block0094_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0094_02.Controls.Add(Me.Label_Block0094_02)
        Me.Group_Block0094_02.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Group_Block0094_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Group_Block0094_02.Location = New System.Drawing.Point(3, 86)
        Me.Group_Block0094_02.Name = "Group_Block0094_02"
        Me.Group_Block0094_02.Size = New System.Drawing.Size(282, 40)
        Me.Group_Block0094_02.TabIndex = 34
        Me.Group_Block0094_02.TabStop = False
        Me.Group_Block0094_02.Text = "使用限制"
        '
        'Label_Block0094_02
        '
        Me.Label_Block0094_02.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0094_02.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Block0094_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Block0094_02.Location = New System.Drawing.Point(8, 18)
        Me.Label_Block0094_02.Name = "Label_Block0094_02"
        Me.Label_Block0094_02.Size = New System.Drawing.Size(268, 19)
        Me.Label_Block0094_02.TabIndex = 0
        Me.Label_Block0094_02.Text = "此方塊於 Minecraft 1.7.2 以上版本無法give"
        '
        'Group_Block0094_01
        '
        Me.Group_Block0094_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0094_01.Controls.Add(Me.Label_Block0094_01)
        Me.Group_Block0094_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0094_01.Name = "Group_Block0094_01"
        Me.Group_Block0094_01.Size = New System.Drawing.Size(282, 65)
        Me.Group_Block0094_01.TabIndex = 33
        Me.Group_Block0094_01.TabStop = False
        Me.Group_Block0094_01.Text = "特性"
        '
        'Label_Block0094_01
        '
        Me.Label_Block0094_01.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0094_01.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0094_01.Name = "Label_Block0094_01"
        Me.Label_Block0094_01.Size = New System.Drawing.Size(270, 44)
        Me.Label_Block0094_01.TabIndex = 0
        Me.Label_Block0094_01.Text = "此方塊在感應到旁邊有方塊更新以前，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "將會對著固定方向永久輸出15格的訊號，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "反之則會變回未充能的紅石中繼器。"
        '
        'TabPage_0099
        '
        Me.TabPage_0099.Controls.Add(Me.PictureBox_Block0099_02)
        Me.TabPage_0099.Controls.Add(Me.Group_Block0099_02)
        Me.TabPage_0099.Controls.Add(Me.Group_Block0099_01)
        Me.TabPage_0099.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0099.Name = "TabPage_0099"
        Me.TabPage_0099.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0099.TabIndex = 20
        Me.TabPage_0099.Text = "棕蘑菇方塊"
        Me.TabPage_0099.UseVisualStyleBackColor = True
        '
        'PictureBox_Block0099_02
        '
        Me.PictureBox_Block0099_02.Image = CType(resources.GetObject("PictureBox_Block0099_02.Image"), System.Drawing.Image)
        Me.PictureBox_Block0099_02.Location = New System.Drawing.Point(42, 188)
        Me.PictureBox_Block0099_02.Name = "PictureBox_Block0099_02"
    End Sub
End Class
