''' <summary>
''' Checks the command storage window through its own controls. Commands are added with the add
''' button or Enter in the text box, then copied, deleted with the button or the Delete key, and
''' cleared after a Yes answer to the confirmation. An empty command and a copy with nothing
''' selected are refused with a message. Each test empties the list first, so earlier items cannot
''' change the asserted contents.
''' </summary>
Public Class CommandStorageTests
    <Fact>
    Public Sub Stores_copies_deletes_and_clears_commands()
        Ui.Run(Sub()
                   Dim f = Program.Forms.Form_CommandStorage
                   f.Show()
                   f.ListBox_List.Items.Clear()
                   f.TextBox_Command.Text = "/say one"
                   f.Button_Add.PerformClick()
                   f.TextBox_Command.Text = "/say two"
                   Raise(f, "TextBox_Command_KeyDown", New KeyEventArgs(Keys.Enter))
                   f.TextBox_Command.Text = "/say three"
                   f.Button_Add.PerformClick()
                   Assert.Equal({"/say one", "/say two", "/say three"}, f.ListBox_List.Items.Cast(Of String).ToArray())
                   ' Adding a command also empties the text box.
                   Assert.Equal("", f.TextBox_Command.Text)
                   f.ListBox_List.SelectedIndex = 1
                   f.Button_Copy.PerformClick()
                   Assert.Equal("/say two", Clipboard.GetText())
                   ' Removes the selected "/say two"; Delete on index 0 then removes "/say one",
                   ' leaving only "/say three".
                   f.Button_Del.PerformClick()
                   f.ListBox_List.SelectedIndex = 0
                   Raise(f, "ListBox_List_KeyDown", New KeyEventArgs(Keys.Delete))
                   Assert.Equal({"/say three"}, f.ListBox_List.Items.Cast(Of String).ToArray())
                   Assert.Equal({"確定清空指令暫存清單？"}, MsgBoxes(Sub() f.Button_DelAll.PerformClick(), DialogResult.Yes))
                   Assert.Empty(f.ListBox_List.Items)
               End Sub)
    End Sub

    <Fact>
    Public Sub Refuses_an_empty_command_and_copying_with_nothing_selected()
        Ui.Run(Sub()
                   Dim f = Program.Forms.Form_CommandStorage
                   f.Show()
                   f.ListBox_List.Items.Clear()
                   f.TextBox_Command.Text = ""
                   Assert.Equal({"指令不能為空！"}, MsgBoxes(Sub() f.Button_Add.PerformClick()))
                   Assert.Equal({"指令不能為空！"}, MsgBoxes(Sub() Raise(f, "TextBox_Command_KeyDown", New KeyEventArgs(Keys.Enter))))
                   Assert.Empty(f.ListBox_List.Items)
                   ' The list is empty here, so no command can be selected.
                   Assert.Equal({"沒有選擇指令！"}, MsgBoxes(Sub() f.Button_Copy.PerformClick()))
               End Sub)
    End Sub
End Class
