''' <summary>
''' Builds a Minecraft /summon command from what the user picks on the form and shows it so it can
''' be copied. Picking a category fills the entity list, and picking an entity chooses which tab of
''' entity-specific options is shown. Button_Output_Click reads all of these controls to put
''' together the entity id, the coordinates and an NBT compound. It writes the result to Text_OutPut
''' only if no check failed along the way. The form-level fields hold the flags and partial strings
''' of a single build, and each build resets them first; hover handlers show hints in BottomMessage
''' and put Mainmessage back on leave.
''' </summary>
Public Class Form_CustomEntity
    ''' <summary>
    ''' xxx only receives MsgBox results. commandok is 1 while the build is valid and 0 once any
    ''' check fails. tags and attributes are 0/1 flags that record whether an entry has already been
    ''' written, so a comma goes before every entry except the first.
    ''' </summary>
    Dim xxx As Int16, commandok As Int16, tags As Int16, attributes As Int16  'For MsgBox Return Value
    ''' <summary>
    ''' Output collects the command itself, OutputNBT collects the {...} compound, and
    ''' OutputAttributes collects the Attributes:[...] list before it is merged into OutputNBT.
    ''' </summary>
    Dim Output As String, OutputNBT As String, OutputAttributes As String 'For Output String 
    ''' <summary>
    ''' This is the default status-bar text; every MouseLeave handler and the HP Enter handler put
    ''' it back.
    ''' </summary>
    Dim Mainmessage As String = "按 Ctrl+E 可以呼叫主選單。"

    Private Sub 呼叫主選單ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 呼叫主選單ToolStripMenuItem.Click
        ' Shows and focuses the Form_Main default instance, so the menu form comes back even if it
        ' was hidden.
        Form_Main.Show()
        Form_Main.Focus()
    End Sub

    Private Sub 關閉此視窗ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 關閉此視窗ToolStripMenuItem.Click

        Me.Close()

    End Sub

    Private Sub 結束整個程式ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 結束整個程式ToolStripMenuItem.Click
        ' The user must answer Yes before the whole program shuts down, and the message warns that
        ' the other feature windows close along with it.
        xxx = MsgBox("確定要關閉整個程式？" & Chr(13) & Chr(10) & "其他功能視窗將會被一起關閉！", vbYesNo + vbCritical + vbQuestion, "系統訊息")
        If xxx = vbYes Then
            End
        End If

    End Sub

    Private Sub Form_CustomEntity_Load(sender As Object, e As EventArgs) Handles Me.Load
        ComboBox_Version.SelectedIndex = 0
        ComboBox_commandType.SelectedIndex = 0
        Combo_entity_category.SelectedIndex = 0
        ListBox_entity.SelectedIndex = 0
        ComboBox_zombievillager_Profession.SelectedIndex = 0
        ' HP editing begins in label mode. Label_HP_Click shows the NumericUpDown, and pressing
        ' Enter hides it again.
        NumericUpDown_HP.Visible = False
        Label_HP.Visible = True
    End Sub

    Private Sub ComboBox_Version_MouseEnter(sender As Object, e As EventArgs) Handles ComboBox_Version.MouseEnter
        BottomMessage.Text = "選擇使用的Minecraft版本。"
    End Sub

    Private Sub ComboBox_Version_MouseLeave(sender As Object, e As EventArgs) Handles ComboBox_Version.MouseLeave
        BottomMessage.Text = Mainmessage
    End Sub

    Private Sub Button_summon_Position_Click(sender As Object, e As EventArgs) Handles Button_summon_Position.Click
        ' "~" is Minecraft's relative coordinate, so this button puts the spawn point at the
        ' command's own position.
        TextBox_summon_X.Text = "~"
        TextBox_summon_Y.Text = "~"
        TextBox_summon_Z.Text = "~"
    End Sub

    Private Sub Combo_entity_category_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_entity_category.SelectedIndexChanged

        ' Each category index rebuilds the list from scratch. The display strings added here must
        ' match the Case labels in Button_Output_Click and ListBox_entity_SelectedIndexChanged
        ' character for character, because those methods pick the entity id and the option tab by
        ' comparing text.
        Select Case Combo_entity_category.SelectedIndex
            Case 0 '怪物
                ' Clearing the items drops the current selection, and
                ' ListBox_entity_SelectedIndexChanged then falls back to tab 0.
                ListBox_entity.Items.Clear()
                ListBox_entity.Items.Add("骷髏")
                ListBox_entity.Items.Add("凋零骷髏")
                ListBox_entity.Items.Add("殭屍")
                ListBox_entity.Items.Add("村民殭屍")
                ListBox_entity.Items.Add("屍殼")
                ListBox_entity.Items.Add("苦力怕／高壓苦力怕")
                ListBox_entity.Items.Add("蜘蛛")
                ListBox_entity.Items.Add("洞穴蜘蛛")
                ListBox_entity.Items.Add("史萊姆")
                ListBox_entity.Items.Add("地獄幽靈(EOE)")
                ListBox_entity.Items.Add("終界使者(安德)")
                ListBox_entity.Items.Add("蠹魚")
                ListBox_entity.Items.Add("終界蟎")
                ListBox_entity.Items.Add("烈焰使者")
                ListBox_entity.Items.Add("熔岩史萊姆")
                ListBox_entity.Items.Add("女巫")
                ListBox_entity.Items.Add("殭屍豬人")
                ListBox_entity.Items.Add("深海守衛")
                ListBox_entity.Items.Add("遠古守衛")
                ListBox_entity.Items.Add("界伏蚌")
                ListBox_entity.Items.Add("流髑")
                ListBox_entity.Items.Add("衛道士")
                ListBox_entity.Items.Add("喚魔者")
                ListBox_entity.Items.Add("惱鬼")
            Case 1 '動物
                ListBox_entity.Items.Clear()
                ListBox_entity.Items.Add("雞")
                ListBox_entity.Items.Add("牛")
                ListBox_entity.Items.Add("哞菇(蘑菇牛)")
                ListBox_entity.Items.Add("貓")
                ListBox_entity.Items.Add("豬")
                ListBox_entity.Items.Add("羊")
                ListBox_entity.Items.Add("馬／驢／騾")
                ListBox_entity.Items.Add("烏賊")
                ListBox_entity.Items.Add("蝙蝠")
                ListBox_entity.Items.Add("兔子")
                ListBox_entity.Items.Add("狼(狗)")
                ListBox_entity.Items.Add("北極熊")
                ListBox_entity.Items.Add("羊駝(草泥馬)")
                ListBox_entity.Items.Add("鸚鵡")
            Case 2 'BOSS
                ListBox_entity.Items.Clear()
                ListBox_entity.Items.Add("終界龍")
                ListBox_entity.Items.Add("凋零怪")
            Case 3 '其他生物
                ListBox_entity.Items.Clear()
                ListBox_entity.Items.Add("村民")
                ListBox_entity.Items.Add("雪人")
                ListBox_entity.Items.Add("鐵魔像(鐵巨人)")
                ListBox_entity.Items.Add("巨人(巨大殭屍)")
            Case 4 '非生物-物件
                ListBox_entity.Items.Clear()
                ListBox_entity.Items.Add("掉落的物品")
                ListBox_entity.Items.Add("經驗球")
                ListBox_entity.Items.Add("閃電")
            Case 5 '非生物-裝飾與方塊
                ListBox_entity.Items.Clear()
                ListBox_entity.Items.Add("掉落中的方塊(不限於沙子)")
                ListBox_entity.Items.Add("被點燃的TNT")
                ListBox_entity.Items.Add("畫")
                ListBox_entity.Items.Add("物品展示框")
                ListBox_entity.Items.Add("末影水晶")
            Case 6 '非生物-交通工具
                ListBox_entity.Items.Clear()
                ListBox_entity.Items.Add("礦車")
                ListBox_entity.Items.Add("運輸礦車")
                ListBox_entity.Items.Add("動力礦車")
                ListBox_entity.Items.Add("TNT礦車")
                ListBox_entity.Items.Add("漏斗礦車")
                ListBox_entity.Items.Add("指令方塊礦車")
                ListBox_entity.Items.Add("船")
            Case Else
                Combo_entity_category.SelectedIndex = 0
        End Select
        ' This always selects the first entry of the new list, so the build code never starts with
        ' an empty selection after a category change.
        ListBox_entity.SelectedIndex = 0

    End Sub

    Private Sub Copy()
        ' Nothing is copied while the output is empty, for example before the first successful
        ' build or after a build that failed.
        If Text_OutPut.Text <> "" Then
            My.Computer.Clipboard.SetText(Text_OutPut.Text)
            BottomMessage.Text = "指令複製成功！"
        Else
            BottomMessage.Text = "輸出區沒有任何文字，因此不執行複製。"
        End If
    End Sub


    Private Sub Button_Copy_Click(sender As Object, e As EventArgs) Handles Button_Copy.Click
        ' The button and the 複製指令 menu item share Copy, so both give the same status messages.
        Call Copy()
    End Sub

    Private Sub 複製指令ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 複製指令ToolStripMenuItem.Click
        Call Copy()
    End Sub

    Private Sub Button_Output_Click(sender As Object, e As EventArgs) Handles Button_Output.Click
        ' The state is reset at the start of every build because these are form fields that keep
        ' their values between clicks.
        commandok = 1 'Set command ok signal
        tags = 0    'Set tags as noting
        Output = "" 'Clear command text before use
        OutputNBT = ""

        '區塊指令種類
        Select Case ComboBox_commandType.SelectedIndex
            Case 0 '/summon 召喚指令
                Output = "/summon "
            Case Else
                xxx = MsgBox("指令種類出現錯誤！", MsgBoxStyle.Exclamation, "錯誤")
                commandok = 0
        End Select

        '區塊為版本
        If ComboBox_Version.SelectedIndex = 0 Then 'Minecraft 1.11
            Output = Output & "minecraft:"
            Select Case ListBox_entity.SelectedItem.ToString()
                Case "骷髏"
                    Output = Output & "skeleton"
                Case "凋零骷髏"
                    Output = Output & "wither_skeleton"
                Case "殭屍"
                    Output = Output & "zombie"
                Case "村民殭屍"
                    Output = Output & "zombie_villager"
                Case "屍殼"
                    Output = Output & "husk"
                Case "苦力怕／高壓苦力怕"
                    Output = Output & "creeper"
                Case "蜘蛛"
                    Output = Output & "spider"
                Case "洞穴蜘蛛"
                    Output = Output & "cave_spider"
                Case "史萊姆"
                    Output = Output & "slime"
                Case "地獄幽靈(EOE)"
                    Output = Output & "ghast"
                Case "終界使者(安德)"
                    Output = Output & "enderman"
                Case "蠹魚"
                    Output = Output & "silverfish"
                Case "終界蟎"
                    Output = Output & "endermite"
                Case "烈焰使者"
                    Output = Output & "blaze"
                Case "熔岩史萊姆"
                    Output = Output & "magma_cube"
                Case "女巫"
                    Output = Output & "witch"
                Case "殭屍豬人"
                    Output = Output & "zombie_pigman"
                Case "深海守衛"
                    Output = Output & "guardian"
                Case "遠古守衛"
                    Output = Output & "elder_guardian"
                Case "界伏蚌"
                    Output = Output & "shulker"
                Case "流髑"
                    Output = Output & "stray"
                Case "衛道士"
                    Output = Output & "vindication_illager"
                Case "喚魔者"
                    Output = Output & "evocation_illager"
                Case "惱鬼"
                    Output = Output & "vex"
                Case "雞"
                    Output = Output & "chicken"
                Case "牛"
                    Output = Output & "cow"
                Case "哞菇(蘑菇牛)"
                    Output = Output & "mooshroom"
                Case "貓"
                    Output = Output & "ocelot"
                Case "豬"
                    Output = Output & "pig"
                Case "羊"
                    Output = Output & "sheep"
                ' Horses, donkeys and mules have no id yet, so choosing them appends nothing and
                ' fails the build.
                Case "馬／驢／騾"
                    Output = Output & ""
                    xxx = MsgBox("選擇的實體可能還沒被寫入程式碼！" & Chr(13) & Chr(10) & "(目前版本只有怪物、BOSS與非生物的物件類實體可以使用)", MsgBoxStyle.Exclamation, "錯誤")
                    commandok = 0
                Case "烏賊"
                    Output = Output & "squid"
                Case "蝙蝠"
                    Output = Output & "bat"
                Case "兔子"
                    Output = Output & "rabbit"
                Case "狼(狗)"
                    Output = Output & "wolf"
                Case "北極熊"
                    Output = Output & "polar_bear"
                Case "羊駝(草泥馬)"
                    Output = Output & "llama"
                Case "鸚鵡"
                    Output = Output & "parrot"
                Case "終界龍"
                    Output = Output & "ender_dragon"
                Case "凋零怪"
                    Output = Output & "wither"
                Case "村民"
                    Output = Output & "villager"
                Case "雪人"
                    Output = Output & "snowman"
                Case "鐵魔像(鐵巨人)"
                    Output = Output & "villager_golem"
                Case "巨人(巨大殭屍)"
                    Output = Output & "giant"
                Case "掉落的物品"
                    Output = Output & "item"
                Case "經驗球"
                    Output = Output & "xp_orb"
                Case "閃電"
                    Output = Output & "lightning_bolt"
                ' Display names with no case of their own reach this branch and fail the build,
                ' for example 掉落中的方塊 and all the vehicle entries.
                Case Else
                    xxx = MsgBox("選擇的實體可能還沒被寫入程式碼！" & Chr(13) & Chr(10) & "(目前版本只有怪物、BOSS與非生物的物件類實體可以使用)", MsgBoxStyle.Exclamation, "錯誤")
                    commandok = 0
            End Select
        ElseIf ComboBox_Version.SelectedIndex = 1 Then 'Minecraft 1.9
            xxx = MsgBox("選擇的Minecraft版本還沒被寫入程式碼！" & Chr(13) & Chr(10) & "(目前版本只能選擇1.11以上)", MsgBoxStyle.Exclamation, "錯誤")
            commandok = 0
        ElseIf ComboBox_Version.SelectedIndex = 2 Then 'Minecraft 1.8
            xxx = MsgBox("選擇的Minecraft版本還沒被寫入程式碼！" & Chr(13) & Chr(10) & "(目前版本只能選擇1.11以上)", MsgBoxStyle.Exclamation, "錯誤")
            commandok = 0
        End If

        '區塊實體種類
        If ComboBox_commandType.SelectedIndex = 0 Then '/summon 召喚指令
            '顯示座標
            Output = Output & " "
            ' Each blank axis shows its own message, so leaving all three empty brings up three
            ' dialogs one after another. The text is appended as typed, without any check on the
            ' number.
            If TextBox_summon_X.Text <> "" Then
                Output = Output & TextBox_summon_X.Text & " "
            Else
                xxx = MsgBox("座標不能空白！", MsgBoxStyle.Exclamation, "錯誤")
                commandok = 0
            End If
            If TextBox_summon_Y.Text <> "" Then
                Output = Output & TextBox_summon_Y.Text & " "
            Else
                xxx = MsgBox("座標不能空白！", MsgBoxStyle.Exclamation, "錯誤")
                commandok = 0
            End If
            If TextBox_summon_Z.Text <> "" Then
                ' Z gets no trailing space, so the NBT step can add exactly one space before "{".
                ' A full result looks like "/summon minecraft:zombie ~ ~ ~ {IsBaby:1b}".
                Output = Output & TextBox_summon_Z.Text
            Else
                xxx = MsgBox("座標不能空白！", MsgBoxStyle.Exclamation, "錯誤")
                commandok = 0
            End If
        End If

        'NBT
        OutputNBT = "{"
        '區塊rem通用屬性: 自定名字
        If CheckBox_CustomName.Checked = True Then
            If tags <> 0 Then
                OutputNBT = OutputNBT & ","
            End If
            ' The name is written as a quoted string. Backslashes are doubled first, then quotes
            ' are escaped, so that the backslashes added for the quotes are not doubled again. For
            ' example, Bo"b becomes "Bo\"b".
            OutputNBT = OutputNBT & "CustomName:" & Chr(34) & TextBox_CustomName.Text.Replace("\", "\\").Replace(Chr(34), "\" & Chr(34)) & Chr(34)
            tags = 1
        End If

        '區塊rem通用屬性: 是否永遠顯示名字
        If CheckBox_CustomNameVisible.Checked = True Then
            If tags <> 0 Then
                OutputNBT = OutputNBT & ","
            End If
            OutputNBT = OutputNBT & "CustomNameVisible:1b"
            tags = 1
        End If

        '區塊通用屬性: 自訂血量
        OutputAttributes = "Attributes:["
        attributes = 0
        If CheckBox_HP.Checked = True Then
            If attributes <> 0 Then
                OutputAttributes = OutputAttributes & ","
            End If
            ' The spin-box value is doubled before it is written. An entry of 10 produces
            ' {Base:20d,Name:"generic.maxHealth"}, and the d suffix marks the number as a double.
            OutputAttributes = OutputAttributes & "{Base:" & (NumericUpDown_HP.Value * 2) & "d,Name:" & Chr(34) & "generic.maxHealth" & Chr(34) & "}"
            attributes = 1
        End If
        OutputAttributes = OutputAttributes & "]"
        ' If no attribute was added, the "Attributes:[]" just built is dropped instead of being
        ' emitted empty.
        If attributes <> 0 Then
            If tags <> 0 Then
                OutputNBT = OutputNBT & ","
            End If
            OutputNBT = OutputNBT & OutputAttributes
            tags = 1
        End If
        ' The current health is set to the same doubled number, with an f (float) suffix, so the
        ' entity does not start below its new maximum. For example, 10 gives Health:20f.
        If CheckBox_HP.Checked = True Then
            If tags <> 0 Then
                OutputNBT = OutputNBT & ","
            End If
            OutputNBT = OutputNBT & "Health:" & (NumericUpDown_HP.Value * 2) & "f"
            tags = 1
        End If

        '區塊專用屬性: 殭屍
        If ListBox_entity.SelectedItem.ToString() = "殭屍" Then
            If CheckBox_zombie_isBaby.Checked = True Then
                If tags <> 0 Then
                    OutputNBT = OutputNBT & ","
                End If
                OutputNBT = OutputNBT & "IsBaby:1b"
                tags = 1
            End If
            If CheckBox_zombie_CanBreakDoors.Checked = True Then
                If tags <> 0 Then
                    OutputNBT = OutputNBT & ","
                End If
                OutputNBT = OutputNBT & "CanBreakDoors:1b"
                tags = 1
            End If
        End If

        '區塊專用屬性: 村民殭屍
        If ListBox_entity.SelectedItem.ToString() = "村民殭屍" Then
            If CheckBox_zombievillager_IsBaby.Checked = True Then
                If tags <> 0 Then
                    OutputNBT = OutputNBT & ","
                End If
                OutputNBT = OutputNBT & "IsBaby:1b"
                tags = 1
            End If
            If CheckBox_zombievillager_CanBreakDoors.Checked = True Then
                If tags <> 0 Then
                    OutputNBT = OutputNBT & ","
                End If
                OutputNBT = OutputNBT & "CanBreakDoors:1b"
                tags = 1
            End If
            If CheckBox_zombievillager_Profession.Checked = True Then
                If tags <> 0 Then
                    OutputNBT = OutputNBT & ","
                End If
                ' If no profession is selected, the first one is selected so that a value can be
                ' written.
                If ComboBox_zombievillager_Profession.SelectedIndex = -1 Then
                    ComboBox_zombievillager_Profession.SelectedIndex = 0
                End If
                ' The combo index is written as the profession number, so the item order in the
                ' combo defines the mapping. The third item, for example, gives Profession:2.
                OutputNBT = OutputNBT & "Profession:" & ComboBox_zombievillager_Profession.SelectedIndex
                tags = 1
            End If
        End If

        '區塊專用屬性: 屍殼
        If ListBox_entity.SelectedItem.ToString() = "屍殼" Then
            If CheckBox_husk_IsBaby.Checked = True Then
                If tags <> 0 Then
                    OutputNBT = OutputNBT & ","
                End If
                OutputNBT = OutputNBT & "IsBaby:1b"
                tags = 1
            End If
            If CheckBox_husk_CanBreakDoors.Checked = True Then
                If tags <> 0 Then
                    OutputNBT = OutputNBT & ","
                End If
                OutputNBT = OutputNBT & "CanBreakDoors:1b"
                tags = 1
            End If
        End If

        '區塊專用屬性: 苦力怕
        If ListBox_entity.SelectedItem.ToString() = "苦力怕／高壓苦力怕" Then
            If CheckBox_creeper_powered.Checked = True Then
                If tags <> 0 Then
                    OutputNBT = OutputNBT & ","
                End If
                OutputNBT = OutputNBT & "powered:1b"
                tags = 1
            End If
            If CheckBox_creeper_ExplosionRadius.Checked = True Then
                If tags <> 0 Then
                    OutputNBT = OutputNBT & ","
                End If
                ' ExplosionRadius and Fuse are written as bare numbers with no type suffix. The
                ' reset buttons and Clear set their defaults to 3 and 30.
                OutputNBT = OutputNBT & "ExplosionRadius:" & NumericUpDown_creeper_ExplosionRadius.Value
                tags = 1
            End If
            If CheckBox_creeper_Fuse.Checked = True Then
                If tags <> 0 Then
                    OutputNBT = OutputNBT & ","
                End If
                OutputNBT = OutputNBT & "Fuse:" & NumericUpDown_creeper_Fuse.Value
                tags = 1
            End If
            If CheckBox_creeper_ignited.Checked = True Then
                If tags <> 0 Then
                    OutputNBT = OutputNBT & ","
                End If
                OutputNBT = OutputNBT & "ignited:1b"
                tags = 1
            End If
        End If

        ' Closing the compound here is harmless even when nothing was added, because in that case
        ' the compound is never used.
        OutputNBT = OutputNBT & "}"

        '區塊最終指令整理
        If tags <> 0 Then
            Output = Output & " "
            Output = Output & OutputNBT
        End If

        ' On a failed build the previous output and status stay as they were, so an old command
        ' may still be sitting in the box.
        If commandok = 1 Then
            Text_OutPut.Text = Output
            BottomMessage.Text = "指令生成成功！"
        End If
    End Sub

    Private Sub Button_Output_MouseLeave(sender As Object, e As EventArgs) Handles Button_Output.MouseLeave
        BottomMessage.Text = Mainmessage
    End Sub

    Private Sub Button_Copy_MouseLeave(sender As Object, e As EventArgs) Handles Button_Copy.MouseLeave
        BottomMessage.Text = Mainmessage
    End Sub

    Private Sub Button_Clear_Click(sender As Object, e As EventArgs) Handles Button_Clear.Click
        ' This restores the same starting selections as Load, and resets the coordinates to the
        ' relative "~". The ListBox index is set explicitly because the category handler does not
        ' run when the category was already 0.
        ComboBox_Version.SelectedIndex = 0
        ComboBox_commandType.SelectedIndex = 0
        Combo_entity_category.SelectedIndex = 0
        ListBox_entity.SelectedIndex = 0

        TextBox_summon_X.Text = "~"
        TextBox_summon_Y.Text = "~"
        TextBox_summon_Z.Text = "~"

        ' Only the checkboxes, the name text and the creeper numbers are reset. NumericUpDown_HP
        ' and the profession combo keep their values.
        CheckBox_HP.Checked = False
        CheckBox_CustomName.Checked = False
        CheckBox_CustomNameVisible.Checked = False
        TextBox_CustomName.Text = ""

        CheckBox_zombie_isBaby.Checked = False
        CheckBox_zombie_CanBreakDoors.Checked = False

        CheckBox_zombievillager_IsBaby.Checked = False
        CheckBox_zombievillager_CanBreakDoors.Checked = False
        CheckBox_zombievillager_Profession.Checked = False

        CheckBox_husk_IsBaby.Checked = False
        CheckBox_husk_CanBreakDoors.Checked = False

        CheckBox_creeper_powered.Checked = False
        CheckBox_creeper_ExplosionRadius.Checked = False
        NumericUpDown_creeper_ExplosionRadius.Value = 3
        CheckBox_creeper_Fuse.Checked = False
        NumericUpDown_creeper_Fuse.Value = 30
        CheckBox_creeper_ignited.Checked = False
    End Sub

    Private Sub ListBox_entity_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox_entity.SelectedIndexChanged
        ' The tab indexes follow the order the pages are added in the designer: 0 none, 1 zombie,
        ' 2 zombie villager, 3 husk, 4 creeper. With no entity selected, as while a category
        ' switch clears the list, Case Else shows page 0.
        Select Case ListBox_entity.SelectedItem?.ToString()
            Case "殭屍"
                TabControl_specific_tag.SelectedIndex = 1
            Case "村民殭屍"
                TabControl_specific_tag.SelectedIndex = 2
            Case "屍殼"
                TabControl_specific_tag.SelectedIndex = 3
            Case "苦力怕／高壓苦力怕"
                TabControl_specific_tag.SelectedIndex = 4
            Case Else
                TabControl_specific_tag.SelectedIndex = 0
        End Select
    End Sub

    Private Sub NumericUpDown_HP_KeyDown(sender As Object, e As KeyEventArgs) Handles NumericUpDown_HP.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Whole values go through Int so the label shows them without a fractional part, for
            ' example "x 10". Any other value, such as 2.5, is shown as it stands.
            If Int(NumericUpDown_HP.Value) = NumericUpDown_HP.Value Then
                Label_HP.Text = "x " & Int(NumericUpDown_HP.Value)
            Else
                Label_HP.Text = "x " & NumericUpDown_HP.Value
            End If
            ' Enter returns to label mode, hiding the spin box and showing the updated label.
            NumericUpDown_HP.Visible = False
            Label_HP.Visible = True
            BottomMessage.Text = Mainmessage
        End If
    End Sub

    ''' <summary>
    ''' The label text is refreshed while the value changes, so it is already up to date when Enter
    ''' switches back to it.
    ''' </summary>
    Private Sub NumericUpDown_HP_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_HP.ValueChanged
        BottomMessage.Text = "按下ENTER確認修改。"
        If Int(NumericUpDown_HP.Value) = NumericUpDown_HP.Value Then
            Label_HP.Text = "x " & Int(NumericUpDown_HP.Value)
        Else
            Label_HP.Text = "x " & NumericUpDown_HP.Value
        End If
    End Sub

    ''' <summary>
    ''' Clicking the label swaps in the spin box and gives it focus, so that the next Enter reaches
    ''' NumericUpDown_HP_KeyDown.
    ''' </summary>
    Private Sub Label_HP_Click(sender As Object, e As EventArgs) Handles Label_HP.Click
        NumericUpDown_HP.Visible = True
        Label_HP.Visible = False
        BottomMessage.Text = "按下ENTER確認修改。"
        NumericUpDown_HP.Focus()
    End Sub

    Private Sub Label_HP_MouseEnter(sender As Object, e As EventArgs) Handles Label_HP.MouseEnter
        BottomMessage.Text = "實體的HP，可點擊以修改。"
    End Sub

    Private Sub Label_HP_MouseLeave(sender As Object, e As EventArgs) Handles Label_HP.MouseLeave
        BottomMessage.Text = Mainmessage
    End Sub

    Private Sub Button_creeper_ExplosionRadius_Click(sender As Object, e As EventArgs) Handles Button_creeper_ExplosionRadius.Click
        ' This puts back the same default of 3 that Button_Clear_Click uses.
        NumericUpDown_creeper_ExplosionRadius.Value = 3
    End Sub

    Private Sub Button_creeper_Fuse_Click(sender As Object, e As EventArgs) Handles Button_creeper_Fuse.Click
        ' This puts back the same default of 30 that Button_Clear_Click uses.
        NumericUpDown_creeper_Fuse.Value = 30
    End Sub
End Class
