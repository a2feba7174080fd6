''' <summary>
''' Builds potion give commands and a villager export from the potion form. Fresh shows the form,
''' answers Yes to the reset prompt and unchecks the colour option, so each test starts from empty
''' data. Each test then picks a version, a potion and effects, adds them, and presses Output.
''' </summary>
Public Class PotionTests
    Private Shared Function Fresh() As Form_Potion_Item
        Dim f = Program.Forms.Form_Potion_Item
        f.Show()
        MsgBoxes(Sub() Press(f.Button_ResetData), DialogResult.Yes)
        f.Check_color.Checked = False
        Return f
    End Function

    <Fact>
    Public Sub Gives_a_potion_with_effects_colour_name_and_lore()
        Ui.Run(Sub()
                   Dim f = Fresh()
                   f.ListBox_version.SelectedIndex = 0
                   Choose(f.ListView_19, 1)
                   Choose(f.ListView_effect, 0)
                   f.UpDown_Level.Value = 1
                   f.UpDown_Seconds.Value = 30
                   Press(f.Button_add)
                   f.ColorDialog_Potion.Color = Color.FromArgb(255, 128, 0)
                   ' The colour dialog's colour is preset and the dialog is answered with OK; the
                   ' colour 255, 128, 0 packs as 255×65536 + 128×256 + 0 = 16744448.
                   MsgBoxes(Sub() Press(f.Button_color), DialogResult.OK, "DialogForm")
                   f.Check_color.Checked = True
                   f.TextBox_itemname.Text = "Swift"
                   f.TextBox_iteminfo.Text = "x" & vbLf & "y"
                   Press(f.Button_Output)
                   ' Effect row 0 becomes Id 1, level 1 stays Amplifier 1, and 30 seconds become
                   ' Duration 600, at twenty per second. The two lore lines come from the line
                   ' feed in the text box.
                   Assert.Equal("/give @p minecraft:splash_potion 1 0 {CustomPotionEffects:[{Id:1,Amplifier:1,Duration:600}],CustomPotionColor:16744448,display:{Name:""Swift"",Lore:[""x"",""y""]}}", f.Text_Output.Text)
                   Press(f.Button_Copy)
                   Assert.Equal(f.Text_Output.Text, Clipboard.GetText())
               End Sub)
    End Sub

    <Fact>
    Public Sub The_1_8_potion_takes_its_data_value_and_splash_adds_8192_once()
        Ui.Run(Sub()
                   Dim f = Fresh()
                   f.ListBox_version.SelectedIndex = 2
                   Assert.Equal(1, f.TabControl_potionType.SelectedIndex)
                   Choose(f.ListView_18, 0)
                   f.CheckBox_18splash.Checked = True
                   Press(f.Button_Output)
                   ' With splash checked, the data value gains 8192: 8193 + 8192 = 16385.
                   Assert.Equal("/give @p minecraft:potion 1 16385", f.Text_Output.Text)
                   Press(f.Button_Output)
                   ' A second Output does not add 8192 again.
                   Assert.Equal("/give @p minecraft:potion 1 16385", f.Text_Output.Text)
                   f.ListView_18.SelectedItems.Clear()
                   Press(f.Button_Output)
                   ' With no row selected, the last data value is kept.
                   Assert.Equal("/give @p minecraft:potion 1 16385", f.Text_Output.Text)
                   f.CheckBox_18splash.Checked = False
                   Press(f.Button_Output)
                   Assert.Equal("/give @p minecraft:potion 1 8193", f.Text_Output.Text)
                   ' Puts the version list back to 0 for the next use of this form.
                   f.ListBox_version.SelectedIndex = 0
               End Sub)
    End Sub

    <Fact>
    Public Sub Exports_the_potion_to_a_villager_trade()
        Ui.Run(Sub()
                   Dim f = Fresh()
                   f.ListBox_version.SelectedIndex = 0
                   Choose(f.ListView_19, 0)
                   Choose(f.ListView_effect, 9)
                   f.UpDown_Level.Value = 0
                   f.UpDown_Seconds.Value = 5
                   Press(f.Button_add)
                   f.UpDown_items.Value = 2
                   Dim export = Program.Forms.Dialog_ItemGOTO
                   Modal(export, Sub() Raise(export, "Label_button_InB_Click"), Sub() Press(f.Button_Export))
                   Dim villager = Program.Forms.Form_Villager
                   Assert.Equal("minecraft:potion", villager.TextBox_InBmain.Text)
                   Assert.Equal("0", villager.TextBox_InBsub.Text)
                   Assert.Equal(2, villager.NumericUpDown_InB.Value)
                   ' Effect row 9 gives Id 10, and 5 seconds give Duration 100; the count of 2
                   ' goes to the slot's number box.
                   Assert.Equal("{CustomPotionEffects:[{Id:10,Amplifier:0,Duration:100}]}", villager.TextBox_InBNBTTag.Text)
               End Sub)
    End Sub
End Class
