Partial Class Form_CustomItem
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_CustomItem))
        Me.Group_LeatherArmorColor.Location = New System.Drawing.Point(6, 6)
        Me.Group_LeatherArmorColor.Name = "Group_LeatherArmorColor"
        Me.Group_LeatherArmorColor.Size = New System.Drawing.Size(238, 116)
        Me.Group_LeatherArmorColor.TabIndex = 0
        Me.Group_LeatherArmorColor.TabStop = False
        Me.Group_LeatherArmorColor.Text = "皮革裝顏色"
        '
        'LeatherArmorColorReview
        '
        Me.LeatherArmorColorReview.BackColor = System.Drawing.Color.Black
        Me.LeatherArmorColorReview.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LeatherArmorColorReview.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.LeatherArmorColorReview.ForeColor = System.Drawing.Color.White
        Me.LeatherArmorColorReview.Location = New System.Drawing.Point(16, 43)
        Me.LeatherArmorColorReview.Name = "LeatherArmorColorReview"
        Me.LeatherArmorColorReview.Size = New System.Drawing.Size(112, 33)
        Me.LeatherArmorColorReview.TabIndex = 9
        Me.LeatherArmorColorReview.Text = "顏色預覽"
        Me.LeatherArmorColorReview.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelColor_B
        '
        Me.LabelColor_B.AutoSize = True
        Me.LabelColor_B.Location = New System.Drawing.Point(134, 84)
        Me.LabelColor_B.Name = "LabelColor_B"
        Me.LabelColor_B.Size = New System.Drawing.Size(36, 12)
        Me.LabelColor_B.TabIndex = 8
        Me.LabelColor_B.Text = "藍 (B)"
        '
        'NumericUpDown_LeatherArmorColor_B
        '
        Me.NumericUpDown_LeatherArmorColor_B.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NumericUpDown_LeatherArmorColor_B.Location = New System.Drawing.Point(176, 82)
        Me.NumericUpDown_LeatherArmorColor_B.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_LeatherArmorColor_B.Name = "NumericUpDown_LeatherArmorColor_B"
        Me.NumericUpDown_LeatherArmorColor_B.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_LeatherArmorColor_B.TabIndex = 7
        Me.NumericUpDown_LeatherArmorColor_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelColor_G
        '
        Me.LabelColor_G.AutoSize = True
        Me.LabelColor_G.Location = New System.Drawing.Point(134, 53)
        Me.LabelColor_G.Name = "LabelColor_G"
        Me.LabelColor_G.Size = New System.Drawing.Size(36, 12)
        Me.LabelColor_G.TabIndex = 6
        Me.LabelColor_G.Text = "綠 (G)"
        '
        'NumericUpDown_LeatherArmorColor_G
        '
        Me.NumericUpDown_LeatherArmorColor_G.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NumericUpDown_LeatherArmorColor_G.Location = New System.Drawing.Point(176, 51)
        Me.NumericUpDown_LeatherArmorColor_G.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_LeatherArmorColor_G.Name = "NumericUpDown_LeatherArmorColor_G"
        Me.NumericUpDown_LeatherArmorColor_G.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_LeatherArmorColor_G.TabIndex = 5
        Me.NumericUpDown_LeatherArmorColor_G.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelColor_R
        '
        Me.LabelColor_R.AutoSize = True
        Me.LabelColor_R.Location = New System.Drawing.Point(134, 22)
        Me.LabelColor_R.Name = "LabelColor_R"
        Me.LabelColor_R.Size = New System.Drawing.Size(36, 12)
        Me.LabelColor_R.TabIndex = 4
        Me.LabelColor_R.Text = "紅 (R)"
        '
        'NumericUpDown_LeatherArmorColor_R
        '
        Me.NumericUpDown_LeatherArmorColor_R.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NumericUpDown_LeatherArmorColor_R.Location = New System.Drawing.Point(176, 20)
        Me.NumericUpDown_LeatherArmorColor_R.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_LeatherArmorColor_R.Name = "NumericUpDown_LeatherArmorColor_R"
        Me.NumericUpDown_LeatherArmorColor_R.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_LeatherArmorColor_R.TabIndex = 3
        Me.NumericUpDown_LeatherArmorColor_R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button_LeatherArmorColor
        '
        Me.Button_LeatherArmorColor.Location = New System.Drawing.Point(15, 79)
        Me.Button_LeatherArmorColor.Name = "Button_LeatherArmorColor"
        Me.Button_LeatherArmorColor.Size = New System.Drawing.Size(113, 23)
        Me.Button_LeatherArmorColor.TabIndex = 1
        Me.Button_LeatherArmorColor.Text = "進階顏色選擇器"
        Me.Button_LeatherArmorColor.UseVisualStyleBackColor = True
        '
        'CheckBox_LeatherArmorColor
        '
        Me.CheckBox_LeatherArmorColor.AutoSize = True
        Me.CheckBox_LeatherArmorColor.Location = New System.Drawing.Point(15, 21)
        Me.CheckBox_LeatherArmorColor.Name = "CheckBox_LeatherArmorColor"
        Me.CheckBox_LeatherArmorColor.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox_LeatherArmorColor.TabIndex = 0
        Me.CheckBox_LeatherArmorColor.Text = "皮革裝染色"
        Me.CheckBox_LeatherArmorColor.UseVisualStyleBackColor = True
        '
        'TabPageMain5
        '
        Me.TabPageMain5.Controls.Add(Me.TableLayoutPanel_Destroy_PlaceOn_ID)
        Me.TabPageMain5.Location = New System.Drawing.Point(4, 22)
        Me.TabPageMain5.Name = "TabPageMain5"
        Me.TabPageMain5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageMain5.Size = New System.Drawing.Size(644, 346)
        Me.TabPageMain5.TabIndex = 4
        Me.TabPageMain5.Text = "可破壞與放置"
        Me.TabPageMain5.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel_Destroy_PlaceOn_ID
        '
        Me.TableLayoutPanel_Destroy_PlaceOn_ID.ColumnCount = 3
        Me.TableLayoutPanel_Destroy_PlaceOn_ID.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel_Destroy_PlaceOn_ID.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel_Destroy_PlaceOn_ID.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel_Destroy_PlaceOn_ID.Controls.Add(Me.Group_CanDestroy, 0, 0)
        Me.TableLayoutPanel_Destroy_PlaceOn_ID.Controls.Add(Me.Group_CanPlaceOn, 2, 0)
        Me.TableLayoutPanel_Destroy_PlaceOn_ID.Controls.Add(Me.Panel_Destroy_PlaceOn, 1, 0)
        Me.TableLayoutPanel_Destroy_PlaceOn_ID.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel_Destroy_PlaceOn_ID.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel_Destroy_PlaceOn_ID.Name = "TableLayoutPanel_Destroy_PlaceOn_ID"
        Me.TableLayoutPanel_Destroy_PlaceOn_ID.RowCount = 1
        Me.TableLayoutPanel_Destroy_PlaceOn_ID.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_Destroy_PlaceOn_ID.Size = New System.Drawing.Size(638, 340)
        Me.TableLayoutPanel_Destroy_PlaceOn_ID.TabIndex = 0
        '
        'Group_CanDestroy
        '
        Me.Group_CanDestroy.Controls.Add(Me.ListBox_CanDestroy)
        Me.Group_CanDestroy.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Group_CanDestroy.Location = New System.Drawing.Point(3, 3)
        Me.Group_CanDestroy.Name = "Group_CanDestroy"
        Me.Group_CanDestroy.Size = New System.Drawing.Size(213, 334)
        Me.Group_CanDestroy.TabIndex = 0
        Me.Group_CanDestroy.TabStop = False
        Me.Group_CanDestroy.Text = "可用以破壞以下方塊 ( CanDestroy )"
        '
        'ListBox_CanDestroy
        '
        Me.ListBox_CanDestroy.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ListBox_CanDestroy.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ListBox_CanDestroy.FormattingEnabled = True
        Me.ListBox_CanDestroy.ItemHeight = 16
        Me.ListBox_CanDestroy.Location = New System.Drawing.Point(6, 21)
        Me.ListBox_CanDestroy.Name = "ListBox_CanDestroy"
        Me.ListBox_CanDestroy.Size = New System.Drawing.Size(201, 308)
        Me.ListBox_CanDestroy.TabIndex = 0
        '
        'Group_CanPlaceOn
        '
        Me.Group_CanPlaceOn.Controls.Add(Me.ListBox_CanPlaceOn)
        Me.Group_CanPlaceOn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Group_CanPlaceOn.Location = New System.Drawing.Point(422, 3)
        Me.Group_CanPlaceOn.Name = "Group_CanPlaceOn"
        Me.Group_CanPlaceOn.Size = New System.Drawing.Size(213, 334)
        Me.Group_CanPlaceOn.TabIndex = 1
        Me.Group_CanPlaceOn.TabStop = False
        Me.Group_CanPlaceOn.Text = "可放在以下方塊 ( CanPlaceOn )"
        '
        'ListBox_CanPlaceOn
        '
        Me.ListBox_CanPlaceOn.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ListBox_CanPlaceOn.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ListBox_CanPlaceOn.FormattingEnabled = True
        Me.ListBox_CanPlaceOn.ItemHeight = 16
        Me.ListBox_CanPlaceOn.Location = New System.Drawing.Point(6, 21)
        Me.ListBox_CanPlaceOn.Name = "ListBox_CanPlaceOn"
        Me.ListBox_CanPlaceOn.Size = New System.Drawing.Size(201, 308)
        Me.ListBox_CanPlaceOn.TabIndex = 1
        '
        'Panel_Destroy_PlaceOn
        '
        Me.Panel_Destroy_PlaceOn.Controls.Add(Me.Button_PlaceOn_Clear)
        Me.Panel_Destroy_PlaceOn.Controls.Add(Me.Button_Destroy_Clear)
        Me.Panel_Destroy_PlaceOn.Controls.Add(Me.Button_PlaceOn_Delete)
        Me.Panel_Destroy_PlaceOn.Controls.Add(Me.Button_Destroy_Delete)
        Me.Panel_Destroy_PlaceOn.Controls.Add(Me.Button_PlaceOn_Add)
        Me.Panel_Destroy_PlaceOn.Controls.Add(Me.Button_Destroy_Add)
        Me.Panel_Destroy_PlaceOn.Controls.Add(Me.Label_Destroy_PlaceOn02)
        Me.Panel_Destroy_PlaceOn.Controls.Add(Me.Button_Destroy_PlaceOn_ID)
        Me.Panel_Destroy_PlaceOn.Controls.Add(Me.TextBox_Destroy_PlaceOn_ID)
        Me.Panel_Destroy_PlaceOn.Controls.Add(Me.Label_Destroy_PlaceOn01)
        Me.Panel_Destroy_PlaceOn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_Destroy_PlaceOn.Location = New System.Drawing.Point(222, 3)
        Me.Panel_Destroy_PlaceOn.Name = "Panel_Destroy_PlaceOn"
        Me.Panel_Destroy_PlaceOn.Size = New System.Drawing.Size(194, 334)
        Me.Panel_Destroy_PlaceOn.TabIndex = 2
        '
        'Button_PlaceOn_Clear
        '
        Me.Button_PlaceOn_Clear.Image = CType(resources.GetObject("Button_PlaceOn_Clear.Image"), System.Drawing.Image)
        Me.Button_PlaceOn_Clear.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_PlaceOn_Clear.Location = New System.Drawing.Point(110, 152)
        Me.Button_PlaceOn_Clear.Name = "Button_PlaceOn_Clear"
        Me.Button_PlaceOn_Clear.Size = New System.Drawing.Size(72, 23)
        Me.Button_PlaceOn_Clear.TabIndex = 6
        Me.Button_PlaceOn_Clear.Text = "全清除"
        Me.Button_PlaceOn_Clear.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_PlaceOn_Clear.UseVisualStyleBackColor = True
        '
        'Button_Destroy_Clear
        '
        Me.Button_Destroy_Clear.Image = CType(resources.GetObject("Button_Destroy_Clear.Image"), System.Drawing.Image)
        Me.Button_Destroy_Clear.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Destroy_Clear.Location = New System.Drawing.Point(12, 152)
        Me.Button_Destroy_Clear.Name = "Button_Destroy_Clear"
        Me.Button_Destroy_Clear.Size = New System.Drawing.Size(72, 23)
        Me.Button_Destroy_Clear.TabIndex = 6
        Me.Button_Destroy_Clear.Text = "全清除"
        Me.Button_Destroy_Clear.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Destroy_Clear.UseVisualStyleBackColor = True
        '
        'Button_PlaceOn_Delete
        '
        Me.Button_PlaceOn_Delete.Image = CType(resources.GetObject("Button_PlaceOn_Delete.Image"), System.Drawing.Image)
        Me.Button_PlaceOn_Delete.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_PlaceOn_Delete.Location = New System.Drawing.Point(110, 123)
        Me.Button_PlaceOn_Delete.Name = "Button_PlaceOn_Delete"
        Me.Button_PlaceOn_Delete.Size = New System.Drawing.Size(72, 23)
        Me.Button_PlaceOn_Delete.TabIndex = 5
        Me.Button_PlaceOn_Delete.Text = "刪一項"
        Me.Button_PlaceOn_Delete.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_PlaceOn_Delete.UseVisualStyleBackColor = True
        '
        'Button_Destroy_Delete
        '
        Me.Button_Destroy_Delete.Image = CType(resources.GetObject("Button_Destroy_Delete.Image"), System.Drawing.Image)
        Me.Button_Destroy_Delete.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Destroy_Delete.Location = New System.Drawing.Point(12, 123)
        Me.Button_Destroy_Delete.Name = "Button_Destroy_Delete"
        Me.Button_Destroy_Delete.Size = New System.Drawing.Size(72, 23)
        Me.Button_Destroy_Delete.TabIndex = 5
        Me.Button_Destroy_Delete.Text = "刪一項"
        Me.Button_Destroy_Delete.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Destroy_Delete.UseVisualStyleBackColor = True
        '
        'Button_PlaceOn_Add
        '
        Me.Button_PlaceOn_Add.Image = CType(resources.GetObject("Button_PlaceOn_Add.Image"), System.Drawing.Image)
        Me.Button_PlaceOn_Add.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_PlaceOn_Add.Location = New System.Drawing.Point(110, 94)
        Me.Button_PlaceOn_Add.Name = "Button_PlaceOn_Add"
        Me.Button_PlaceOn_Add.Size = New System.Drawing.Size(72, 23)
        Me.Button_PlaceOn_Add.TabIndex = 4
        Me.Button_PlaceOn_Add.Text = "加入"
        Me.Button_PlaceOn_Add.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_PlaceOn_Add.UseVisualStyleBackColor = True
        '
        'Button_Destroy_Add
        '
        Me.Button_Destroy_Add.Image = CType(resources.GetObject("Button_Destroy_Add.Image"), System.Drawing.Image)
        Me.Button_Destroy_Add.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Destroy_Add.Location = New System.Drawing.Point(12, 94)
        Me.Button_Destroy_Add.Name = "Button_Destroy_Add"
        Me.Button_Destroy_Add.Size = New System.Drawing.Size(72, 23)
        Me.Button_Destroy_Add.TabIndex = 4
        Me.Button_Destroy_Add.Text = "加入"
        Me.Button_Destroy_Add.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Destroy_Add.UseVisualStyleBackColor = True
        '
        'Label_Destroy_PlaceOn02
        '
        Me.Label_Destroy_PlaceOn02.AutoSize = True
        Me.Label_Destroy_PlaceOn02.ForeColor = System.Drawing.Color.DarkRed
        Me.Label_Destroy_PlaceOn02.Location = New System.Drawing.Point(10, 53)
        Me.Label_Destroy_PlaceOn02.Name = "Label_Destroy_PlaceOn02"
        Me.Label_Destroy_PlaceOn02.Size = New System.Drawing.Size(152, 24)
        Me.Label_Destroy_PlaceOn02.TabIndex = 3
        Me.Label_Destroy_PlaceOn02.Text = "※副ID無法作用！" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※此功能僅適用於1.8以上！"
        '
        'Button_Destroy_PlaceOn_ID
        '
        Me.Button_Destroy_PlaceOn_ID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Destroy_PlaceOn_ID.Location = New System.Drawing.Point(156, 28)
        Me.Button_Destroy_PlaceOn_ID.Name = "Button_Destroy_PlaceOn_ID"
        Me.Button_Destroy_PlaceOn_ID.Size = New System.Drawing.Size(26, 23)
        Me.Button_Destroy_PlaceOn_ID.TabIndex = 2
        Me.Button_Destroy_PlaceOn_ID.Text = "…"
        Me.Button_Destroy_PlaceOn_ID.UseVisualStyleBackColor = True
        '
        'TextBox_Destroy_PlaceOn_ID
        '
        Me.TextBox_Destroy_PlaceOn_ID.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_Destroy_PlaceOn_ID.Location = New System.Drawing.Point(12, 28)
        Me.TextBox_Destroy_PlaceOn_ID.Name = "TextBox_Destroy_PlaceOn_ID"
        Me.TextBox_Destroy_PlaceOn_ID.Size = New System.Drawing.Size(138, 22)
        Me.TextBox_Destroy_PlaceOn_ID.TabIndex = 1
        '
        'Label_Destroy_PlaceOn01
        '
        Me.Label_Destroy_PlaceOn01.AutoSize = True
        Me.Label_Destroy_PlaceOn01.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Destroy_PlaceOn01.Location = New System.Drawing.Point(9, 9)
        Me.Label_Destroy_PlaceOn01.Name = "Label_Destroy_PlaceOn01"
        Me.Label_Destroy_PlaceOn01.Size = New System.Drawing.Size(104, 16)
        Me.Label_Destroy_PlaceOn01.TabIndex = 0
        Me.Label_Destroy_PlaceOn01.Text = "道具、方塊ID"
        '
        'Group_Output
        '
        Me.Group_Output.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Output.Controls.Add(Me.Button_OutputGOTO)
        Me.Group_Output.Controls.Add(Me.TextBox_Output)
        Me.Group_Output.Controls.Add(Me.Button_Reset)
        Me.Group_Output.Controls.Add(Me.Button_Copy)
        Me.Group_Output.Controls.Add(Me.Button_Generate)
        Me.Group_Output.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Group_Output.Location = New System.Drawing.Point(259, 27)
        Me.Group_Output.Name = "Group_Output"
        Me.Group_Output.Size = New System.Drawing.Size(417, 81)
        Me.Group_Output.TabIndex = 13
        Me.Group_Output.TabStop = False
        Me.Group_Output.Text = "輸出欄"
        '
        'Button_OutputGOTO
        '
        Me.Button_OutputGOTO.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_OutputGOTO.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Button_OutputGOTO.Location = New System.Drawing.Point(257, 21)
        Me.Button_OutputGOTO.Name = "Button_OutputGOTO"
        Me.Button_OutputGOTO.Size = New System.Drawing.Size(154, 48)
        Me.Button_OutputGOTO.TabIndex = 4
        Me.Button_OutputGOTO.Text = "匯出設計好的道具…"
        Me.Button_OutputGOTO.UseVisualStyleBackColor = True
        '
        'TextBox_Output
        '
        Me.TextBox_Output.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_Output.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.TextBox_Output.Location = New System.Drawing.Point(6, 47)
        Me.TextBox_Output.Name = "TextBox_Output"
        Me.TextBox_Output.Size = New System.Drawing.Size(245, 22)
        Me.TextBox_Output.TabIndex = 3
        '
        'Button_Reset
        '
        Me.Button_Reset.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Button_Reset.Location = New System.Drawing.Point(168, 21)
        Me.Button_Reset.Name = "Button_Reset"
        Me.Button_Reset.Size = New System.Drawing.Size(83, 23)
        Me.Button_Reset.TabIndex = 2
        Me.Button_Reset.Text = "清空重填"
        Me.Button_Reset.UseVisualStyleBackColor = True
        '
        'Button_Copy
        '
        Me.Button_Copy.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Button_Copy.Location = New System.Drawing.Point(87, 21)
        Me.Button_Copy.Name = "Button_Copy"
        Me.Button_Copy.Size = New System.Drawing.Size(75, 23)
        Me.Button_Copy.TabIndex = 1
        Me.Button_Copy.Text = "複製"
        Me.Button_Copy.UseVisualStyleBackColor = True
        '
        'Button_Generate
        '
        Me.Button_Generate.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Button_Generate.Location = New System.Drawing.Point(6, 21)
        Me.Button_Generate.Name = "Button_Generate"
        Me.Button_Generate.Size = New System.Drawing.Size(75, 23)
        Me.Button_Generate.TabIndex = 0
        Me.Button_Generate.Text = "生成"
        Me.Button_Generate.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(574, 58)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(48, 157)
        Me.Button2.TabIndex = 33
        Me.Button2.Text = "歸" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "零" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "所" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "有" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "附" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "魔" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "等" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "級"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Location = New System.Drawing.Point(9, 21)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(563, 215)
        Me.TabControl1.TabIndex = 32
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.CheckBox2)
        Me.TabPage5.Controls.Add(Me.NumericUpDown1)
        Me.TabPage5.Controls.Add(Me.CheckBox3)
        Me.TabPage5.Controls.Add(Me.NumericUpDown2)
        Me.TabPage5.Controls.Add(Me.CheckBox4)
        Me.TabPage5.Controls.Add(Me.NumericUpDown3)
        Me.TabPage5.Controls.Add(Me.CheckBox5)
        Me.TabPage5.Controls.Add(Me.NumericUpDown4)
        Me.TabPage5.Controls.Add(Me.CheckBox6)
        Me.TabPage5.Controls.Add(Me.NumericUpDown5)
        Me.TabPage5.Controls.Add(Me.CheckBox7)
        Me.TabPage5.Controls.Add(Me.NumericUpDown6)
        Me.TabPage5.Controls.Add(Me.CheckBox8)
        Me.TabPage5.Controls.Add(Me.NumericUpDown7)
        Me.TabPage5.Controls.Add(Me.NumericUpDown8)
        Me.TabPage5.Controls.Add(Me.CheckBox9)
        Me.TabPage5.Controls.Add(Me.CheckBox10)
        Me.TabPage5.Controls.Add(Me.NumericUpDown9)
        Me.TabPage5.Controls.Add(Me.NumericUpDown10)
        Me.TabPage5.Controls.Add(Me.CheckBox11)
        Me.TabPage5.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(555, 189)
        Me.TabPage5.TabIndex = 0
        Me.TabPage5.Text = "裝備相關"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Location = New System.Drawing.Point(15, 15)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox2.TabIndex = 0
        Me.CheckBox2.Text = "保護 - 4"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(104, 14)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown1.TabIndex = 1
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.Location = New System.Drawing.Point(15, 43)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(76, 16)
        Me.CheckBox3.TabIndex = 2
        Me.CheckBox3.Text = "抗火性 - 4"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New System.Drawing.Point(104, 42)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown2.TabIndex = 3
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Checked = True
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4.Location = New System.Drawing.Point(15, 71)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox4.TabIndex = 4
        Me.CheckBox4.Text = "輕盈 - 4"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Location = New System.Drawing.Point(104, 70)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown3.TabIndex = 5
        Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Checked = True
        Me.CheckBox5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox5.Location = New System.Drawing.Point(15, 99)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox5.TabIndex = 6
        Me.CheckBox5.Text = "防爆 - 4"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Location = New System.Drawing.Point(104, 98)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown4.TabIndex = 7
        Me.NumericUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Checked = True
        Me.CheckBox6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox6.Location = New System.Drawing.Point(15, 127)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox6.TabIndex = 8
        Me.CheckBox6.Text = "防彈 - 4"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.Location = New System.Drawing.Point(104, 126)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown5.TabIndex = 9
        Me.NumericUpDown5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Checked = True
        Me.CheckBox7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox7.Location = New System.Drawing.Point(15, 155)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(88, 16)
        Me.CheckBox7.TabIndex = 10
        Me.CheckBox7.Text = "水中呼吸 - 3"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.Location = New System.Drawing.Point(104, 154)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown6.TabIndex = 11
        Me.NumericUpDown6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Checked = True
        Me.CheckBox8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox8.Location = New System.Drawing.Point(179, 15)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(88, 16)
        Me.CheckBox8.TabIndex = 12
        Me.CheckBox8.Text = "水中挖掘 - 1"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.Location = New System.Drawing.Point(268, 98)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown7.TabIndex = 19
        Me.NumericUpDown7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.Location = New System.Drawing.Point(268, 14)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown8.TabIndex = 13
        Me.NumericUpDown8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Checked = True
        Me.CheckBox9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox9.Location = New System.Drawing.Point(179, 99)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(88, 16)
        Me.CheckBox9.TabIndex = 18
        Me.CheckBox9.Text = "冰霜行者 - 2"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Checked = True
        Me.CheckBox10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox10.Location = New System.Drawing.Point(179, 43)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox10.TabIndex = 14
        Me.CheckBox10.Text = "尖刺 - 3"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.Location = New System.Drawing.Point(268, 70)
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown9.TabIndex = 17
        Me.NumericUpDown9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.Location = New System.Drawing.Point(268, 42)
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown10.TabIndex = 15
        Me.NumericUpDown10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Checked = True
        Me.CheckBox11.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox11.Location = New System.Drawing.Point(179, 71)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(88, 16)
        Me.CheckBox11.TabIndex = 16
        Me.CheckBox11.Text = "深海漫遊 - 3"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.CheckBox12)
        Me.TabPage6.Controls.Add(Me.NumericUpDown11)
        Me.TabPage6.Controls.Add(Me.NumericUpDown12)
        Me.TabPage6.Controls.Add(Me.CheckBox13)
        Me.TabPage6.Controls.Add(Me.CheckBox14)
        Me.TabPage6.Controls.Add(Me.NumericUpDown13)
        Me.TabPage6.Controls.Add(Me.NumericUpDown14)
        Me.TabPage6.Controls.Add(Me.CheckBox15)
        Me.TabPage6.Controls.Add(Me.CheckBox16)
        Me.TabPage6.Controls.Add(Me.NumericUpDown15)
        Me.TabPage6.Controls.Add(Me.NumericUpDown16)
        Me.TabPage6.Controls.Add(Me.CheckBox17)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(555, 189)
        Me.TabPage6.TabIndex = 1
        Me.TabPage6.Text = "近戰相關"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Checked = True
        Me.CheckBox12.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox12.Location = New System.Drawing.Point(15, 15)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox12.TabIndex = 20
        Me.CheckBox12.Text = "鋒利 - 5"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.Location = New System.Drawing.Point(108, 154)
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown11.TabIndex = 31
        Me.NumericUpDown11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.Location = New System.Drawing.Point(108, 14)
        Me.NumericUpDown12.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown12.TabIndex = 21
        Me.NumericUpDown12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Checked = True
        Me.CheckBox13.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox13.Location = New System.Drawing.Point(15, 155)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox13.TabIndex = 30
        Me.CheckBox13.Text = "掠奪 - 3"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Checked = True
        Me.CheckBox14.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox14.Location = New System.Drawing.Point(15, 43)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(88, 16)
        Me.CheckBox14.TabIndex = 22
        Me.CheckBox14.Text = "不死剋星 - 5"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.Location = New System.Drawing.Point(108, 126)
        Me.NumericUpDown13.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown13.TabIndex = 29
        Me.NumericUpDown13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.Location = New System.Drawing.Point(108, 42)
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown14.TabIndex = 23
        Me.NumericUpDown14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Checked = True
        Me.CheckBox15.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox15.Location = New System.Drawing.Point(15, 127)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox15.TabIndex = 28
        Me.CheckBox15.Text = "燃燒 - 2"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Checked = True
        Me.CheckBox16.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox16.Location = New System.Drawing.Point(15, 71)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(88, 16)
        Me.CheckBox16.TabIndex = 24
        Me.CheckBox16.Text = "節肢剋星 - 5"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'NumericUpDown15
        '
        Me.NumericUpDown15.Location = New System.Drawing.Point(108, 98)
        Me.NumericUpDown15.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown15.Name = "NumericUpDown15"
        Me.NumericUpDown15.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown15.TabIndex = 27
        Me.NumericUpDown15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown16
        '
        Me.NumericUpDown16.Location = New System.Drawing.Point(108, 70)
        Me.NumericUpDown16.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown16.TabIndex = 25
        Me.NumericUpDown16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Checked = True
        Me.CheckBox17.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox17.Location = New System.Drawing.Point(15, 99)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox17.TabIndex = 26
        Me.CheckBox17.Text = "擊退(近戰) - 2"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.CheckBox18)
        Me.TabPage7.Controls.Add(Me.NumericUpDown17)
        Me.TabPage7.Controls.Add(Me.CheckBox19)
        Me.TabPage7.Controls.Add(Me.NumericUpDown18)
        Me.TabPage7.Controls.Add(Me.CheckBox20)
        Me.TabPage7.Controls.Add(Me.NumericUpDown19)
        Me.TabPage7.Controls.Add(Me.NumericUpDown20)
        Me.TabPage7.Controls.Add(Me.CheckBox21)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(555, 189)
        Me.TabPage7.TabIndex = 2
        Me.TabPage7.Text = "工具相關"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Checked = True
        Me.CheckBox18.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox18.Location = New System.Drawing.Point(15, 15)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox18.TabIndex = 28
        Me.CheckBox18.Text = "效率 - 5"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'NumericUpDown17
        '
        Me.NumericUpDown17.Location = New System.Drawing.Point(108, 14)
        Me.NumericUpDown17.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.NumericUpDown17.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown17.TabIndex = 29
        Me.NumericUpDown17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Checked = True
        Me.CheckBox19.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox19.Location = New System.Drawing.Point(15, 43)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(88, 16)
        Me.CheckBox19.TabIndex = 30
        Me.CheckBox19.Text = "絲綢之觸 - 1"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'NumericUpDown18
        '
        Me.NumericUpDown18.Location = New System.Drawing.Point(108, 42)
        Me.NumericUpDown18.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown18.Name = "NumericUpDown18"
        Me.NumericUpDown18.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown18.TabIndex = 31
        Me.NumericUpDown18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Checked = True
        Me.CheckBox20.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox20.Location = New System.Drawing.Point(15, 71)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox20.TabIndex = 32
        Me.CheckBox20.Text = "耐久 - 3"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'NumericUpDown19
        '
        Me.NumericUpDown19.Location = New System.Drawing.Point(108, 98)
        Me.NumericUpDown19.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown19.Name = "NumericUpDown19"
        Me.NumericUpDown19.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown19.TabIndex = 35
        Me.NumericUpDown19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown20
        '
        Me.NumericUpDown20.Location = New System.Drawing.Point(108, 70)
        Me.NumericUpDown20.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown20.Name = "NumericUpDown20"
        Me.NumericUpDown20.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown20.TabIndex = 33
        Me.NumericUpDown20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox21
        '
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Checked = True
        Me.CheckBox21.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox21.Location = New System.Drawing.Point(15, 99)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox21.TabIndex = 34
        Me.CheckBox21.Text = "幸運 - 3"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.NumericUpDown21)
        Me.TabPage8.Controls.Add(Me.CheckBox22)
        Me.TabPage8.Controls.Add(Me.NumericUpDown22)
        Me.TabPage8.Controls.Add(Me.CheckBox23)
        Me.TabPage8.Controls.Add(Me.CheckBox24)
        Me.TabPage8.Controls.Add(Me.NumericUpDown23)
        Me.TabPage8.Controls.Add(Me.NumericUpDown24)
        Me.TabPage8.Controls.Add(Me.CheckBox25)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(555, 189)
        Me.TabPage8.TabIndex = 3
        Me.TabPage8.Text = "弓箭相關"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'NumericUpDown21
        '
        Me.NumericUpDown21.Location = New System.Drawing.Point(115, 42)
        Me.NumericUpDown21.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown21.Name = "NumericUpDown21"
        Me.NumericUpDown21.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown21.TabIndex = 39
        Me.NumericUpDown21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox22
        '
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Checked = True
        Me.CheckBox22.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox22.Location = New System.Drawing.Point(15, 15)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox22.TabIndex = 36
        Me.CheckBox22.Text = "強力 - 5"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'NumericUpDown22
        '
        Me.NumericUpDown22.Location = New System.Drawing.Point(115, 14)
        Me.NumericUpDown22.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown22.Name = "NumericUpDown22"
        Me.NumericUpDown22.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown22.TabIndex = 37
        Me.NumericUpDown22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Checked = True
        Me.CheckBox23.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox23.Location = New System.Drawing.Point(15, 43)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox23.TabIndex = 38
        Me.CheckBox23.Text = "擊退(弓箭) - 2"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Checked = True
        Me.CheckBox24.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox24.Location = New System.Drawing.Point(15, 71)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox24.TabIndex = 40
        Me.CheckBox24.Text = "火焰 - 1"
        Me.CheckBox24.UseVisualStyleBackColor = True
    End Sub
End Class
