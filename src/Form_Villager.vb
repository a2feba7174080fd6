''' <summary>
''' Builds a /summon command for a villager from the form's inputs and shows it in the output box
''' for copying. The profession list fills the career list and sets select_pro. The trade pages add
''' recipe strings to List_Trade, and each recipe's description sits at the same index in
''' List_AboutItem. Button_Output_Click then joins the coordinates, profession, checkbox flags,
''' attribute list and stored recipes into one NBT compound, and the NBTtags flag decides when a
''' comma is needed. A failed check clears commandok, so the output box keeps its previous text.
''' </summary>
Public Class Form_Villager

    '▼▼▼ 戳這行原始碼查看變數配置 ───→
    Dim xxx, commandok, NBTtags, select_a, select_pro, AttributeTags As Integer
    ''' <summary>
    ''' Output accumulates the command being built; itemTemp accumulates one trade recipe before it
    ''' is added to List_Trade.
    ''' </summary>
    Dim Output, itemTemp As String
    Sub New()
        ' 此為設計工具所需的呼叫。
        InitializeComponent()

        ' 在 InitializeComponent() 呼叫之後加入任何初始設定。

    End Sub
    Private Sub 呼叫主選單ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 呼叫主選單ToolStripMenuItem.Click
        Form_Main.Show()
        Form_Main.Focus()
    End Sub

    Private Sub 關閉此視窗ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 關閉此視窗ToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub 結束整個程式ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 結束整個程式ToolStripMenuItem.Click

        xxx = MsgBox("確定要關閉整個程式？" + vbCrLf + "其他功能視窗將會被一起關閉！", vbCritical + vbYesNo + vbQuestion, "系統訊息")
        ' Only a Yes answer continues, and End then stops the whole process at once, so every
        ' other open form closes with it, as the message warns.
        If xxx = vbYes Then    'vbyes = 按是則離開

            End

        End If
    End Sub
    ''' <summary>
    ''' Restored to the status bar when the pointer leaves the copy button, replacing the copy
    ''' result message.
    ''' </summary>
    Dim Mainmessage As String = "按 Ctrl+E 可以呼叫主選單。"
    Private Sub ListView_Profession_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView_Profession.SelectedIndexChanged

        Dim i As Integer = 0
        ' IndexOf(i) = 0 is true only for the row that comes first in the selection, so the loop
        ' acts on at most one of rows 0 to 6.
        For i = 0 To 6
            If ListView_Profession.SelectedIndices.IndexOf(i) = 0 Then
                select_a = i
                Select Case select_a
                    Case 0
                        Label_Profession.Text = "目前選擇：不指定顏色與職業"
                        ' -1 means no Profession tag is written, and the no-new-offer option is
                        ' then rejected.
                        select_pro = -1
                        ListBox_Career.Items.Clear()
                        ListBox_Career.Items.Add("(不指定)")
                        ListBox_Career.SelectedIndex = 0
                    Case 1
                        Label_Profession.Text = "目前選擇：棕色 - 農民"
                        ' Row numbers are one above the Profession value, so row 1 gives
                        ' Profession 0 and row 6 gives 5, which is the range Button_Output_Click
                        ' accepts.
                        select_pro = select_a - 1
                        ListBox_Career.Items.Clear()
                        ListBox_Career.Items.Add("(不指定)")
                        ' The position in this list is written as the Career value, so the order
                        ' matters: picking 漁夫 (index 2) under row 1 yields Profession:0,Career:2,
                        ' while (不指定) at index 0 yields Career:0.
                        ListBox_Career.Items.Add("農民")
                        ListBox_Career.Items.Add("漁夫")
                        ListBox_Career.Items.Add("牧羊人")
                        ListBox_Career.Items.Add("造箭師")
                        ListBox_Career.SelectedIndex = 0
                    Case 2
                        Label_Profession.Text = "目前選擇：白色 - 圖書管理員"
                        select_pro = select_a - 1
                        ListBox_Career.Items.Clear()
                        ListBox_Career.Items.Add("(不指定)")
                        ListBox_Career.Items.Add("圖書管理員")
                        ListBox_Career.Items.Add("製圖師 (1.11新職業)")
                        ListBox_Career.SelectedIndex = 0
                    Case 3
                        Label_Profession.Text = "目前選擇：紫色 - 神職人員"
                        select_pro = select_a - 1
                        ListBox_Career.Items.Clear()
                        ListBox_Career.Items.Add("(不指定)")
                        ListBox_Career.Items.Add("神職人員")
                        ListBox_Career.SelectedIndex = 0
                    Case 4
                        Label_Profession.Text = "目前選擇：黑圍裙 - 鍛工"
                        select_pro = select_a - 1
                        ListBox_Career.Items.Clear()
                        ListBox_Career.Items.Add("(不指定)")
                        ListBox_Career.Items.Add("製甲師")
                        ListBox_Career.Items.Add("武器鍛工")
                        ListBox_Career.Items.Add("工具鍛工")
                        ListBox_Career.SelectedIndex = 0
                    Case 5
                        Label_Profession.Text = "目前選擇：白圍裙 - 皮匠"
                        select_pro = select_a - 1
                        ListBox_Career.Items.Clear()
                        ListBox_Career.Items.Add("(不指定)")
                        ListBox_Career.Items.Add("屠夫")
                        ListBox_Career.Items.Add("皮匠")
                        ListBox_Career.SelectedIndex = 0
                    Case 6
                        Label_Profession.Text = "目前選擇：綠色 - 傻子"
                        select_pro = select_a - 1
                        ListBox_Career.Items.Clear()
                        ListBox_Career.Items.Add("(不指定)")
                        ListBox_Career.Items.Add("傻子")
                        ListBox_Career.SelectedIndex = 0
                End Select
            End If
        Next
    End Sub

    Private Sub Button_Copy_Click(sender As Object, e As EventArgs) Handles Button_Copy.Click, 複製指令ToolStripMenuItem.Click

        ' Empty output text is not copied; only the status message changes.
        If Text_OutPut.Text <> "" Then
            My.Computer.Clipboard.SetText(Text_OutPut.Text)
            BottomMessage.Text = "指令複製成功！"
        Else
            BottomMessage.Text = "輸出區沒有任何文字，因此不執行複製。"
        End If

    End Sub


    Private Sub Button_Copy_MouseLeave(sender As Object, e As EventArgs) Handles Button_Copy.MouseLeave
        BottomMessage.Text = Mainmessage
    End Sub

    Private Sub Button_Output_Click(sender As Object, e As EventArgs) Handles Button_Output.Click

        ' All flags are reset on every click, so results of a previous build do not carry into
        ' this one.
        commandok = 1 : Output = "" : NBTtags = 0
        AttributeTags = 0
        Output = "/summon "
        '召喚指令

        If Radio_before_1_11.Checked Then
            ' With the older-format option checked, the entity id is capitalized; otherwise the
            ' lower-case id is used.
            Output = Output + "Villager "
        Else
            Output = Output + "villager "
        End If


        ' Each empty coordinate clears commandok and shows its own message, but building
        ' continues, so up to three messages can appear before the partial command is discarded at
        ' the end.
        If TextBox_X.Text <> "" Then
            Output = Output + TextBox_X.Text
            Output = Output + " "
        Else
            commandok = 0
            xxx = MsgBox("生成位置中不能有空格！", vbExclamation + vbOKOnly, "錯誤")
        End If

        If TextBox_Y.Text <> "" Then
            Output = Output + TextBox_Y.Text
            Output = Output + " "
        Else
            commandok = 0
            xxx = MsgBox("生成位置中不能有空格！", vbExclamation + vbOKOnly, "錯誤")
        End If

        If TextBox_Z.Text <> "" Then
            Output = Output + TextBox_Z.Text
            Output = Output + " "
        Else
            commandok = 0
            xxx = MsgBox("生成位置中不能有空格！", vbExclamation + vbOKOnly, "錯誤")
        End If

        ' Everything appended from here until the final closing brace belongs to one NBT compound,
        ' and NBTtags tracks whether it already has an entry.
        Output = Output + "{" '起始 {

        ' Values outside -1 to 5 add nothing here.
        If select_pro = "-1" Then
            'do nothing
        ElseIf select_pro >= 0 And select_pro <= 5 Then
            If NBTtags <> 0 Then
                Output = Output + ","
            End If
            Output = Output + "Profession:" + CStr(select_pro)
            Output = Output + ",Career:" + CStr(ListBox_Career.SelectedIndex)
            NBTtags = 1
        End If

        ' CareerLevel gets its leading comma without checking NBTtags. This works because the
        ' branch is reached only when a profession is set, so Profession and Career were already
        ' written just above.
        If Check_NoNewOffer.Checked Then
            If select_pro = "-1" Then
                commandok = 0
                xxx = MsgBox("要防止產生原版交易組合的話" + vbCrLf + "需要先指定衣服顏色和一個子職業！", vbExclamation + vbOKOnly, "錯誤")
            ElseIf ListBox_Career.SelectedIndex >= 1 Then
                Output = Output + ",CareerLevel:42"
                NBTtags = 1
            Else
                commandok = 0
                xxx = MsgBox("要防止產生原版交易組合的話" + vbCrLf + "需要先指定衣服顏色和一個子職業！", vbExclamation + vbOKOnly, "錯誤")
            End If
        End If

        If Check_CustomName.Checked Then
            If NBTtags <> 0 Then
                Output = Output + ","
            End If
            ' Backslashes are doubled before quotes are escaped; in the other order, the backslash
            ' added before each quote would itself be doubled. For example, the name a"b becomes
            ' CustomName:"a\"b".
            Output = Output + "CustomName:" + """" + TextBox_CustomName.Text.Replace("\", "\\").Replace(Chr(34), "\" & Chr(34)) + """"
            NBTtags = 1
        End If

        If Check_CustomNameVisible.Checked Then
            If NBTtags <> 0 Then
                Output = Output + ","
            End If
            Output = Output + "CustomNameVisible:1"
            NBTtags = 1
        End If

        If Check_Invulnerable.Checked Then
            If NBTtags <> 0 Then
                Output = Output + ","
            End If
            Output = Output + "Invulnerable:1"
            NBTtags = 1
        End If

        If Check_Persistent.Checked Then
            If NBTtags <> 0 Then
                Output = Output + ","
            End If
            Output = Output + "PersistenceRequired:1"
            NBTtags = 1
        End If

        If Check_Silent.Checked Then
            If NBTtags <> 0 Then
                Output = Output + ","
            End If
            Output = Output + "Silent:1"
            NBTtags = 1
        End If

        If Check_CannotPickUpLoot.Checked Then
            If NBTtags <> 0 Then
                Output = Output + ","
            End If
            ' The checkbox means the opposite of the tag, so checking it writes 0.
            Output = Output + "CanPickUpLoot:0"
            NBTtags = 1
        End If

        If Check_NOAI.Checked Then
            If NBTtags <> 0 Then
                Output = Output + ","
            End If
            Output = Output + "NoAI:1"
            NBTtags = 1
        End If

        If Check_NoMove.Checked Then
            If NBTtags <> 0 Then
                Output = Output + ","
            End If
            ' The attribute list has its own comma flag, AttributeTags, separate from NBTtags.
            Output = Output + "Attributes:["
            If Check_NoMove.Checked Then
                If AttributeTags <> 0 Then
                    Output = Output + ","    '上一種Attributes設定在目前設定前。
                End If
                ' The movement speed base is written as the quoted text 0f inside a one-entry
                ' list.
                Output = Output + "{Name:" + """" + "generic.movementSpeed" + """" + ",Base:" + """" + "0f" + """" + "}"
                AttributeTags = 1
            End If
            Output = Output + "]"
            NBTtags = 1
        End If

        Dim i As Integer
        If Check_UseCustomTrade.Checked Then
            ' An empty trade list writes no Offers tag at all, even when custom trades are
            ' enabled.
            If List_Trade.Items.Count > 0 Then
                If NBTtags <> 0 Then
                    Output = Output + ","
                End If
                Output = Output + "Offers:{Recipes:["
                ' Each stored item is already a complete recipe compound from
                ' Button_AddItem_Click, so only the commas between them are added here.
                For i = 0 To List_Trade.Items.Count - 1
                    If i >= 1 Then
                        Output = Output + ","
                    End If
                    Output = Output & List_Trade.Items.Item(i)
                Next
                Output = Output + "]}"
                NBTtags = 1
            End If
        End If

        Output = Output + "}"


        ' After a failed check, the output box is left unchanged rather than showing a partial
        ' command.
        If commandok = 1 Then
            Text_OutPut.Text = Output
        End If

    End Sub

    Private Sub Button_Position_Click(sender As Object, e As EventArgs) Handles Button_Position.Click
        ' Fills all three coordinates with ~, which counts as non-empty and passes the coordinate
        ' checks in Button_Output_Click.
        TextBox_X.Text = "~"
        TextBox_Y.Text = "~"
        TextBox_Z.Text = "~"
    End Sub

    Private Sub Form_Villager_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Starting at -1 means a build done before any profession is chosen writes no Profession
        ' tag.
        select_pro = -1
        ListBox_Career.SelectedIndex = 0
        ' Shows trade page 1, the same state that Trade_UI_Reload(1) sets.
        Group_InA.Visible = True
        Group_InB.Visible = False
        Group_Out.Visible = False
        Label_button_InA.Text = ">1<"
        Label_button_InB.Text = "2"
        Label_button_Out.Text = "3"
        Label_button_InA.ForeColor = Color.Gold
        Label_button_InB.ForeColor = Color.White
        Label_button_Out.ForeColor = Color.White
    End Sub

    Private Sub Button_DeleteItem_Click(sender As Object, e As EventArgs) Handles Button_DeleteItem.Click
        ' List_Trade and List_AboutItem are parallel lists, with each description at its recipe's
        ' index, so both must be removed together to stay aligned.
        Dim index As Integer = List_Trade.SelectedIndex
        List_AboutItem.SelectedIndex = index
        ' An index of -1 means nothing is selected, so nothing is removed.
        If index >= 0 Then
            List_AboutItem.Items.RemoveAt(index)
            List_Trade.Items.RemoveAt(index)
        End If
    End Sub

    Private Sub List_Trade_SelectedIndexChanged(sender As Object, e As EventArgs) Handles List_Trade.SelectedIndexChanged
        If List_Trade.SelectedIndex = -1 Then
            Label_SelectIndex.Text = "第 - 頁商品已被選擇"
            Label_AboutSelectItem.Text = "商品說明：" + vbCrLf + "-"
        Else
            ' Page numbers are shown one-based, so index 0 displays as page 1. The description
            ' comes from List_AboutItem at the same index.
            Label_SelectIndex.Text = "第 " + CStr(List_Trade.SelectedIndex + 1) + " 頁商品已被選擇"
            Label_AboutSelectItem.Text = "商品說明：" + vbCrLf & List_AboutItem.Items.Item(List_Trade.SelectedIndex)
        End If
    End Sub

    Private Sub Button_ResetItem_Click(sender As Object, e As EventArgs) Handles Button_ResetItem.Click
        ' Clears only the trade input fields; recipes already in List_Trade are kept.
        NumericUpDown_InA.Value = 1
        NumericUpDown_InB.Value = 1
        NumericUpDown_Out.Value = 1
        TextBox_InAmain.Text = ""
        TextBox_InBmain.Text = ""
        TextBox_Outmain.Text = ""
        TextBox_InAsub.Text = ""
        TextBox_InBsub.Text = ""
        TextBox_Outsub.Text = ""
        TextBox_InANBTTag.Text = ""
        TextBox_InBNBTTag.Text = ""
        TextBox_OutNBTTag.Text = ""
        TextBox_AboutItem.Text = ""
    End Sub

    Private Sub Button_AddItem_Click(sender As Object, e As EventArgs) Handles Button_AddItem.Click
        itemTemp = ""
        ' Worked example: a first input with id a, count 2 and damage 0, no second input, an empty
        ' output id and an output count of 1 give
        ' {buy:{id:"a",Count:2},sell:{id:"minecraft:air",Count:1}}. A blank or 0 damage is left
        ' out.
        itemTemp = "{buy:{id:"
        itemTemp = itemTemp + """"
        ' An empty id falls back to minecraft:air, so the first input's id is never blank.
        If TextBox_InAmain.Text = "" Then
            itemTemp = itemTemp + "minecraft:air"
        Else
            itemTemp = itemTemp + TextBox_InAmain.Text
        End If
        itemTemp = itemTemp + """"
        itemTemp = itemTemp + ",Count:" + CStr(NumericUpDown_InA.Value)
        If TextBox_InAsub.Text <> "" And TextBox_InAsub.Text <> "0" Then
            itemTemp = itemTemp + ",Damage:" + TextBox_InAsub.Text
        End If
        If TextBox_InANBTTag.Text <> "" Then
            itemTemp = itemTemp + ",tag:" + TextBox_InANBTTag.Text
        End If
        itemTemp = itemTemp + "}"

        ' The second input is optional and is added only when its id is filled; unlike the other
        ' two, it has no air fallback.
        If TextBox_InBmain.Text <> "" Then
            itemTemp = itemTemp + ",buyB:{id:" + """" + TextBox_InBmain.Text + """" + ",Count:" + CStr(NumericUpDown_InB.Value)
            If TextBox_InBsub.Text <> "" And TextBox_InBsub.Text <> "0" Then
                itemTemp = itemTemp + ",Damage:" + TextBox_InBsub.Text
            End If
            If TextBox_InBNBTTag.Text <> "" Then
                itemTemp = itemTemp + ",tag:" + TextBox_InBNBTTag.Text
            End If
            itemTemp = itemTemp + "}"
        End If

        itemTemp = itemTemp + ",sell:{id:" + """"
        If TextBox_Outmain.Text = "" Then
            itemTemp = itemTemp + "minecraft:air"
        Else
            itemTemp = itemTemp + TextBox_Outmain.Text
        End If
        itemTemp = itemTemp + """" + ",Count:" + CStr(NumericUpDown_Out.Value)
        If TextBox_Outsub.Text <> "" And TextBox_Outsub.Text <> "0" Then
            itemTemp = itemTemp + ",Damage:" + TextBox_Outsub.Text
        End If
        If TextBox_OutNBTTag.Text <> "" Then
            itemTemp = itemTemp + ",tag:" + TextBox_OutNBTTag.Text
        End If
        itemTemp = itemTemp + "}"

        If Check_maxUses.Checked Then
            itemTemp = itemTemp + ",maxUses:" + CStr(NumericUpDown_maxUses.Value)
        End If

        If Check_NOrewardXP.Checked Then
            itemTemp = itemTemp + ",rewardExp:false"
        End If

        itemTemp = itemTemp + "}"

        ' The recipe and its description are added one after the other, so their indices stay
        ' matched.
        List_Trade.Items.Add(itemTemp)

        If TextBox_AboutItem.Text = "" Then
            List_AboutItem.Items.Add("(無填入說明)")
        Else
            List_AboutItem.Items.Add(TextBox_AboutItem.Text)
        End If
    End Sub

    Private Sub Button_ClearList_Click(sender As Object, e As EventArgs) Handles Button_ClearList.Click
        ' Only the recipe lists and the selection labels are reset; other settings stay as they
        ' are.
        xxx = MsgBox("確定清除商品列表？", vbCritical + vbYesNo + vbQuestion, "系統訊息")
        If xxx = vbYes Then
            List_AboutItem.Items.Clear()
            List_Trade.Items.Clear()
            List_Trade.SelectedIndex = -1
            Label_SelectIndex.Text = "第 - 頁商品已被選擇"
            Label_AboutSelectItem.Text = "商品說明：" + vbCrLf + "-"
        End If
    End Sub

    Private Sub Button_ClearAll_Click(sender As Object, e As EventArgs) Handles Button_ClearAll.Click
        xxx = MsgBox("確定清除所有設定？", vbCritical + vbYesNo + vbQuestion, "系統訊息")
        ' Resets the option checkboxes, the custom name and the trade lists, but leaves the
        ' coordinates, profession, career, custom trade switch and format choice as they are.
        If xxx = vbYes Then    'vbyes = 按是則離開
            Check_CustomName.Checked = False
            TextBox_CustomName.Text = ""
            Check_CustomNameVisible.Checked = False
            Check_NoNewOffer.Checked = False
            Check_Invulnerable.Checked = False
            Check_Persistent.Checked = False
            Check_Silent.Checked = False
            Check_CannotPickUpLoot.Checked = False
            Check_NOAI.Checked = False
            Check_NoMove.Checked = False
            List_AboutItem.Items.Clear()
            List_Trade.Items.Clear()
            List_Trade.SelectedIndex = -1
            Label_SelectIndex.Text = "第 - 頁商品已被選擇"
            Label_AboutSelectItem.Text = "商品說明：" + vbCrLf + "-"
        End If
    End Sub

    Private Sub Button_CallCustomItem_Click(sender As Object, e As EventArgs) Handles Button_CallCustomItem.Click
        Form_CustomItem.Show()
        Form_CustomItem.Focus()
        ' Opens the custom item form with its NBT tag mode selected.
        Form_CustomItem.Radio_NBTTag.Checked = True
    End Sub

    Private Sub Label_button_InA_Click(sender As Object, e As EventArgs) Handles Label_button_InA.Click
        Trade_UI_Reload(1)
    End Sub

    Private Sub Label_button_InB_Click(sender As Object, e As EventArgs) Handles Label_button_InB.Click
        Trade_UI_Reload(2)
    End Sub

    Private Sub Label_button_Out_Click(sender As Object, e As EventArgs) Handles Label_button_Out.Click
        Trade_UI_Reload(3)
    End Sub
    ''' <summary>
    ''' Out-of-range page numbers are clamped to 1 to 3 before choosing, so 0 shows page 1 and 5
    ''' shows page 3. The active page label gets &gt;n&lt; and gold text, and the others get plain
    ''' numbers in white.
    ''' </summary>
    Private Sub Trade_UI_Reload(ByVal trade_select As Int16)
        If trade_select < 1 Then
            trade_select = 1
        End If

        If trade_select > 3 Then
            trade_select = 3
        End If

        Select Case trade_select
            Case 1
                Group_InA.Visible = True
                Group_InB.Visible = False
                Group_Out.Visible = False
                Label_button_InA.Text = ">1<"
                Label_button_InB.Text = "2"
                Label_button_Out.Text = "3"
                Label_button_InA.ForeColor = Color.Gold
                Label_button_InB.ForeColor = Color.White
                Label_button_Out.ForeColor = Color.White
            Case 2
                Group_InA.Visible = False
                Group_InB.Visible = True
                Group_Out.Visible = False
                Label_button_InA.Text = "1"
                Label_button_InB.Text = ">2<"
                Label_button_Out.Text = "3"
                Label_button_InA.ForeColor = Color.White
                Label_button_InB.ForeColor = Color.Gold
                Label_button_Out.ForeColor = Color.White
            Case 3
                Group_InA.Visible = False
                Group_InB.Visible = False
                Group_Out.Visible = True
                Label_button_InA.Text = "1"
                Label_button_InB.Text = "2"
                Label_button_Out.Text = ">3<"
                Label_button_InA.ForeColor = Color.White
                Label_button_InB.ForeColor = Color.White
                Label_button_Out.ForeColor = Color.Gold
        End Select
    End Sub
End Class
