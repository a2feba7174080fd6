Imports System.Text.RegularExpressions

Public Class CustomItemTests
    ''' <summary>The item window after its own 重置 (answered Yes), in /give mode.</summary>
    Private Shared Function Fresh() As Form_CustomItem
        Dim f = Program.Forms.Form_CustomItem
        f.Show()
        ' Reset asks for confirmation, and answering Yes clears the window; give mode, target @p
        ' and amount 1 are then set so each test starts from the same values.
        MsgBoxes(Sub() f.Button_Reset.PerformClick(), DialogResult.Yes)
        f.Radio_give.Checked = True
        f.TextBox_Give.Text = "@p"
        f.NumericUpDown_amount.Value = 1
        Return f
    End Function

    ''' <summary>
    ''' Picks the slot, attribute and operation by list index, then presses add. In these tests slot
    ''' 0 is unspecified, 1 is mainhand and 3 is head. Attribute 0 is max health, 4 is attack damage
    ''' and 5 is armor.
    ''' </summary>
    Private Shared Sub AddAttribute(f As Form_CustomItem, slot As Integer, name As Integer, operation As Integer, amount As Decimal)
        f.ComboBox_Attributes_Slot.SelectedIndex = slot
        f.ComboBox_Attributes_AttributeName.SelectedIndex = name
        f.ComboBox_Attributes_Operation.SelectedIndex = operation
        f.NumericUpDown_Attributes.Value = amount
        Press(f.Button_AddAttribute)
    End Sub

    <Fact>
    Public Sub Gives_an_item_with_every_kind_of_tag()
        Ui.Run(Sub()
                   Dim f = Fresh()
                   f.TextBox_Item_MainID.Text = "diamond_sword"
                   f.CheckBox_CustomName.Checked = True
                   f.TextBox_CustomName.Text = "Excalibur"
                   f.CheckBox_CustomInfo.Checked = True
                   ' Text split by vbLf becomes separate Lore entries, "a" and "b".
                   f.TextBox_CustomInfo.Text = "a" & vbLf & "b"
                   f.CheckBox_LeatherArmorColor.Checked = True
                   ' With blue at 0, the colour is 255 × 65536 + 128 × 256 = 16744448.
                   f.NumericUpDown_LeatherArmorColor_R.Value = 255
                   f.NumericUpDown_LeatherArmorColor_G.Value = 128
                   f.CheckBox_Enchant.Checked = True
                   ' The number in the box name becomes the id, so Ench16 at 5 writes
                   ' {id:16,lvl:5} and EB0 at 4 goes to StoredEnchantments.
                   f.NumericUpDown_Ench16.Value = 5
                   f.CheckBox_EB.Checked = True
                   f.NumericUpDown_EB0.Value = 4
                   f.CheckBox_HideFlags_1.Checked = True
                   ' HideFlags is the sum of the checked flags: 1 + 4 = 5.
                   f.CheckBox_HideFlags_4.Checked = True
                   f.CheckBox_Unbreakable.Checked = True
                   f.TextBox_Destroy_PlaceOn_ID.Text = "stone"
                   Press(f.Button_Destroy_Add)
                   f.TextBox_Destroy_PlaceOn_ID.Text = "grass"
                   Press(f.Button_PlaceOn_Add)
                   f.CheckBox_RepairCost.Checked = True
                   Press(f.Button_RepairCost_Set_40)
                   AddAttribute(f, 1, 4, 0, 8)
                   f.Button_Generate.PerformClick()
                   ' The UUID numbers change from run to run, so only they are matched as digits
                   ' and the rest is escaped and compared literally.
                   Assert.Matches("^" & Regex.Escape("/give @p diamond_sword 1 0 {display:{Name:""Excalibur"",Lore:[""a"",""b""],color:16744448},ench:[{id:16,lvl:5}],StoredEnchantments:[{id:0,lvl:4}],HideFlags:5,Unbreakable:1,CanDestroy:[""stone""],CanPlaceOn:[""grass""],RepairCost:40,AttributeModifiers:[{Slot:""mainhand"",AttributeName:""generic.attackDamage"",Name:""generic.attackDamage"",Amount:8,Operation:0,UUIDLeast:") & "\d+,UUIDMost:\d+\}\]\}$", f.TextBox_Output.Text)
                   f.Button_Copy.PerformClick()
                   Assert.Equal(f.TextBox_Output.Text, Clipboard.GetText())
               End Sub)
    End Sub

    <Fact>
    Public Sub Tag_mode_writes_the_item_compound()
        Ui.Run(Sub()
                   Dim f = Fresh()
                   f.Radio_NBTTag.Checked = True
                   f.TextBox_Item_MainID.Text = "apple"
                   f.NumericUpDown_amount.Value = 2
                   f.TextBox_Item_SubID.Text = "3"
                   f.Button_Generate.PerformClick()
                   Assert.Equal("{id:""apple"",Count:2,Damage:3}", f.TextBox_Output.Text)
                   f.CheckBox_Unbreakable.Checked = True
                   f.Button_Generate.PerformClick()
                   Assert.Equal("{id:""apple"",Count:2,Damage:3,tag:{Unbreakable:1}}", f.TextBox_Output.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub A_missing_target_or_ID_is_refused_and_reset_clears_the_window()
        Ui.Run(Sub()
                   Dim f = Fresh()
                   f.TextBox_Item_MainID.Text = "apple"
                   f.Button_Generate.PerformClick()
                   Dim good = f.TextBox_Output.Text
                   f.TextBox_Give.Text = ""
                   Assert.Equal({"給予的對象不能為空白。"}, MsgBoxes(Sub() f.Button_Generate.PerformClick()))
                   f.TextBox_Give.Text = "@p"
                   f.TextBox_Item_MainID.Text = ""
                   Assert.Equal({"道具ID欄不能為空白。"}, MsgBoxes(Sub() f.Button_Generate.PerformClick()))
                   f.Radio_NBTTag.Checked = True
                   ' Tag mode has no target, but it still refuses a blank ID.
                   Assert.Equal({"道具ID欄不能為空白。"}, MsgBoxes(Sub() f.Button_Generate.PerformClick()))
                   ' None of the refusals replaced the earlier good output.
                   Assert.Equal(good, f.TextBox_Output.Text)
                   f.TextBox_Item_MainID.Text = "apple"
                   f.CheckBox_Unbreakable.Checked = True
                   f.ListBox_CanDestroy.Items.Add("stone")
                   f.CheckBox_Enchant.Checked = True
                   f.CheckBox_EB.Checked = True
                   f.CheckBox_RepairCost.Checked = True
                   MsgBoxes(Sub() f.Button_Reset.PerformClick(), DialogResult.Yes)
                   Assert.Equal("", f.TextBox_Item_MainID.Text)
                   ' Reset puts "0" back in the sub-ID box and empties the lists.
                   Assert.Equal("0", f.TextBox_Item_SubID.Text)
                   Assert.Empty(f.ListBox_CanDestroy.Items)
                   f.Radio_give.Checked = True
                   f.TextBox_Item_MainID.Text = "leather_chestplate"
                   f.Button_Generate.PerformClick()
                   ' After reset no tag is on, so the command ends after the sub-ID and a space,
                   ' with no compound.
                   Assert.Equal("/give @p leather_chestplate 1 0 ", f.TextBox_Output.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Attribute_lists_stay_parallel()
        Ui.Run(Sub()
                   Dim f = Fresh()
                   AddAttribute(f, 0, 0, 0, 4)
                   AddAttribute(f, 3, 5, 1, 25)
                   ' ListBox_Attributes holds the readable entries, padded with ideographic spaces
                   ' after the head slot, while ListBox_Attributes_tags holds the tag for the same
                   ' index.
                   Assert.Equal({"(不指定) ／+4 最高生命值", "頭部" & ChrW(&H3000) & ChrW(&H3000) & "／+25% 盔甲"}, f.ListBox_Attributes.Items.Cast(Of String).ToArray())
                   ' Operation 1 writes the entered 25 as 0.25.
                   Assert.Contains("Amount:0.25,Operation:1", CStr(f.ListBox_Attributes_tags.Items(1)))
                   f.ListBox_Attributes.SelectedIndex = 0
                   ' Deleting index 0 removes the entry from both lists, so they keep the same
                   ' length.
                   Press(f.Button_DeleteOneAttribute)
                   Assert.Single(f.ListBox_Attributes.Items)
                   Assert.Single(f.ListBox_Attributes_tags.Items)
                   Assert.StartsWith("{Slot:""head"",AttributeName:""generic.armor""", CStr(f.ListBox_Attributes_tags.Items(0)))
                   ' An amount of 0 is refused and nothing is added.
                   Assert.Equal({"效果增(減)量幅度無效。" & vbCrLf & "( 增量為0時在遊戲內沒有任何效果 )"}, MsgBoxes(Sub() AddAttribute(f, 0, 0, 0, 0)))
                   Assert.Single(f.ListBox_Attributes.Items)
               End Sub)
    End Sub

    <Fact>
    Public Sub The_larger_lore_editor_hands_its_text_back_only_when_confirmed()
        Ui.Run(Sub()
                   Dim f = Fresh()
                   f.TextBox_CustomInfo.Text = "old"
                   Dim editor = Program.Forms.Dialog_ItemInfo_BiggerEditer
                   Modal(editor, Sub()
                                     ' The editor opens with the current lore text.
                                     Assert.Equal("old", editor.TextBox_iteminfo.Text)
                                     editor.TextBox_iteminfo.Text = "line 1" & vbCrLf & "line 2"
                                     editor.OK_Button.PerformClick()
                                 End Sub, Sub() Press(f.Button_CustomInfo_BiggerEditer))
                   Assert.Equal("line 1" & vbCrLf & "line 2", f.TextBox_CustomInfo.Text)
                   editor = Program.Forms.Dialog_ItemInfo_BiggerEditer
                   Modal(editor, Sub()
                                     editor.TextBox_iteminfo.Text = "discarded"
                                     ' Closing without OK leaves the lore as it was.
                                     editor.Close()
                                 End Sub, Sub() Press(f.Button_CustomInfo_BiggerEditer))
                   Assert.Equal("line 1" & vbCrLf & "line 2", f.TextBox_CustomInfo.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub A_tag_mode_item_goes_into_a_villager_trade_as_a_bare_compound()
        Ui.Run(Sub()
                   Dim f = Fresh()
                   Dim villager = Program.Forms.Form_Villager
                   villager.Show()
                   ' Opening the item window from the villager window switches it to tag mode.
                   Press(villager.Button_CallCustomItem)
                   Assert.True(f.Radio_NBTTag.Checked)
                   f.TextBox_Item_MainID.Text = "minecraft:diamond_sword"
                   f.NumericUpDown_amount.Value = 3
                   f.TextBox_Item_SubID.Text = "0"
                   f.CheckBox_CustomName.Checked = True
                   f.TextBox_CustomName.Text = "Excalibur"
                   Dim export = Program.Forms.Dialog_ItemGOTO
                   Modal(export, Sub() Raise(export, "Label_button_Out_Click"), Sub() Press(f.Button_OutputGOTO))
                   ' Only the tag compound is handed over, without id or Count.
                   Assert.Equal("{display:{Name:""Excalibur""}}", villager.TextBox_OutNBTTag.Text)
                   villager.TextBox_InAmain.Text = "minecraft:emerald"
                   villager.List_Trade.Items.Clear()
                   villager.List_AboutItem.Items.Clear()
                   Press(villager.Button_AddItem)
                   ' The trade line combines the ID and count typed in the item window with the
                   ' handed-over tag under sell.
                   Assert.Contains("sell:{id:""minecraft:diamond_sword"",Count:3,tag:{display:{Name:""Excalibur""}}}", CStr(villager.List_Trade.Items(0)))
                   ' With no tag at all, nothing is handed on.
                   f.CheckBox_CustomName.Checked = False
                   export = Program.Forms.Dialog_ItemGOTO
                   Modal(export, Sub() Raise(export, "Label_button_Out_Click"), Sub() Press(f.Button_OutputGOTO))
                   ' With no tag option set, the villager's tag field is emptied.
                   Assert.Equal("", villager.TextBox_OutNBTTag.Text)
                   f.Radio_give.Checked = True
               End Sub)
    End Sub
End Class
