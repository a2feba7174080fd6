''' <summary>
''' Builds a /give command for a potion-type item from the settings on the form. The selection
''' handlers for the effect, shape and color lists store their picks in select_a/select_b, select_19
''' and select_18, and Button_add turns the current effect pick into a " , "-separated row of
''' ListBox_effect_list. get_item_datas reads those fields, the version list and the text boxes to
''' fill ItemMainID, ItemSubID and Output_NBTtags. Both the output button, which joins them into the
''' command text, and the export button, which passes them to Dialog_ItemGOTO, rely on it running
''' first. The hover handlers switch the bottom status line between a hint and Mainmessage.
''' </summary>
Public Class Form_Potion_Item
    ''' <summary>
    ''' Receives the fields of one effect-list row. Split replaces the whole array, so the declared
    ''' size does not limit how many fields a row may have.
    ''' </summary>
    Dim temp_split(9) As String '用來處理分割字串的
    ''' <summary>
    ''' select_a is the 1-based effect number written into each list row. select_18 is the picked
    ''' row of the color list, or -1 when nothing is picked. potion_ID_18 holds the data value
    ''' chosen from that row.
    ''' </summary>
    Dim select_a As Integer, select_18 As Integer, potion_ID_18 As Integer
    ''' <summary>
    ''' xxx holds the MsgBox answer. tags and tags_display record whether an entry was already
    ''' written at the outer or the display level, so that the next entry is preceded by a comma.
    ''' </summary>
    Dim commandok As Integer, xxx, Output As String, tags, tags_display, seconds As Integer
    ''' <summary>
    ''' select_19 is the picked shape, 0 to 3, or -1 when the selection is cleared.
    ''' </summary>
    Dim select_19 As Int16, ItemMainID, ItemSubID As String
    ''' <summary>
    ''' potionColor packs the picked color as R*65536 + G*256 + B. select_b is the padded effect
    ''' name used in labels and list rows.
    ''' </summary>
    Dim potionColor, colorTemp As Integer, select_b, Output_NBTtags As String
    Dim Mainmessage As String = "按 Ctrl+E 可以呼叫主選單。"

    '選單列
    Private Sub 結束整個程式ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 結束整個程式ToolStripMenuItem.Click
        ' End stops the whole process and not only this form, which is why the prompt warns that
        ' the other windows close too.
        xxx = MsgBox("確定要關閉整個程式？" + vbCrLf + "其他功能視窗將會被一起關閉！", vbYesNo + vbQuestion + vbCritical, "系統訊息")
        If xxx = vbYes Then End
    End Sub

    Private Sub 關閉此視窗ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 關閉此視窗ToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub 呼叫主選單ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 呼叫主選單ToolStripMenuItem.Click
        Form_Main.Show()
        Form_Main.Focus()
    End Sub

    Private Sub Form_Potion_Item_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        reset_data()
    End Sub

    ''' <summary>
    ''' Makes the stored picks match the first effect (number 1 and its name) and turns the custom
    ''' color off. Setting the version index raises ListBox_version_SelectedIndexChanged when the
    ''' index changes, so the matching tab page follows.
    ''' </summary>
    Private Sub reset_data()
        TextBox_player.Text = "@p"
        select_a = 1
        select_b = "移動加速　"
        ListBox_version.SelectedIndex = 0
        potionColor = 0
        ' Black matches potionColor 0, so the preview and the stored value agree until a color is
        ' picked.
        ColorReview.BackColor = Color.FromArgb(0, 0, 0)
        Check_color.Checked = False
    End Sub
    Private Sub Button_Output_Click(sender As Object, e As EventArgs) Handles Button_Output.Click
        commandok = 1 : tags = 0 : tags_display = 0
        ' Must run before the fields below are read, because it fills ItemMainID, ItemSubID and
        ' Output_NBTtags from the current controls.
        get_item_datas()

        '輸出指令，始終是檢查過後再輸出
        Output = ""
        ' Example: target "@p", item minecraft:potion, count 1, data "0" and no tags give "/give
        ' @p minecraft:potion 1 0".
        Output = "/give "
        Output += TextBox_player.Text
        Output += " "
        Output += ItemMainID
        Output += " "
        Output += UpDown_items.Value.ToString
        Output += " "
        Output += ItemSubID
        ' An empty compound "{}" is left out, so the command ends at the data value.
        If Output_NBTtags <> "{}" Then
            Output += " "
            Output += Output_NBTtags
        End If
        If commandok = 1 Then
            Text_Output.Text = Output
            BottomMessage.Text = "指令生成成功！"
        End If
    End Sub
    ''' <summary>
    ''' Produces the three command parts: the item ID from the shape pick, the data value from the
    ''' color pick, and one NBT compound text. The compound collects the effect rows, the optional
    ''' color and the optional name and lore, with commas placed by the tags flags.
    ''' </summary>
    Private Sub get_item_datas()
        '一連串的儲存指令。
        tags = 0 : tags_display = 0
        Output_NBTtags = ""

        ' Version indices 0 and 1 take the shape from the item ID, and index 2 always uses the
        ' plain potion item. When select_19 is -1 no case matches, and ItemMainID keeps the value
        ' from the previous call.
        If ListBox_version.SelectedIndex = 0 Or ListBox_version.SelectedIndex = 1 Then
            '1.9以後,不管splash，都可用\type所選之普通藥水\形、色\模型。
            Select Case select_19
                Case 0
                    ItemMainID = "minecraft:potion"
                Case 1
                    ItemMainID = "minecraft:splash_potion"
                Case 2
                    ItemMainID = "minecraft:lingering_potion"
                Case 3
                    ItemMainID = "minecraft:tipped_arrow"
            End Select
        ElseIf ListBox_version.SelectedIndex = 2 Then
            '1.8
            ItemMainID = "minecraft:potion"
        End If
        ' Only index 2 writes a data value. The other indices send the text "0".
        If ListBox_version.SelectedIndex = 0 Or ListBox_version.SelectedIndex = 1 Then
            '1.9 不用藥水值
            ItemSubID = "0"
        Else
            '1.8 才寫入藥水值
            Select Case select_18
                ' The case numbers follow the row order of ListView_18, whose labels are set in
                ' ListView_18_SelectedIndexChanged. With select_18 at -1 no case matches, and
                ' potion_ID_18 keeps its last value, which starts at 0.
                Case 0
                    potion_ID_18 = 8193 'regeneration
                    '回復8193,迅捷8194,劇毒8196,力量8201,抗火8227,夜視8230,虛弱8232,緩速8234,水下呼吸8237,隱身8238,治療8261,跳躍8267,傷害8268
                Case 1
                    potion_ID_18 = 8194
                Case 2
                    potion_ID_18 = 8196
                Case 3
                    potion_ID_18 = 8201
                Case 4
                    potion_ID_18 = 8227
                Case 5
                    potion_ID_18 = 8230
                Case 6
                    potion_ID_18 = 8232
                Case 7
                    potion_ID_18 = 8234
                Case 8
                    potion_ID_18 = 8237
                Case 9
                    potion_ID_18 = 8238
                Case 10
                    potion_ID_18 = 8261
                Case 11
                    potion_ID_18 = 8267
                Case 12
                    potion_ID_18 = 8268
            End Select
            ' Adding 8192 to the 1.8 data value gives the splash form. For example, regeneration
            ' 8193 becomes 16385. The stored value stays the plain one.
            ItemSubID = potion_ID_18
            ' The sum is computed as a number and turned into text on assignment, since ItemSubID
            ' is a String.
            If CheckBox_18splash.Checked = True Then ItemSubID = potion_ID_18 + 8192
        End If
        tags = 0
        ' Starts the compound. tags is 0 until an entry is written, so the first entry gets no
        ' leading comma.
        Output_NBTtags += "{"
        If ListBox_effect_list.Items.Count > 0 Then
            Output_NBTtags += "CustomPotionEffects:["
            For i As Integer = 0 To ListBox_effect_list.Items.Count - 1
                If i >= 1 Then
                    Output_NBTtags += ","
                End If
                temp_split = Split(ListBox_effect_list.Items(i), " , ")
                Output_NBTtags += "{Id:"
                Output_NBTtags += temp_split(1)
                Output_NBTtags += ",Amplifier:"
                Output_NBTtags += temp_split(2)
                Output_NBTtags += ",Duration:"
                Output_NBTtags += temp_split(3)
                Output_NBTtags += "}"
            Next
            Output_NBTtags += "]"
            tags = 1
        End If
        If Check_color.Checked = True Then
            If tags <> 0 Then
                Output_NBTtags += ","
            End If
            ' Example: pure red (255,0,0) gives 16711680, written as CustomPotionColor:16711680.
            Output_NBTtags += "CustomPotionColor:" + potionColor.ToString
            tags = 1
        End If
        tags_display = 0
        ' The display compound is written only when the name or the lore has text, so an empty
        ' display:{} never appears.
        If TextBox_itemname.Text <> "" Or TextBox_iteminfo.Text <> "" Then
            If tags <> 0 Then
                Output_NBTtags += ","
            End If
            Output_NBTtags += "display:{"
            If TextBox_itemname.Text <> "" Then
                If tags_display <> 0 Then
                    Output_NBTtags += ","
                End If
                ' The name is placed between double quotes, its backslashes and quotes escaped.
                Output_NBTtags += "Name:"""
                ' Backslashes are doubled before quotes are escaped, so the backslash added in
                ' front of each quote is not doubled again. Example: a"b becomes a\"b.
                Output_NBTtags += TextBox_itemname.Text.Replace("\", "\\").Replace(Chr(34), "\" & Chr(34))
                Output_NBTtags += """"
                tags_display = 1
            End If
            If TextBox_iteminfo.Text <> "" Then
                If tags_display <> 0 Then
                    Output_NBTtags += ","
                End If
                Output_NBTtags += "Lore:["""
                ' Every line break in the lore (CRLF, or LF as typed under Mono) starts a new string
                ' element. For example, "a" CRLF "b" becomes Lore:["a","b"].
                Output_NBTtags += Replace(Replace(TextBox_iteminfo.Text, vbCrLf, vbLf), vbLf, """,""")
                Output_NBTtags += """]"
                tags_display = 1
            End If
            Output_NBTtags += "}"
            tags = 1
        End If
        ' With no effects, no color and no texts the result is exactly "{}", the value both
        ' callers test for.
        Output_NBTtags += "}"
    End Sub

    Private Sub Button_Output_MouseLeave(sender As Object, e As EventArgs) Handles Button_Output.MouseLeave
        BottomMessage.Text = Mainmessage
    End Sub

    '選擇效果
    Private Sub ListView_effect_MouseEnter(sender As Object, e As EventArgs) Handles ListView_effect.MouseEnter
        BottomMessage.Text = "選擇藥水效果的種類。"
    End Sub

    Private Sub ListView_effect_MouseLeave(sender As Object, e As EventArgs) Handles ListView_effect.MouseLeave
        BottomMessage.Text = Mainmessage
    End Sub

    Private Sub ListView_effect_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView_effect.SelectedIndexChanged
        select_a = -1
        ' SelectedIndices.IndexOf(i) = 0 holds only for the first selected index, so at most one i
        ' matches and select_a becomes i + 1. When the selection is cleared, select_a stays -1 and
        ' the label keeps its old text.
        For i As Integer = 0 To 27
            If ListView_effect.SelectedIndices.IndexOf(i) = 0 Then
                select_a = i + 1
                Call_text_to_select_b()
                Label_Selected.Text = "目前已經選擇：" & select_a & " 號 - " & select_b & "      "
                ' The image list is indexed by the 1-based effect number, so image 0 is not used
                ' by this label.
                Label_Selected.ImageIndex = select_a
            End If
        Next

        ' Effects 13, 21 to 23 and 24 to 27 show a red note with their lowest game version. Every
        ' other value shows the general black note, including -1 when nothing is selected.
        If select_a = 13 Then
            Label_Hint.Text = "提示：你選擇的效果只支援 Minecraft 1.7.2 以上的版本！"
            Label_Hint.ForeColor = Color.Red
        ElseIf select_a = 21 Then
            Label_Hint.Text = "提示：你選擇的效果只支援 Minecraft 1.6.1 以上的版本！"
            Label_Hint.ForeColor = Color.Red
        ElseIf select_a = 22 Then
            Label_Hint.Text = "提示：你選擇的效果只支援 Minecraft 1.6.1 以上的版本！"
            Label_Hint.ForeColor = Color.Red
        ElseIf select_a = 23 Then
            Label_Hint.Text = "提示：你選擇的效果只支援 Minecraft 1.6.1 以上的版本！"
            Label_Hint.ForeColor = Color.Red
        ElseIf select_a = 24 Then
            Label_Hint.Text = "提示：你選擇的效果只支援 Minecraft 1.9 以上的版本！"
            Label_Hint.ForeColor = Color.Red
        ElseIf select_a = 25 Then
            Label_Hint.Text = "提示：你選擇的效果只支援 Minecraft 1.9 以上的版本！"
            Label_Hint.ForeColor = Color.Red
        ElseIf select_a = 26 Then
            Label_Hint.Text = "提示：你選擇的效果只支援 Minecraft 1.9 以上的版本！"
            Label_Hint.ForeColor = Color.Red
        ElseIf select_a = 27 Then
            Label_Hint.Text = "提示：你選擇的效果只支援 Minecraft 1.9 以上的版本！"
            Label_Hint.ForeColor = Color.Red
        Else
            Label_Hint.Text = "提示：藥水效果功能只支援 Minecraft 1.5 以上的版本"
            Label_Hint.ForeColor = Color.Black
        End If
    End Sub
    Private Sub Call_text_to_select_b()
        ' Maps the 1-based select_a to a name padded with full-width spaces to five characters, so
        ' labels and list rows line up. Any value outside 1 to 27 leaves select_b unchanged.
        Select Case select_a - 1
            Case 0
                select_b = "移動加速　"
            Case 1
                select_b = "移動減速　"
            Case 2
                select_b = "挖掘加速　"
            Case 3
                select_b = "挖掘減速　"
            Case 4
                select_b = "強力　　　"
            Case 5
                select_b = "立即治療　"
            Case 6
                select_b = "立即傷害　"
            Case 7
                select_b = "跳躍提升　"
            Case 8
                select_b = "噁心　　　"
            Case 9
                select_b = "回復　　　"
            Case 10
                select_b = "抗性　　　"
            Case 11
                select_b = "抗火性　　"
            Case 12
                select_b = "水中呼吸　"
            Case 13
                select_b = "隱身　　　"
            Case 14
                select_b = "失明　　　"
            Case 15
                select_b = "夜視　　　"
            Case 16
                select_b = "飢餓　　　"
            Case 17
                select_b = "虛弱　　　"
            Case 18
                select_b = "中毒　　　"
            Case 19
                select_b = "凋零　　　"
            Case 20
                select_b = "生命值提升"
            Case 21
                select_b = "吸收　　　"
            Case 22
                select_b = "飽食　　　"
            Case 23
                select_b = "發光　　　"
            Case 24
                select_b = "飄浮　　　"
            Case 25
                select_b = "幸運　　　"
            Case 26
                select_b = "霉運　　　"
        End Select
    End Sub
    Private Sub Button_ClearAll_Click() Handles Button_ClearAll.Click
        xxx = MsgBox("確定清空藥水效果清單？", vbYesNo + vbQuestion + vbCritical, "系統訊息")
        If xxx = vbYes Then ListBox_effect_list.Items.Clear()
    End Sub

    Private Sub Button_add_Click() Handles Button_add.Click
        ' Durations are stored in ticks at 20 per second, so 30 seconds becomes 600 and the
        ' Forever value of 999999 becomes 19999980, which still fits in an Integer.
        seconds = UpDown_Seconds.Value * 20
        ' Uses the last picked effect name and number. The " , " separators must stay in step with
        ' the Split in get_item_datas, and the name must not contain " , ".
        ListBox_effect_list.Items.Add(select_b + " , " + CStr(select_a) + " , " + CStr(UpDown_Level.Value) + " , " + CStr(seconds) + " , " + CStr(UpDown_Seconds.Value) + "秒")
    End Sub

    Private Sub Button_delete_Click() Handles Button_delete.Click
        ListBox_effect_list.Items.Remove(ListBox_effect_list.SelectedItem)
    End Sub
    Private Sub Button_Lv0_Click(sender As Object, e As EventArgs) Handles Button_Lv0.Click
        UpDown_Level.Value = 0
    End Sub
    Private Sub Button_Lv255_Click(sender As Object, e As EventArgs) Handles Button_Lv255.Click
        UpDown_Level.Value = 255
    End Sub

    Private Sub Button_0time_Click(sender As Object, e As EventArgs) Handles Button_0time.Click
        UpDown_Seconds.Value = 0
    End Sub

    Private Sub Button_Forever_Click(sender As Object, e As EventArgs) Handles Button_Forever.Click
        ' 999999 seconds stands for an effect that lasts as long as the spinner allows. Button_add
        ' multiplies it by 20 to get ticks.
        UpDown_Seconds.Value = 999999
    End Sub
    Private Sub 加入效果ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 加入效果ToolStripMenuItem.Click
        ' The menu commands call the parameterless button handlers directly, so each menu entry
        ' and its button behave the same way.
        Button_add_Click()
    End Sub

    Private Sub 刪除效果ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 刪除效果ToolStripMenuItem.Click
        Button_delete_Click()
    End Sub

    Private Sub 清空全部ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 清空全部ToolStripMenuItem.Click
        Button_ClearAll_Click()
    End Sub
    Private Sub Button_iteminfo_biggerwindow_Click(sender As Object, e As EventArgs) Handles Button_iteminfo_biggerwindow.Click
        ' Both the result field and the dialog's text box start with the current lore. After the
        ' modal dialog returns, ItemInfo_result replaces the lore whatever the dialog result was.
        Dialog_ItemInfo_BiggerEditer.ItemInfo_result = TextBox_iteminfo.Text
        Dialog_ItemInfo_BiggerEditer.TextBox_iteminfo.Text = TextBox_iteminfo.Text
        Dialog_ItemInfo_BiggerEditer.ShowDialog()
        TextBox_iteminfo.Text = Dialog_ItemInfo_BiggerEditer.ItemInfo_result
    End Sub
    Private Sub Button_ResetData_Click(sender As Object, e As EventArgs) Handles Button_ResetData.Click
        xxx = MsgBox("確定清空設定重填？", vbYesNo + vbQuestion + vbCritical, "系統訊息")
        ' Only the count, the texts, the level, the seconds, the effect list and the target are
        ' reset. The version, the shape, the color pick and the color check keep their values.
        If xxx = vbYes Then
            UpDown_items.Value = 1
            TextBox_itemname.Text = ""
            TextBox_iteminfo.Text = ""
            UpDown_Level.Value = 0
            UpDown_Seconds.Value = 0
            ListBox_effect_list.Items.Clear()
            TextBox_player.Text = "@p"
        End If
    End Sub
    Private Sub ListView_19_MouseEnter(sender As Object, e As EventArgs) Handles ListView_19.MouseEnter
        BottomMessage.Text = "選擇藥水的形狀與功能。"
    End Sub

    Private Sub ListView_19_MouseLeave(sender As Object, e As EventArgs) Handles ListView_19.MouseLeave
        BottomMessage.Text = Mainmessage
    End Sub
    Private Sub ListView_19_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView_19.SelectedIndexChanged
        ' Same first-selected test as the effect list. On a cleared selection select_19 stays -1
        ' and get_item_datas leaves ItemMainID as it was.
        select_19 = -1
        For i As Int16 = 0 To 3
            If ListView_19.SelectedIndices.IndexOf(i) = 0 Then
                select_19 = i
                Select Case select_19
                    Case 0
                        Label_potion_19.Text = "目前選擇：普通藥水        "
                    Case 1
                        Label_potion_19.Text = "目前選擇：飛濺藥水        "
                    Case 2
                        Label_potion_19.Text = "目前選擇：滯留藥水        "
                    Case 3
                        Label_potion_19.Text = "目前選擇：藥水箭　        "
                End Select
                ' The image list for this label is indexed by the 0-based shape pick.
                Label_potion_19.ImageIndex = select_19
            End If
        Next
    End Sub

    Private Sub ListView_18_MouseEnter(sender As Object, e As EventArgs) Handles ListView_18.MouseEnter
        BottomMessage.Text = "選擇藥水的顏色 ( 不影響藥水的功能 ) 。"
    End Sub

    Private Sub ListView_18_MouseLeave(sender As Object, e As EventArgs) Handles ListView_18.MouseLeave
        BottomMessage.Text = Mainmessage
    End Sub
    Private Sub ListView_18_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView_18.SelectedIndexChanged
        ' The 13 rows here line up with cases 0 to 12 in get_item_datas, so row order and case
        ' order must change together.
        select_18 = -1
        For i As Integer = 0 To 12
            If ListView_18.SelectedIndices.IndexOf(i) = 0 Then
                select_18 = i
                Select Case select_18
                    Case 0
                        Label_potion_18.Text = "目前選擇：粉紅色 (回復藥水)      "
                    Case 1
                        Label_potion_18.Text = "目前選擇：天藍色 (迅捷藥水)      "
                    Case 2
                        Label_potion_18.Text = "目前選擇：綠色　 (劇毒藥水)      "
                    Case 3
                        Label_potion_18.Text = "目前選擇：深紅色 (力量藥水)      "
                    Case 4
                        Label_potion_18.Text = "目前選擇：琥珀色 (抗火藥水)      "
                    Case 5
                        Label_potion_18.Text = "目前選擇：中藍色 (夜視藥水)      "
                    Case 6
                        Label_potion_18.Text = "目前選擇：灰色　 (虛弱藥水)      "
                    Case 7
                        Label_potion_18.Text = "目前選擇：灰藍色 (緩速藥水)      "
                    Case 8
                        Label_potion_18.Text = "目前選擇：藍色　 (水下呼吸藥水)      "
                    Case 9
                        Label_potion_18.Text = "目前選擇：淺灰色 (隱身藥水)      "
                    Case 10
                        Label_potion_18.Text = "目前選擇：鮮紅色 (治療藥水)      "
                    Case 11
                        Label_potion_18.Text = "目前選擇：亮綠色 (跳躍藥水)      "
                    Case 12
                        Label_potion_18.Text = "目前選擇：栗子色 (傷害藥水)      "
                End Select
                Label_potion_18.ImageIndex = select_18
            End If
        Next
    End Sub
    Private Sub ListBox_effect_list_MouseEnter(sender As Object, e As EventArgs) Handles ListBox_effect_list.MouseEnter
        BottomMessage.Text = "包含藥水效果的清單，可以使用滑鼠右鍵編輯。"
    End Sub

    Private Sub ListBox_effect_list_MouseLeave(sender As Object, e As EventArgs) Handles ListBox_effect_list.MouseLeave
        BottomMessage.Text = Mainmessage
    End Sub
    Private Sub GroupBox1_MouseEnter(sender As Object, e As EventArgs) Handles GroupBox_MinecraftVersion.MouseEnter
        BottomMessage.Text = "選擇合適的 Minecraft 版本。"
    End Sub

    Private Sub GroupBox1_MouseLeave(sender As Object, e As EventArgs) Handles GroupBox_MinecraftVersion.MouseLeave
        BottomMessage.Text = Mainmessage
    End Sub
    Private Sub TextBox_itemname_MouseEnter(sender As Object, e As EventArgs) Handles TextBox_itemname.MouseEnter
        BottomMessage.Text = "輸入藥水道具的自定義名稱，會顯示成斜體字。"
    End Sub

    Private Sub TextBox_itemname_MouseLeave(sender As Object, e As EventArgs) Handles TextBox_itemname.MouseLeave
        BottomMessage.Text = Mainmessage
    End Sub
    Private Sub TextBox_iteminfo_MouseEnter(sender As Object, e As EventArgs) Handles TextBox_iteminfo.MouseEnter
        BottomMessage.Text = "輸入藥水道具的紫色文字說明，可以多行輸入。"
    End Sub

    Private Sub TextBox_iteminfo_MouseLeave(sender As Object, e As EventArgs) Handles TextBox_iteminfo.MouseLeave
        BottomMessage.Text = Mainmessage
    End Sub
    Private Sub Button_iteminfo_biggerwindow_MouseEnter(sender As Object, e As EventArgs) Handles Button_iteminfo_biggerwindow.MouseEnter
        BottomMessage.Text = "開啟較大的文字輸入介面，以便輸入多行文字。"
    End Sub

    Private Sub Button_iteminfo_biggerwindow_MouseLeave(sender As Object, e As EventArgs) Handles Button_iteminfo_biggerwindow.MouseLeave
        BottomMessage.Text = Mainmessage
    End Sub

    Private Sub Button_Copy_Click(sender As Object, e As EventArgs) Handles Button_Copy.Click
        copy_command()
    End Sub
    Private Sub copy_command()
        ' The empty check matters because Clipboard.SetText throws on an empty string.
        If Text_Output.Text <> "" Then
            My.Computer.Clipboard.SetText(Text_Output.Text)

            BottomMessage.Text = "指令複製成功！"
        Else
            BottomMessage.Text = "輸出區沒有任何文字，因此不執行複製。"
        End If
    End Sub
    Private Sub 複製指令ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 複製指令ToolStripMenuItem.Click
        copy_command()
    End Sub

    Private Sub Button_color_Click(sender As Object, e As EventArgs) Handles Button_color.Click
        If ColorDialog_Potion.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Rebuilt from R, G and B alone, so the preview is always opaque.
            ColorReview.BackColor = Color.FromArgb(ColorDialog_Potion.Color.R, ColorDialog_Potion.Color.G, ColorDialog_Potion.Color.B)
            ' Example: orange (255,128,0) gives 16711680 + 32768 + 0 = 16744448.
            Me.potionColor = (ColorDialog_Potion.Color.R * 65536) + (ColorDialog_Potion.Color.G * 256) + ColorDialog_Potion.Color.B
            Me.colorTemp = ColorDialog_Potion.Color.R
            Me.colorTemp = Me.colorTemp + ColorDialog_Potion.Color.G
            Me.colorTemp = Me.colorTemp + ColorDialog_Potion.Color.B
            ' The channel sum ranges from 0 to 765. At 400 or below the preview text turns white
            ' for contrast, so orange (sum 383) gets white text.
            If Me.colorTemp <= 400 Then
                ColorReview.ForeColor = Color.White
            Else
                ColorReview.ForeColor = Color.Black
            End If
        End If
    End Sub

    Private Sub Button_target_Click(sender As Object, e As EventArgs) Handles Button_target.Click
        Dialog_TargetSelect.ShowDialog()
        ' The default dialog instance keeps its DialogResult after ShowDialog returns, so the
        ' target changes only on OK.
        If Dialog_TargetSelect.DialogResult = Windows.Forms.DialogResult.OK Then
            TextBox_player.Text = Dialog_TargetSelect.TargetSelect_Result
        End If
    End Sub

    Private Sub Button_Export_Click(sender As Object, e As EventArgs) Handles Button_Export.Click
        get_item_datas()
        ' Unlike Button_Output, which just omits it, this blanks the empty compound so the export
        ' dialog receives an empty tag string.
        If Output_NBTtags = "{}" Then Output_NBTtags = ""
        Dialog_ItemGOTO.ItemCount = UpDown_items.Value
        Dialog_ItemGOTO.ItemMainID = ItemMainID
        Dialog_ItemGOTO.ItemSubID = ItemSubID
        Dialog_ItemGOTO.ItemNBTTag = Output_NBTtags
        Dialog_ItemGOTO.ShowDialog()
    End Sub

    Private Sub ListBox_version_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox_version.SelectedIndexChanged
        ' Index 2 uses data values, so it shows tab page 1 with the color list. Other indices show
        ' tab page 0 with the shape list, matching what get_item_datas reads for each version.
        If ListBox_version.SelectedIndex = 2 Then
            TabControl_potionType.SelectedIndex = 1
        Else
            TabControl_potionType.SelectedIndex = 0
        End If
    End Sub

    Private Sub Button_Copy_MouseLeave(sender As Object, e As EventArgs) Handles Button_Copy.MouseLeave
        BottomMessage.Text = Mainmessage
    End Sub
End Class
