Partial Class Form_TechnicalBlock
    Inherits System.Windows.Forms.Form

    'Windows Form 設計工具需要這個方法。
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_TechnicalBlock))
        Me.TabPage_0150.Controls.Add(Me.Group_Block0150_02)
        Me.TabPage_0150.Controls.Add(Me.Group_Block0150_01)
        Me.TabPage_0150.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0150.Name = "TabPage_0150"
        Me.TabPage_0150.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0150.TabIndex = 30
        Me.TabPage_0150.Text = "充能的紅石比較器"
        Me.TabPage_0150.UseVisualStyleBackColor = True
        '
        'PictureBox_Block0150_01
        '
        Me.PictureBox_Block0150_01.Image = CType(resources.GetObject("PictureBox_Block0150_01.Image"), System.Drawing.Image)
        Me.PictureBox_Block0150_01.Location = New System.Drawing.Point(67, 143)
        Me.PictureBox_Block0150_01.Name = "PictureBox_Block0150_01"
        Me.PictureBox_Block0150_01.Size = New System.Drawing.Size(157, 116)
        Me.PictureBox_Block0150_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Block0150_01.TabIndex = 40
        Me.PictureBox_Block0150_01.TabStop = False
        '
        'Group_Block0150_03
        '
        Me.Group_Block0150_03.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0150_03.Controls.Add(Me.ComboBox_Block0150_03)
        Me.Group_Block0150_03.Controls.Add(Me.ComboBox_Block0150_02)
        Me.Group_Block0150_03.Controls.Add(Me.ComboBox_Block0150_01)
        Me.Group_Block0150_03.Location = New System.Drawing.Point(27, 266)
        Me.Group_Block0150_03.Name = "Group_Block0150_03"
        Me.Group_Block0150_03.Size = New System.Drawing.Size(237, 112)
        Me.Group_Block0150_03.TabIndex = 39
        Me.Group_Block0150_03.TabStop = False
        Me.Group_Block0150_03.Text = "放置方向／前端紅石火把／充能設定"
        '
        'ComboBox_Block0150_03
        '
        Me.ComboBox_Block0150_03.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox_Block0150_03.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Block0150_03.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ComboBox_Block0150_03.FormattingEnabled = True
        Me.ComboBox_Block0150_03.Items.AddRange(New Object() {"0 未充能狀態 (1.8以上)", "8 充能狀態"})
        Me.ComboBox_Block0150_03.Location = New System.Drawing.Point(6, 81)
        Me.ComboBox_Block0150_03.Name = "ComboBox_Block0150_03"
        Me.ComboBox_Block0150_03.Size = New System.Drawing.Size(225, 24)
        Me.ComboBox_Block0150_03.TabIndex = 1
        '
        'ComboBox_Block0150_02
        '
        Me.ComboBox_Block0150_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox_Block0150_02.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Block0150_02.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ComboBox_Block0150_02.FormattingEnabled = True
        Me.ComboBox_Block0150_02.Items.AddRange(New Object() {"0 前端紅石火把 - 熄滅", "4 前端紅石火把 - 點亮"})
        Me.ComboBox_Block0150_02.Location = New System.Drawing.Point(6, 51)
        Me.ComboBox_Block0150_02.Name = "ComboBox_Block0150_02"
        Me.ComboBox_Block0150_02.Size = New System.Drawing.Size(225, 24)
        Me.ComboBox_Block0150_02.TabIndex = 0
        '
        'ComboBox_Block0150_01
        '
        Me.ComboBox_Block0150_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox_Block0150_01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Block0150_01.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ComboBox_Block0150_01.FormattingEnabled = True
        Me.ComboBox_Block0150_01.Items.AddRange(New Object() {"0 向南", "1 向西", "2 向北", "3 向東"})
        Me.ComboBox_Block0150_01.Location = New System.Drawing.Point(6, 21)
        Me.ComboBox_Block0150_01.Name = "ComboBox_Block0150_01"
        Me.ComboBox_Block0150_01.Size = New System.Drawing.Size(225, 24)
        Me.ComboBox_Block0150_01.TabIndex = 0
        '
        'Group_Block0150_02
        '
        Me.Group_Block0150_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0150_02.Controls.Add(Me.Label_Block0150_02)
        Me.Group_Block0150_02.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Group_Block0150_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Group_Block0150_02.Location = New System.Drawing.Point(3, 97)
        Me.Group_Block0150_02.Name = "Group_Block0150_02"
        Me.Group_Block0150_02.Size = New System.Drawing.Size(282, 40)
        Me.Group_Block0150_02.TabIndex = 38
        Me.Group_Block0150_02.TabStop = False
        Me.Group_Block0150_02.Text = "使用限制"
        '
        'Label_Block0150_02
        '
        Me.Label_Block0150_02.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0150_02.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Block0150_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Block0150_02.Location = New System.Drawing.Point(8, 18)
        Me.Label_Block0150_02.Name = "Label_Block0150_02"
        Me.Label_Block0150_02.Size = New System.Drawing.Size(268, 19)
        Me.Label_Block0150_02.TabIndex = 0
        Me.Label_Block0150_02.Text = "此方塊於 Minecraft 1.7.2 以上版本無法give"
        '
        'Group_Block0150_01
        '
        Me.Group_Block0150_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0150_01.Controls.Add(Me.Label_Block0150_01)
        Me.Group_Block0150_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0150_01.Name = "Group_Block0150_01"
        Me.Group_Block0150_01.Size = New System.Drawing.Size(282, 76)
        Me.Group_Block0150_01.TabIndex = 37
        Me.Group_Block0150_01.TabStop = False
        Me.Group_Block0150_01.Text = "特性"
        '
        'Label_Block0150_01
        '
        Me.Label_Block0150_01.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0150_01.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0150_01.Name = "Label_Block0150_01"
        Me.Label_Block0150_01.Size = New System.Drawing.Size(270, 55)
        Me.Label_Block0150_01.TabIndex = 0
        Me.Label_Block0150_01.Text = "可以依照其偵測的目標輸出1~15格的紅石訊號；" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "其用途有連閃器、訊號比較器、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "模擬減法器與容器感測器等等。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1.8 過後，149號與1" & _
            "50號方塊的功能被合併。"
        '
        'TabPage_0162_12
        '
        Me.TabPage_0162_12.Controls.Add(Me.PictureBox_Block0162_12_02)
        Me.TabPage_0162_12.Controls.Add(Me.Group_Block0162_12_02)
        Me.TabPage_0162_12.Controls.Add(Me.Group_Block0162_12_01)
        Me.TabPage_0162_12.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0162_12.Name = "TabPage_0162_12"
        Me.TabPage_0162_12.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0162_12.TabIndex = 31
        Me.TabPage_0162_12.Text = "相思木原木(六面樹皮)"
        Me.TabPage_0162_12.UseVisualStyleBackColor = True
        '
        'PictureBox_Block0162_12_02
        '
        Me.PictureBox_Block0162_12_02.Image = CType(resources.GetObject("PictureBox_Block0162_12_02.Image"), System.Drawing.Image)
        Me.PictureBox_Block0162_12_02.Location = New System.Drawing.Point(37, 182)
        Me.PictureBox_Block0162_12_02.Name = "PictureBox_Block0162_12_02"
        Me.PictureBox_Block0162_12_02.Size = New System.Drawing.Size(216, 183)
        Me.PictureBox_Block0162_12_02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Block0162_12_02.TabIndex = 13
        Me.PictureBox_Block0162_12_02.TabStop = False
        '
        'Group_Block0162_12_02
        '
        Me.Group_Block0162_12_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0162_12_02.Controls.Add(Me.PictureBox_Block0162_12_01)
        Me.Group_Block0162_12_02.Controls.Add(Me.Label_Block0162_12_02)
        Me.Group_Block0162_12_02.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Group_Block0162_12_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Group_Block0162_12_02.Location = New System.Drawing.Point(3, 63)
        Me.Group_Block0162_12_02.Name = "Group_Block0162_12_02"
        Me.Group_Block0162_12_02.Size = New System.Drawing.Size(282, 59)
        Me.Group_Block0162_12_02.TabIndex = 12
        Me.Group_Block0162_12_02.TabStop = False
        Me.Group_Block0162_12_02.Text = "使用限制"
        '
        'PictureBox_Block0162_12_01
        '
        Me.PictureBox_Block0162_12_01.Image = CType(resources.GetObject("PictureBox_Block0162_12_01.Image"), System.Drawing.Image)
        Me.PictureBox_Block0162_12_01.Location = New System.Drawing.Point(8, 18)
        Me.PictureBox_Block0162_12_01.Name = "PictureBox_Block0162_12_01"
        Me.PictureBox_Block0162_12_01.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox_Block0162_12_01.TabIndex = 1
        Me.PictureBox_Block0162_12_01.TabStop = False
        '
        'Label_Block0162_12_02
        '
        Me.Label_Block0162_12_02.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0162_12_02.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Block0162_12_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Block0162_12_02.Location = New System.Drawing.Point(46, 18)
        Me.Label_Block0162_12_02.Name = "Label_Block0162_12_02"
        Me.Label_Block0162_12_02.Size = New System.Drawing.Size(230, 38)
        Me.Label_Block0162_12_02.TabIndex = 0
        Me.Label_Block0162_12_02.Text = "此方塊於 Minecraft 1.8 以上版本" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "give會失去材質"
        '
        'Group_Block0162_12_01
        '
        Me.Group_Block0162_12_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0162_12_01.Controls.Add(Me.Label_Block0162_12_01)
        Me.Group_Block0162_12_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0162_12_01.Name = "Group_Block0162_12_01"
        Me.Group_Block0162_12_01.Size = New System.Drawing.Size(282, 42)
        Me.Group_Block0162_12_01.TabIndex = 11
        Me.Group_Block0162_12_01.TabStop = False
        Me.Group_Block0162_12_01.Text = "特性"
        '
        'Label_Block0162_12_01
        '
        Me.Label_Block0162_12_01.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0162_12_01.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0162_12_01.Name = "Label_Block0162_12_01"
        Me.Label_Block0162_12_01.Size = New System.Drawing.Size(270, 19)
        Me.Label_Block0162_12_01.TabIndex = 0
        Me.Label_Block0162_12_01.Text = "這種原木方塊的六面都會是樹皮的材質。"
        '
        'TabPage_0162_13
        '
        Me.TabPage_0162_13.Controls.Add(Me.PictureBox_Block0162_13_02)
        Me.TabPage_0162_13.Controls.Add(Me.Group_Block0162_13_02)
        Me.TabPage_0162_13.Controls.Add(Me.Group_Block0162_13_01)
        Me.TabPage_0162_13.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0162_13.Name = "TabPage_0162_13"
        Me.TabPage_0162_13.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0162_13.TabIndex = 32
        Me.TabPage_0162_13.Text = "黑橡木原木(六面樹皮)"
        Me.TabPage_0162_13.UseVisualStyleBackColor = True
        '
        'PictureBox_Block0162_13_02
        '
        Me.PictureBox_Block0162_13_02.Image = CType(resources.GetObject("PictureBox_Block0162_13_02.Image"), System.Drawing.Image)
        Me.PictureBox_Block0162_13_02.Location = New System.Drawing.Point(40, 179)
        Me.PictureBox_Block0162_13_02.Name = "PictureBox_Block0162_13_02"
        Me.PictureBox_Block0162_13_02.Size = New System.Drawing.Size(203, 181)
        Me.PictureBox_Block0162_13_02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Block0162_13_02.TabIndex = 13
        Me.PictureBox_Block0162_13_02.TabStop = False
        '
        'Group_Block0162_13_02
        '
        Me.Group_Block0162_13_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0162_13_02.Controls.Add(Me.PictureBox_Block0162_13_01)
        Me.Group_Block0162_13_02.Controls.Add(Me.Label_Block0162_13_02)
        Me.Group_Block0162_13_02.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Group_Block0162_13_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Group_Block0162_13_02.Location = New System.Drawing.Point(3, 63)
        Me.Group_Block0162_13_02.Name = "Group_Block0162_13_02"
        Me.Group_Block0162_13_02.Size = New System.Drawing.Size(282, 59)
        Me.Group_Block0162_13_02.TabIndex = 12
        Me.Group_Block0162_13_02.TabStop = False
        Me.Group_Block0162_13_02.Text = "使用限制"
        '
        'PictureBox_Block0162_13_01
        '
        Me.PictureBox_Block0162_13_01.Image = CType(resources.GetObject("PictureBox_Block0162_13_01.Image"), System.Drawing.Image)
        Me.PictureBox_Block0162_13_01.Location = New System.Drawing.Point(8, 18)
        Me.PictureBox_Block0162_13_01.Name = "PictureBox_Block0162_13_01"
        Me.PictureBox_Block0162_13_01.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox_Block0162_13_01.TabIndex = 1
        Me.PictureBox_Block0162_13_01.TabStop = False
        '
        'Label_Block0162_13_02
        '
        Me.Label_Block0162_13_02.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0162_13_02.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Block0162_13_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Block0162_13_02.Location = New System.Drawing.Point(46, 18)
        Me.Label_Block0162_13_02.Name = "Label_Block0162_13_02"
        Me.Label_Block0162_13_02.Size = New System.Drawing.Size(230, 38)
        Me.Label_Block0162_13_02.TabIndex = 0
        Me.Label_Block0162_13_02.Text = "此方塊於 Minecraft 1.8 以上版本" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "give會失去材質"
        '
        'Group_Block0162_13_01
        '
        Me.Group_Block0162_13_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0162_13_01.Controls.Add(Me.Label_Block0162_13_01)
        Me.Group_Block0162_13_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0162_13_01.Name = "Group_Block0162_13_01"
        Me.Group_Block0162_13_01.Size = New System.Drawing.Size(282, 42)
        Me.Group_Block0162_13_01.TabIndex = 11
        Me.Group_Block0162_13_01.TabStop = False
        Me.Group_Block0162_13_01.Text = "特性"
        '
        'Label_Block0162_13_01
        '
        Me.Label_Block0162_13_01.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0162_13_01.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0162_13_01.Name = "Label_Block0162_13_01"
        Me.Label_Block0162_13_01.Size = New System.Drawing.Size(270, 19)
        Me.Label_Block0162_13_01.TabIndex = 0
        Me.Label_Block0162_13_01.Text = "這種原木方塊的六面都會是樹皮的材質。"
        '
        'TabPage_0166
        '
        Me.TabPage_0166.Controls.Add(Me.PictureBox_Block0166_01)
        Me.TabPage_0166.Controls.Add(Me.Group_Block0166_01)
        Me.TabPage_0166.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0166.Name = "TabPage_0166"
        Me.TabPage_0166.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0166.TabIndex = 33
        Me.TabPage_0166.Text = "屏障"
        Me.TabPage_0166.UseVisualStyleBackColor = True
        '
        'PictureBox_Block0166_01
        '
        Me.PictureBox_Block0166_01.Image = CType(resources.GetObject("PictureBox_Block0166_01.Image"), System.Drawing.Image)
        Me.PictureBox_Block0166_01.Location = New System.Drawing.Point(76, 206)
        Me.PictureBox_Block0166_01.Name = "PictureBox_Block0166_01"
        Me.PictureBox_Block0166_01.Size = New System.Drawing.Size(137, 132)
        Me.PictureBox_Block0166_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Block0166_01.TabIndex = 15
        Me.PictureBox_Block0166_01.TabStop = False
        '
        'Group_Block0166_01
        '
        Me.Group_Block0166_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0166_01.Controls.Add(Me.Label_Block0166_01)
        Me.Group_Block0166_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0166_01.Name = "Group_Block0166_01"
        Me.Group_Block0166_01.Size = New System.Drawing.Size(282, 90)
        Me.Group_Block0166_01.TabIndex = 14
        Me.Group_Block0166_01.TabStop = False
        Me.Group_Block0166_01.Text = "特性"
        '
        'Label_Block0166_01
        '
        Me.Label_Block0166_01.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0166_01.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0166_01.Name = "Label_Block0166_01"
        Me.Label_Block0166_01.Size = New System.Drawing.Size(270, 69)
        Me.Label_Block0166_01.TabIndex = 0
        Me.Label_Block0166_01.Text = "1.8 過後新增的透明實體方塊，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "玩家與生物可以站在上面，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "且可以被紅石充能；" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "若要看見此種方塊，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "需要拿著一樣的方塊才能看見 (如下圖) 。"
        '
        'TabPage_0170
        '
        Me.TabPage_0170.Controls.Add(Me.PictureBox_Block0170_01)
        Me.TabPage_0170.Controls.Add(Me.Group_Block0170_02)
        Me.TabPage_0170.Controls.Add(Me.Group_Block0170_01)
        Me.TabPage_0170.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0170.Name = "TabPage_0170"
        Me.TabPage_0170.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0170.TabIndex = 34
        Me.TabPage_0170.Text = "乾草捆(六面)"
        Me.TabPage_0170.UseVisualStyleBackColor = True
        '
        'PictureBox_Block0170_01
        '
        Me.PictureBox_Block0170_01.Image = CType(resources.GetObject("PictureBox_Block0170_01.Image"), System.Drawing.Image)
        Me.PictureBox_Block0170_01.Location = New System.Drawing.Point(51, 180)
        Me.PictureBox_Block0170_01.Name = "PictureBox_Block0170_01"
        Me.PictureBox_Block0170_01.Size = New System.Drawing.Size(182, 176)
        Me.PictureBox_Block0170_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Block0170_01.TabIndex = 16
        Me.PictureBox_Block0170_01.TabStop = False
        '
        'Group_Block0170_02
        '
        Me.Group_Block0170_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0170_02.Controls.Add(Me.Label_Block0170_02)
        Me.Group_Block0170_02.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Group_Block0170_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Group_Block0170_02.Location = New System.Drawing.Point(3, 63)
        Me.Group_Block0170_02.Name = "Group_Block0170_02"
        Me.Group_Block0170_02.Size = New System.Drawing.Size(282, 52)
        Me.Group_Block0170_02.TabIndex = 15
        Me.Group_Block0170_02.TabStop = False
        Me.Group_Block0170_02.Text = "使用限制"
        '
        'Label_Block0170_02
        '
        Me.Label_Block0170_02.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0170_02.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Block0170_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Block0170_02.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0170_02.Name = "Label_Block0170_02"
        Me.Label_Block0170_02.Size = New System.Drawing.Size(270, 31)
        Me.Label_Block0170_02.TabIndex = 0
        Me.Label_Block0170_02.Text = "此方塊於 Minecraft 1.8 以上版本" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "已失去六面作用"
        '
        'Group_Block0170_01
        '
        Me.Group_Block0170_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0170_01.Controls.Add(Me.Label_Block0170_01)
        Me.Group_Block0170_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0170_01.Name = "Group_Block0170_01"
        Me.Group_Block0170_01.Size = New System.Drawing.Size(282, 42)
        Me.Group_Block0170_01.TabIndex = 14
        Me.Group_Block0170_01.TabStop = False
        Me.Group_Block0170_01.Text = "特性"
        '
        'Label_Block0170_01
        '
        Me.Label_Block0170_01.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0170_01.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0170_01.Name = "Label_Block0170_01"
        Me.Label_Block0170_01.Size = New System.Drawing.Size(270, 19)
        Me.Label_Block0170_01.TabIndex = 0
        Me.Label_Block0170_01.Text = "這種乾草方塊的六面都會是側面的材質。"
        '
        'TabPage_0207
        '
        Me.TabPage_0207.Controls.Add(Me.Group_Block0207_03)
        Me.TabPage_0207.Controls.Add(Me.PictureBox_Block0207_01)
        Me.TabPage_0207.Controls.Add(Me.Group_Block0207_02)
        Me.TabPage_0207.Controls.Add(Me.Group_Block0207_01)
        Me.TabPage_0207.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0207.Name = "TabPage_0207"
        Me.TabPage_0207.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0207.TabIndex = 35
        Me.TabPage_0207.Text = "甜菜作物方塊"
        Me.TabPage_0207.UseVisualStyleBackColor = True
        '
        'Group_Block0207_03
        '
        Me.Group_Block0207_03.Controls.Add(Me.ComboBox_Block0207_01)
        Me.Group_Block0207_03.Location = New System.Drawing.Point(25, 321)
        Me.Group_Block0207_03.Name = "Group_Block0207_03"
        Me.Group_Block0207_03.Size = New System.Drawing.Size(237, 57)
        Me.Group_Block0207_03.TabIndex = 29
        Me.Group_Block0207_03.TabStop = False
        Me.Group_Block0207_03.Text = "成長階段設定"
        '
        'ComboBox_Block0207_01
        '
        Me.ComboBox_Block0207_01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Block0207_01.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ComboBox_Block0207_01.FormattingEnabled = True
        Me.ComboBox_Block0207_01.Items.AddRange(New Object() {"0 (剛種下)", "1", "2", "3 (完全成熟)"})
        Me.ComboBox_Block0207_01.Location = New System.Drawing.Point(6, 21)
        Me.ComboBox_Block0207_01.Name = "ComboBox_Block0207_01"
        Me.ComboBox_Block0207_01.Size = New System.Drawing.Size(225, 24)
        Me.ComboBox_Block0207_01.TabIndex = 0
        '
        'PictureBox_Block0207_01
        '
        Me.PictureBox_Block0207_01.Image = CType(resources.GetObject("PictureBox_Block0207_01.Image"), System.Drawing.Image)
        Me.PictureBox_Block0207_01.Location = New System.Drawing.Point(5, 185)
        Me.PictureBox_Block0207_01.Name = "PictureBox_Block0207_01"
        Me.PictureBox_Block0207_01.Size = New System.Drawing.Size(277, 124)
        Me.PictureBox_Block0207_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Block0207_01.TabIndex = 28
        Me.PictureBox_Block0207_01.TabStop = False
        '
        'Group_Block0207_02
        '
        Me.Group_Block0207_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0207_02.Controls.Add(Me.Label_Block0207_02)
        Me.Group_Block0207_02.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Group_Block0207_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Group_Block0207_02.Location = New System.Drawing.Point(3, 137)
        Me.Group_Block0207_02.Name = "Group_Block0207_02"
        Me.Group_Block0207_02.Size = New System.Drawing.Size(282, 43)
        Me.Group_Block0207_02.TabIndex = 27
        Me.Group_Block0207_02.TabStop = False
        Me.Group_Block0207_02.Text = "使用限制"
        '
        'Label_Block0207_02
        '
        Me.Label_Block0207_02.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0207_02.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Block0207_02.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Block0207_02.Location = New System.Drawing.Point(8, 18)
        Me.Label_Block0207_02.Name = "Label_Block0207_02"
        Me.Label_Block0207_02.Size = New System.Drawing.Size(268, 22)
        Me.Label_Block0207_02.TabIndex = 0
        Me.Label_Block0207_02.Text = "此方塊無法give"
        '
        'Group_Block0207_01
        '
        Me.Group_Block0207_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0207_01.Controls.Add(Me.Label_Block0207_01)
        Me.Group_Block0207_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0207_01.Name = "Group_Block0207_01"
        Me.Group_Block0207_01.Size = New System.Drawing.Size(282, 116)
        Me.Group_Block0207_01.TabIndex = 26
        Me.Group_Block0207_01.TabStop = False
        Me.Group_Block0207_01.Text = "特性"
        '
        'Label_Block0207_01
        '
        Me.Label_Block0207_01.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0207_01.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0207_01.Name = "Label_Block0207_01"
        Me.Label_Block0207_01.Size = New System.Drawing.Size(270, 95)
        Me.Label_Block0207_01.TabIndex = 0
        Me.Label_Block0207_01.Text = "此為甜菜農作物的方塊型態，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "從種下到熟成共分為四個成長階段，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "分別對應到四個外觀，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "每個階段的樣貌請見下圖；" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "當成熟時可收穫1個甜菜與0~3個甜菜種子，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "且當此方塊被放在不是耕地的方塊上時，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "將會自動掉落。"
        '
        'TabPage_0208
        '
        Me.TabPage_0208.Controls.Add(Me.PictureBox_Block0208_01)
        Me.TabPage_0208.Controls.Add(Me.Group_Block0208_01)
        Me.TabPage_0208.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0208.Name = "TabPage_0208"
        Me.TabPage_0208.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0208.TabIndex = 36
        Me.TabPage_0208.Text = "草徑"
        Me.TabPage_0208.UseVisualStyleBackColor = True
        '
        'PictureBox_Block0208_01
        '
        Me.PictureBox_Block0208_01.Image = CType(resources.GetObject("PictureBox_Block0208_01.Image"), System.Drawing.Image)
        Me.PictureBox_Block0208_01.Location = New System.Drawing.Point(74, 184)
        Me.PictureBox_Block0208_01.Name = "PictureBox_Block0208_01"
        Me.PictureBox_Block0208_01.Size = New System.Drawing.Size(146, 121)
        Me.PictureBox_Block0208_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Block0208_01.TabIndex = 30
        Me.PictureBox_Block0208_01.TabStop = False
        '
        'Group_Block0208_01
        '
        Me.Group_Block0208_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0208_01.Controls.Add(Me.Label_Block0208_01)
        Me.Group_Block0208_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0208_01.Name = "Group_Block0208_01"
        Me.Group_Block0208_01.Size = New System.Drawing.Size(282, 64)
        Me.Group_Block0208_01.TabIndex = 29
        Me.Group_Block0208_01.TabStop = False
        Me.Group_Block0208_01.Text = "特性"
        '
        'Label_Block0208_01
        '
        Me.Label_Block0208_01.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0208_01.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0208_01.Name = "Label_Block0208_01"
        Me.Label_Block0208_01.Size = New System.Drawing.Size(270, 43)
        Me.Label_Block0208_01.TabIndex = 0
        Me.Label_Block0208_01.Text = "此為使用鏟子對草地按右鍵後的方塊，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "比一般的方塊低16分之一格，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "此方塊無法使用絲綢之觸獲得。"
        '
        'TabPage_0209
        '
        Me.TabPage_0209.Controls.Add(Me.PictureBox_Block0209_01)
        Me.TabPage_0209.Controls.Add(Me.Group_Block0209_01)
        Me.TabPage_0209.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0209.Name = "TabPage_0209"
        Me.TabPage_0209.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0209.TabIndex = 37
        Me.TabPage_0209.Text = "終界折躍門"
        Me.TabPage_0209.UseVisualStyleBackColor = True
        '
        'PictureBox_Block0209_01
        '
        Me.PictureBox_Block0209_01.Image = CType(resources.GetObject("PictureBox_Block0209_01.Image"), System.Drawing.Image)
        Me.PictureBox_Block0209_01.Location = New System.Drawing.Point(84, 164)
        Me.PictureBox_Block0209_01.Name = "PictureBox_Block0209_01"
        Me.PictureBox_Block0209_01.Size = New System.Drawing.Size(107, 200)
        Me.PictureBox_Block0209_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Block0209_01.TabIndex = 32
        Me.PictureBox_Block0209_01.TabStop = False
        '
        'Group_Block0209_01
        '
        Me.Group_Block0209_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0209_01.Controls.Add(Me.Label_Block0209_01)
        Me.Group_Block0209_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0209_01.Name = "Group_Block0209_01"
        Me.Group_Block0209_01.Size = New System.Drawing.Size(282, 77)
        Me.Group_Block0209_01.TabIndex = 31
        Me.Group_Block0209_01.TabStop = False
        Me.Group_Block0209_01.Text = "特性"
        '
        'Label_Block0209_01
        '
        Me.Label_Block0209_01.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0209_01.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0209_01.Name = "Label_Block0209_01"
        Me.Label_Block0209_01.Size = New System.Drawing.Size(270, 56)
        Me.Label_Block0209_01.TabIndex = 0
        Me.Label_Block0209_01.Text = "此為打敗終界龍後會出現在終界島周圍的傳送門，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "其中若有實體經過，將會出現紫色的光柱效果，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "一段時間後紫色的光柱將會由上往下消失；" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "此傳送門只在終界有作用，在其他世界只是裝飾。"
        '
        'TabPage_0210
        '
        Me.TabPage_0210.Controls.Add(Me.CheckBox_Block0210_01)
        Me.TabPage_0210.Controls.Add(Me.Group_Block0210_02)
        Me.TabPage_0210.Controls.Add(Me.Group_Block0210_01)
        Me.TabPage_0210.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0210.Name = "TabPage_0210"
        Me.TabPage_0210.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0210.TabIndex = 38
        Me.TabPage_0210.Text = "指令方塊(重複型)"
        Me.TabPage_0210.UseVisualStyleBackColor = True
        '
        'CheckBox_Block0210_01
        '
        Me.CheckBox_Block0210_01.AutoSize = True
        Me.CheckBox_Block0210_01.Checked = True
        Me.CheckBox_Block0210_01.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Block0210_01.Location = New System.Drawing.Point(11, 270)
        Me.CheckBox_Block0210_01.Name = "CheckBox_Block0210_01"
        Me.CheckBox_Block0210_01.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox_Block0210_01.TabIndex = 43
        Me.CheckBox_Block0210_01.Text = "調整以下設定"
        Me.CheckBox_Block0210_01.UseVisualStyleBackColor = True
        '
        'Group_Block0210_02
        '
        Me.Group_Block0210_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0210_02.Controls.Add(Me.ComboBox_Block0210_02)
        Me.Group_Block0210_02.Controls.Add(Me.ComboBox_Block0210_01)
        Me.Group_Block0210_02.Location = New System.Drawing.Point(24, 292)
        Me.Group_Block0210_02.Name = "Group_Block0210_02"
        Me.Group_Block0210_02.Size = New System.Drawing.Size(237, 86)
        Me.Group_Block0210_02.TabIndex = 42
        Me.Group_Block0210_02.TabStop = False
        Me.Group_Block0210_02.Text = "指向方向／條件設定"
        '
        'ComboBox_Block0210_02
        '
        Me.ComboBox_Block0210_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox_Block0210_02.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Block0210_02.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ComboBox_Block0210_02.FormattingEnabled = True
        Me.ComboBox_Block0210_02.Items.AddRange(New Object() {"無條件", "有條件"})
        Me.ComboBox_Block0210_02.Location = New System.Drawing.Point(6, 51)
        Me.ComboBox_Block0210_02.Name = "ComboBox_Block0210_02"
        Me.ComboBox_Block0210_02.Size = New System.Drawing.Size(225, 24)
        Me.ComboBox_Block0210_02.TabIndex = 1
        '
        'ComboBox_Block0210_01
        '
        Me.ComboBox_Block0210_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox_Block0210_01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Block0210_01.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ComboBox_Block0210_01.FormattingEnabled = True
        Me.ComboBox_Block0210_01.Items.AddRange(New Object() {"向下", "向上", "向北", "向南", "向西", "向東"})
        Me.ComboBox_Block0210_01.Location = New System.Drawing.Point(6, 21)
        Me.ComboBox_Block0210_01.Name = "ComboBox_Block0210_01"
        Me.ComboBox_Block0210_01.Size = New System.Drawing.Size(225, 24)
        Me.ComboBox_Block0210_01.TabIndex = 0
        '
        'Group_Block0210_01
        '
        Me.Group_Block0210_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0210_01.Controls.Add(Me.Label_Block0210_01)
        Me.Group_Block0210_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0210_01.Name = "Group_Block0210_01"
        Me.Group_Block0210_01.Size = New System.Drawing.Size(282, 185)
        Me.Group_Block0210_01.TabIndex = 41
        Me.Group_Block0210_01.TabStop = False
        Me.Group_Block0210_01.Text = "特性"
        '
        'Label_Block0210_01
        '
        Me.Label_Block0210_01.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Block0210_01.Location = New System.Drawing.Point(6, 18)
        Me.Label_Block0210_01.Name = "Label_Block0210_01"
        Me.Label_Block0210_01.Size = New System.Drawing.Size(270, 164)
        Me.Label_Block0210_01.TabIndex = 0
        Me.Label_Block0210_01.Text = resources.GetString("Label_Block0210_01.Text")
        '
        'TabPage_0211
        '
        Me.TabPage_0211.Controls.Add(Me.CheckBox_Block0211_01)
        Me.TabPage_0211.Controls.Add(Me.Group_Block0211_02)
        Me.TabPage_0211.Controls.Add(Me.Group_Block0211_01)
        Me.TabPage_0211.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_0211.Name = "TabPage_0211"
        Me.TabPage_0211.Size = New System.Drawing.Size(288, 390)
        Me.TabPage_0211.TabIndex = 39
        Me.TabPage_0211.Text = "指令方塊(連鎖型)"
        Me.TabPage_0211.UseVisualStyleBackColor = True
        '
        'CheckBox_Block0211_01
        '
        Me.CheckBox_Block0211_01.AutoSize = True
        Me.CheckBox_Block0211_01.Checked = True
        Me.CheckBox_Block0211_01.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Block0211_01.Location = New System.Drawing.Point(11, 270)
        Me.CheckBox_Block0211_01.Name = "CheckBox_Block0211_01"
        Me.CheckBox_Block0211_01.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox_Block0211_01.TabIndex = 46
        Me.CheckBox_Block0211_01.Text = "調整以下設定"
        Me.CheckBox_Block0211_01.UseVisualStyleBackColor = True
        '
        'Group_Block0211_02
        '
        Me.Group_Block0211_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0211_02.Controls.Add(Me.ComboBox_Block0211_02)
        Me.Group_Block0211_02.Controls.Add(Me.ComboBox_Block0211_01)
        Me.Group_Block0211_02.Location = New System.Drawing.Point(24, 292)
        Me.Group_Block0211_02.Name = "Group_Block0211_02"
        Me.Group_Block0211_02.Size = New System.Drawing.Size(237, 86)
        Me.Group_Block0211_02.TabIndex = 45
        Me.Group_Block0211_02.TabStop = False
        Me.Group_Block0211_02.Text = "指向方向／條件設定"
        '
        'ComboBox_Block0211_02
        '
        Me.ComboBox_Block0211_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox_Block0211_02.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Block0211_02.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ComboBox_Block0211_02.FormattingEnabled = True
        Me.ComboBox_Block0211_02.Items.AddRange(New Object() {"無條件", "有條件"})
        Me.ComboBox_Block0211_02.Location = New System.Drawing.Point(6, 51)
        Me.ComboBox_Block0211_02.Name = "ComboBox_Block0211_02"
        Me.ComboBox_Block0211_02.Size = New System.Drawing.Size(225, 24)
        Me.ComboBox_Block0211_02.TabIndex = 1
        '
        'ComboBox_Block0211_01
        '
        Me.ComboBox_Block0211_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox_Block0211_01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Block0211_01.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ComboBox_Block0211_01.FormattingEnabled = True
        Me.ComboBox_Block0211_01.Items.AddRange(New Object() {"向下", "向上", "向北", "向南", "向西", "向東"})
        Me.ComboBox_Block0211_01.Location = New System.Drawing.Point(6, 21)
        Me.ComboBox_Block0211_01.Name = "ComboBox_Block0211_01"
        Me.ComboBox_Block0211_01.Size = New System.Drawing.Size(225, 24)
        Me.ComboBox_Block0211_01.TabIndex = 0
        '
        'Group_Block0211_01
        '
        Me.Group_Block0211_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Block0211_01.Controls.Add(Me.Label_Block0211_01)
        Me.Group_Block0211_01.Location = New System.Drawing.Point(3, 15)
        Me.Group_Block0211_01.Name = "Group_Block0211_01"
        Me.Group_Block0211_01.Size = New System.Drawing.Size(282, 197)
        Me.Group_Block0211_01.TabIndex = 44
        Me.Group_Block0211_01.TabStop = False
        Me.Group_Block0211_01.Text = "特性"
    End Sub

End Class
