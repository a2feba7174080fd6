Partial Class Form_CustomItem
    Inherits System.Windows.Forms.Form

    'Windows 窗體設計工具需要使用到這個部分
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_CustomItem))
        Me.Label_Attributes_Result.Location = New System.Drawing.Point(94, 228)
        Me.Label_Attributes_Result.Name = "Label_Attributes_Result"
        Me.Label_Attributes_Result.Size = New System.Drawing.Size(115, 44)
        Me.Label_Attributes_Result.TabIndex = 13
        Me.Label_Attributes_Result.Text = "於慣用手時:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　+8 攻擊傷害 "
        Me.Label_Attributes_Result.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Attributes_Result.UseCompatibleTextRendering = True
        '
        'Label_Attributes07
        '
        Me.Label_Attributes07.AutoSize = True
        Me.Label_Attributes07.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Label_Attributes07.Location = New System.Drawing.Point(6, 232)
        Me.Label_Attributes07.Name = "Label_Attributes07"
        Me.Label_Attributes07.Size = New System.Drawing.Size(88, 16)
        Me.Label_Attributes07.TabIndex = 12
        Me.Label_Attributes07.Text = "結果預覽："
        '
        'Label_Attributes06
        '
        Me.Label_Attributes06.AutoSize = True
        Me.Label_Attributes06.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Label_Attributes06.Location = New System.Drawing.Point(171, 170)
        Me.Label_Attributes06.Name = "Label_Attributes06"
        Me.Label_Attributes06.Size = New System.Drawing.Size(98, 16)
        Me.Label_Attributes06.TabIndex = 11
        Me.Label_Attributes06.Text = "增(減)量方式"
        '
        'ComboBox_Attributes_Operation
        '
        Me.ComboBox_Attributes_Operation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Attributes_Operation.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.ComboBox_Attributes_Operation.FormattingEnabled = True
        Me.ComboBox_Attributes_Operation.Items.AddRange(New Object() {"加減運算", "%數運算"})
        Me.ComboBox_Attributes_Operation.Location = New System.Drawing.Point(174, 188)
        Me.ComboBox_Attributes_Operation.Name = "ComboBox_Attributes_Operation"
        Me.ComboBox_Attributes_Operation.Size = New System.Drawing.Size(145, 24)
        Me.ComboBox_Attributes_Operation.TabIndex = 10
        '
        'NumericUpDown_Attributes
        '
        Me.NumericUpDown_Attributes.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.NumericUpDown_Attributes.Location = New System.Drawing.Point(6, 189)
        Me.NumericUpDown_Attributes.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_Attributes.Minimum = New Decimal(New Integer() {32767, 0, 0, -2147483648})
        Me.NumericUpDown_Attributes.Name = "NumericUpDown_Attributes"
        Me.NumericUpDown_Attributes.Size = New System.Drawing.Size(130, 27)
        Me.NumericUpDown_Attributes.TabIndex = 9
        Me.NumericUpDown_Attributes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_Attributes.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label_Attributes05
        '
        Me.Label_Attributes05.AutoSize = True
        Me.Label_Attributes05.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Label_Attributes05.Location = New System.Drawing.Point(6, 170)
        Me.Label_Attributes05.Name = "Label_Attributes05"
        Me.Label_Attributes05.Size = New System.Drawing.Size(130, 16)
        Me.Label_Attributes05.TabIndex = 8
        Me.Label_Attributes05.Text = "效果增(減)量幅度"
        '
        'Label_AttributesHelp
        '
        Me.Label_AttributesHelp.AutoSize = True
        Me.Label_AttributesHelp.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Label_AttributesHelp.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label_AttributesHelp.Location = New System.Drawing.Point(7, 129)
        Me.Label_AttributesHelp.Name = "Label_AttributesHelp"
        Me.Label_AttributesHelp.Size = New System.Drawing.Size(113, 12)
        Me.Label_AttributesHelp.TabIndex = 7
        Me.Label_AttributesHelp.Text = "效果的說明會在這裡"
        '
        'ComboBox_Attributes_AttributeName
        '
        Me.ComboBox_Attributes_AttributeName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Attributes_AttributeName.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.ComboBox_Attributes_AttributeName.FormattingEnabled = True
        Me.ComboBox_Attributes_AttributeName.Items.AddRange(New Object() {"最高生命值", "生物追蹤範圍", "擊退抗性", "移動加速", "攻擊傷害", "盔甲值", "盔甲韌性"})
        Me.ComboBox_Attributes_AttributeName.Location = New System.Drawing.Point(6, 102)
        Me.ComboBox_Attributes_AttributeName.Name = "ComboBox_Attributes_AttributeName"
        Me.ComboBox_Attributes_AttributeName.Size = New System.Drawing.Size(313, 24)
        Me.ComboBox_Attributes_AttributeName.TabIndex = 6
        '
        'Label_Attributes04
        '
        Me.Label_Attributes04.AutoSize = True
        Me.Label_Attributes04.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Label_Attributes04.Location = New System.Drawing.Point(6, 83)
        Me.Label_Attributes04.Name = "Label_Attributes04"
        Me.Label_Attributes04.Size = New System.Drawing.Size(72, 16)
        Me.Label_Attributes04.TabIndex = 5
        Me.Label_Attributes04.Text = "屬性效果"
        '
        'Label_Attributes03
        '
        Me.Label_Attributes03.AutoSize = True
        Me.Label_Attributes03.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.Label_Attributes03.Location = New System.Drawing.Point(160, 31)
        Me.Label_Attributes03.Name = "Label_Attributes03"
        Me.Label_Attributes03.Size = New System.Drawing.Size(149, 36)
        Me.Label_Attributes03.TabIndex = 4
        Me.Label_Attributes03.Text = "只有當道具在指定的欄位時" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "效果才會生效 (1.9以上)" & Global.Microsoft.VisualBasic.ChrW( _
            13) & Global.Microsoft.VisualBasic.ChrW(10) & "※1.8時期以前無效"
        '
        'ComboBox_Attributes_Slot
        '
        Me.ComboBox_Attributes_Slot.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Attributes_Slot.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.ComboBox_Attributes_Slot.FormattingEnabled = True
        Me.ComboBox_Attributes_Slot.Items.AddRange(New Object() {"(不指定)", "慣用手", "非慣用手", "頭部", "身上", "腿上", "腳上"})
        Me.ComboBox_Attributes_Slot.Location = New System.Drawing.Point(6, 43)
        Me.ComboBox_Attributes_Slot.Name = "ComboBox_Attributes_Slot"
        Me.ComboBox_Attributes_Slot.Size = New System.Drawing.Size(148, 24)
        Me.ComboBox_Attributes_Slot.TabIndex = 3
        '
        'Label_Attributes02
        '
        Me.Label_Attributes02.AutoSize = True
        Me.Label_Attributes02.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Label_Attributes02.Location = New System.Drawing.Point(6, 24)
        Me.Label_Attributes02.Name = "Label_Attributes02"
        Me.Label_Attributes02.Size = New System.Drawing.Size(72, 16)
        Me.Label_Attributes02.TabIndex = 2
        Me.Label_Attributes02.Text = "裝備位置"
        '
        'GroupBox_Attributes02
        '
        Me.GroupBox_Attributes02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Attributes02.Controls.Add(Me.Button_DeleteAllAttributes)
        Me.GroupBox_Attributes02.Controls.Add(Me.Button_DeleteOneAttribute)
        Me.GroupBox_Attributes02.Location = New System.Drawing.Point(6, 285)
        Me.GroupBox_Attributes02.Name = "GroupBox_Attributes02"
        Me.GroupBox_Attributes02.Size = New System.Drawing.Size(292, 49)
        Me.GroupBox_Attributes02.TabIndex = 3
        Me.GroupBox_Attributes02.TabStop = False
        Me.GroupBox_Attributes02.Text = "動作"
        '
        'Button_DeleteAllAttributes
        '
        Me.Button_DeleteAllAttributes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_DeleteAllAttributes.Image = CType(resources.GetObject("Button_DeleteAllAttributes.Image"), System.Drawing.Image)
        Me.Button_DeleteAllAttributes.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_DeleteAllAttributes.Location = New System.Drawing.Point(148, 20)
        Me.Button_DeleteAllAttributes.Name = "Button_DeleteAllAttributes"
        Me.Button_DeleteAllAttributes.Size = New System.Drawing.Size(138, 23)
        Me.Button_DeleteAllAttributes.TabIndex = 4
        Me.Button_DeleteAllAttributes.Text = "刪除所有項目"
        Me.Button_DeleteAllAttributes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_DeleteAllAttributes.UseVisualStyleBackColor = True
        '
        'Button_DeleteOneAttribute
        '
        Me.Button_DeleteOneAttribute.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_DeleteOneAttribute.Image = CType(resources.GetObject("Button_DeleteOneAttribute.Image"), System.Drawing.Image)
        Me.Button_DeleteOneAttribute.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_DeleteOneAttribute.Location = New System.Drawing.Point(6, 20)
        Me.Button_DeleteOneAttribute.Name = "Button_DeleteOneAttribute"
        Me.Button_DeleteOneAttribute.Size = New System.Drawing.Size(136, 23)
        Me.Button_DeleteOneAttribute.TabIndex = 0
        Me.Button_DeleteOneAttribute.Text = "刪除選擇的項目"
        Me.Button_DeleteOneAttribute.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_DeleteOneAttribute.UseVisualStyleBackColor = True
        '
        'GroupBox_Attributes01
        '
        Me.GroupBox_Attributes01.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Attributes01.Controls.Add(Me.ListBox_Attributes_tags)
        Me.GroupBox_Attributes01.Controls.Add(Me.ListBox_Attributes)
        Me.GroupBox_Attributes01.Controls.Add(Me.Label_Attributes01)
        Me.GroupBox_Attributes01.Location = New System.Drawing.Point(6, 12)
        Me.GroupBox_Attributes01.Name = "GroupBox_Attributes01"
        Me.GroupBox_Attributes01.Size = New System.Drawing.Size(292, 267)
        Me.GroupBox_Attributes01.TabIndex = 2
        Me.GroupBox_Attributes01.TabStop = False
        Me.GroupBox_Attributes01.Text = "修改的能力值列表"
        '
        'ListBox_Attributes_tags
        '
        Me.ListBox_Attributes_tags.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox_Attributes_tags.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.ListBox_Attributes_tags.FormattingEnabled = True
        Me.ListBox_Attributes_tags.ItemHeight = 16
        Me.ListBox_Attributes_tags.Location = New System.Drawing.Point(47, 91)
        Me.ListBox_Attributes_tags.Name = "ListBox_Attributes_tags"
        Me.ListBox_Attributes_tags.Size = New System.Drawing.Size(239, 164)
        Me.ListBox_Attributes_tags.TabIndex = 2
        Me.ListBox_Attributes_tags.Visible = False
        '
        'ListBox_Attributes
        '
        Me.ListBox_Attributes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox_Attributes.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.ListBox_Attributes.FormattingEnabled = True
        Me.ListBox_Attributes.ItemHeight = 16
        Me.ListBox_Attributes.Location = New System.Drawing.Point(6, 43)
        Me.ListBox_Attributes.Name = "ListBox_Attributes"
        Me.ListBox_Attributes.Size = New System.Drawing.Size(280, 212)
        Me.ListBox_Attributes.TabIndex = 0
        '
        'Label_Attributes01
        '
        Me.Label_Attributes01.AutoSize = True
        Me.Label_Attributes01.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Label_Attributes01.Location = New System.Drawing.Point(6, 24)
        Me.Label_Attributes01.Name = "Label_Attributes01"
        Me.Label_Attributes01.Size = New System.Drawing.Size(152, 16)
        Me.Label_Attributes01.TabIndex = 1
        Me.Label_Attributes01.Text = "裝備位置／能力效果"
        '
        'TabPageMain2
        '
        Me.TabPageMain2.Controls.Add(Me.Button_RomanNum)
        Me.TabPageMain2.Controls.Add(Me.CheckBox_Enchant)
        Me.TabPageMain2.Controls.Add(Me.Group_Enchant)
        Me.TabPageMain2.Location = New System.Drawing.Point(4, 22)
        Me.TabPageMain2.Name = "TabPageMain2"
        Me.TabPageMain2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageMain2.Size = New System.Drawing.Size(644, 346)
        Me.TabPageMain2.TabIndex = 1
        Me.TabPageMain2.Text = "裝備附魔設定"
        Me.TabPageMain2.UseVisualStyleBackColor = True
        '
        'Button_RomanNum
        '
        Me.Button_RomanNum.Location = New System.Drawing.Point(503, 11)
        Me.Button_RomanNum.Name = "Button_RomanNum"
        Me.Button_RomanNum.Size = New System.Drawing.Size(135, 23)
        Me.Button_RomanNum.TabIndex = 2
        Me.Button_RomanNum.Text = "羅馬數字對照表"
        Me.Button_RomanNum.UseVisualStyleBackColor = True
        '
        'CheckBox_Enchant
        '
        Me.CheckBox_Enchant.AutoSize = True
        Me.CheckBox_Enchant.Location = New System.Drawing.Point(15, 15)
        Me.CheckBox_Enchant.Name = "CheckBox_Enchant"
        Me.CheckBox_Enchant.Size = New System.Drawing.Size(240, 16)
        Me.CheckBox_Enchant.TabIndex = 1
        Me.CheckBox_Enchant.Text = "使用附魔，10等以內會使用羅馬數字表示"
        Me.CheckBox_Enchant.UseVisualStyleBackColor = True
        '
        'Group_Enchant
        '
        Me.Group_Enchant.Controls.Add(Me.Button_ClearEnch)
        Me.Group_Enchant.Controls.Add(Me.TabControl_Ench)
        Me.Group_Enchant.Enabled = False
        Me.Group_Enchant.Location = New System.Drawing.Point(6, 37)
        Me.Group_Enchant.Name = "Group_Enchant"
        Me.Group_Enchant.Size = New System.Drawing.Size(632, 245)
        Me.Group_Enchant.TabIndex = 0
        Me.Group_Enchant.TabStop = False
        Me.Group_Enchant.Text = "附魔 ( 數字為生存模式可正常獲得的最高等級 )"
        '
        'Button_ClearEnch
        '
        Me.Button_ClearEnch.Location = New System.Drawing.Point(574, 58)
        Me.Button_ClearEnch.Name = "Button_ClearEnch"
        Me.Button_ClearEnch.Size = New System.Drawing.Size(48, 157)
        Me.Button_ClearEnch.TabIndex = 33
        Me.Button_ClearEnch.Text = "歸" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "零" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "所" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "有" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "附" & Global.Microsoft.VisualBasic.ChrW( _
            13) & Global.Microsoft.VisualBasic.ChrW(10) & "魔" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "等" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "級"
        Me.Button_ClearEnch.UseVisualStyleBackColor = True
        '
        'TabControl_Ench
        '
        Me.TabControl_Ench.Controls.Add(Me.TabPageEnch1)
        Me.TabControl_Ench.Controls.Add(Me.TabPageEnch2)
        Me.TabControl_Ench.Controls.Add(Me.TabPageEnch3)
        Me.TabControl_Ench.Controls.Add(Me.TabPageEnch4)
        Me.TabControl_Ench.Controls.Add(Me.TabPageEnch5)
        Me.TabControl_Ench.Controls.Add(Me.TabPageEnch6)
        Me.TabControl_Ench.Location = New System.Drawing.Point(9, 21)
        Me.TabControl_Ench.Multiline = True
        Me.TabControl_Ench.Name = "TabControl_Ench"
        Me.TabControl_Ench.SelectedIndex = 0
        Me.TabControl_Ench.Size = New System.Drawing.Size(563, 215)
        Me.TabControl_Ench.TabIndex = 32
        '
        'TabPageEnch1
        '
        Me.TabPageEnch1.Controls.Add(Me.CheckBox_Ench0)
        Me.TabPageEnch1.Controls.Add(Me.NumericUpDown_Ench0)
        Me.TabPageEnch1.Controls.Add(Me.CheckBox_Ench1)
        Me.TabPageEnch1.Controls.Add(Me.NumericUpDown_Ench1)
        Me.TabPageEnch1.Controls.Add(Me.CheckBox_Ench2)
        Me.TabPageEnch1.Controls.Add(Me.NumericUpDown_Ench2)
        Me.TabPageEnch1.Controls.Add(Me.CheckBox_Ench3)
        Me.TabPageEnch1.Controls.Add(Me.NumericUpDown_Ench3)
        Me.TabPageEnch1.Controls.Add(Me.CheckBox_Ench4)
        Me.TabPageEnch1.Controls.Add(Me.NumericUpDown_Ench4)
        Me.TabPageEnch1.Controls.Add(Me.CheckBox_Ench5)
        Me.TabPageEnch1.Controls.Add(Me.NumericUpDown_Ench5)
        Me.TabPageEnch1.Controls.Add(Me.CheckBox_Ench6)
        Me.TabPageEnch1.Controls.Add(Me.NumericUpDown_Ench9)
        Me.TabPageEnch1.Controls.Add(Me.NumericUpDown_Ench6)
        Me.TabPageEnch1.Controls.Add(Me.CheckBox_Ench9)
        Me.TabPageEnch1.Controls.Add(Me.CheckBox_Ench7)
        Me.TabPageEnch1.Controls.Add(Me.NumericUpDown_Ench8)
        Me.TabPageEnch1.Controls.Add(Me.NumericUpDown_Ench7)
        Me.TabPageEnch1.Controls.Add(Me.CheckBox_Ench8)
        Me.TabPageEnch1.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TabPageEnch1.Location = New System.Drawing.Point(4, 22)
        Me.TabPageEnch1.Name = "TabPageEnch1"
        Me.TabPageEnch1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageEnch1.Size = New System.Drawing.Size(555, 189)
        Me.TabPageEnch1.TabIndex = 0
        Me.TabPageEnch1.Text = "裝備相關"
        Me.TabPageEnch1.UseVisualStyleBackColor = True
        '
        'CheckBox_Ench0
        '
        Me.CheckBox_Ench0.AutoSize = True
        Me.CheckBox_Ench0.Checked = True
        Me.CheckBox_Ench0.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Ench0.Location = New System.Drawing.Point(15, 15)
        Me.CheckBox_Ench0.Name = "CheckBox_Ench0"
        Me.CheckBox_Ench0.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox_Ench0.TabIndex = 0
        Me.CheckBox_Ench0.Text = "保護 - 4"
        Me.CheckBox_Ench0.UseVisualStyleBackColor = True
        '
        'NumericUpDown_Ench0
        '
        Me.NumericUpDown_Ench0.Location = New System.Drawing.Point(104, 14)
        Me.NumericUpDown_Ench0.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_Ench0.Name = "NumericUpDown_Ench0"
        Me.NumericUpDown_Ench0.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_Ench0.TabIndex = 1
        Me.NumericUpDown_Ench0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_Ench1
        '
        Me.CheckBox_Ench1.AutoSize = True
        Me.CheckBox_Ench1.Checked = True
        Me.CheckBox_Ench1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Ench1.Location = New System.Drawing.Point(15, 43)
        Me.CheckBox_Ench1.Name = "CheckBox_Ench1"
        Me.CheckBox_Ench1.Size = New System.Drawing.Size(76, 16)
        Me.CheckBox_Ench1.TabIndex = 2
        Me.CheckBox_Ench1.Text = "抗火性 - 4"
        Me.CheckBox_Ench1.UseVisualStyleBackColor = True
        '
        'NumericUpDown_Ench1
        '
        Me.NumericUpDown_Ench1.Location = New System.Drawing.Point(104, 42)
        Me.NumericUpDown_Ench1.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_Ench1.Name = "NumericUpDown_Ench1"
        Me.NumericUpDown_Ench1.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_Ench1.TabIndex = 3
        Me.NumericUpDown_Ench1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_Ench2
        '
        Me.CheckBox_Ench2.AutoSize = True
        Me.CheckBox_Ench2.Checked = True
        Me.CheckBox_Ench2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Ench2.Location = New System.Drawing.Point(15, 71)
        Me.CheckBox_Ench2.Name = "CheckBox_Ench2"
        Me.CheckBox_Ench2.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox_Ench2.TabIndex = 4
        Me.CheckBox_Ench2.Text = "輕盈 - 4"
        Me.CheckBox_Ench2.UseVisualStyleBackColor = True
        '
        'NumericUpDown_Ench2
        '
        Me.NumericUpDown_Ench2.Location = New System.Drawing.Point(104, 70)
        Me.NumericUpDown_Ench2.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_Ench2.Name = "NumericUpDown_Ench2"
        Me.NumericUpDown_Ench2.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_Ench2.TabIndex = 5
        Me.NumericUpDown_Ench2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_Ench3
        '
        Me.CheckBox_Ench3.AutoSize = True
        Me.CheckBox_Ench3.Checked = True
        Me.CheckBox_Ench3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Ench3.Location = New System.Drawing.Point(15, 99)
        Me.CheckBox_Ench3.Name = "CheckBox_Ench3"
        Me.CheckBox_Ench3.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox_Ench3.TabIndex = 6
        Me.CheckBox_Ench3.Text = "防爆 - 4"
        Me.CheckBox_Ench3.UseVisualStyleBackColor = True
        '
        'NumericUpDown_Ench3
        '
        Me.NumericUpDown_Ench3.Location = New System.Drawing.Point(104, 98)
        Me.NumericUpDown_Ench3.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_Ench3.Name = "NumericUpDown_Ench3"
        Me.NumericUpDown_Ench3.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_Ench3.TabIndex = 7
        Me.NumericUpDown_Ench3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_Ench4
        '
        Me.CheckBox_Ench4.AutoSize = True
        Me.CheckBox_Ench4.Checked = True
        Me.CheckBox_Ench4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Ench4.Location = New System.Drawing.Point(15, 127)
        Me.CheckBox_Ench4.Name = "CheckBox_Ench4"
        Me.CheckBox_Ench4.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox_Ench4.TabIndex = 8
        Me.CheckBox_Ench4.Text = "防彈 - 4"
        Me.CheckBox_Ench4.UseVisualStyleBackColor = True
        '
        'NumericUpDown_Ench4
        '
        Me.NumericUpDown_Ench4.Location = New System.Drawing.Point(104, 126)
        Me.NumericUpDown_Ench4.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_Ench4.Name = "NumericUpDown_Ench4"
        Me.NumericUpDown_Ench4.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_Ench4.TabIndex = 9
        Me.NumericUpDown_Ench4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_Ench5
        '
        Me.CheckBox_Ench5.AutoSize = True
        Me.CheckBox_Ench5.Checked = True
        Me.CheckBox_Ench5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Ench5.Location = New System.Drawing.Point(15, 155)
        Me.CheckBox_Ench5.Name = "CheckBox_Ench5"
        Me.CheckBox_Ench5.Size = New System.Drawing.Size(88, 16)
        Me.CheckBox_Ench5.TabIndex = 10
        Me.CheckBox_Ench5.Text = "水中呼吸 - 3"
        Me.CheckBox_Ench5.UseVisualStyleBackColor = True
        '
        'NumericUpDown_Ench5
        '
        Me.NumericUpDown_Ench5.Location = New System.Drawing.Point(104, 154)
        Me.NumericUpDown_Ench5.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_Ench5.Name = "NumericUpDown_Ench5"
        Me.NumericUpDown_Ench5.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_Ench5.TabIndex = 11
        Me.NumericUpDown_Ench5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_Ench6
        '
        Me.CheckBox_Ench6.AutoSize = True
        Me.CheckBox_Ench6.Checked = True
        Me.CheckBox_Ench6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Ench6.Location = New System.Drawing.Point(179, 15)
        Me.CheckBox_Ench6.Name = "CheckBox_Ench6"
        Me.CheckBox_Ench6.Size = New System.Drawing.Size(88, 16)
        Me.CheckBox_Ench6.TabIndex = 12
        Me.CheckBox_Ench6.Text = "水中挖掘 - 1"
        Me.CheckBox_Ench6.UseVisualStyleBackColor = True
        '
        'NumericUpDown_Ench9
        '
        Me.NumericUpDown_Ench9.Location = New System.Drawing.Point(268, 98)
        Me.NumericUpDown_Ench9.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_Ench9.Name = "NumericUpDown_Ench9"
        Me.NumericUpDown_Ench9.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_Ench9.TabIndex = 19
        Me.NumericUpDown_Ench9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown_Ench6
        '
        Me.NumericUpDown_Ench6.Location = New System.Drawing.Point(268, 14)
        Me.NumericUpDown_Ench6.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_Ench6.Name = "NumericUpDown_Ench6"
        Me.NumericUpDown_Ench6.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_Ench6.TabIndex = 13
        Me.NumericUpDown_Ench6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_Ench9
        '
        Me.CheckBox_Ench9.AutoSize = True
        Me.CheckBox_Ench9.Checked = True
        Me.CheckBox_Ench9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Ench9.Location = New System.Drawing.Point(179, 99)
        Me.CheckBox_Ench9.Name = "CheckBox_Ench9"
        Me.CheckBox_Ench9.Size = New System.Drawing.Size(88, 16)
        Me.CheckBox_Ench9.TabIndex = 18
        Me.CheckBox_Ench9.Text = "冰霜行者 - 2"
        Me.CheckBox_Ench9.UseVisualStyleBackColor = True
        '
        'CheckBox_Ench7
        '
        Me.CheckBox_Ench7.AutoSize = True
        Me.CheckBox_Ench7.Checked = True
        Me.CheckBox_Ench7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Ench7.Location = New System.Drawing.Point(179, 43)
        Me.CheckBox_Ench7.Name = "CheckBox_Ench7"
        Me.CheckBox_Ench7.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox_Ench7.TabIndex = 14
        Me.CheckBox_Ench7.Text = "尖刺 - 3"
        Me.CheckBox_Ench7.UseVisualStyleBackColor = True
        '
        'NumericUpDown_Ench8
        '
        Me.NumericUpDown_Ench8.Location = New System.Drawing.Point(268, 70)
        Me.NumericUpDown_Ench8.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_Ench8.Name = "NumericUpDown_Ench8"
        Me.NumericUpDown_Ench8.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_Ench8.TabIndex = 17
        Me.NumericUpDown_Ench8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown_Ench7
        '
        Me.NumericUpDown_Ench7.Location = New System.Drawing.Point(268, 42)
        Me.NumericUpDown_Ench7.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_Ench7.Name = "NumericUpDown_Ench7"
        Me.NumericUpDown_Ench7.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_Ench7.TabIndex = 15
        Me.NumericUpDown_Ench7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_Ench8
        '
        Me.CheckBox_Ench8.AutoSize = True
        Me.CheckBox_Ench8.Checked = True
        Me.CheckBox_Ench8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Ench8.Location = New System.Drawing.Point(179, 71)
        Me.CheckBox_Ench8.Name = "CheckBox_Ench8"
        Me.CheckBox_Ench8.Size = New System.Drawing.Size(88, 16)
        Me.CheckBox_Ench8.TabIndex = 16
        Me.CheckBox_Ench8.Text = "深海漫遊 - 3"
        Me.CheckBox_Ench8.UseVisualStyleBackColor = True
        '
        'TabPageEnch2
        '
        Me.TabPageEnch2.Controls.Add(Me.CheckBox_Ench16)
        Me.TabPageEnch2.Controls.Add(Me.NumericUpDown_Ench21)
        Me.TabPageEnch2.Controls.Add(Me.NumericUpDown_Ench16)
        Me.TabPageEnch2.Controls.Add(Me.CheckBox_Ench21)
        Me.TabPageEnch2.Controls.Add(Me.CheckBox_Ench17)
        Me.TabPageEnch2.Controls.Add(Me.NumericUpDown_Ench20)
        Me.TabPageEnch2.Controls.Add(Me.NumericUpDown_Ench17)
        Me.TabPageEnch2.Controls.Add(Me.CheckBox_Ench20)
        Me.TabPageEnch2.Controls.Add(Me.CheckBox_Ench18)
        Me.TabPageEnch2.Controls.Add(Me.NumericUpDown_Ench19)
        Me.TabPageEnch2.Controls.Add(Me.NumericUpDown_Ench18)
        Me.TabPageEnch2.Controls.Add(Me.CheckBox_Ench19)
        Me.TabPageEnch2.Location = New System.Drawing.Point(4, 22)
        Me.TabPageEnch2.Name = "TabPageEnch2"
        Me.TabPageEnch2.Size = New System.Drawing.Size(555, 189)
        Me.TabPageEnch2.TabIndex = 1
        Me.TabPageEnch2.Text = "近戰相關"
        Me.TabPageEnch2.UseVisualStyleBackColor = True
        '
        'CheckBox_Ench16
        '
        Me.CheckBox_Ench16.AutoSize = True
        Me.CheckBox_Ench16.Checked = True
        Me.CheckBox_Ench16.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Ench16.Location = New System.Drawing.Point(15, 15)
        Me.CheckBox_Ench16.Name = "CheckBox_Ench16"
        Me.CheckBox_Ench16.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox_Ench16.TabIndex = 20
        Me.CheckBox_Ench16.Text = "鋒利 - 5"
        Me.CheckBox_Ench16.UseVisualStyleBackColor = True
        '
        'NumericUpDown_Ench21
        '
        Me.NumericUpDown_Ench21.Location = New System.Drawing.Point(108, 154)
        Me.NumericUpDown_Ench21.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_Ench21.Name = "NumericUpDown_Ench21"
        Me.NumericUpDown_Ench21.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_Ench21.TabIndex = 31
        Me.NumericUpDown_Ench21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown_Ench16
        '
        Me.NumericUpDown_Ench16.Location = New System.Drawing.Point(108, 14)
        Me.NumericUpDown_Ench16.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_Ench16.Name = "NumericUpDown_Ench16"
        Me.NumericUpDown_Ench16.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_Ench16.TabIndex = 21
        Me.NumericUpDown_Ench16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_Ench21
        '
        Me.CheckBox_Ench21.AutoSize = True
        Me.CheckBox_Ench21.Checked = True
        Me.CheckBox_Ench21.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Ench21.Location = New System.Drawing.Point(15, 155)
        Me.CheckBox_Ench21.Name = "CheckBox_Ench21"
        Me.CheckBox_Ench21.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox_Ench21.TabIndex = 30
        Me.CheckBox_Ench21.Text = "掠奪 - 3"
        Me.CheckBox_Ench21.UseVisualStyleBackColor = True
        '
        'CheckBox_Ench17
        '
        Me.CheckBox_Ench17.AutoSize = True
        Me.CheckBox_Ench17.Checked = True
        Me.CheckBox_Ench17.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Ench17.Location = New System.Drawing.Point(15, 43)
        Me.CheckBox_Ench17.Name = "CheckBox_Ench17"
        Me.CheckBox_Ench17.Size = New System.Drawing.Size(88, 16)
        Me.CheckBox_Ench17.TabIndex = 22
        Me.CheckBox_Ench17.Text = "不死剋星 - 5"
        Me.CheckBox_Ench17.UseVisualStyleBackColor = True
        '
        'NumericUpDown_Ench20
        '
        Me.NumericUpDown_Ench20.Location = New System.Drawing.Point(108, 126)
        Me.NumericUpDown_Ench20.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_Ench20.Name = "NumericUpDown_Ench20"
        Me.NumericUpDown_Ench20.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_Ench20.TabIndex = 29
        Me.NumericUpDown_Ench20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown_Ench17
        '
        Me.NumericUpDown_Ench17.Location = New System.Drawing.Point(108, 42)
        Me.NumericUpDown_Ench17.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_Ench17.Name = "NumericUpDown_Ench17"
        Me.NumericUpDown_Ench17.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_Ench17.TabIndex = 23
        Me.NumericUpDown_Ench17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_Ench20
        '
        Me.CheckBox_Ench20.AutoSize = True
        Me.CheckBox_Ench20.Checked = True
        Me.CheckBox_Ench20.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Ench20.Location = New System.Drawing.Point(15, 127)
        Me.CheckBox_Ench20.Name = "CheckBox_Ench20"
        Me.CheckBox_Ench20.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox_Ench20.TabIndex = 28
        Me.CheckBox_Ench20.Text = "燃燒 - 2"
        Me.CheckBox_Ench20.UseVisualStyleBackColor = True
        '
        'CheckBox_Ench18
        '
        Me.CheckBox_Ench18.AutoSize = True
        Me.CheckBox_Ench18.Checked = True
        Me.CheckBox_Ench18.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Ench18.Location = New System.Drawing.Point(15, 71)
        Me.CheckBox_Ench18.Name = "CheckBox_Ench18"
        Me.CheckBox_Ench18.Size = New System.Drawing.Size(88, 16)
        Me.CheckBox_Ench18.TabIndex = 24
        Me.CheckBox_Ench18.Text = "節肢剋星 - 5"
        Me.CheckBox_Ench18.UseVisualStyleBackColor = True
        '
        'NumericUpDown_Ench19
        '
        Me.NumericUpDown_Ench19.Location = New System.Drawing.Point(108, 98)
        Me.NumericUpDown_Ench19.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_Ench19.Name = "NumericUpDown_Ench19"
        Me.NumericUpDown_Ench19.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_Ench19.TabIndex = 27
        Me.NumericUpDown_Ench19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown_Ench18
        '
        Me.NumericUpDown_Ench18.Location = New System.Drawing.Point(108, 70)
        Me.NumericUpDown_Ench18.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_Ench18.Name = "NumericUpDown_Ench18"
        Me.NumericUpDown_Ench18.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_Ench18.TabIndex = 25
        Me.NumericUpDown_Ench18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_Ench19
        '
        Me.CheckBox_Ench19.AutoSize = True
        Me.CheckBox_Ench19.Checked = True
        Me.CheckBox_Ench19.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Ench19.Location = New System.Drawing.Point(15, 99)
        Me.CheckBox_Ench19.Name = "CheckBox_Ench19"
        Me.CheckBox_Ench19.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox_Ench19.TabIndex = 26
        Me.CheckBox_Ench19.Text = "擊退(近戰) - 2"
        Me.CheckBox_Ench19.UseVisualStyleBackColor = True
        '
        'TabPageEnch3
        '
        Me.TabPageEnch3.Controls.Add(Me.CheckBox_Ench32)
        Me.TabPageEnch3.Controls.Add(Me.NumericUpDown_Ench32)
        Me.TabPageEnch3.Controls.Add(Me.CheckBox_Ench33)
        Me.TabPageEnch3.Controls.Add(Me.NumericUpDown_Ench33)
        Me.TabPageEnch3.Controls.Add(Me.CheckBox_Ench34)
        Me.TabPageEnch3.Controls.Add(Me.NumericUpDown_Ench35)
        Me.TabPageEnch3.Controls.Add(Me.NumericUpDown_Ench34)
        Me.TabPageEnch3.Controls.Add(Me.CheckBox_Ench35)
        Me.TabPageEnch3.Location = New System.Drawing.Point(4, 22)
        Me.TabPageEnch3.Name = "TabPageEnch3"
        Me.TabPageEnch3.Size = New System.Drawing.Size(555, 189)
        Me.TabPageEnch3.TabIndex = 2
        Me.TabPageEnch3.Text = "工具相關"
        Me.TabPageEnch3.UseVisualStyleBackColor = True
        '
        'CheckBox_Ench32
        '
        Me.CheckBox_Ench32.AutoSize = True
        Me.CheckBox_Ench32.Checked = True
        Me.CheckBox_Ench32.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Ench32.Location = New System.Drawing.Point(15, 15)
        Me.CheckBox_Ench32.Name = "CheckBox_Ench32"
        Me.CheckBox_Ench32.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox_Ench32.TabIndex = 28
        Me.CheckBox_Ench32.Text = "效率 - 5"
        Me.CheckBox_Ench32.UseVisualStyleBackColor = True
        '
        'NumericUpDown_Ench32
        '
        Me.NumericUpDown_Ench32.Location = New System.Drawing.Point(108, 14)
        Me.NumericUpDown_Ench32.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_Ench32.Name = "NumericUpDown_Ench32"
        Me.NumericUpDown_Ench32.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_Ench32.TabIndex = 29
        Me.NumericUpDown_Ench32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_Ench33
        '
        Me.CheckBox_Ench33.AutoSize = True
        Me.CheckBox_Ench33.Checked = True
        Me.CheckBox_Ench33.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Ench33.Location = New System.Drawing.Point(15, 43)
        Me.CheckBox_Ench33.Name = "CheckBox_Ench33"
        Me.CheckBox_Ench33.Size = New System.Drawing.Size(88, 16)
        Me.CheckBox_Ench33.TabIndex = 30
        Me.CheckBox_Ench33.Text = "絲綢之觸 - 1"
        Me.CheckBox_Ench33.UseVisualStyleBackColor = True
        '
        'NumericUpDown_Ench33
        '
        Me.NumericUpDown_Ench33.Location = New System.Drawing.Point(108, 42)
        Me.NumericUpDown_Ench33.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_Ench33.Name = "NumericUpDown_Ench33"
        Me.NumericUpDown_Ench33.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_Ench33.TabIndex = 31
        Me.NumericUpDown_Ench33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_Ench34
        '
        Me.CheckBox_Ench34.AutoSize = True
        Me.CheckBox_Ench34.Checked = True
        Me.CheckBox_Ench34.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Ench34.Location = New System.Drawing.Point(15, 71)
        Me.CheckBox_Ench34.Name = "CheckBox_Ench34"
        Me.CheckBox_Ench34.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox_Ench34.TabIndex = 32
        Me.CheckBox_Ench34.Text = "耐久 - 3"
        Me.CheckBox_Ench34.UseVisualStyleBackColor = True
        '
        'NumericUpDown_Ench35
        '
        Me.NumericUpDown_Ench35.Location = New System.Drawing.Point(108, 98)
        Me.NumericUpDown_Ench35.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_Ench35.Name = "NumericUpDown_Ench35"
        Me.NumericUpDown_Ench35.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_Ench35.TabIndex = 35
        Me.NumericUpDown_Ench35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown_Ench34
        '
        Me.NumericUpDown_Ench34.Location = New System.Drawing.Point(108, 70)
        Me.NumericUpDown_Ench34.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_Ench34.Name = "NumericUpDown_Ench34"
        Me.NumericUpDown_Ench34.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_Ench34.TabIndex = 33
        Me.NumericUpDown_Ench34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_Ench35
        '
        Me.CheckBox_Ench35.AutoSize = True
        Me.CheckBox_Ench35.Checked = True
        Me.CheckBox_Ench35.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Ench35.Location = New System.Drawing.Point(15, 99)
        Me.CheckBox_Ench35.Name = "CheckBox_Ench35"
        Me.CheckBox_Ench35.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox_Ench35.TabIndex = 34
        Me.CheckBox_Ench35.Text = "幸運 - 3"
        Me.CheckBox_Ench35.UseVisualStyleBackColor = True
        '
        'TabPageEnch4
        '
        Me.TabPageEnch4.Controls.Add(Me.NumericUpDown_Ench49)
        Me.TabPageEnch4.Controls.Add(Me.CheckBox_Ench48)
        Me.TabPageEnch4.Controls.Add(Me.NumericUpDown_Ench48)
        Me.TabPageEnch4.Controls.Add(Me.CheckBox_Ench49)
        Me.TabPageEnch4.Controls.Add(Me.CheckBox_Ench50)
        Me.TabPageEnch4.Controls.Add(Me.NumericUpDown_Ench51)
        Me.TabPageEnch4.Controls.Add(Me.NumericUpDown_Ench50)
        Me.TabPageEnch4.Controls.Add(Me.CheckBox_Ench51)
        Me.TabPageEnch4.Location = New System.Drawing.Point(4, 22)
        Me.TabPageEnch4.Name = "TabPageEnch4"
        Me.TabPageEnch4.Size = New System.Drawing.Size(555, 189)
        Me.TabPageEnch4.TabIndex = 3
        Me.TabPageEnch4.Text = "弓箭相關"
        Me.TabPageEnch4.UseVisualStyleBackColor = True
        '
        'NumericUpDown_Ench49
        '
        Me.NumericUpDown_Ench49.Location = New System.Drawing.Point(115, 42)
        Me.NumericUpDown_Ench49.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_Ench49.Name = "NumericUpDown_Ench49"
        Me.NumericUpDown_Ench49.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_Ench49.TabIndex = 39
        Me.NumericUpDown_Ench49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_Ench48
        '
        Me.CheckBox_Ench48.AutoSize = True
        Me.CheckBox_Ench48.Checked = True
        Me.CheckBox_Ench48.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Ench48.Location = New System.Drawing.Point(15, 15)
        Me.CheckBox_Ench48.Name = "CheckBox_Ench48"
        Me.CheckBox_Ench48.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox_Ench48.TabIndex = 36
        Me.CheckBox_Ench48.Text = "強力 - 5"
        Me.CheckBox_Ench48.UseVisualStyleBackColor = True
        '
        'NumericUpDown_Ench48
        '
        Me.NumericUpDown_Ench48.Location = New System.Drawing.Point(115, 14)
        Me.NumericUpDown_Ench48.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_Ench48.Name = "NumericUpDown_Ench48"
        Me.NumericUpDown_Ench48.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_Ench48.TabIndex = 37
        Me.NumericUpDown_Ench48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_Ench49
        '
        Me.CheckBox_Ench49.AutoSize = True
        Me.CheckBox_Ench49.Checked = True
        Me.CheckBox_Ench49.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Ench49.Location = New System.Drawing.Point(15, 43)
        Me.CheckBox_Ench49.Name = "CheckBox_Ench49"
        Me.CheckBox_Ench49.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox_Ench49.TabIndex = 38
        Me.CheckBox_Ench49.Text = "擊退(弓箭) - 2"
        Me.CheckBox_Ench49.UseVisualStyleBackColor = True
        '
        'CheckBox_Ench50
        '
        Me.CheckBox_Ench50.AutoSize = True
        Me.CheckBox_Ench50.Checked = True
        Me.CheckBox_Ench50.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Ench50.Location = New System.Drawing.Point(15, 71)
        Me.CheckBox_Ench50.Name = "CheckBox_Ench50"
        Me.CheckBox_Ench50.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox_Ench50.TabIndex = 40
        Me.CheckBox_Ench50.Text = "火焰 - 1"
        Me.CheckBox_Ench50.UseVisualStyleBackColor = True
        '
        'NumericUpDown_Ench51
        '
        Me.NumericUpDown_Ench51.Location = New System.Drawing.Point(115, 98)
        Me.NumericUpDown_Ench51.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_Ench51.Name = "NumericUpDown_Ench51"
        Me.NumericUpDown_Ench51.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_Ench51.TabIndex = 43
        Me.NumericUpDown_Ench51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown_Ench50
        '
        Me.NumericUpDown_Ench50.Location = New System.Drawing.Point(115, 70)
        Me.NumericUpDown_Ench50.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_Ench50.Name = "NumericUpDown_Ench50"
        Me.NumericUpDown_Ench50.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_Ench50.TabIndex = 41
        Me.NumericUpDown_Ench50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_Ench51
        '
        Me.CheckBox_Ench51.AutoSize = True
        Me.CheckBox_Ench51.Checked = True
        Me.CheckBox_Ench51.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Ench51.Location = New System.Drawing.Point(15, 99)
        Me.CheckBox_Ench51.Name = "CheckBox_Ench51"
        Me.CheckBox_Ench51.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox_Ench51.TabIndex = 42
        Me.CheckBox_Ench51.Text = "無限 - 1"
        Me.CheckBox_Ench51.UseVisualStyleBackColor = True
        '
        'TabPageEnch5
        '
        Me.TabPageEnch5.Controls.Add(Me.NumericUpDown_Ench62)
        Me.TabPageEnch5.Controls.Add(Me.CheckBox_Ench61)
        Me.TabPageEnch5.Controls.Add(Me.NumericUpDown_Ench61)
        Me.TabPageEnch5.Controls.Add(Me.CheckBox_Ench62)
        Me.TabPageEnch5.Location = New System.Drawing.Point(4, 22)
        Me.TabPageEnch5.Name = "TabPageEnch5"
        Me.TabPageEnch5.Size = New System.Drawing.Size(555, 189)
        Me.TabPageEnch5.TabIndex = 4
        Me.TabPageEnch5.Text = "釣竿相關"
        Me.TabPageEnch5.UseVisualStyleBackColor = True
        '
        'NumericUpDown_Ench62
        '
        Me.NumericUpDown_Ench62.Location = New System.Drawing.Point(121, 42)
        Me.NumericUpDown_Ench62.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_Ench62.Name = "NumericUpDown_Ench62"
        Me.NumericUpDown_Ench62.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown_Ench62.TabIndex = 43
        Me.NumericUpDown_Ench62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_Ench61
        '
        Me.CheckBox_Ench61.AutoSize = True
        Me.CheckBox_Ench61.Checked = True
        Me.CheckBox_Ench61.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Ench61.Location = New System.Drawing.Point(15, 15)
        Me.CheckBox_Ench61.Name = "CheckBox_Ench61"
        Me.CheckBox_Ench61.Size = New System.Drawing.Size(100, 16)
        Me.CheckBox_Ench61.TabIndex = 40
        Me.CheckBox_Ench61.Text = "海洋的祝福 - 3"
        Me.CheckBox_Ench61.UseVisualStyleBackColor = True
        '
        'NumericUpDown_Ench61
        '
        Me.NumericUpDown_Ench61.Location = New System.Drawing.Point(121, 14)
        Me.NumericUpDown_Ench61.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown_Ench61.Name = "NumericUpDown_Ench61"
    End Sub

End Class
