''' <summary>
''' Checks the technical block form's give and setblock commands. Pick shows the form and selects
''' the block whose list text starts with the given code and a space, which brings up only that
''' block's settings page. The tests then set the page's options, the command and ID types, and the
''' target or coordinates, and press Output.
''' </summary>
Public Class TechnicalBlockTests
    Private Shared Function Pick(block As String) As Form_TechnicalBlock
        Dim f = Program.Forms.Form_TechnicalBlock
        f.Show()
        ' The trailing space keeps a code from matching a longer code that starts with it, such as
        ' 0017 against 0017:14; First throws if no row matches.
        Dim item = f.ListView_SelectBlock.Items.Cast(Of ListViewItem).First(Function(i) i.Text.StartsWith(block & " "))
        item.Selected = True
        Return f
    End Function

    <Fact>
    Public Sub Gives_a_command_block_and_copies_the_command()
        Ui.Run(Sub()
                   Dim f = Pick("0137")
                   f.ListBox_CommandType.SelectedIndex = 0
                   f.ListBox_IDType.SelectedIndex = 0
                   f.ComboBox_give.Text = "@p"
                   f.NumericUpDown_give.Value = 1
                   f.Button_Output.PerformClick()
                   ' Command type 0 is give and ID type 0 is the text ID; the target and count are
                   ' taken as typed, and this block gives data 0.
                   Assert.Equal("/give @p command_block 1 0", f.Text_OutPut.Text)
                   f.Button_Copy.PerformClick()
                   Assert.Equal("/give @p command_block 1 0", Clipboard.GetText())
               End Sub)
    End Sub

    <Fact>
    Public Sub Setblock_with_numeric_ID_and_a_data_value_from_the_page()
        Ui.Run(Sub()
                   Dim f = Pick("0150")
                   f.ComboBox_Block0150_01.SelectedItem = "1 向西"
                   f.ComboBox_Block0150_02.SelectedItem = "4 前端紅石火把 - 點亮"
                   f.ComboBox_Block0150_03.SelectedItem = "8 充能狀態"
                   f.ListBox_CommandType.SelectedIndex = 1
                   ' Choosing setblock also switches to its tab.
                   Assert.Equal(f.TabPage_setblock, f.TabControl_CommandType.SelectedTab)
                   f.ListBox_IDType.SelectedIndex = 1
                   f.TextBox_setblock_X.Text = "10"
                   f.TextBox_setblock_Y.Text = "64"
                   f.TextBox_setblock_Z.Text = "-5"
                   f.Button_Output.PerformClick()
                   ' ID type 1 gives the number 150, and the data value is the sum of the numbers
                   ' leading the three picked options: 1 + 4 + 8 = 13.
                   Assert.Equal("/setblock 10 64 -5 150 13", f.Text_OutPut.Text)
                   ' Returns to give with text IDs for later uses of this form.
                   f.ListBox_CommandType.SelectedIndex = 0
                   f.ListBox_IDType.SelectedIndex = 0
               End Sub)
    End Sub

    <Fact>
    Public Sub Fixed_and_command_block_data_values()
        Ui.Run(Sub()
                   Dim f = Pick("0211")
                   f.ComboBox_Block0211_01.SelectedItem = "向東"
                   f.ComboBox_Block0211_02.SelectedItem = "有條件"
                   f.ComboBox_give.Text = "@a"
                   f.Button_Output.PerformClick()
                   Assert.Equal("/give @a chain_command_block 1 13", f.Text_OutPut.Text)
                   f.CheckBox_Block0211_01.Checked = False
                   Assert.False(f.Group_Block0211_02.Enabled)
                   f.Button_Output.PerformClick()
                   ' Unchecking the first option disables the second group and drops the data
                   ' value to 0.
                   Assert.Equal("/give @a chain_command_block 1 0", f.Text_OutPut.Text)
                   f.CheckBox_Block0211_01.Checked = True
                   Pick("0017:14")
                   f.Button_Output.PerformClick()
                   ' A code with a colon carries its own fixed data value, here 14, and the @a
                   ' target stays from the previous block.
                   Assert.Equal("/give @a log 1 14", f.Text_OutPut.Text)
                   f.ComboBox_give.Text = "@p"
               End Sub)
    End Sub

    <Fact>
    Public Sub Only_the_picked_blocks_page_shows_and_keeps_its_values()
        Ui.Run(Sub()
                   Dim f = Pick("0062")
                   Assert.Equal({f.TabPage_0062}, f.TabControl_Blocks.TabPages.Cast(Of TabPage).ToArray())
                   Assert.Equal("已選擇的方塊：" & vbCrLf & "0062 - 燃燒中的熔爐", f.Label_SelectedBlock.Text)
                   Assert.Equal(13, f.Label_BlockImage.ImageIndex)
                   f.ComboBox_Block0062_01.SelectedIndex = 2
                   ' Moving to another block and back keeps the furnace page's choice, which ends
                   ' up as data value 4.
                   Pick("0009")
                   Assert.Equal({f.TabPage_0009}, f.TabControl_Blocks.TabPages.Cast(Of TabPage).ToArray())
                   Pick("0062")
                   f.Button_Output.PerformClick()
                   Assert.EndsWith(" lit_furnace 1 4", f.Text_OutPut.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub An_empty_target_or_coordinate_is_refused_and_the_output_kept()
        Ui.Run(Sub()
                   Dim f = Pick("0166")
                   f.ComboBox_give.Text = "@p"
                   f.Button_Output.PerformClick()
                   Dim good = f.Text_OutPut.Text
                   f.ComboBox_give.Text = ""
                   ' An empty target is refused with a message box and no new command.
                   Assert.Equal({"給予的對象不能為空白。"}, MsgBoxes(Sub() f.Button_Output.PerformClick()))
                   f.ComboBox_give.Text = "@p"
                   f.ListBox_CommandType.SelectedIndex = 1
                   f.TextBox_setblock_Y.Text = ""
                   ' In setblock mode, an empty coordinate is refused the same way.
                   Assert.Equal({"座標欄不能為空白。"}, MsgBoxes(Sub() f.Button_Output.PerformClick()))
                   ' Both refusals leave the command from the first press.
                   Assert.Equal(good, f.Text_OutPut.Text)
                   f.Button_setblock_position.PerformClick()
                   f.ListBox_CommandType.SelectedIndex = 0
               End Sub)
    End Sub
End Class
