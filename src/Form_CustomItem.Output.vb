' Handles the custom-item form's menu, reset, copy, preset and enchantment-panel events, and
' assembles the item command text. Button_Generate_Click builds either a /give command or a braced
' item object from the ID, amount and sub-ID fields, appends the tag text left by Get_NBTTag, and
' writes the result to TextBox_Output only if every check passed. Copy_Command then puts that
' output on the clipboard. Status text written to BottomMessage is put back to Mainmessage when
' the pointer leaves the copy or reset buttons.
Partial Public Class Form_CustomItem
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(sender As Object, e As System.EventArgs) Handles Button_GetID.Click
        ' The dialog is modal, so its result properties are read only after it closes; an empty
        ' result leaves the matching text box unchanged.
        Dialog_ItemSelect.ShowDialog()
        If Dialog_ItemSelect.ItemSelect_Result_MainID <> "" Then
            TextBox_Item_MainID.Text = Dialog_ItemSelect.ItemSelect_Result_MainID
        End If
        If Dialog_ItemSelect.ItemSelect_Result_SubID <> "" Then
            TextBox_Item_SubID.Text = Dialog_ItemSelect.ItemSelect_Result_SubID
        End If
    End Sub

    Private Sub 呼叫主選單ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 呼叫主選單ToolStripMenuItem.Click
        ' Focus after Show brings the main window forward even when it was already open behind
        ' this one.
        Form_Main.Show()
        Form_Main.Focus()
    End Sub

    Private Sub 關閉此視窗ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 關閉此視窗ToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub 結束整個程式ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 結束整個程式ToolStripMenuItem.Click
        xxx = MsgBox("確定要關閉整個程式？" & vbCrLf & "其他功能視窗將會被一起關閉！", vbYesNo + vbCritical + vbQuestion, "系統訊息")
        ' End stops the process at once, so no other open window gets its closing events.
        If xxx = vbYes Then
            End
        End If
    End Sub

    '---- Output ----

    Private Sub Copy_Command()
        ' An empty output is not copied, which also keeps an empty string away from
        ' Clipboard.SetText, which rejects it.
        If TextBox_Output.Text <> "" Then
            My.Computer.Clipboard.SetText(TextBox_Output.Text)
            BottomMessage.Text = "指令複製成功！"
        Else
            BottomMessage.Text = "輸出區沒有任何文字，因此不執行複製。"
        End If
    End Sub

    ''' <summary>
    ''' The button and the menu item both route through Copy_Command so they report status the same
    ''' way.
    ''' </summary>
    Private Sub Button_Copy_Click(sender As System.Object, e As System.EventArgs) Handles Button_Copy.Click
        Copy_Command()
    End Sub

    Private Sub 複製指令ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 複製指令ToolStripMenuItem.Click
        Copy_Command()
    End Sub

    Private Sub Button_Copy_MouseLeave(sender As System.Object, e As System.EventArgs) Handles Button_Copy.MouseLeave
        ' Restores the default status line, replacing the copy result message once the pointer
        ' moves away.
        BottomMessage.Text = Mainmessage
    End Sub

    Private Sub Button_Reset_Click(sender As System.Object, e As System.EventArgs) Handles Button_Reset.Click
        xxx = MsgBox("確定要將所有欄位清空恢復預設狀態？", vbYesNo + vbCritical + vbQuestion, "系統訊息")
        If xxx = vbYes Then
            ' The main ID is cleared but the sub ID is reset to "0", so a later build still has a
            ' number in the sub-ID position.
            TextBox_Item_MainID.Text = ""

            TextBox_Item_SubID.Text = "0"

            ' Enchantment values are cleared without the ClearEnch prompt, because the user
            ' already confirmed the reset.
            ClearEnchant()
            ClearEnchantBook()

            CheckBox_CustomName.Checked = False
            CheckBox_CustomInfo.Checked = False
            TextBox_CustomName.Text = ""
            TextBox_CustomInfo.Text = ""

            CheckBox_LeatherArmorColor.Checked = False
            NumericUpDown_LeatherArmorColor_R.Value = 0
            NumericUpDown_LeatherArmorColor_G.Value = 0
            NumericUpDown_LeatherArmorColor_B.Value = 0

            CheckBox_HideFlags_1.Checked = False
            CheckBox_HideFlags_2.Checked = False
            CheckBox_HideFlags_4.Checked = False
            CheckBox_HideFlags_8.Checked = False
            CheckBox_HideFlags_16.Checked = False
            CheckBox_HideFlags_32.Checked = False

            CheckBox_Unbreakable.Checked = False

            ListBox_CanDestroy.Items.Clear()
            ListBox_CanPlaceOn.Items.Clear()

            ' Unchecking this also disables Group_Enchant through CheckBox_Enchant_CheckedChanged.
            CheckBox_Enchant.Checked = False
            CheckBox_EB.Checked = False
            CheckBox_RepairCost.Checked = False

            UpDown_RepairCost.Value = 0

            ListBox_Attributes.Items.Clear()
            ListBox_Attributes_tags.Items.Clear()
            ' Setting SelectedIndex to 0 needs each combo box to hold at least one item, or it
            ' throws.
            ComboBox_Attributes_AttributeName.SelectedIndex = 0
            ComboBox_Attributes_Operation.SelectedIndex = 0
            ComboBox_Attributes_Slot.SelectedIndex = 0
            ' The attribute amount goes back to 1 rather than 0.
            NumericUpDown_Attributes.Value = 1
        End If
    End Sub

    Private Sub Button_Reset_MouseLeave(sender As System.Object, e As System.EventArgs) Handles Button_Reset.MouseLeave
        BottomMessage.Text = Mainmessage
    End Sub

    'amount

    Private Sub Button_amount1_Click(sender As System.Object, e As System.EventArgs) Handles Button_amount1.Click
        ' The preset values 1, 16 and 64 must lie within NumericUpDown_amount's Minimum and
        ' Maximum, or setting Value throws.
        NumericUpDown_amount.Value = 1
    End Sub

    Private Sub Button_amount16_Click(sender As System.Object, e As System.EventArgs) Handles Button_amount16.Click
        NumericUpDown_amount.Value = 16
    End Sub

    Private Sub Button_amount64_Click(sender As System.Object, e As System.EventArgs) Handles Button_amount64.Click
        NumericUpDown_amount.Value = 64
    End Sub

    Private Sub Button_RomanNum_Click(sender As System.Object, e As System.EventArgs) Handles Button_RomanNum.Click
        ' Shows a fixed lookup table for 1 to 10 only; it changes no field.
        xxx = MsgBox("1 → I" & vbCrLf & "2 → II" & vbCrLf & "3 → III" & vbCrLf & "4 → IV" & vbCrLf & "5 → V" & vbCrLf & "6 → VI" & vbCrLf & "7 → VII" & vbCrLf & "8 → VIII" & vbCrLf & "9 → IX" & vbCrLf & "10 → X", vbInformation, "羅馬數字對照表")
    End Sub

    ' Enchant

    Private Sub CheckBox_Enchant_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox_Enchant.CheckedChanged
        ' The enchantment group is enabled exactly when the checkbox is checked.
        If CheckBox_Enchant.Checked Then
            Group_Enchant.Enabled = True
        Else
            Group_Enchant.Enabled = False
        End If
    End Sub

    Private Sub Button_ClearEnch_Click(sender As System.Object, e As System.EventArgs) Handles Button_ClearEnch.Click
        xxx = MsgBox("確定要將所有附魔等級歸零？", vbYesNo + vbCritical + vbQuestion, "系統訊息")
        If xxx = vbYes Then
            ClearEnchant()
        End If
    End Sub

    ''' <summary>
    ''' Every level box is set to 0 while every paired checkbox is set to checked, not cleared, so a
    ''' cleared panel shows all rows checked at level 0.
    ''' </summary>
    Private Sub ClearEnchant()
        NumericUpDown_Ench0.Value = 0
        NumericUpDown_Ench1.Value = 0
        NumericUpDown_Ench2.Value = 0
        NumericUpDown_Ench3.Value = 0
        NumericUpDown_Ench4.Value = 0
        NumericUpDown_Ench5.Value = 0
        NumericUpDown_Ench6.Value = 0
        NumericUpDown_Ench7.Value = 0
        NumericUpDown_Ench8.Value = 0
        NumericUpDown_Ench9.Value = 0

        CheckBox_Ench0.Checked = True
        CheckBox_Ench1.Checked = True
        CheckBox_Ench2.Checked = True
        CheckBox_Ench3.Checked = True
        CheckBox_Ench4.Checked = True
        CheckBox_Ench5.Checked = True
        CheckBox_Ench6.Checked = True
        CheckBox_Ench7.Checked = True
        CheckBox_Ench8.Checked = True
        CheckBox_Ench9.Checked = True

        NumericUpDown_Ench16.Value = 0
        NumericUpDown_Ench17.Value = 0
        NumericUpDown_Ench18.Value = 0
        NumericUpDown_Ench19.Value = 0
        NumericUpDown_Ench20.Value = 0
        NumericUpDown_Ench21.Value = 0

        CheckBox_Ench16.Checked = True
        CheckBox_Ench17.Checked = True
        CheckBox_Ench18.Checked = True
        CheckBox_Ench19.Checked = True
        CheckBox_Ench20.Checked = True
        CheckBox_Ench21.Checked = True

        NumericUpDown_Ench32.Value = 0
        NumericUpDown_Ench33.Value = 0
        NumericUpDown_Ench34.Value = 0
        NumericUpDown_Ench35.Value = 0

        CheckBox_Ench32.Checked = True
        CheckBox_Ench33.Checked = True
        CheckBox_Ench34.Checked = True
        CheckBox_Ench35.Checked = True

        NumericUpDown_Ench48.Value = 0
        NumericUpDown_Ench49.Value = 0
        NumericUpDown_Ench50.Value = 0
        NumericUpDown_Ench51.Value = 0

        CheckBox_Ench48.Checked = True
        CheckBox_Ench49.Checked = True
        CheckBox_Ench50.Checked = True
        CheckBox_Ench51.Checked = True

        NumericUpDown_Ench61.Value = 0
        NumericUpDown_Ench62.Value = 0

        CheckBox_Ench61.Checked = True
        CheckBox_Ench62.Checked = True

        NumericUpDown_Ench70.Value = 0

        CheckBox_Ench70.Checked = True
    End Sub

    'Give

    Private Sub Button_Generate_Click(sender As System.Object, e As System.EventArgs) Handles Button_Generate.Click
        ' commandok starts at 1 and any failed check sets it to 0. Building continues after an
        ' error, so every failed check shows its own message.
        commandok = 1

        ' These shared counters are zeroed before Get_NBTTag runs so that counts from an earlier
        ' build do not carry over.
        EnchTags00 = 0
        EBTags00 = 0
        displayTags00 = 0
        NBTtags = 0
        ArmorColorTemp00 = 0

        'Main Command
        Output = ""
        Output_NBTtags = ""

        If Radio_give.Checked = True Then
            Output = "/give "
            ' An empty target stops the command: the ID, amount and sub ID are then never appended
            ' in give mode.
            If TextBox_Give.Text <> "" Then
                Output += TextBox_Give.Text
                Output += " "
                If TextBox_Item_MainID.Text = "" Then
                    commandok = 0
                    xxx = MsgBox("道具ID欄不能為空白。", vbCritical, "錯誤")
                End If
                Output += TextBox_Item_MainID.Text
                Output += " "
                ' The & operator turns the Decimal amount into text. For example, target @p, ID
                ' stone, amount 16 and sub ID 0 give "/give @p stone 16 0 ", with a trailing space
                ' before any tag text.
                Output &= NumericUpDown_amount.Value
                Output += " "
                Output += TextBox_Item_SubID.Text
                Output += " "
            Else
                commandok = 0
                xxx = MsgBox("給予的對象不能為空白。", vbCritical, "錯誤")
            End If
        Else
            ' The object form becomes {id:"stone",Count:16,Damage:0 for the same inputs, with the
            ' ID wrapped in doubled-quote literals.
            Output = "{id:"
            If TextBox_Item_MainID.Text = "" Then
                commandok = 0
                xxx = MsgBox("道具ID欄不能為空白。", vbCritical, "錯誤")
            End If
            Output += """"
            Output += TextBox_Item_MainID.Text
            Output += """"
            Output += ",Count:"
            Output &= NumericUpDown_amount.Value
            Output += ",Damage:"
            Output += TextBox_Item_SubID.Text
        End If

        ' create NBT tag
        Call Get_NBTTag()

        ' The tag text is appended only when NBTtags is nonzero after Get_NBTTag. The closing
        ' brace is added only when Radio_NBTTag is checked, whichever output form was chosen.
        If Radio_NBTTag.Checked = True Then
            If NBTtags <> 0 Then
                Output += Output_NBTtags
            End If
            Output += "}"
        Else
            If NBTtags <> 0 Then
                Output += Output_NBTtags
            End If
        End If

        ' On any failed check the output box keeps its previous text, and no success message is
        ' shown.
        If commandok = 1 Then
            TextBox_Output.Text = Output
            BottomMessage.Text = "生成成功！"
        End If
    End Sub

End Class
