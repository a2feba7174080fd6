Partial Class Form_CustomItem
    Inherits System.Windows.Forms.Form

    '注意: 以下為表單設計工具所需的程序
    '可以使用表單設計工具進行修改
    '請不要使用程式碼編輯器進行修改 
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_CustomItem))
        '
        'NumericUpDown23
        '
        NumericUpDown23.Location = New System.Drawing.Point(115, 98)
        NumericUpDown23.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        NumericUpDown23.Name = "NumericUpDown23"
        NumericUpDown23.Size = New System.Drawing.Size(49, 22)
        NumericUpDown23.TabIndex = 43
        NumericUpDown23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown24
        '
        NumericUpDown24.Location = New System.Drawing.Point(115, 70)
        NumericUpDown24.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        NumericUpDown24.Name = "NumericUpDown24"
        NumericUpDown24.Size = New System.Drawing.Size(49, 22)
        NumericUpDown24.TabIndex = 41
        NumericUpDown24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox25
        '
        CheckBox25.AutoSize = True
        CheckBox25.Checked = True
        CheckBox25.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox25.Location = New System.Drawing.Point(15, 99)
        CheckBox25.Name = "CheckBox25"
        CheckBox25.Size = New System.Drawing.Size(64, 16)
        CheckBox25.TabIndex = 42
        CheckBox25.Text = "無限 - 1"
        CheckBox25.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        TabPage9.Controls.Add(NumericUpDown25)
        TabPage9.Controls.Add(CheckBox26)
        TabPage9.Controls.Add(NumericUpDown26)
        TabPage9.Controls.Add(CheckBox27)
        TabPage9.Location = New System.Drawing.Point(4, 22)
        TabPage9.Name = "TabPage9"
        TabPage9.Size = New System.Drawing.Size(555, 189)
        TabPage9.TabIndex = 4
        TabPage9.Text = "釣竿相關"
        TabPage9.UseVisualStyleBackColor = True
        '
        'NumericUpDown25
        '
        NumericUpDown25.Location = New System.Drawing.Point(121, 42)
        NumericUpDown25.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        NumericUpDown25.Name = "NumericUpDown25"
        NumericUpDown25.Size = New System.Drawing.Size(49, 22)
        NumericUpDown25.TabIndex = 43
        NumericUpDown25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox26
        '
        CheckBox26.AutoSize = True
        CheckBox26.Checked = True
        CheckBox26.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox26.Location = New System.Drawing.Point(15, 15)
        CheckBox26.Name = "CheckBox26"
        CheckBox26.Size = New System.Drawing.Size(100, 16)
        CheckBox26.TabIndex = 40
        CheckBox26.Text = "海洋的祝福 - 3"
        CheckBox26.UseVisualStyleBackColor = True
        '
        'NumericUpDown26
        '
        NumericUpDown26.Location = New System.Drawing.Point(121, 14)
        NumericUpDown26.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        NumericUpDown26.Name = "NumericUpDown26"
        NumericUpDown26.Size = New System.Drawing.Size(49, 22)
        NumericUpDown26.TabIndex = 41
        NumericUpDown26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox27
        '
        CheckBox27.AutoSize = True
        CheckBox27.Checked = True
        CheckBox27.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox27.Location = New System.Drawing.Point(15, 43)
        CheckBox27.Name = "CheckBox27"
        CheckBox27.Size = New System.Drawing.Size(64, 16)
        CheckBox27.TabIndex = 42
        CheckBox27.Text = "魚餌 - 3"
        CheckBox27.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        TabPage10.Controls.Add(CheckBox28)
        TabPage10.Controls.Add(NumericUpDown27)
        TabPage10.Location = New System.Drawing.Point(4, 22)
        TabPage10.Name = "TabPage10"
        TabPage10.Padding = New System.Windows.Forms.Padding(3)
        TabPage10.Size = New System.Drawing.Size(555, 189)
        TabPage10.TabIndex = 5
        TabPage10.Text = "特殊附魔"
        TabPage10.UseVisualStyleBackColor = True
        '
        'CheckBox28
        '
        CheckBox28.AutoSize = True
        CheckBox28.Checked = True
        CheckBox28.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox28.Location = New System.Drawing.Point(15, 15)
        CheckBox28.Name = "CheckBox28"
        CheckBox28.Size = New System.Drawing.Size(88, 16)
        CheckBox28.TabIndex = 42
        CheckBox28.Text = "經驗修補 - 1"
        CheckBox28.UseVisualStyleBackColor = True
        '
        'NumericUpDown27
        '
        NumericUpDown27.Location = New System.Drawing.Point(109, 14)
        NumericUpDown27.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        NumericUpDown27.Name = "NumericUpDown27"
        NumericUpDown27.Size = New System.Drawing.Size(49, 22)
        NumericUpDown27.TabIndex = 43
        NumericUpDown27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Form_CustomItem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(688, 547)
        Me.Controls.Add(Me.Group_Output)
        Me.Controls.Add(Me.Group_ItemID)
        Me.Controls.Add(Me.Group_Sections)
        Me.Controls.Add(StatusStrip1)
        Me.Controls.Add(MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form_CustomItem"
        Me.Text = "RWMCCG - 自定義道具指令"
        StatusStrip1.ResumeLayout(False)
        StatusStrip1.PerformLayout()
        MenuStrip1.ResumeLayout(False)
        MenuStrip1.PerformLayout()
        Group_ItemID.ResumeLayout(False)
        Group_ItemID.PerformLayout()
        Group_Sections.ResumeLayout(False)
        TabControl_Sections.ResumeLayout(False)
        TabPageMain1.ResumeLayout(False)
        Group_HideFlags.ResumeLayout(False)
        Group_HideFlags.PerformLayout()
        Group_CustomName.ResumeLayout(False)
        Group_CustomName.PerformLayout()
        Group_Amount.ResumeLayout(False)
        Group_Amount.PerformLayout()
        CType(Me.NumericUpDown_amount, System.ComponentModel.ISupportInitialize).EndInit()
        Group_OutputOption.ResumeLayout(False)
        Group_OutputOption.PerformLayout()
        TabPageMain6.ResumeLayout(False)
        GroupBox_Attributes03.ResumeLayout(False)
        GroupBox_Attributes03.PerformLayout()
        CType(Me.NumericUpDown_Attributes, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox_Attributes02.ResumeLayout(False)
        GroupBox_Attributes01.ResumeLayout(False)
        GroupBox_Attributes01.PerformLayout()
        TabPageMain2.ResumeLayout(False)
        TabPageMain2.PerformLayout()
        Group_Enchant.ResumeLayout(False)
        TabControl_Ench.ResumeLayout(False)
        TabPageEnch1.ResumeLayout(False)
        TabPageEnch1.PerformLayout()
        CType(Me.NumericUpDown_Ench0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Ench1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Ench2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Ench3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Ench4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Ench5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Ench9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Ench6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Ench8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Ench7, System.ComponentModel.ISupportInitialize).EndInit()
        TabPageEnch2.ResumeLayout(False)
        TabPageEnch2.PerformLayout()
        CType(Me.NumericUpDown_Ench21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Ench16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Ench20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Ench17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Ench19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Ench18, System.ComponentModel.ISupportInitialize).EndInit()
        TabPageEnch3.ResumeLayout(False)
        TabPageEnch3.PerformLayout()
        CType(Me.NumericUpDown_Ench32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Ench33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Ench35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Ench34, System.ComponentModel.ISupportInitialize).EndInit()
        TabPageEnch4.ResumeLayout(False)
        TabPageEnch4.PerformLayout()
        CType(Me.NumericUpDown_Ench49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Ench48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Ench51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Ench50, System.ComponentModel.ISupportInitialize).EndInit()
        TabPageEnch5.ResumeLayout(False)
        TabPageEnch5.PerformLayout()
        CType(Me.NumericUpDown_Ench62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Ench61, System.ComponentModel.ISupportInitialize).EndInit()
        TabPageEnch6.ResumeLayout(False)
        TabPageEnch6.PerformLayout()
        CType(Me.NumericUpDown_Ench70, System.ComponentModel.ISupportInitialize).EndInit()
        TabPageMain3.ResumeLayout(False)
        TabPageMain3.PerformLayout()
        Group_EnchantBook.ResumeLayout(False)
        TabControl_EnchBook.ResumeLayout(False)
        TabPageEnchBook1.ResumeLayout(False)
        TabPageEnchBook1.PerformLayout()
        CType(Me.NumericUpDown_EB0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EB3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EB4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EB5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EB9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EB6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EB8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EB7, System.ComponentModel.ISupportInitialize).EndInit()
        TabPageEnchBook2.ResumeLayout(False)
        TabPageEnchBook2.PerformLayout()
        CType(Me.NumericUpDown_EB21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EB16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EB20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EB17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EB19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EB18, System.ComponentModel.ISupportInitialize).EndInit()
        TabPageEnchBook3.ResumeLayout(False)
        TabPageEnchBook3.PerformLayout()
        CType(Me.NumericUpDown_EB32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EB33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EB35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EB34, System.ComponentModel.ISupportInitialize).EndInit()
        TabPageEnchBook4.ResumeLayout(False)
        TabPageEnchBook4.PerformLayout()
        CType(Me.NumericUpDown_EB49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EB48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EB51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EB50, System.ComponentModel.ISupportInitialize).EndInit()
        TabPageEnchBook5.ResumeLayout(False)
        TabPageEnchBook5.PerformLayout()
        CType(Me.NumericUpDown_EB62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_EB61, System.ComponentModel.ISupportInitialize).EndInit()
        TabPageEnchBook6.ResumeLayout(False)
        TabPageEnchBook6.PerformLayout()
        CType(Me.NumericUpDown_EB70, System.ComponentModel.ISupportInitialize).EndInit()
        TabPageMain4.ResumeLayout(False)
        Group_RepairCost.ResumeLayout(False)
        Group_RepairCost.PerformLayout()
        CType(Me.UpDown_RepairCost, System.ComponentModel.ISupportInitialize).EndInit()
        Group_Unbreakable.ResumeLayout(False)
        Group_Unbreakable.PerformLayout()
        Group_LeatherArmorColor.ResumeLayout(False)
        Group_LeatherArmorColor.PerformLayout()
        CType(Me.NumericUpDown_LeatherArmorColor_B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_LeatherArmorColor_G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_LeatherArmorColor_R, System.ComponentModel.ISupportInitialize).EndInit()
        TabPageMain5.ResumeLayout(False)
        TableLayoutPanel_Destroy_PlaceOn_ID.ResumeLayout(False)
        Group_CanDestroy.ResumeLayout(False)
        Group_CanPlaceOn.ResumeLayout(False)
        Panel_Destroy_PlaceOn.ResumeLayout(False)
        Panel_Destroy_PlaceOn.PerformLayout()
        Group_Output.ResumeLayout(False)
        Group_Output.PerformLayout()
        TabControl1.ResumeLayout(False)
        TabPage5.ResumeLayout(False)
        TabPage5.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
        TabPage6.ResumeLayout(False)
        TabPage6.PerformLayout()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).EndInit()
        TabPage7.ResumeLayout(False)
        TabPage7.PerformLayout()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).EndInit()
        TabPage8.ResumeLayout(False)
        TabPage8.PerformLayout()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).EndInit()
        TabPage9.ResumeLayout(False)
        TabPage9.PerformLayout()
        CType(Me.NumericUpDown25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).EndInit()
        TabPage10.ResumeLayout(False)
        TabPage10.PerformLayout()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
