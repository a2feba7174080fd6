''' <summary>
''' Drives the common-command window and checks the clipboard after each button, because the buttons
''' place their command there. The tests cover giving a command block to a target with a count, and
''' teleporting by a count chosen from a menu. They also cover colour and format codes whose prefix
''' comes from a list, and the fixed commands. Window shows the form before each test uses it.
''' </summary>
Public Class CommonCommandTests
    Private Shared Function Window() As Form_CommonCommand
        Dim f = Program.Forms.Form_CommonCommand
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub Gives_a_command_block_to_the_target()
        Ui.Run(Sub()
                   Dim f = Window()
                   f.TextBox_CommandBlock.Text = "@a"
                   f.NumericUpDown_CommandBlock.Value = 3
                   f.Button_CommandBlock.PerformClick()
                   Assert.Equal("/give @a command_block 3", Clipboard.GetText())
                   ' The clipboard is seeded so the next assertion proves that a refused click
                   ' leaves it untouched.
                   Clipboard.SetText("before")
                   f.TextBox_CommandBlock.Text = ""
                   Assert.Equal({"「玩家名或目標」欄不可為空白！"}, MsgBoxes(Sub() f.Button_CommandBlock.PerformClick()))
                   Assert.Equal("before", Clipboard.GetText())
               End Sub)
    End Sub

    <Fact>
    Public Sub Teleports_up_or_down_by_the_boxs_value()
        Ui.Run(Sub()
                   Dim f = Window()
                   ' The menu item sets the count to 20, and the teleport button then uses that
                   ' count.
                   f.往上20格ToolStripMenuItem.PerformClick()
                   f.Button_TpUp.PerformClick()
                   Assert.Equal("/tp ~ ~20 ~", Clipboard.GetText())
                   f.往下300格ToolStripMenuItem.PerformClick()
                   ' The group title follows the chosen count and keeps the word for up even with
                   ' a negative number, which turns the command into ~-300.
                   Assert.Equal("往上 tp -300 格", f.Group_TpUp.Text)
                   f.Button_TpUp.PerformClick()
                   Assert.Equal("/tp ~ ~-300 ~", Clipboard.GetText())
               End Sub)
    End Sub

    <Fact>
    Public Sub The_colour_code_preview_takes_its_prefix_from_the_list()
        Ui.Run(Sub()
                   ' A window opened anew shows the designer's "&0".
                   Program.Forms.Form_CommonCommand.Close()
                   Dim f = Window()
                   Assert.Equal("&0", f.TextBox_TextColor.Text)
                   f.ListBox_TextColor.SelectedIndex = 0
                   f.C鮮紅ToolStripMenuItem.PerformClick()
                   Assert.Equal("&C", f.TextBox_TextColor.Text)
                   Assert.Equal(Color.Red, f.TextBox_TextColor.ForeColor)
                   f.ListBox_TextColor.SelectedIndex = 1
                   Assert.Equal("§C", f.TextBox_TextColor.Text)
                   f.L粗體ToolStripMenuItem.PerformClick()
                   Assert.Equal("§L", f.TextBox_TextColor.Text)
                   Assert.True(f.TextBox_TextColor.Font.Bold)
                   f.Button_TextColor.PerformClick()
                   Assert.Equal("§L", Clipboard.GetText())
               End Sub)
    End Sub

    <Fact>
    Public Sub The_fixed_command_buttons_copy_their_commands()
        Ui.Run(Sub()
                   Dim f = Window()
                   Dim buttons As New Dictionary(Of Button, String) From {
                       {f.Button_WeatherClear, "/weather clear 1000000"},
                       {f.Button_ClearItemsOnGround, "/kill @e[type=Item]"},
                       {f.Button_Difficulty0, "/difficulty 0"}, {f.Button_Difficulty3, "/difficulty 3"},
                       {f.Button_GameMode0, "/gamemode 0"}, {f.Button_GameMode1, "/gamemode 1"},
                       {f.Button_GameMode2, "/gamemode 2"}, {f.Button_GameMode3, "/gamemode 3"},
                       {f.Button_TimeSet0, "/time set 0"}, {f.Button_TimeSet6000, "/time set 6000"},
                       {f.Button_TimeSet12000, "/time set 12000"}, {f.Button_TimeSet18000, "/time set 18000"}}
                   ' Each fixed button is clicked in turn, and the clipboard must then hold
                   ' exactly that button's command.
                   For Each pair In buttons
                       pair.Key.PerformClick()
                       Assert.Equal(pair.Value, Clipboard.GetText())
                   Next
               End Sub)
    End Sub
End Class
