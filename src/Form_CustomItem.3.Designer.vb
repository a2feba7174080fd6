Partial Class Form_CustomItem
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'NumericUpDown_Ench61
        '
        Me.NumericUpDown_Ench61.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_Ench61.TabIndex = 41
        Me.NumericUpDown_Ench61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_Ench62
        '
        Me.CheckBox_Ench62.AutoSize = True
        Me.CheckBox_Ench62.Checked = True
        Me.CheckBox_Ench62.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Ench62.Location = New System.Drawing.Point(15, 43)
        Me.CheckBox_Ench62.Name = "CheckBox_Ench62"
        Me.CheckBox_Ench62.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox_Ench62.TabIndex = 42
        Me.CheckBox_Ench62.Text = "魚餌 - 3"
        Me.CheckBox_Ench62.UseVisualStyleBackColor = True
        '
        'TabPageEnch6
        '
        Me.TabPageEnch6.Controls.Add(Me.CheckBox_Ench70)
        Me.TabPageEnch6.Controls.Add(Me.NumericUpDown_Ench70)
        Me.TabPageEnch6.Location = New System.Drawing.Point(4, 22)
        Me.TabPageEnch6.Name = "TabPageEnch6"
        Me.TabPageEnch6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageEnch6.Size = New System.Drawing.Size(555, 189)
        Me.TabPageEnch6.TabIndex = 5
        Me.TabPageEnch6.Text = "特殊附魔"
        Me.TabPageEnch6.UseVisualStyleBackColor = True
        '
        'CheckBox_Ench70
        '
        Me.CheckBox_Ench70.AutoSize = True
        Me.CheckBox_Ench70.Checked = True
        Me.CheckBox_Ench70.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Ench70.Location = New System.Drawing.Point(15, 15)
        Me.CheckBox_Ench70.Name = "CheckBox_Ench70"
        Me.CheckBox_Ench70.Size = New System.Drawing.Size(88, 16)
        Me.CheckBox_Ench70.TabIndex = 42
        Me.CheckBox_Ench70.Text = "經驗修補 - 1"
        Me.CheckBox_Ench70.UseVisualStyleBackColor = True
        '
        'NumericUpDown_Ench70
        '
        Me.NumericUpDown_Ench70.Location = New System.Drawing.Point(109, 14)
        Me.NumericUpDown_Ench70.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_Ench70.Name = "NumericUpDown_Ench70"
        Me.NumericUpDown_Ench70.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_Ench70.TabIndex = 43
        Me.NumericUpDown_Ench70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPageMain3
        '
        Me.TabPageMain3.Controls.Add(Me.Label_EB_Warning)
        Me.TabPageMain3.Controls.Add(Me.CheckBox_EB)
        Me.TabPageMain3.Controls.Add(Me.Group_EnchantBook)
        Me.TabPageMain3.Location = New System.Drawing.Point(4, 22)
        Me.TabPageMain3.Name = "TabPageMain3"
        Me.TabPageMain3.Size = New System.Drawing.Size(644, 346)
        Me.TabPageMain3.TabIndex = 2
        Me.TabPageMain3.Text = "附魔書設定"
        Me.TabPageMain3.UseVisualStyleBackColor = True
        '
        'Label_EB_Warning
        '
        Me.Label_EB_Warning.AutoSize = True
        Me.Label_EB_Warning.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_EB_Warning.ForeColor = System.Drawing.Color.Maroon
        Me.Label_EB_Warning.Location = New System.Drawing.Point(17, 295)
        Me.Label_EB_Warning.Name = "Label_EB_Warning"
        Me.Label_EB_Warning.Size = New System.Drawing.Size(603, 32)
        Me.Label_EB_Warning.TabIndex = 5
        Me.Label_EB_Warning.Text = "召喚出來的附魔書可以顯示超過上限的附魔，但用鐵砧合成後會變回原最高附魔" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(如保護最高為 4，就算擁有保護 1000的附魔書也只能讓裝備附到保護 4)"
        '
        'CheckBox_EB
        '
        Me.CheckBox_EB.AutoSize = True
        Me.CheckBox_EB.Location = New System.Drawing.Point(15, 15)
        Me.CheckBox_EB.Name = "CheckBox_EB"
        Me.CheckBox_EB.Size = New System.Drawing.Size(276, 16)
        Me.CheckBox_EB.TabIndex = 4
        Me.CheckBox_EB.Text = "使用附魔書內容，10等以內會使用羅馬數字表示"
        Me.CheckBox_EB.UseVisualStyleBackColor = True
        '
        'Group_EnchantBook
        '
        Me.Group_EnchantBook.Controls.Add(Me.Button_ClearEB)
        Me.Group_EnchantBook.Controls.Add(Me.TabControl_EnchBook)
        Me.Group_EnchantBook.Enabled = False
        Me.Group_EnchantBook.Location = New System.Drawing.Point(6, 37)
        Me.Group_EnchantBook.Name = "Group_EnchantBook"
        Me.Group_EnchantBook.Size = New System.Drawing.Size(632, 245)
        Me.Group_EnchantBook.TabIndex = 3
        Me.Group_EnchantBook.TabStop = False
        Me.Group_EnchantBook.Text = "儲存性的附魔 ( 數字為生存模式可正常獲得的最高等級 )"
        '
        'Button_ClearEB
        '
        Me.Button_ClearEB.Location = New System.Drawing.Point(574, 58)
        Me.Button_ClearEB.Name = "Button_ClearEB"
        Me.Button_ClearEB.Size = New System.Drawing.Size(48, 157)
        Me.Button_ClearEB.TabIndex = 33
        Me.Button_ClearEB.Text = "歸" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "零" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "所" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "有" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "附" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "魔" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "書" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "等" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "級"
        Me.Button_ClearEB.UseVisualStyleBackColor = True
        '
        'TabControl_EnchBook
        '
        Me.TabControl_EnchBook.Controls.Add(Me.TabPageEnchBook1)
        Me.TabControl_EnchBook.Controls.Add(Me.TabPageEnchBook2)
        Me.TabControl_EnchBook.Controls.Add(Me.TabPageEnchBook3)
        Me.TabControl_EnchBook.Controls.Add(Me.TabPageEnchBook4)
        Me.TabControl_EnchBook.Controls.Add(Me.TabPageEnchBook5)
        Me.TabControl_EnchBook.Controls.Add(Me.TabPageEnchBook6)
        Me.TabControl_EnchBook.Location = New System.Drawing.Point(9, 21)
        Me.TabControl_EnchBook.Multiline = True
        Me.TabControl_EnchBook.Name = "TabControl_EnchBook"
        Me.TabControl_EnchBook.SelectedIndex = 0
        Me.TabControl_EnchBook.Size = New System.Drawing.Size(563, 215)
        Me.TabControl_EnchBook.TabIndex = 32
        '
        'TabPageEnchBook1
        '
        Me.TabPageEnchBook1.Controls.Add(Me.CheckBox_EB0)
        Me.TabPageEnchBook1.Controls.Add(Me.NumericUpDown_EB0)
        Me.TabPageEnchBook1.Controls.Add(Me.CheckBox_EB1)
        Me.TabPageEnchBook1.Controls.Add(Me.NumericUpDown_EB1)
        Me.TabPageEnchBook1.Controls.Add(Me.CheckBox_EB2)
        Me.TabPageEnchBook1.Controls.Add(Me.NumericUpDown_EB2)
        Me.TabPageEnchBook1.Controls.Add(Me.CheckBox_EB3)
        Me.TabPageEnchBook1.Controls.Add(Me.NumericUpDown_EB3)
        Me.TabPageEnchBook1.Controls.Add(Me.CheckBox_EB4)
        Me.TabPageEnchBook1.Controls.Add(Me.NumericUpDown_EB4)
        Me.TabPageEnchBook1.Controls.Add(Me.CheckBox_EB5)
        Me.TabPageEnchBook1.Controls.Add(Me.NumericUpDown_EB5)
        Me.TabPageEnchBook1.Controls.Add(Me.CheckBox_EB6)
        Me.TabPageEnchBook1.Controls.Add(Me.NumericUpDown_EB9)
        Me.TabPageEnchBook1.Controls.Add(Me.NumericUpDown_EB6)
        Me.TabPageEnchBook1.Controls.Add(Me.CheckBox_EB9)
        Me.TabPageEnchBook1.Controls.Add(Me.CheckBox_EB7)
        Me.TabPageEnchBook1.Controls.Add(Me.NumericUpDown_EB8)
        Me.TabPageEnchBook1.Controls.Add(Me.NumericUpDown_EB7)
        Me.TabPageEnchBook1.Controls.Add(Me.CheckBox_EB8)
        Me.TabPageEnchBook1.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TabPageEnchBook1.Location = New System.Drawing.Point(4, 22)
        Me.TabPageEnchBook1.Name = "TabPageEnchBook1"
        Me.TabPageEnchBook1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageEnchBook1.Size = New System.Drawing.Size(555, 189)
        Me.TabPageEnchBook1.TabIndex = 0
        Me.TabPageEnchBook1.Text = "裝備相關"
        Me.TabPageEnchBook1.UseVisualStyleBackColor = True
        '
        'CheckBox_EB0
        '
        Me.CheckBox_EB0.AutoSize = True
        Me.CheckBox_EB0.Checked = True
        Me.CheckBox_EB0.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_EB0.Location = New System.Drawing.Point(15, 15)
        Me.CheckBox_EB0.Name = "CheckBox_EB0"
        Me.CheckBox_EB0.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox_EB0.TabIndex = 0
        Me.CheckBox_EB0.Text = "保護 - 4"
        Me.CheckBox_EB0.UseVisualStyleBackColor = True
        '
        'NumericUpDown_EB0
        '
        Me.NumericUpDown_EB0.Location = New System.Drawing.Point(104, 14)
        Me.NumericUpDown_EB0.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_EB0.Name = "NumericUpDown_EB0"
        Me.NumericUpDown_EB0.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_EB0.TabIndex = 1
        Me.NumericUpDown_EB0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_EB1
        '
        Me.CheckBox_EB1.AutoSize = True
        Me.CheckBox_EB1.Checked = True
        Me.CheckBox_EB1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_EB1.Location = New System.Drawing.Point(15, 43)
        Me.CheckBox_EB1.Name = "CheckBox_EB1"
        Me.CheckBox_EB1.Size = New System.Drawing.Size(76, 16)
        Me.CheckBox_EB1.TabIndex = 2
        Me.CheckBox_EB1.Text = "抗火性 - 4"
        Me.CheckBox_EB1.UseVisualStyleBackColor = True
        '
        'NumericUpDown_EB1
        '
        Me.NumericUpDown_EB1.Location = New System.Drawing.Point(104, 42)
        Me.NumericUpDown_EB1.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_EB1.Name = "NumericUpDown_EB1"
        Me.NumericUpDown_EB1.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_EB1.TabIndex = 3
        Me.NumericUpDown_EB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_EB2
        '
        Me.CheckBox_EB2.AutoSize = True
        Me.CheckBox_EB2.Checked = True
        Me.CheckBox_EB2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_EB2.Location = New System.Drawing.Point(15, 71)
        Me.CheckBox_EB2.Name = "CheckBox_EB2"
        Me.CheckBox_EB2.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox_EB2.TabIndex = 4
        Me.CheckBox_EB2.Text = "輕盈 - 4"
        Me.CheckBox_EB2.UseVisualStyleBackColor = True
        '
        'NumericUpDown_EB2
        '
        Me.NumericUpDown_EB2.Location = New System.Drawing.Point(104, 70)
        Me.NumericUpDown_EB2.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_EB2.Name = "NumericUpDown_EB2"
        Me.NumericUpDown_EB2.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_EB2.TabIndex = 5
        Me.NumericUpDown_EB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_EB3
        '
        Me.CheckBox_EB3.AutoSize = True
        Me.CheckBox_EB3.Checked = True
        Me.CheckBox_EB3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_EB3.Location = New System.Drawing.Point(15, 99)
        Me.CheckBox_EB3.Name = "CheckBox_EB3"
        Me.CheckBox_EB3.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox_EB3.TabIndex = 6
        Me.CheckBox_EB3.Text = "防爆 - 4"
        Me.CheckBox_EB3.UseVisualStyleBackColor = True
        '
        'NumericUpDown_EB3
        '
        Me.NumericUpDown_EB3.Location = New System.Drawing.Point(104, 98)
        Me.NumericUpDown_EB3.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_EB3.Name = "NumericUpDown_EB3"
        Me.NumericUpDown_EB3.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_EB3.TabIndex = 7
        Me.NumericUpDown_EB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_EB4
        '
        Me.CheckBox_EB4.AutoSize = True
        Me.CheckBox_EB4.Checked = True
        Me.CheckBox_EB4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_EB4.Location = New System.Drawing.Point(15, 127)
        Me.CheckBox_EB4.Name = "CheckBox_EB4"
        Me.CheckBox_EB4.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox_EB4.TabIndex = 8
        Me.CheckBox_EB4.Text = "防彈 - 4"
        Me.CheckBox_EB4.UseVisualStyleBackColor = True
        '
        'NumericUpDown_EB4
        '
        Me.NumericUpDown_EB4.Location = New System.Drawing.Point(104, 126)
        Me.NumericUpDown_EB4.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_EB4.Name = "NumericUpDown_EB4"
        Me.NumericUpDown_EB4.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_EB4.TabIndex = 9
        Me.NumericUpDown_EB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_EB5
        '
        Me.CheckBox_EB5.AutoSize = True
        Me.CheckBox_EB5.Checked = True
        Me.CheckBox_EB5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_EB5.Location = New System.Drawing.Point(15, 155)
        Me.CheckBox_EB5.Name = "CheckBox_EB5"
        Me.CheckBox_EB5.Size = New System.Drawing.Size(88, 16)
        Me.CheckBox_EB5.TabIndex = 10
        Me.CheckBox_EB5.Text = "水中呼吸 - 3"
        Me.CheckBox_EB5.UseVisualStyleBackColor = True
        '
        'NumericUpDown_EB5
        '
        Me.NumericUpDown_EB5.Location = New System.Drawing.Point(104, 154)
        Me.NumericUpDown_EB5.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_EB5.Name = "NumericUpDown_EB5"
        Me.NumericUpDown_EB5.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_EB5.TabIndex = 11
        Me.NumericUpDown_EB5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_EB6
        '
        Me.CheckBox_EB6.AutoSize = True
        Me.CheckBox_EB6.Checked = True
        Me.CheckBox_EB6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_EB6.Location = New System.Drawing.Point(179, 15)
        Me.CheckBox_EB6.Name = "CheckBox_EB6"
        Me.CheckBox_EB6.Size = New System.Drawing.Size(88, 16)
        Me.CheckBox_EB6.TabIndex = 12
        Me.CheckBox_EB6.Text = "水中挖掘 - 1"
        Me.CheckBox_EB6.UseVisualStyleBackColor = True
        '
        'NumericUpDown_EB9
        '
        Me.NumericUpDown_EB9.Location = New System.Drawing.Point(268, 98)
        Me.NumericUpDown_EB9.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_EB9.Name = "NumericUpDown_EB9"
        Me.NumericUpDown_EB9.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_EB9.TabIndex = 19
        Me.NumericUpDown_EB9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown_EB6
        '
        Me.NumericUpDown_EB6.Location = New System.Drawing.Point(268, 14)
        Me.NumericUpDown_EB6.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_EB6.Name = "NumericUpDown_EB6"
        Me.NumericUpDown_EB6.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_EB6.TabIndex = 13
        Me.NumericUpDown_EB6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_EB9
        '
        Me.CheckBox_EB9.AutoSize = True
        Me.CheckBox_EB9.Checked = True
        Me.CheckBox_EB9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_EB9.Location = New System.Drawing.Point(179, 99)
        Me.CheckBox_EB9.Name = "CheckBox_EB9"
        Me.CheckBox_EB9.Size = New System.Drawing.Size(88, 16)
        Me.CheckBox_EB9.TabIndex = 18
        Me.CheckBox_EB9.Text = "冰霜行者 - 2"
        Me.CheckBox_EB9.UseVisualStyleBackColor = True
        '
        'CheckBox_EB7
        '
        Me.CheckBox_EB7.AutoSize = True
        Me.CheckBox_EB7.Checked = True
        Me.CheckBox_EB7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_EB7.Location = New System.Drawing.Point(179, 43)
        Me.CheckBox_EB7.Name = "CheckBox_EB7"
        Me.CheckBox_EB7.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox_EB7.TabIndex = 14
        Me.CheckBox_EB7.Text = "尖刺 - 3"
        Me.CheckBox_EB7.UseVisualStyleBackColor = True
        '
        'NumericUpDown_EB8
        '
        Me.NumericUpDown_EB8.Location = New System.Drawing.Point(268, 70)
        Me.NumericUpDown_EB8.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_EB8.Name = "NumericUpDown_EB8"
        Me.NumericUpDown_EB8.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_EB8.TabIndex = 17
        Me.NumericUpDown_EB8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown_EB7
        '
        Me.NumericUpDown_EB7.Location = New System.Drawing.Point(268, 42)
        Me.NumericUpDown_EB7.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_EB7.Name = "NumericUpDown_EB7"
        Me.NumericUpDown_EB7.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_EB7.TabIndex = 15
        Me.NumericUpDown_EB7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_EB8
        '
        Me.CheckBox_EB8.AutoSize = True
        Me.CheckBox_EB8.Checked = True
        Me.CheckBox_EB8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_EB8.Location = New System.Drawing.Point(179, 71)
        Me.CheckBox_EB8.Name = "CheckBox_EB8"
        Me.CheckBox_EB8.Size = New System.Drawing.Size(88, 16)
        Me.CheckBox_EB8.TabIndex = 16
        Me.CheckBox_EB8.Text = "深海漫遊 - 3"
        Me.CheckBox_EB8.UseVisualStyleBackColor = True
        '
        'TabPageEnchBook2
        '
        Me.TabPageEnchBook2.Controls.Add(Me.CheckBox_EB16)
        Me.TabPageEnchBook2.Controls.Add(Me.NumericUpDown_EB21)
        Me.TabPageEnchBook2.Controls.Add(Me.NumericUpDown_EB16)
        Me.TabPageEnchBook2.Controls.Add(Me.CheckBox_EB21)
        Me.TabPageEnchBook2.Controls.Add(Me.CheckBox_EB17)
        Me.TabPageEnchBook2.Controls.Add(Me.NumericUpDown_EB20)
        Me.TabPageEnchBook2.Controls.Add(Me.NumericUpDown_EB17)
        Me.TabPageEnchBook2.Controls.Add(Me.CheckBox_EB20)
        Me.TabPageEnchBook2.Controls.Add(Me.CheckBox_EB18)
        Me.TabPageEnchBook2.Controls.Add(Me.NumericUpDown_EB19)
        Me.TabPageEnchBook2.Controls.Add(Me.NumericUpDown_EB18)
        Me.TabPageEnchBook2.Controls.Add(Me.CheckBox_EB19)
        Me.TabPageEnchBook2.Location = New System.Drawing.Point(4, 22)
        Me.TabPageEnchBook2.Name = "TabPageEnchBook2"
        Me.TabPageEnchBook2.Size = New System.Drawing.Size(555, 189)
        Me.TabPageEnchBook2.TabIndex = 1
        Me.TabPageEnchBook2.Text = "近戰相關"
        Me.TabPageEnchBook2.UseVisualStyleBackColor = True
        '
        'CheckBox_EB16
        '
        Me.CheckBox_EB16.AutoSize = True
        Me.CheckBox_EB16.Checked = True
        Me.CheckBox_EB16.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_EB16.Location = New System.Drawing.Point(15, 15)
        Me.CheckBox_EB16.Name = "CheckBox_EB16"
        Me.CheckBox_EB16.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox_EB16.TabIndex = 20
        Me.CheckBox_EB16.Text = "鋒利 - 5"
        Me.CheckBox_EB16.UseVisualStyleBackColor = True
        '
        'NumericUpDown_EB21
        '
        Me.NumericUpDown_EB21.Location = New System.Drawing.Point(108, 154)
        Me.NumericUpDown_EB21.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_EB21.Name = "NumericUpDown_EB21"
        Me.NumericUpDown_EB21.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_EB21.TabIndex = 31
        Me.NumericUpDown_EB21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown_EB16
        '
        Me.NumericUpDown_EB16.Location = New System.Drawing.Point(108, 14)
        Me.NumericUpDown_EB16.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_EB16.Name = "NumericUpDown_EB16"
        Me.NumericUpDown_EB16.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_EB16.TabIndex = 21
        Me.NumericUpDown_EB16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_EB21
        '
        Me.CheckBox_EB21.AutoSize = True
        Me.CheckBox_EB21.Checked = True
        Me.CheckBox_EB21.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_EB21.Location = New System.Drawing.Point(15, 155)
        Me.CheckBox_EB21.Name = "CheckBox_EB21"
        Me.CheckBox_EB21.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox_EB21.TabIndex = 30
        Me.CheckBox_EB21.Text = "掠奪 - 3"
        Me.CheckBox_EB21.UseVisualStyleBackColor = True
        '
        'CheckBox_EB17
        '
        Me.CheckBox_EB17.AutoSize = True
        Me.CheckBox_EB17.Checked = True
        Me.CheckBox_EB17.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_EB17.Location = New System.Drawing.Point(15, 43)
        Me.CheckBox_EB17.Name = "CheckBox_EB17"
        Me.CheckBox_EB17.Size = New System.Drawing.Size(88, 16)
        Me.CheckBox_EB17.TabIndex = 22
        Me.CheckBox_EB17.Text = "不死剋星 - 5"
        Me.CheckBox_EB17.UseVisualStyleBackColor = True
        '
        'NumericUpDown_EB20
        '
        Me.NumericUpDown_EB20.Location = New System.Drawing.Point(108, 126)
        Me.NumericUpDown_EB20.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_EB20.Name = "NumericUpDown_EB20"
        Me.NumericUpDown_EB20.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_EB20.TabIndex = 29
        Me.NumericUpDown_EB20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown_EB17
        '
        Me.NumericUpDown_EB17.Location = New System.Drawing.Point(108, 42)
        Me.NumericUpDown_EB17.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_EB17.Name = "NumericUpDown_EB17"
        Me.NumericUpDown_EB17.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_EB17.TabIndex = 23
        Me.NumericUpDown_EB17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_EB20
        '
        Me.CheckBox_EB20.AutoSize = True
        Me.CheckBox_EB20.Checked = True
        Me.CheckBox_EB20.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_EB20.Location = New System.Drawing.Point(15, 127)
        Me.CheckBox_EB20.Name = "CheckBox_EB20"
        Me.CheckBox_EB20.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox_EB20.TabIndex = 28
        Me.CheckBox_EB20.Text = "燃燒 - 2"
        Me.CheckBox_EB20.UseVisualStyleBackColor = True
        '
        'CheckBox_EB18
        '
        Me.CheckBox_EB18.AutoSize = True
        Me.CheckBox_EB18.Checked = True
        Me.CheckBox_EB18.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_EB18.Location = New System.Drawing.Point(15, 71)
        Me.CheckBox_EB18.Name = "CheckBox_EB18"
        Me.CheckBox_EB18.Size = New System.Drawing.Size(88, 16)
        Me.CheckBox_EB18.TabIndex = 24
        Me.CheckBox_EB18.Text = "節肢剋星 - 5"
        Me.CheckBox_EB18.UseVisualStyleBackColor = True
        '
        'NumericUpDown_EB19
        '
        Me.NumericUpDown_EB19.Location = New System.Drawing.Point(108, 98)
        Me.NumericUpDown_EB19.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_EB19.Name = "NumericUpDown_EB19"
        Me.NumericUpDown_EB19.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_EB19.TabIndex = 27
        Me.NumericUpDown_EB19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown_EB18
        '
        Me.NumericUpDown_EB18.Location = New System.Drawing.Point(108, 70)
        Me.NumericUpDown_EB18.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_EB18.Name = "NumericUpDown_EB18"
        Me.NumericUpDown_EB18.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_EB18.TabIndex = 25
        Me.NumericUpDown_EB18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_EB19
        '
        Me.CheckBox_EB19.AutoSize = True
        Me.CheckBox_EB19.Checked = True
        Me.CheckBox_EB19.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_EB19.Location = New System.Drawing.Point(15, 99)
        Me.CheckBox_EB19.Name = "CheckBox_EB19"
        Me.CheckBox_EB19.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox_EB19.TabIndex = 26
        Me.CheckBox_EB19.Text = "擊退(近戰) - 2"
        Me.CheckBox_EB19.UseVisualStyleBackColor = True
        '
        'TabPageEnchBook3
        '
        Me.TabPageEnchBook3.Controls.Add(Me.CheckBox_EB32)
        Me.TabPageEnchBook3.Controls.Add(Me.NumericUpDown_EB32)
        Me.TabPageEnchBook3.Controls.Add(Me.CheckBox_EB33)
        Me.TabPageEnchBook3.Controls.Add(Me.NumericUpDown_EB33)
        Me.TabPageEnchBook3.Controls.Add(Me.CheckBox_EB34)
        Me.TabPageEnchBook3.Controls.Add(Me.NumericUpDown_EB35)
        Me.TabPageEnchBook3.Controls.Add(Me.NumericUpDown_EB34)
        Me.TabPageEnchBook3.Controls.Add(Me.CheckBox_EB35)
        Me.TabPageEnchBook3.Location = New System.Drawing.Point(4, 22)
        Me.TabPageEnchBook3.Name = "TabPageEnchBook3"
        Me.TabPageEnchBook3.Size = New System.Drawing.Size(555, 189)
        Me.TabPageEnchBook3.TabIndex = 2
        Me.TabPageEnchBook3.Text = "工具相關"
        Me.TabPageEnchBook3.UseVisualStyleBackColor = True
        '
        'CheckBox_EB32
        '
        Me.CheckBox_EB32.AutoSize = True
        Me.CheckBox_EB32.Checked = True
        Me.CheckBox_EB32.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_EB32.Location = New System.Drawing.Point(15, 15)
        Me.CheckBox_EB32.Name = "CheckBox_EB32"
        Me.CheckBox_EB32.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox_EB32.TabIndex = 28
        Me.CheckBox_EB32.Text = "效率 - 5"
        Me.CheckBox_EB32.UseVisualStyleBackColor = True
        '
        'NumericUpDown_EB32
        '
        Me.NumericUpDown_EB32.Location = New System.Drawing.Point(108, 14)
        Me.NumericUpDown_EB32.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_EB32.Name = "NumericUpDown_EB32"
        Me.NumericUpDown_EB32.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_EB32.TabIndex = 29
        Me.NumericUpDown_EB32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_EB33
        '
        Me.CheckBox_EB33.AutoSize = True
        Me.CheckBox_EB33.Checked = True
        Me.CheckBox_EB33.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_EB33.Location = New System.Drawing.Point(15, 43)
        Me.CheckBox_EB33.Name = "CheckBox_EB33"
        Me.CheckBox_EB33.Size = New System.Drawing.Size(88, 16)
        Me.CheckBox_EB33.TabIndex = 30
        Me.CheckBox_EB33.Text = "絲綢之觸 - 1"
        Me.CheckBox_EB33.UseVisualStyleBackColor = True
        '
        'NumericUpDown_EB33
        '
        Me.NumericUpDown_EB33.Location = New System.Drawing.Point(108, 42)
        Me.NumericUpDown_EB33.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_EB33.Name = "NumericUpDown_EB33"
        Me.NumericUpDown_EB33.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_EB33.TabIndex = 31
        Me.NumericUpDown_EB33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_EB34
        '
        Me.CheckBox_EB34.AutoSize = True
        Me.CheckBox_EB34.Checked = True
        Me.CheckBox_EB34.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_EB34.Location = New System.Drawing.Point(15, 71)
        Me.CheckBox_EB34.Name = "CheckBox_EB34"
        Me.CheckBox_EB34.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox_EB34.TabIndex = 32
        Me.CheckBox_EB34.Text = "耐久 - 3"
        Me.CheckBox_EB34.UseVisualStyleBackColor = True
        '
        'NumericUpDown_EB35
        '
        Me.NumericUpDown_EB35.Location = New System.Drawing.Point(108, 98)
        Me.NumericUpDown_EB35.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_EB35.Name = "NumericUpDown_EB35"
        Me.NumericUpDown_EB35.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_EB35.TabIndex = 35
        Me.NumericUpDown_EB35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown_EB34
        '
        Me.NumericUpDown_EB34.Location = New System.Drawing.Point(108, 70)
        Me.NumericUpDown_EB34.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_EB34.Name = "NumericUpDown_EB34"
        Me.NumericUpDown_EB34.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_EB34.TabIndex = 33
        Me.NumericUpDown_EB34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_EB35
        '
        Me.CheckBox_EB35.AutoSize = True
        Me.CheckBox_EB35.Checked = True
        Me.CheckBox_EB35.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_EB35.Location = New System.Drawing.Point(15, 99)
        Me.CheckBox_EB35.Name = "CheckBox_EB35"
        Me.CheckBox_EB35.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox_EB35.TabIndex = 34
        Me.CheckBox_EB35.Text = "幸運 - 3"
        Me.CheckBox_EB35.UseVisualStyleBackColor = True
        '
        'TabPageEnchBook4
        '
        Me.TabPageEnchBook4.Controls.Add(Me.NumericUpDown_EB49)
        Me.TabPageEnchBook4.Controls.Add(Me.CheckBox_EB48)
        Me.TabPageEnchBook4.Controls.Add(Me.NumericUpDown_EB48)
        Me.TabPageEnchBook4.Controls.Add(Me.CheckBox_EB49)
        Me.TabPageEnchBook4.Controls.Add(Me.CheckBox_EB50)
        Me.TabPageEnchBook4.Controls.Add(Me.NumericUpDown_EB51)
        Me.TabPageEnchBook4.Controls.Add(Me.NumericUpDown_EB50)
        Me.TabPageEnchBook4.Controls.Add(Me.CheckBox_EB51)
        Me.TabPageEnchBook4.Location = New System.Drawing.Point(4, 22)
        Me.TabPageEnchBook4.Name = "TabPageEnchBook4"
        Me.TabPageEnchBook4.Size = New System.Drawing.Size(555, 189)
        Me.TabPageEnchBook4.TabIndex = 3
        Me.TabPageEnchBook4.Text = "弓箭相關"
        Me.TabPageEnchBook4.UseVisualStyleBackColor = True
        '
        'NumericUpDown_EB49
        '
        Me.NumericUpDown_EB49.Location = New System.Drawing.Point(115, 42)
        Me.NumericUpDown_EB49.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_EB49.Name = "NumericUpDown_EB49"
        Me.NumericUpDown_EB49.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_EB49.TabIndex = 39
        Me.NumericUpDown_EB49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_EB48
        '
        Me.CheckBox_EB48.AutoSize = True
        Me.CheckBox_EB48.Checked = True
        Me.CheckBox_EB48.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_EB48.Location = New System.Drawing.Point(15, 15)
        Me.CheckBox_EB48.Name = "CheckBox_EB48"
        Me.CheckBox_EB48.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox_EB48.TabIndex = 36
        Me.CheckBox_EB48.Text = "強力 - 5"
        Me.CheckBox_EB48.UseVisualStyleBackColor = True
        '
        'NumericUpDown_EB48
        '
        Me.NumericUpDown_EB48.Location = New System.Drawing.Point(115, 14)
        Me.NumericUpDown_EB48.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_EB48.Name = "NumericUpDown_EB48"
        Me.NumericUpDown_EB48.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_EB48.TabIndex = 37
        Me.NumericUpDown_EB48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_EB49
        '
        Me.CheckBox_EB49.AutoSize = True
        Me.CheckBox_EB49.Checked = True
        Me.CheckBox_EB49.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_EB49.Location = New System.Drawing.Point(15, 43)
        Me.CheckBox_EB49.Name = "CheckBox_EB49"
        Me.CheckBox_EB49.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox_EB49.TabIndex = 38
        Me.CheckBox_EB49.Text = "擊退(弓箭) - 2"
        Me.CheckBox_EB49.UseVisualStyleBackColor = True
        '
        'CheckBox_EB50
        '
        Me.CheckBox_EB50.AutoSize = True
        Me.CheckBox_EB50.Checked = True
        Me.CheckBox_EB50.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_EB50.Location = New System.Drawing.Point(15, 71)
        Me.CheckBox_EB50.Name = "CheckBox_EB50"
        Me.CheckBox_EB50.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox_EB50.TabIndex = 40
        Me.CheckBox_EB50.Text = "火焰 - 1"
        Me.CheckBox_EB50.UseVisualStyleBackColor = True
        '
        'NumericUpDown_EB51
        '
        Me.NumericUpDown_EB51.Location = New System.Drawing.Point(115, 98)
        Me.NumericUpDown_EB51.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_EB51.Name = "NumericUpDown_EB51"
        Me.NumericUpDown_EB51.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_EB51.TabIndex = 43
        Me.NumericUpDown_EB51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown_EB50
        '
        Me.NumericUpDown_EB50.Location = New System.Drawing.Point(115, 70)
        Me.NumericUpDown_EB50.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_EB50.Name = "NumericUpDown_EB50"
        Me.NumericUpDown_EB50.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_EB50.TabIndex = 41
        Me.NumericUpDown_EB50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_EB51
        '
        Me.CheckBox_EB51.AutoSize = True
        Me.CheckBox_EB51.Checked = True
        Me.CheckBox_EB51.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_EB51.Location = New System.Drawing.Point(15, 99)
        Me.CheckBox_EB51.Name = "CheckBox_EB51"
        Me.CheckBox_EB51.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox_EB51.TabIndex = 42
        Me.CheckBox_EB51.Text = "無限 - 1"
        Me.CheckBox_EB51.UseVisualStyleBackColor = True
        '
        'TabPageEnchBook5
        '
        Me.TabPageEnchBook5.Controls.Add(Me.NumericUpDown_EB62)
        Me.TabPageEnchBook5.Controls.Add(Me.CheckBox_EB61)
        Me.TabPageEnchBook5.Controls.Add(Me.NumericUpDown_EB61)
        Me.TabPageEnchBook5.Controls.Add(Me.CheckBox_EB62)
        Me.TabPageEnchBook5.Location = New System.Drawing.Point(4, 22)
        Me.TabPageEnchBook5.Name = "TabPageEnchBook5"
        Me.TabPageEnchBook5.Size = New System.Drawing.Size(555, 189)
        Me.TabPageEnchBook5.TabIndex = 4
        Me.TabPageEnchBook5.Text = "釣竿相關"
        Me.TabPageEnchBook5.UseVisualStyleBackColor = True
        '
        'NumericUpDown_EB62
        '
        Me.NumericUpDown_EB62.Location = New System.Drawing.Point(121, 42)
        Me.NumericUpDown_EB62.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_EB62.Name = "NumericUpDown_EB62"
        Me.NumericUpDown_EB62.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_EB62.TabIndex = 43
        Me.NumericUpDown_EB62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_EB61
        '
        Me.CheckBox_EB61.AutoSize = True
        Me.CheckBox_EB61.Checked = True
        Me.CheckBox_EB61.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_EB61.Location = New System.Drawing.Point(15, 15)
        Me.CheckBox_EB61.Name = "CheckBox_EB61"
        Me.CheckBox_EB61.Size = New System.Drawing.Size(100, 16)
        Me.CheckBox_EB61.TabIndex = 40
        Me.CheckBox_EB61.Text = "海洋的祝福 - 3"
        Me.CheckBox_EB61.UseVisualStyleBackColor = True
        '
        'NumericUpDown_EB61
        '
        Me.NumericUpDown_EB61.Location = New System.Drawing.Point(121, 14)
        Me.NumericUpDown_EB61.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_EB61.Name = "NumericUpDown_EB61"
        Me.NumericUpDown_EB61.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_EB61.TabIndex = 41
        Me.NumericUpDown_EB61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_EB62
        '
        Me.CheckBox_EB62.AutoSize = True
        Me.CheckBox_EB62.Checked = True
        Me.CheckBox_EB62.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_EB62.Location = New System.Drawing.Point(15, 43)
        Me.CheckBox_EB62.Name = "CheckBox_EB62"
        Me.CheckBox_EB62.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox_EB62.TabIndex = 42
        Me.CheckBox_EB62.Text = "魚餌 - 3"
        Me.CheckBox_EB62.UseVisualStyleBackColor = True
        '
        'TabPageEnchBook6
        '
        Me.TabPageEnchBook6.Controls.Add(Me.CheckBox_EB70)
        Me.TabPageEnchBook6.Controls.Add(Me.NumericUpDown_EB70)
        Me.TabPageEnchBook6.Location = New System.Drawing.Point(4, 22)
        Me.TabPageEnchBook6.Name = "TabPageEnchBook6"
        Me.TabPageEnchBook6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageEnchBook6.Size = New System.Drawing.Size(555, 189)
        Me.TabPageEnchBook6.TabIndex = 5
        Me.TabPageEnchBook6.Text = "特殊附魔"
        Me.TabPageEnchBook6.UseVisualStyleBackColor = True
        '
        'CheckBox_EB70
        '
        Me.CheckBox_EB70.AutoSize = True
        Me.CheckBox_EB70.Checked = True
        Me.CheckBox_EB70.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_EB70.Location = New System.Drawing.Point(15, 15)
        Me.CheckBox_EB70.Name = "CheckBox_EB70"
        Me.CheckBox_EB70.Size = New System.Drawing.Size(88, 16)
        Me.CheckBox_EB70.TabIndex = 42
        Me.CheckBox_EB70.Text = "經驗修補 - 1"
        Me.CheckBox_EB70.UseVisualStyleBackColor = True
        '
        'NumericUpDown_EB70
        '
        Me.NumericUpDown_EB70.Location = New System.Drawing.Point(109, 14)
        Me.NumericUpDown_EB70.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_EB70.Name = "NumericUpDown_EB70"
        Me.NumericUpDown_EB70.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_EB70.TabIndex = 43
        Me.NumericUpDown_EB70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPageMain4
        '
        Me.TabPageMain4.Controls.Add(Me.Group_RepairCost)
        Me.TabPageMain4.Controls.Add(Me.Group_Unbreakable)
        Me.TabPageMain4.Controls.Add(Me.Group_LeatherArmorColor)
        Me.TabPageMain4.Location = New System.Drawing.Point(4, 22)
        Me.TabPageMain4.Name = "TabPageMain4"
        Me.TabPageMain4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageMain4.Size = New System.Drawing.Size(644, 346)
        Me.TabPageMain4.TabIndex = 3
        Me.TabPageMain4.Text = "裝備相關"
        Me.TabPageMain4.UseVisualStyleBackColor = True
        '
        'Group_RepairCost
        '
        Me.Group_RepairCost.Controls.Add(Me.Label1)
        Me.Group_RepairCost.Controls.Add(Me.Button_RepairCost_Set_2147483647)
        Me.Group_RepairCost.Controls.Add(Me.Button_RepairCost_Set_40)
        Me.Group_RepairCost.Controls.Add(Me.Button_RepairCost_Set_0)
        Me.Group_RepairCost.Controls.Add(Me.Label_RepairCost02)
        Me.Group_RepairCost.Controls.Add(Me.Label_RepairCost01)
        Me.Group_RepairCost.Controls.Add(Me.UpDown_RepairCost)
        Me.Group_RepairCost.Controls.Add(Me.CheckBox_RepairCost)
        Me.Group_RepairCost.Location = New System.Drawing.Point(6, 182)
        Me.Group_RepairCost.Name = "Group_RepairCost"
        Me.Group_RepairCost.Size = New System.Drawing.Size(238, 158)
        Me.Group_RepairCost.TabIndex = 2
        Me.Group_RepairCost.TabStop = False
        Me.Group_RepairCost.Text = "額外附魔等級 ( 累積懲罰／RepairCost )"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(14, 113)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(209, 24)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "生存模式下若需要超過40等級，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "將會顯示「太貴了！」並且無法修復。"
        '
        'Button_RepairCost_Set_2147483647
        '
        Me.Button_RepairCost_Set_2147483647.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_RepairCost_Set_2147483647.Location = New System.Drawing.Point(136, 76)
        Me.Button_RepairCost_Set_2147483647.Name = "Button_RepairCost_Set_2147483647"
        Me.Button_RepairCost_Set_2147483647.Size = New System.Drawing.Size(89, 30)
        Me.Button_RepairCost_Set_2147483647.TabIndex = 6
        Me.Button_RepairCost_Set_2147483647.Text = "2147483647"
        Me.Button_RepairCost_Set_2147483647.UseVisualStyleBackColor = True
        '
        'Button_RepairCost_Set_40
        '
        Me.Button_RepairCost_Set_40.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_RepairCost_Set_40.Location = New System.Drawing.Point(78, 76)
        Me.Button_RepairCost_Set_40.Name = "Button_RepairCost_Set_40"
        Me.Button_RepairCost_Set_40.Size = New System.Drawing.Size(50, 30)
        Me.Button_RepairCost_Set_40.TabIndex = 5
        Me.Button_RepairCost_Set_40.Text = "40"
        Me.Button_RepairCost_Set_40.UseVisualStyleBackColor = True
        '
        'Button_RepairCost_Set_0
        '
        Me.Button_RepairCost_Set_0.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_RepairCost_Set_0.Location = New System.Drawing.Point(15, 76)
        Me.Button_RepairCost_Set_0.Name = "Button_RepairCost_Set_0"
        Me.Button_RepairCost_Set_0.Size = New System.Drawing.Size(57, 30)
        Me.Button_RepairCost_Set_0.TabIndex = 4
        Me.Button_RepairCost_Set_0.Text = "歸 0"
        Me.Button_RepairCost_Set_0.UseVisualStyleBackColor = True
        '
        'Label_RepairCost02
        '
        Me.Label_RepairCost02.AutoSize = True
        Me.Label_RepairCost02.Location = New System.Drawing.Point(201, 48)
        Me.Label_RepairCost02.Name = "Label_RepairCost02"
        Me.Label_RepairCost02.Size = New System.Drawing.Size(29, 12)
        Me.Label_RepairCost02.TabIndex = 3
        Me.Label_RepairCost02.Text = "等級"
        '
        'Label_RepairCost01
        '
        Me.Label_RepairCost01.AutoSize = True
        Me.Label_RepairCost01.Location = New System.Drawing.Point(13, 48)
        Me.Label_RepairCost01.Name = "Label_RepairCost01"
        Me.Label_RepairCost01.Size = New System.Drawing.Size(65, 12)
        Me.Label_RepairCost01.TabIndex = 2
        Me.Label_RepairCost01.Text = "需要額外的"
        '
        'UpDown_RepairCost
        '
        Me.UpDown_RepairCost.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.UpDown_RepairCost.Location = New System.Drawing.Point(84, 43)
        Me.UpDown_RepairCost.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.UpDown_RepairCost.Name = "UpDown_RepairCost"
        Me.UpDown_RepairCost.Size = New System.Drawing.Size(111, 27)
        Me.UpDown_RepairCost.TabIndex = 1
        Me.UpDown_RepairCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_RepairCost
        '
        Me.CheckBox_RepairCost.AutoSize = True
        Me.CheckBox_RepairCost.Location = New System.Drawing.Point(15, 21)
        Me.CheckBox_RepairCost.Name = "CheckBox_RepairCost"
        Me.CheckBox_RepairCost.Size = New System.Drawing.Size(180, 16)
        Me.CheckBox_RepairCost.TabIndex = 0
        Me.CheckBox_RepairCost.Text = "使物品需要額外的等級來修復"
        Me.CheckBox_RepairCost.UseVisualStyleBackColor = True
        '
        'Group_Unbreakable
        '
        Me.Group_Unbreakable.Controls.Add(Me.CheckBox_Unbreakable)
        Me.Group_Unbreakable.Location = New System.Drawing.Point(6, 128)
        Me.Group_Unbreakable.Name = "Group_Unbreakable"
        Me.Group_Unbreakable.Size = New System.Drawing.Size(238, 48)
        Me.Group_Unbreakable.TabIndex = 1
        Me.Group_Unbreakable.TabStop = False
        Me.Group_Unbreakable.Text = "無法破壞的／Unbreakable"
        '
        'CheckBox_Unbreakable
        '
        Me.CheckBox_Unbreakable.AutoSize = True
        Me.CheckBox_Unbreakable.Location = New System.Drawing.Point(15, 21)
        Me.CheckBox_Unbreakable.Name = "CheckBox_Unbreakable"
        Me.CheckBox_Unbreakable.Size = New System.Drawing.Size(156, 16)
        Me.CheckBox_Unbreakable.TabIndex = 0
        Me.CheckBox_Unbreakable.Text = "使裝備、工具耐久度無限"
        Me.CheckBox_Unbreakable.UseVisualStyleBackColor = True
        '
        'Group_LeatherArmorColor
        '
        Me.Group_LeatherArmorColor.Controls.Add(Me.LeatherArmorColorReview)
        Me.Group_LeatherArmorColor.Controls.Add(Me.LabelColor_B)
        Me.Group_LeatherArmorColor.Controls.Add(Me.NumericUpDown_LeatherArmorColor_B)
        Me.Group_LeatherArmorColor.Controls.Add(Me.LabelColor_G)
        Me.Group_LeatherArmorColor.Controls.Add(Me.NumericUpDown_LeatherArmorColor_G)
        Me.Group_LeatherArmorColor.Controls.Add(Me.LabelColor_R)
        Me.Group_LeatherArmorColor.Controls.Add(Me.NumericUpDown_LeatherArmorColor_R)
        Me.Group_LeatherArmorColor.Controls.Add(Me.Button_LeatherArmorColor)
        Me.Group_LeatherArmorColor.Controls.Add(Me.CheckBox_LeatherArmorColor)
    End Sub

End Class
