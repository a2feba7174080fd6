Partial Public Class Form_TechnicalBlock
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 每個方塊一頁，依設計工具的順序：清單的第 i 項對應第 i 張圖與第 i 頁。
    ''' </summary>
    Dim Block_Pages As New List(Of TabPage)

    Private Sub Form_TechnicalBlock_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Mainmessage is the hint the MouseLeave handlers put back into BottomMessage.
        Mainmessage = "按 Ctrl+E 可以呼叫主選單。"
        ListBox_CommandType.SelectedIndex = 0
        ' Index 0 makes Block_ID return game names and index 1 the plain number.
        ListBox_IDType.SelectedIndex = 0
        ' The pages must be collected before the selection below runs, because that handler clears
        ' TabControl_Blocks and would leave only one page to find.
        For Each page As TabPage In TabControl_Blocks.TabPages
            Block_Pages.Add(page)
            ' Only ComboBoxes exactly two levels down (page, then container, then box) are set to
            ' index 0. One placed straight on a page, or nested deeper, is left alone. Each box
            ' reached must hold at least one item, or setting SelectedIndex to 0 throws.
            For Each group As Control In page.Controls
                For Each box As Control In group.Controls
                    If TypeOf box Is ComboBox Then CType(box, ComboBox).SelectedIndex = 0
                Next
            Next
        Next
        ' Selecting item 0 raises SelectedIndexChanged, which fills select_a and select_b and
        ' leaves only the first block's page visible before any command can be built.
        ListView_SelectBlock.Items(0).Selected = True
    End Sub

    Private Sub ListView_SelectBlock_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView_SelectBlock.SelectedIndexChanged
        ' 換選項時會先觸發一次沒有選取的事件。
        If ListView_SelectBlock.SelectedItems.Count > 0 Then
            ' select_a indexes both the image list and Block_Pages. The ListView items, the images
            ' and the pages must therefore keep the same order and count, or the lookup shows the
            ' wrong page or goes out of range.
            select_a = ListView_SelectBlock.SelectedIndices(0)
            ' 例如 "0017:12 - 橡木原木(六面樹皮)" 取 "0017:12"
            select_b = Split(ListView_SelectBlock.SelectedItems(0).Text, " - ")(0)
            Label_SelectedBlock.Text = "已選擇的方塊：" & vbCrLf & ListView_SelectBlock.SelectedItems(0).Text
            Label_BlockImage.ImageIndex = select_a
            ' TabPage 無法隱藏，只能移除後再加回來；移除的頁面會保留其中的設定。
            TabControl_Blocks.TabPages.Clear()
            TabControl_Blocks.TabPages.Add(Block_Pages(select_a))
        End If
    End Sub

    Private Sub ListBox_CommandType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox_CommandType.SelectedIndexChanged
        ' The list and the tabs share one order: index 0 is give and 1 is setblock, the same cases
        ' Button_Output_Click handles.
        TabControl_CommandType.SelectedIndex = ListBox_CommandType.SelectedIndex
    End Sub

    Private Sub CheckBox_Block0137_01_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_Block0137_01.CheckedChanged
        ' The group is editable only while the box is checked. Command_Block_Data also returns 0
        ' when it is unchecked, so values in the disabled group never reach the command.
        Group_Block0137_02.Enabled = CheckBox_Block0137_01.Checked
    End Sub

    Private Sub CheckBox_Block0210_01_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_Block0210_01.CheckedChanged
        ' Same pairing as block 0137, for block 0210.
        Group_Block0210_02.Enabled = CheckBox_Block0210_01.Checked
    End Sub

    Private Sub CheckBox_Block0211_01_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_Block0211_01.CheckedChanged
        ' Same pairing as block 0137, for block 0211.
        Group_Block0211_02.Enabled = CheckBox_Block0211_01.Checked
    End Sub

    Private Sub Button_target_Click(sender As Object, e As EventArgs) Handles Button_target.Click
        Dialog_TargetSelect.ShowDialog()
        ' Only OK copies the chosen target; any other result keeps the current text of
        ' ComboBox_give.
        If Dialog_TargetSelect.DialogResult = Windows.Forms.DialogResult.OK Then
            ComboBox_give.Text = Dialog_TargetSelect.TargetSelect_Result
        End If
    End Sub

    Private Sub Button_setblock_position_Click(sender As Object, e As EventArgs) Handles Button_setblock_position.Click
        ' A bare ~ in all three fields makes setblock use the position where the command runs.
        TextBox_setblock_X.Text = "~"
        TextBox_setblock_Y.Text = "~"
        TextBox_setblock_Z.Text = "~"
    End Sub

    ''' <summary>
    ''' 方塊ID：數字型是方塊文字裡的數字 (0137 是 137)，英文型是遊戲裡的方塊名稱。
    ''' </summary>
    Private Function Block_ID() As String
        ' The number is the part before ":", so "0017:12" gives 17 and "0137" gives 137; CInt
        ' drops the leading zeros.
        Dim number As Integer = CInt(Split(select_b, ":")(0))
        ' In numeric mode, "0137" is returned as "137".
        If ListBox_IDType.SelectedIndex = 1 Then Return CStr(number)
        Select Case number
            Case 9
                Return "water"
            Case 11
                Return "lava"
            Case 17
                Return "log"
            Case 34
                Return "piston_head"
            Case 43
                Return "double_stone_slab"
            Case 46
                Return "tnt"
            Case 51
                Return "fire"
            Case 59
                Return "wheat"
            Case 60
                Return "farmland"
            Case 62
                Return "lit_furnace"
            Case 74
                Return "lit_redstone_ore"
            Case 75
                Return "unlit_redstone_torch"
            Case 83
                Return "reeds"
            Case 86
                Return "pumpkin"
            Case 90
                Return "portal"
            Case 92
                Return "cake"
            Case 94
                Return "powered_repeater"
            Case 99
                Return "brown_mushroom_block"
            Case 100
                Return "red_mushroom_block"
            Case 104
                Return "pumpkin_stem"
            Case 105
                Return "melon_stem"
            Case 118
                Return "cauldron"
            Case 119
                Return "end_portal"
            Case 127
                Return "cocoa"
            Case 137
                Return "command_block"
            Case 141
                Return "carrots"
            Case 142
                Return "potatoes"
            Case 150
                Return "powered_comparator"
            Case 162
                Return "log2"
            Case 166
                Return "barrier"
            Case 170
                Return "hay_block"
            Case 207
                Return "beetroots"
            Case 208
                Return "grass_path"
            Case 209
                Return "end_gateway"
            Case 210
                Return "repeating_command_block"
            Case 211
                Return "chain_command_block"
        End Select
        ' Any number without a case here, for example 1, gives an empty string in name mode.
        Return ""
    End Function

    ''' <summary>
    ''' 方塊的副ID：方塊文字寫有副ID的直接使用 ("0017:12" 是 12)，其餘依該方塊頁面上的設定。
    ''' </summary>
    Private Function Block_Data() As Integer
        ' When the block text carries its own data value, the page controls are ignored; "0017:12"
        ' gives 12 whatever they hold.
        If select_b.Contains(":") Then Return CInt(Split(select_b, ":")(1))
        ' Keys are compared as four-digit text, so select_b must keep its leading zeros for these
        ' cases to match.
        Select Case select_b
            Case "0034"
                ' The item's position is the data value, so item n yields n and the list order
                ' must match the value order.
                Return ComboBox_Block0034_01.SelectedIndex
            Case "0059"
                Return ComboBox_Block0059_01.SelectedIndex
            Case "0062"
                ' Val reads the leading number of the item text, so that text carries the value
                ' itself; text with no leading number gives 0.
                Return Val(ComboBox_Block0062_01.Text)
            Case "0083"
                ' The Decimal value is converted to Integer on return.
                Return NumericUpDown_Block0083_01.Value
            Case "0090"
                ' 東西向為 1，南北向為 2
                Return ComboBox_Block0090_01.SelectedIndex + 1
            Case "0092"
                Return ComboBox_Block0092_01.SelectedIndex
            Case "0094"
                ' 方向：0 北、1 東、2 南、3 西；延遲每多 1 tick 加 4
                Return ComboBox_Block0094_01.SelectedIndex + ComboBox_Block0094_02.SelectedIndex * 4
            Case "0099", "0100"
                ' 六面皆為蘑菇磚
                Return 14
            Case "0104"
                Return ComboBox_Block0104_01.SelectedIndex
            Case "0105"
                Return ComboBox_Block0105_01.SelectedIndex
            Case "0118"
                Return ComboBox_Block0118_01.SelectedIndex
            Case "0127"
                ' 方向：0 南、1 西、2 北、3 東；生長階段每一階加 4
                Return ComboBox_Block0127_01.SelectedIndex + ComboBox_Block0127_02.SelectedIndex * 4
            Case "0137"
                Return Command_Block_Data(CheckBox_Block0137_01, ComboBox_Block0137_01, ComboBox_Block0137_02)
            Case "0141"
                Return ComboBox_Block0141_01.SelectedIndex
            Case "0142"
                Return ComboBox_Block0142_01.SelectedIndex
            Case "0150"
                ' The leading numbers of the three item texts are added; texts that start with 1,
                ' 4 and 8 give 13.
                Return Val(ComboBox_Block0150_01.Text) + Val(ComboBox_Block0150_02.Text) + Val(ComboBox_Block0150_03.Text)
            Case "0170"
                ' 六面皆為側面材質
                Return 12
            Case "0207"
                Return ComboBox_Block0207_01.SelectedIndex
            Case "0210"
                Return Command_Block_Data(CheckBox_Block0210_01, ComboBox_Block0210_01, ComboBox_Block0210_02)
            Case "0211"
                Return Command_Block_Data(CheckBox_Block0211_01, ComboBox_Block0211_01, ComboBox_Block0211_02)
        End Select
        ' Blocks with no case and no ":" in their text, such as "0046", get data value 0.
        Return 0
    End Function

    ''' <summary>
    ''' 指令方塊：方向 0 下、1 上、2 北、3 南、4 西、5 東，有條件再加 8；不調整設定時為 0。
    ''' </summary>
    Private Function Command_Block_Data(adjust As CheckBox, facing As ComboBox, condition As ComboBox) As Integer
        If Not adjust.Checked Then Return 0
        ' Example: facing index 5 (east) with condition index 1 gives 5 + 1 × 8 = 13; both at
        ' index 0 give 0.
        Return facing.SelectedIndex + condition.SelectedIndex * 8
    End Function

    Private Sub Button_Output_Click(sender As Object, e As EventArgs) Handles Button_Output.Click
        ' commandok 在每次按下時重設；檢查失敗時輸出欄保留上一次成功的指令。
        commandok = 1
        Output = ""
        Select Case ListBox_CommandType.SelectedIndex
            Case 0
                If ComboBox_give.Text = "" Then
                    commandok = 0
                    xxx = MsgBox("給予的對象不能為空白。", vbCritical, "錯誤")
                End If
                ' The command is built even after a failed check, but it only reaches Text_OutPut
                ' while commandok stays 1. Example: target "@p", block "0137" with adjustment off
                ' and amount 1 give "/give @p command_block 1 0".
                Output = "/give " & ComboBox_give.Text & " " & Block_ID() & " " & NumericUpDown_give.Value & " " & Block_Data()
            Case 1
                ' Any mix of blank fields gives one message. Example: "~ ~ ~" with an unadjusted
                ' "0137" gives "/setblock ~ ~ ~ command_block 0".
                If TextBox_setblock_X.Text = "" Or TextBox_setblock_Y.Text = "" Or TextBox_setblock_Z.Text = "" Then
                    commandok = 0
                    xxx = MsgBox("座標欄不能為空白。", vbCritical, "錯誤")
                End If
                Output = "/setblock " & TextBox_setblock_X.Text & " " & TextBox_setblock_Y.Text & " " & TextBox_setblock_Z.Text & " " & Block_ID() & " " & Block_Data()
        End Select
        If commandok = 1 Then
            Text_OutPut.Text = Output
            BottomMessage.Text = "指令生成成功！"
        End If
    End Sub

    Private Sub Button_Output_MouseLeave(sender As Object, e As EventArgs) Handles Button_Output.MouseLeave
        ' The success text stays only until the pointer leaves the button, then the hint returns.
        BottomMessage.Text = Mainmessage
    End Sub

    Private Sub Copy_Command()
        ' Clipboard.SetText 不接受空字串，輸出欄是空的就只顯示訊息。
        If Text_OutPut.Text <> "" Then
            My.Computer.Clipboard.SetText(Text_OutPut.Text)
            BottomMessage.Text = "指令複製成功！"
        Else
            BottomMessage.Text = "輸出區沒有任何文字，因此不執行複製。"
        End If
    End Sub

    Private Sub Button_Copy_Click(sender As Object, e As EventArgs) Handles Button_Copy.Click
        ' The button and the menu item share Copy_Command, so both behave the same way.
        Copy_Command()
    End Sub

    Private Sub 複製指令ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 複製指令ToolStripMenuItem.Click
        Copy_Command()
    End Sub

    Private Sub Button_Copy_MouseLeave(sender As Object, e As EventArgs) Handles Button_Copy.MouseLeave
        BottomMessage.Text = Mainmessage
    End Sub

    Private Sub 呼叫主選單ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 呼叫主選單ToolStripMenuItem.Click
        ' Shows the main menu's default instance and brings it forward, the same way the menu
        ' opens this window.
        Form_Main.Show()
        Form_Main.Focus()
    End Sub

    Private Sub 關閉此視窗ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 關閉此視窗ToolStripMenuItem.Click
        ' Closes only this window; the item below ends the whole process.
        Me.Close()
    End Sub

    Private Sub 結束整個程式ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 結束整個程式ToolStripMenuItem.Click
        xxx = MsgBox("確定要關閉整個程式？" & vbCrLf & "其他功能視窗將會被一起關閉！", vbYesNo + vbCritical + vbQuestion, "系統訊息")
        ' End stops the process at once, so every other window closes too.
        If xxx = vbYes Then End
    End Sub

End Class
