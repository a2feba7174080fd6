''' <summary>
''' Exercises the entity summon window. Fresh shows the window, clears it with its own clear button
''' and selects an entity by its list text. Tests then set options and compare the output line
''' exactly. The cases are the common tags, escaping inside names, and tags written only from the
''' chosen entity's own page. The refusals are blank coordinates, an unsupported version, category
''' or entity, after which the last good output must remain.
''' </summary>
Public Class CustomEntityTests
    Private Shared Function Fresh(entity As String) As Form_CustomEntity
        Dim f = Program.Forms.Form_CustomEntity
        f.Show()
        Press(f.Button_Clear)
        f.ListBox_entity.SelectedItem = entity
        Return f
    End Function

    <Fact>
    Public Sub Summons_a_zombie_with_common_and_zombie_tags()
        Ui.Run(Sub()
                   Dim f = Fresh("殭屍")
                   ' Selecting the zombie switches the entity-specific tabs to index 1.
                   Assert.Equal(1, f.TabControl_specific_tag.SelectedIndex)
                   f.TextBox_summon_Y.Text = "~5"
                   f.CheckBox_CustomName.Checked = True
                   f.TextBox_CustomName.Text = "Bob"
                   f.CheckBox_CustomNameVisible.Checked = True
                   f.CheckBox_HP.Checked = True
                   f.NumericUpDown_HP.Value = 10
                   f.CheckBox_zombie_isBaby.Checked = True
                   f.CheckBox_zombie_CanBreakDoors.Checked = True
                   Press(f.Button_Output)
                   ' X and Z keep the "~" left by the clear button, and the entered 10 appears as
                   ' 20, twice the box value, in both Base and Health.
                   Assert.Equal("/summon minecraft:zombie ~ ~5 ~ {CustomName:""Bob"",CustomNameVisible:1b,Attributes:[{Base:20d,Name:""generic.maxHealth""}],Health:20f,IsBaby:1b,CanBreakDoors:1b}", f.Text_OutPut.Text)
                   Press(f.Button_Copy)
                   Assert.Equal(f.Text_OutPut.Text, Clipboard.GetText())
                   f.TextBox_CustomName.Text = "Bob ""the"" \o/"
                   Press(f.Button_Output)
                   ' Each quote in the name gains a backslash and each backslash is doubled: Bob
                   ' "the" \o/ becomes Bob \"the\" \\o/.
                   Assert.StartsWith("/summon minecraft:zombie ~ ~5 ~ {CustomName:""Bob \""the\"" \\o/"",", f.Text_OutPut.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Writes_the_tags_of_each_entity_with_its_own_page()
        Ui.Run(Sub()
                   Dim f = Fresh("村民殭屍")
                   f.CheckBox_zombievillager_IsBaby.Checked = True
                   f.CheckBox_zombievillager_Profession.Checked = True
                   f.ComboBox_zombievillager_Profession.SelectedIndex = 3
                   Press(f.Button_Output)
                   Assert.Equal("/summon minecraft:zombie_villager ~ ~ ~ {IsBaby:1b,Profession:3}", f.Text_OutPut.Text)
                   f = Fresh("屍殼")
                   f.CheckBox_husk_CanBreakDoors.Checked = True
                   Press(f.Button_Output)
                   Assert.Equal("/summon minecraft:husk ~ ~ ~ {CanBreakDoors:1b}", f.Text_OutPut.Text)
                   f = Fresh("苦力怕／高壓苦力怕")
                   f.CheckBox_creeper_powered.Checked = True
                   f.CheckBox_creeper_ExplosionRadius.Checked = True
                   f.NumericUpDown_creeper_ExplosionRadius.Value = 6
                   f.CheckBox_creeper_Fuse.Checked = True
                   f.CheckBox_creeper_ignited.Checked = True
                   Press(f.Button_Output)
                   ' Fuse:30 appears though its box was never set, so 30 is the value left after
                   ' the clear.
                   Assert.Equal("/summon minecraft:creeper ~ ~ ~ {powered:1b,ExplosionRadius:6,Fuse:30,ignited:1b}", f.Text_OutPut.Text)
                   ' A zombie's options are not written for another entity.
                   f = Fresh("骷髏")
                   f.CheckBox_zombie_isBaby.Checked = True
                   Press(f.Button_Output)
                   ' The zombie option stays checked, yet the skeleton's command carries no tags
                   ' at all.
                   Assert.Equal("/summon minecraft:skeleton ~ ~ ~", f.Text_OutPut.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub A_blank_coordinate_and_the_unwritten_versions_and_entities_are_refused()
        Ui.Run(Sub()
                   Dim f = Fresh("蜘蛛")
                   Press(f.Button_Output)
                   Dim good = f.Text_OutPut.Text
                   f.TextBox_summon_X.Text = ""
                   f.TextBox_summon_Z.Text = ""
                   ' Two blank fields give two messages, one for each field.
                   Assert.Equal({"座標不能空白！", "座標不能空白！"}, MsgBoxes(Sub() Press(f.Button_Output)))
                   ' Refilling the coordinates ensures the later refusals come from the version,
                   ' category and entity checks, not from blanks.
                   Press(f.Button_summon_Position)
                   f.ComboBox_Version.SelectedIndex = 1
                   Assert.Equal({"選擇的Minecraft版本還沒被寫入程式碼！" & vbCrLf & "(目前版本只能選擇1.11以上)"}, MsgBoxes(Sub() Press(f.Button_Output)))
                   f.ComboBox_Version.SelectedIndex = 0
                   f.Combo_entity_category.SelectedIndex = 5
                   ' Category 5 is refused with exactly one message.
                   Assert.Single(MsgBoxes(Sub() Press(f.Button_Output)))
                   f.Combo_entity_category.SelectedIndex = 1
                   ' Clearing the list on a category switch leaves no entity selected for a moment.
                   f.ListBox_entity.SelectedIndex = -1
                   f.ListBox_entity.SelectedItem = "馬／驢／騾"
                   Assert.Single(MsgBoxes(Sub() Press(f.Button_Output)))
                   ' After every refusal, the output still holds the spider command from the first
                   ' press.
                   Assert.Equal(good, f.Text_OutPut.Text)
               End Sub)
    End Sub
End Class
