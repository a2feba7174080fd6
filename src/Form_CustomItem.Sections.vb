' Event handlers for the custom-item form. They keep on-screen previews and hint text in step with
' the inputs, edit the block lists and enchantment levels, and hand current values to helper
' dialogs, reading results back after ShowDialog returns. Attribute modifiers live in two
' index-aligned list boxes: ListBox_Attributes holds readable text and ListBox_Attributes_tags
' holds the matching NBT compound, so every add, delete and clear touches both in the same order.
' Changes to the attribute name, slot, operation or amount each run reloadIncrement then
' resultPreview, so step size and rounding are settled before the preview is drawn. Hover handlers
' write a hint to BottomMessage and restore Mainmessage on leave.
Partial Public Class Form_CustomItem
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Restores the form's standing status text once the pointer leaves the generate button; the
	''' same restore pattern closes every hover hint below.
	''' </summary>
	Private Sub Button_Generate_MouseLeave(sender As Object, e As EventArgs) Handles Button_Generate.MouseLeave
		BottomMessage.Text = Mainmessage
	End Sub
	
	Private Sub Button_CustomInfo_BiggerEditer_Click(sender As Object, e As EventArgs) Handles Button_CustomInfo_BiggerEditer.Click
		' Seeding ItemInfo_result with the current text means that if the dialog closes without
		' writing a new value, the read after ShowDialog writes the same text back and nothing
		' changes; the result is read whatever button closed the dialog.
		Dialog_ItemInfo_BiggerEditer.ItemInfo_result = TextBox_CustomInfo.Text
		Dialog_ItemInfo_BiggerEditer.TextBox_iteminfo.Text = TextBox_CustomInfo.Text
		Dialog_ItemInfo_BiggerEditer.ShowDialog()
		TextBox_CustomInfo.Text = Dialog_ItemInfo_BiggerEditer.ItemInfo_result
	End Sub
	
	Private Sub Button_LeatherArmorColor_Click(sender As Object, e As EventArgs) Handles Button_LeatherArmorColor.Click
		' Each assignment that changes a channel raises ValueChanged on its NumericUpDown, and all
		' three share the preview handler below, so the swatch repaints as each channel is copied.
		If (ColorDialog_LeatherArmor.ShowDialog() = Windows.Forms.DialogResult.OK) Then
			NumericUpDown_LeatherArmorColor_R.Value = ColorDialog_LeatherArmor.Color.R
			NumericUpDown_LeatherArmorColor_G.Value = ColorDialog_LeatherArmor.Color.G
			NumericUpDown_LeatherArmorColor_B.Value = ColorDialog_LeatherArmor.Color.B
		End If
	End Sub
	
	Private Sub NumericUpDown_LeatherArmorColor_R_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_LeatherArmorColor_R.ValueChanged, NumericUpDown_LeatherArmorColor_G.ValueChanged, NumericUpDown_LeatherArmorColor_B.ValueChanged
		LeatherArmorColorReview.BackColor = Color.FromArgb(Convert.ToInt32(NumericUpDown_LeatherArmorColor_R.Value), Convert.ToInt32(NumericUpDown_LeatherArmorColor_G.Value), Convert.ToInt32(NumericUpDown_LeatherArmorColor_B.Value))
		' Picks a readable text colour on the swatch from the brightness sum: 200+200+10 = 410
		' exceeds 400 and gives black text, while mid grey 128+128+128 = 384 keeps white.
		If (NumericUpDown_LeatherArmorColor_R.Value + NumericUpDown_LeatherArmorColor_G.Value + NumericUpDown_LeatherArmorColor_B.Value > 400) Then
			LeatherArmorColorReview.ForeColor = Color.Black
		Else
			LeatherArmorColorReview.ForeColor = Color.White
		End If
	End Sub
	
	Private Sub Button_ClearEB_Click(sender As Object, e As EventArgs) Handles Button_ClearEB.Click
		' xxx holds the MsgBox answer; only Yes proceeds to the reset, and any other answer leaves
		' the levels untouched.
		xxx = MsgBox("確定要將所有附魔書等級歸零？", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "系統訊息")
		If xxx = vbYes Then
			ClearEnchantBook()
		End If
	End Sub
	
	''' <summary>
	''' Resets every enchantment-book level control to 0 and ticks its paired check box, so each
	''' NumericUpDown_EBn and CheckBox_EBn pair ends in the same state; a new pair added to the form
	''' must also be listed here for the reset to cover it.
	''' </summary>
	Private Sub ClearEnchantBook()
		NumericUpDown_EB0.Value = 0
		NumericUpDown_EB1.Value = 0
		NumericUpDown_EB2.Value = 0
		NumericUpDown_EB3.Value = 0
		NumericUpDown_EB4.Value = 0
		NumericUpDown_EB5.Value = 0
		NumericUpDown_EB6.Value = 0
		NumericUpDown_EB7.Value = 0
		NumericUpDown_EB8.Value = 0
		NumericUpDown_EB9.Value = 0
		CheckBox_EB0.Checked = True
		CheckBox_EB1.Checked = True
		CheckBox_EB2.Checked = True
		CheckBox_EB3.Checked = True
		CheckBox_EB4.Checked = True
		CheckBox_EB5.Checked = True
		CheckBox_EB6.Checked = True
		CheckBox_EB7.Checked = True
		CheckBox_EB8.Checked = True
		CheckBox_EB9.Checked = True
		NumericUpDown_EB16.Value = 0
		NumericUpDown_EB17.Value = 0
		NumericUpDown_EB18.Value = 0
		NumericUpDown_EB19.Value = 0
		NumericUpDown_EB20.Value = 0
		NumericUpDown_EB21.Value = 0
		CheckBox_EB16.Checked = True
		CheckBox_EB17.Checked = True
		CheckBox_EB18.Checked = True
		CheckBox_EB19.Checked = True
		CheckBox_EB20.Checked = True
		CheckBox_EB21.Checked = True
		NumericUpDown_EB32.Value = 0
		NumericUpDown_EB33.Value = 0
		NumericUpDown_EB34.Value = 0
		NumericUpDown_EB35.Value = 0
		CheckBox_EB32.Checked = True
		CheckBox_EB33.Checked = True
		CheckBox_EB34.Checked = True
		CheckBox_EB35.Checked = True
		NumericUpDown_EB48.Value = 0
		NumericUpDown_EB49.Value = 0
		NumericUpDown_EB50.Value = 0
		NumericUpDown_EB51.Value = 0
		CheckBox_EB48.Checked = True
		CheckBox_EB49.Checked = True
		CheckBox_EB50.Checked = True
		CheckBox_EB51.Checked = True
		NumericUpDown_EB61.Value = 0
		NumericUpDown_EB62.Value = 0
		CheckBox_EB61.Checked = True
		CheckBox_EB62.Checked = True
		NumericUpDown_EB70.Value = 0
		CheckBox_EB70.Checked = True
	End Sub
	
	Private Sub CheckBox_EB_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_EB.CheckedChanged
		' Unticking CheckBox_EB disables the whole Group_EnchantBook, greying out all its level
		' and check controls at once without changing their values.
		If CheckBox_EB.Checked = True Then
			Group_EnchantBook.Enabled = True
		Else
			Group_EnchantBook.Enabled = False
		End If
	End Sub
	
	Private Sub Button_OutputGOTO_Click(sender As Object, e As EventArgs) Handles Button_OutputGOTO.Click
		' The main ID is the only field required before opening the trade dialog; an empty one
		' stops here with an error and no dialog.
		If TextBox_Item_MainID.Text = "" Then
			xxx = MsgBox("道具ID欄不能為空白。", MsgBoxStyle.Critical, "錯誤")
		Else
			' Get_NBTTag fills Output_NBTtags, which is then trimmed below before being handed
			' over.
			Get_NBTTag()
			' The trade takes the bare compound, so tag mode's ",tag:" prefix is dropped. An empty
			' compound adds nothing to the command, so it is dropped and no tag is passed on.
			If Radio_NBTTag.Checked Then Output_NBTtags = Mid(Output_NBTtags, Len(",tag:") + 1)
			If Output_NBTtags = "{}" Then Output_NBTtags = ""
			
			Dialog_ItemGOTO.ItemCount = NumericUpDown_amount.Value
			Dialog_ItemGOTO.ItemMainID = TextBox_Item_MainID.Text
			' A blank sub ID is passed as "0", so the dialog always receives a sub ID string.
			If TextBox_Item_SubID.Text = "" Then
				Dialog_ItemGOTO.ItemSubID = "0"
			Else
				Dialog_ItemGOTO.ItemSubID = TextBox_Item_SubID.Text
			End If
			Dialog_ItemGOTO.ItemNBTTag = Output_NBTtags
			
			Dialog_ItemGOTO.ShowDialog()
		End If
	End Sub
	
	''' <summary>
	''' Ticks all six HideFlags check boxes; Button_HideFlags_Clear below is its exact inverse.
	''' </summary>
	Private Sub Button_HideFlags_All_Click(sender As Object, e As EventArgs) Handles Button_HideFlags_All.Click
		CheckBox_HideFlags_1.Checked = True
		CheckBox_HideFlags_2.Checked = True
		CheckBox_HideFlags_4.Checked = True
		CheckBox_HideFlags_8.Checked = True
		CheckBox_HideFlags_16.Checked = True
		CheckBox_HideFlags_32.Checked = True
	End Sub
	
	Private Sub Button_HideFlags_Clear_Click(sender As Object, e As EventArgs) Handles Button_HideFlags_Clear.Click
		CheckBox_HideFlags_1.Checked = False
		CheckBox_HideFlags_2.Checked = False
		CheckBox_HideFlags_4.Checked = False
		CheckBox_HideFlags_8.Checked = False
		CheckBox_HideFlags_16.Checked = False
		CheckBox_HideFlags_32.Checked = False
	End Sub
	
	Private Sub Button_Destroy_Clear_Click(sender As Object, e As EventArgs) Handles Button_Destroy_Clear.Click
		' Both list-clear handlers confirm with a Yes/No box; only Yes empties the list, and any
		' other answer leaves it as is.
		xxx = MsgBox("確定要清除可破壞方塊的清單？", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "系統訊息")
		If xxx = vbYes Then
			ListBox_CanDestroy.Items.Clear()
		End If
	End Sub
	
	Private Sub Button_PlaceOn_Clear_Click(sender As Object, e As EventArgs) Handles Button_PlaceOn_Clear.Click
		xxx = MsgBox("確定要清除可放置方塊的清單？", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "系統訊息")
		If xxx = vbYes Then
			ListBox_CanPlaceOn.Items.Clear()
		End If
	End Sub
	
	Private Sub Button_Destroy_Delete_Click(sender As Object, e As EventArgs) Handles Button_Destroy_Delete.Click
		' Items.Remove takes out the first entry equal to the selected text; entries are plain ID
		' strings, so an equal duplicate reads the same and the visible list looks right either
		' way.
		ListBox_CanDestroy.Items.Remove(ListBox_CanDestroy.SelectedItem)
	End Sub
	
	Private Sub Button_PlaceOn_Delete_Click(sender As Object, e As EventArgs) Handles Button_PlaceOn_Delete.Click
		ListBox_CanPlaceOn.Items.Remove(ListBox_CanPlaceOn.SelectedItem)
	End Sub
	
	Private Sub Button_Destroy_Add_Click(sender As Object, e As EventArgs) Handles Button_Destroy_Add.Click
		' Both Add handlers read the same shared ID text box, so one typed or picked ID can go to
		' either list; repeats are not checked, and the same ID can be listed twice.
		If TextBox_Destroy_PlaceOn_ID.Text <> "" Then
			ListBox_CanDestroy.Items.Add(TextBox_Destroy_PlaceOn_ID.Text)
		Else
			xxx = MsgBox("方塊ID欄不能為空白。", MsgBoxStyle.Critical, "錯誤")
			TextBox_Destroy_PlaceOn_ID.Focus
		End If
	End Sub
	
	Private Sub Button_PlaceOn_Add_Click(sender As Object, e As EventArgs) Handles Button_PlaceOn_Add.Click
		If TextBox_Destroy_PlaceOn_ID.Text <> "" Then
			ListBox_CanPlaceOn.Items.Add(TextBox_Destroy_PlaceOn_ID.Text)
		Else
			xxx = MsgBox("方塊ID欄不能為空白。", MsgBoxStyle.Critical, "錯誤")
			TextBox_Destroy_PlaceOn_ID.Focus
		End If
	End Sub
	
	Private Sub Button_Destroy_PlaceOn_ID_Click(sender As Object, e As EventArgs) Handles Button_Destroy_PlaceOn_ID.Click
		Dialog_ItemSelect.ShowDialog()
		' The picked ID is copied only when the picker returns a non-empty main ID, so closing the
		' picker without a choice keeps whatever was already typed.
		If Dialog_ItemSelect.ItemSelect_Result_MainID <> "" Then TextBox_Destroy_PlaceOn_ID.Text = Dialog_ItemSelect.ItemSelect_Result_MainID
	End Sub
	
	Private Sub ListBox_CanDestroy_MouseEnter(sender As Object, e As EventArgs) Handles ListBox_CanDestroy.MouseEnter
		' Hover hints: entering a control writes its help sentence into BottomMessage, and leaving
		' restores Mainmessage.
		BottomMessage.Text = "決定製作出來的道具可以用來破壞哪些方塊。"
	End Sub
	
	Private Sub ListBox_CanDestroy_MouseLeave(sender As Object, e As EventArgs) Handles ListBox_CanDestroy.MouseLeave
		BottomMessage.Text = Mainmessage
	End Sub
	
	Private Sub ListBox_CanPlaceOn_MouseEnter(sender As Object, e As EventArgs) Handles ListBox_CanPlaceOn.MouseEnter
		BottomMessage.Text = "決定製作出來的道具可以放置在哪些方塊上。"
	End Sub
	
	Private Sub ListBox_CanPlaceOn_MouseLeave(sender As Object, e As EventArgs) Handles ListBox_CanPlaceOn.MouseLeave
		BottomMessage.Text = Mainmessage
	End Sub
	
	Private Sub CheckBox_RepairCost_MouseEnter(sender As Object, e As EventArgs) Handles CheckBox_RepairCost.MouseEnter
		BottomMessage.Text = "決定此物品在鐵砧上與其他物品結合或命名時是否需要額外的等級。"
	End Sub
	
	Private Sub CheckBox_RepairCost_MouseLeave(sender As Object, e As EventArgs) Handles CheckBox_RepairCost.MouseLeave
		BottomMessage.Text = Mainmessage
	End Sub
	
	Private Sub Button_RepairCost_Set_0_Click(sender As Object, e As EventArgs) Handles Button_RepairCost_Set_0.Click
		UpDown_RepairCost.Value = 0
	End Sub
	
	Private Sub Button_RepairCost_Set_40_Click(sender As Object, e As EventArgs) Handles Button_RepairCost_Set_40.Click
		UpDown_RepairCost.Value = 40
	End Sub
	
	Private Sub Button_RepairCost_Set_2147483647_Click(sender As Object, e As EventArgs) Handles Button_RepairCost_Set_2147483647.Click
		' Preset buttons write straight into UpDown_RepairCost; 2147483647 is the largest 32-bit
		' signed integer.
		UpDown_RepairCost.Value = 2147483647
	End Sub
	
	Private Sub Button_RepairCost_Set_0_MouseEnter(sender As Object, e As EventArgs) Handles Button_RepairCost_Set_0.MouseEnter
		BottomMessage.Text = "將額外需要的附魔等級歸零。"
	End Sub
	
	Private Sub Button_RepairCost_Set_0_MouseLeave(sender As Object, e As EventArgs) Handles Button_RepairCost_Set_0.MouseLeave
		BottomMessage.Text = Mainmessage
	End Sub
	
	Private Sub Button_RepairCost_Set_40_MouseEnter(sender As Object, e As EventArgs) Handles Button_RepairCost_Set_40.MouseEnter
		BottomMessage.Text = "將額外需要的附魔等級設定為 40 (生存模式下使用鐵砧的消耗等級上限)。"
	End Sub
	
	Private Sub Button_RepairCost_Set_40_MouseLeave(sender As Object, e As EventArgs) Handles Button_RepairCost_Set_40.MouseLeave
		BottomMessage.Text = Mainmessage
	End Sub
	
	Private Sub Button_RepairCost_Set_2147483647_MouseEnter(sender As Object, e As EventArgs) Handles Button_RepairCost_Set_2147483647.MouseEnter
		BottomMessage.Text = "將額外需要的附魔等級設定為 2147483647 (創造模式下使用鐵砧的消耗等級上限)。"
	End Sub
	
	Private Sub Button_RepairCost_Set_2147483647_MouseLeave(sender As Object, e As EventArgs) Handles Button_RepairCost_Set_2147483647.MouseLeave
		BottomMessage.Text = Mainmessage
	End Sub
	
	Private Sub Button_DeleteOneAttribute_Click(sender As Object, e As EventArgs) Handles Button_DeleteOneAttribute.Click
		DeleteOneAttribute()
	End Sub
	
	Private Sub ListBox_Attributes_KeyDown(sender As Object, e As KeyEventArgs) Handles ListBox_Attributes.KeyDown
		' The Delete key gives the same single-item removal as the button.
		If e.KeyCode = Keys.Delete Then DeleteOneAttribute()
	End Sub
	
	Private Sub DeleteOneAttribute()
		' Display and tag entries share an index, so the tag list's selection is first moved to
		' the display list's selected index and the tag is removed before the display item;
		' removing the display item first would change its SelectedIndex and break the pairing.
		' Removal is by value, and each tag string carries two getUUID numbers, which makes equal
		' tag strings unlikely.
		ListBox_Attributes_tags.SelectedIndex = ListBox_Attributes.SelectedIndex
		ListBox_Attributes_tags.Items.Remove(ListBox_Attributes_tags.SelectedItem)
		ListBox_Attributes.Items.Remove(ListBox_Attributes.SelectedItem)
	End Sub
	
	Private Sub Button_DeleteAllAttributes_Click(sender As Object, e As EventArgs) Handles Button_DeleteAllAttributes.Click
		xxx = MsgBox("確定清空能力值列表？", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "系統訊息")
		If xxx = vbYes Then
			' Both lists are cleared together so their indexes stay aligned for
			' DeleteOneAttribute.
			ListBox_Attributes.Items.Clear()
			ListBox_Attributes_tags.Items.Clear()
		End If
	End Sub
	
	'region 隨機UUID產生
	Public Function getUUID() As String
		' Builds a decimal number group by group: a random 0 to 20, then hour, minute and second
		' as two digits each, then two random digits. With random 7, time 13:05:09 and digits 4
		' and 2, the steps give 7, 713, 71305, 7130509, 71305094 and 713050942; the largest
		' possible result is 2023595999. Two calls in the same second, as in Button_AddAttribute,
		' share the time digits and differ only in the random parts.
		CustomUUID = 0
		' Rnd returns a value below 1, so this adds a whole number from 0 to 20.
		CustomUUID = CustomUUID + Int(Rnd() * 21)
		CustomUUID = CustomUUID * 100
		CustomUUID = CustomUUID + TimeOfDay.Hour()
		CustomUUID = CustomUUID * 100
		CustomUUID = CustomUUID + TimeOfDay.Minute()
		CustomUUID = CustomUUID * 100
		CustomUUID = CustomUUID + TimeOfDay.Second()
		CustomUUID = CustomUUID * 10
		CustomUUID = CustomUUID + Int(Rnd() * 10)
		CustomUUID = CustomUUID * 10
		CustomUUID = CustomUUID + Int(Rnd() * 10)
		Return CustomUUID.ToString
	End Function
	
	Private Sub Form_CustomItem_Load(sender As Object, e As EventArgs) Handles MyBase.Load
		' Setting each SelectedIndex raises its SelectedIndexChanged handler when the index
		' changes, which fills the help label, sets the minimum and draws the first preview; the
		' amount starts at 1 so that the preview is not the zero-amount notice.
		ComboBox_Attributes_AttributeName.SelectedIndex = 0
		ComboBox_Attributes_Operation.SelectedIndex = 0
		ComboBox_Attributes_Slot.SelectedIndex = 0
		NumericUpDown_Attributes.Value = 1
	End Sub
	
	Private Sub ComboBox_Attributes_Slot_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_Attributes_Slot.SelectedIndexChanged
		reloadIncrement()
		resultPreview()
	End Sub
	
	Private Sub ComboBox_Attributes_AttributeName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_Attributes_AttributeName.SelectedIndexChanged
		' Each attribute sets its own help text and lowest allowed amount; indexes 1 and 2 cannot
		' go below 0, and raising Minimum above the current amount lifts the amount to the new
		' minimum. The index order must match the Select blocks in resultPreview and
		' Button_AddAttribute.
		Select Case ComboBox_Attributes_AttributeName.SelectedIndex
			Case 0
				Label_AttributesHelp.Text = "改變使用者的生命值上限 ( 如果低於0，會減少上限 )" & vbCrLf & "每增幅1點，增加半格心的最大生命值"
				NumericUpDown_Attributes.Minimum = -32767
			Case 1
				Label_AttributesHelp.Text = "決定使用者的視野範圍 ( 對玩家無效 )" & vbCrLf & "每增幅1點，增加視野範圍1格"
				NumericUpDown_Attributes.Minimum = 0
			Case 2
				Label_AttributesHelp.Text = "提升使用者的抗擊退機率 ( 包含近戰、爆炸與彈射物的擊退 )" & vbCrLf & "每增加0.1，增加抗擊退機率10%；高於1.0時代表100%"
				NumericUpDown_Attributes.Minimum = 0
			Case 3
				Label_AttributesHelp.Text = "改變使用者的移動速度 ( 如果低於0，會減速 )" & vbCrLf & "速度的增幅比率不明，已知1.0以上已經非常快"
				NumericUpDown_Attributes.Minimum = -32767
			Case 4
				Label_AttributesHelp.Text = "改變使用者的近戰攻擊力 ( 如果低於0，會減少攻擊力 )" & vbCrLf & "每增幅1點，增加半格心血量的攻擊力"
				NumericUpDown_Attributes.Minimum = -32767
			Case 5
				Label_AttributesHelp.Text = "改變道具的盔甲值 ( 如果低於0，會減少盔甲值 )" & vbCrLf & "每增幅1點，增加半格的盔甲值"
				NumericUpDown_Attributes.Minimum = -32767
			Case 6
				Label_AttributesHelp.Text = "改變道具的盔甲韌性 ( 如果低於0，會減少盔甲韌性 )" & vbCrLf & "每增幅1點，增加1點的盔甲韌性"
				NumericUpDown_Attributes.Minimum = -32767
		End Select
		reloadIncrement()
		resultPreview()
	End Sub
	
	Private Sub NumericUpDown_Attributes_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_Attributes.ValueChanged
		reloadIncrement()
		resultPreview()
	End Sub
	
	Private Sub ComboBox_Attributes_Operation_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_Attributes_Operation.SelectedIndexChanged
		reloadIncrement()
		resultPreview()
	End Sub
	
	Private Sub reloadIncrement()
		' Indexes 2 and 3 take fractional amounts in steps of 0.01. Every other attribute is
		' whole-numbered and the amount is rounded down with Int, so 2.75 becomes 2 and -2.75
		' becomes -3; when that assignment changes the value it raises ValueChanged, which runs
		' this method and resultPreview again with an already whole value.
		If ComboBox_Attributes_AttributeName.SelectedIndex = 2 Then
			NumericUpDown_Attributes.DecimalPlaces = 2
			NumericUpDown_Attributes.Increment = 0.01D
		ElseIf ComboBox_Attributes_AttributeName.SelectedIndex = 3 Then
			NumericUpDown_Attributes.DecimalPlaces = 2
			NumericUpDown_Attributes.Increment = 0.01D
		Else
			NumericUpDown_Attributes.DecimalPlaces = 0
			NumericUpDown_Attributes.Increment = 1
			NumericUpDown_Attributes.Value = Int(NumericUpDown_Attributes.Value)
		End If
	End Sub
	
	Private Sub resultPreview()
		' The preview is rebuilt from empty each time, from the current slot, sign, amount,
		' operation and attribute.
		Label_Attributes_Result.Text = ""
		If NumericUpDown_Attributes.Value = 0 Then
			Label_Attributes_Result.ForeColor = Color.White
			Label_Attributes_Result.Text = "( 幅度為0，因此沒有效果 )"
		Else
			' The slot box's index 0 means no slot, so index minus one maps 1 to 6 onto the six
			' slot phrases; index 0 gives -1, matches no case, and also skips the line break
			' below.
			Select Case ComboBox_Attributes_Slot.SelectedIndex - 1
				Case 0
					Label_Attributes_Result.Text = Label_Attributes_Result.Text & "在慣用手時: "
				Case 1
					Label_Attributes_Result.Text = Label_Attributes_Result.Text & "在非慣用手時: "
				Case 2
					Label_Attributes_Result.Text = Label_Attributes_Result.Text & "裝備於頭部時: "
				Case 3
					Label_Attributes_Result.Text = Label_Attributes_Result.Text & "裝備在身上時: "
				Case 4
					Label_Attributes_Result.Text = Label_Attributes_Result.Text & "裝備在腿上時: "
				Case 5
					Label_Attributes_Result.Text = Label_Attributes_Result.Text & "裝備在腳上時: "
			End Select
			' The line break plus an ideographic space (U+3000) indents the amount under the slot
			' phrase.
			If ComboBox_Attributes_Slot.SelectedIndex > 0 Then Label_Attributes_Result.Text = Label_Attributes_Result.Text & vbCrLf & ChrW(&H3000)
			' The sign decides the colour: positive amounts get a plus and sky blue, negative ones
			' keep their own minus and turn coral; zero was handled above in white.
			If NumericUpDown_Attributes.Value > 0 Then
				Label_Attributes_Result.Text = Label_Attributes_Result.Text & "+"
				Label_Attributes_Result.ForeColor = Color.LightSkyBlue
			Else
				Label_Attributes_Result.ForeColor = Color.LightCoral
			End If
			Label_Attributes_Result.Text = Label_Attributes_Result.Text & NumericUpDown_Attributes.Value.ToString
			' Operation index 1 shows the typed amount with a percent sign, e.g. 25%, while
			' Button_AddAttribute writes that same choice into the tag as 0.25.
			If ComboBox_Attributes_Operation.SelectedIndex = 1 Then Label_Attributes_Result.Text = Label_Attributes_Result.Text & "%"
			Label_Attributes_Result.Text = Label_Attributes_Result.Text & " "
			Select Case ComboBox_Attributes_AttributeName.SelectedIndex
				Case 0
					Label_Attributes_Result.Text = Label_Attributes_Result.Text & "最高生命值"
				Case 1
					Label_Attributes_Result.Text = Label_Attributes_Result.Text & "生物追蹤範圍"
				Case 2
					Label_Attributes_Result.Text = Label_Attributes_Result.Text & "擊退抗性"
				Case 3
					Label_Attributes_Result.Text = Label_Attributes_Result.Text & "加速"
				Case 4
					Label_Attributes_Result.Text = Label_Attributes_Result.Text & "攻擊傷害"
				Case 5
					Label_Attributes_Result.Text = Label_Attributes_Result.Text & "盔甲"
				Case 6
					Label_Attributes_Result.Text = Label_Attributes_Result.Text & "盔甲強度"
			End Select
			Label_Attributes_Result.Text = Label_Attributes_Result.Text & " "
		End If
	End Sub
	
	Private Sub Button_AddAttribute_Click(sender As Object, e As EventArgs) Handles Button_AddAttribute.Click
		' A zero amount is refused before anything is added, so neither list gains an entry.
		If NumericUpDown_Attributes.Value = 0 Then
			xxx = MsgBox("效果增(減)量幅度無效。" & vbCrLf & "( 增量為0時在遊戲內沒有任何效果 )", MsgBoxStyle.Critical, "錯誤")
			NumericUpDown_Attributes.Focus
		Else
			attributeTemp = ""
			' The display text pads each slot name with ideographic spaces to four characters wide
			' so the slash column lines up: three-character names get one space, two-character
			' names two, and the four-character name none; an unspecified slot uses its own fixed
			' label.
			Select Case ComboBox_Attributes_Slot.SelectedIndex
				Case 0
					attributeTemp = attributeTemp & "(不指定) "
				Case 1
					attributeTemp = attributeTemp & "慣用手" & ChrW(&H3000)
				Case 2
					attributeTemp = attributeTemp & "非慣用手"
				Case 3
					attributeTemp = attributeTemp & "頭部" & ChrW(&H3000) & ChrW(&H3000)
				Case 4
					attributeTemp = attributeTemp & "身上" & ChrW(&H3000) & ChrW(&H3000)
				Case 5
					attributeTemp = attributeTemp & "腿上" & ChrW(&H3000) & ChrW(&H3000)
				Case 6
					attributeTemp = attributeTemp & "腳上" & ChrW(&H3000) & ChrW(&H3000)
			End Select
			attributeTemp = attributeTemp & "／"
			If NumericUpDown_Attributes.Value > 0 Then
				attributeTemp = attributeTemp & "+"
			End If
			attributeTemp = attributeTemp & NumericUpDown_Attributes.Value.ToString
			If ComboBox_Attributes_Operation.SelectedIndex = 1 Then attributeTemp = attributeTemp & "%"
			attributeTemp = attributeTemp & " "
			Select Case ComboBox_Attributes_AttributeName.SelectedIndex
				Case 0
					attributeTemp = attributeTemp & "最高生命值"
				Case 1
					attributeTemp = attributeTemp & "生物追蹤範圍"
				Case 2
					attributeTemp = attributeTemp & "擊退抗性"
				Case 3
					attributeTemp = attributeTemp & "加速"
				Case 4
					attributeTemp = attributeTemp & "攻擊傷害"
				Case 5
					attributeTemp = attributeTemp & "盔甲"
				Case 6
					attributeTemp = attributeTemp & "盔甲強度"
			End Select
			' The display text is added before the tag is built and the tag is added last, so both
			' lists grow by one together and keep the index pairing DeleteOneAttribute relies on.
			ListBox_Attributes.Items.Add(attributeTemp)
			' attributeTagCheck records whether a key has already been written, so later keys get
			' a leading comma; it starts at 0 because Slot may be absent.
			attributeTagCheck = 0
			
			attributeTemp = "{"
			' Slot is written only for a chosen slot. With slot index 1, attribute 4, operation 0
			' and amount 5, the finished compound is
			' {Slot:"mainhand",AttributeName:"generic.attackDamage",Name:"generic.attackDamage",Amount:5,Operation:0,UUIDLeast:...,UUIDMost:...}.
			If ComboBox_Attributes_Slot.SelectedIndex > 0 Then
				If attributeTagCheck = 1 Then attributeTemp = attributeTemp & ","
				attributeTemp = attributeTemp & "Slot:" & Chr(34)
				Select Case ComboBox_Attributes_Slot.SelectedIndex - 1
					Case 0
						attributeTemp = attributeTemp & "mainhand"
					Case 1
						attributeTemp = attributeTemp & "offhand"
					Case 2
						attributeTemp = attributeTemp & "head"
					Case 3
						attributeTemp = attributeTemp & "chest"
					Case 4
						attributeTemp = attributeTemp & "legs"
					Case 5
						attributeTemp = attributeTemp & "feet"
				End Select
				attributeTemp = attributeTemp & Chr(34)
				attributeTagCheck = 1
			End If
			
			If attributeTagCheck = 1 Then attributeTemp = attributeTemp & ","
			attributeTemp = attributeTemp & "AttributeName:" & Chr(34)
			Select Case ComboBox_Attributes_AttributeName.SelectedIndex
				Case 0
					attributeTemp = attributeTemp & "generic.maxHealth"
				Case 1
					attributeTemp = attributeTemp & "generic.followRange"
				Case 2
					attributeTemp = attributeTemp & "generic.knockbackResistance"
				Case 3
					attributeTemp = attributeTemp & "generic.movementSpeed"
				Case 4
					attributeTemp = attributeTemp & "generic.attackDamage"
				Case 5
					attributeTemp = attributeTemp & "generic.armor"
				Case 6
					attributeTemp = attributeTemp & "generic.armorToughness"
			End Select
			' The Name key repeats the same identifier as AttributeName.
			attributeTemp = attributeTemp & Chr(34) & ",Name:" & Chr(34)
			Select Case ComboBox_Attributes_AttributeName.SelectedIndex
				Case 0
					attributeTemp = attributeTemp & "generic.maxHealth"
				Case 1
					attributeTemp = attributeTemp & "generic.followRange"
				Case 2
					attributeTemp = attributeTemp & "generic.knockbackResistance"
				Case 3
					attributeTemp = attributeTemp & "generic.movementSpeed"
				Case 4
					attributeTemp = attributeTemp & "generic.attackDamage"
				Case 5
					attributeTemp = attributeTemp & "generic.armor"
				Case 6
					attributeTemp = attributeTemp & "generic.armorToughness"
			End Select
			attributeTemp = attributeTemp & Chr(34)
			' AttributeName is always written, so from here on every key is preceded by a comma.
			attributeTagCheck = 1
			
			If attributeTagCheck = 1 Then attributeTemp = attributeTemp & ","
			attributeTemp = attributeTemp & "Amount:"
			' Operation 0 writes the amount as typed; operation 1 converts it to Single and
			' divides by 100, so a typed 25 becomes Amount:0.25 with Operation:1.
			If ComboBox_Attributes_Operation.SelectedIndex = 0 Then
				attributeTemp = attributeTemp & NumericUpDown_Attributes.Value
				attributeTemp = attributeTemp & ",Operation:0"
			Else
				attributeTemp = attributeTemp & Convert.ToSingle(NumericUpDown_Attributes.Value) / 100
				attributeTemp = attributeTemp & ",Operation:1"
			End If
			
			If attributeTagCheck = 1 Then attributeTemp = attributeTemp & ","
			' UUIDLeast and UUIDMost come from two separate getUUID calls.
			attributeTemp = attributeTemp & "UUIDLeast:" & getUUID() & ",UUIDMost:" & getUUID()
			
			attributeTemp = attributeTemp & "}"
			ListBox_Attributes_tags.Items.Add(attributeTemp)
		End If
	End Sub
	
	Private Sub Button_Give_target_Click(sender As Object, e As EventArgs) Handles Button_Give_target.Click
		' TextBox_Give changes only when the target picker closes with OK; any other result keeps
		' the current target.
		Dialog_TargetSelect.ShowDialog()
		If Dialog_TargetSelect.DialogResult = Windows.Forms.DialogResult.OK Then
			TextBox_Give.Text = Dialog_TargetSelect.TargetSelect_Result
		End If
	End Sub
	
End Class
