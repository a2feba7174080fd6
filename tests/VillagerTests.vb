''' <summary>
''' Tests the villager form, which builds a /summon command. Fresh clears every field, answering the
''' confirmation with Yes, then selects the first profession and resets the item inputs. Each test
''' then fills controls, presses buttons through Press so the owning tab page is shown, and compares
''' the output text, the two trade lists and the message boxes. The form is a shared default
''' instance, so Fresh must run first, and a setting a test changes, such as the version radio, is
''' set back before it ends.
''' </summary>
Public Class VillagerTests
    Private Shared Function Fresh() As Form_Villager
        Dim f = Program.Forms.Form_Villager
        f.Show()
        ' Clear All asks for confirmation, so the modal box is answered with Yes or the UI thread
        ' would wait forever.
        MsgBoxes(Sub() Press(f.Button_ClearAll), DialogResult.Yes)
        Choose(f.ListView_Profession, 0)
        Press(f.Button_ResetItem)
        Return f
    End Function

    ''' <summary>
    ''' Fills one trade's paid item, count, sold item and description, then adds it; an empty
    ''' description shows up as a placeholder in the description list.
    ''' </summary>
    Private Shared Sub AddTrade(f As Form_Villager, pay As String, count As Integer, sell As String, about As String)
        f.TextBox_InAmain.Text = pay
        f.NumericUpDown_InA.Value = count
        f.TextBox_Outmain.Text = sell
        f.TextBox_AboutItem.Text = about
        Press(f.Button_AddItem)
    End Sub

    <Fact>
    Public Sub Summons_a_villager_with_profession_career_options_and_trades()
        Ui.Run(Sub()
                   Dim f = Fresh()
                   ' Row 4 comes out as Profession:3, so the row index is not the profession
                   ' number.
                   Choose(f.ListView_Profession, 4)
                   Assert.Equal("目前選擇：黑圍裙 - 鍛工", f.Label_Profession.Text)
                   ' Career index 2 is written as Career:2, and with no new offers checked the
                   ' output also carries CareerLevel:42.
                   f.ListBox_Career.SelectedIndex = 2
                   f.Check_CustomName.Checked = True
                   f.TextBox_CustomName.Text = "Smith"
                   f.Check_Invulnerable.Checked = True
                   f.Check_NOAI.Checked = True
                   f.Check_NoMove.Checked = True
                   f.Check_NoNewOffer.Checked = True
                   f.Check_UseCustomTrade.Checked = True
                   ' With maxUses unchecked, the recipe gets no maxUses tag, only rewardExp:false.
                   f.Check_maxUses.Checked = False
                   AddTrade(f, "minecraft:emerald", 5, "minecraft:iron_sword", "")
                   Press(f.Button_Output)
                   ' No-move becomes a movementSpeed attribute with base 0 rather than a tag of
                   ' its own.
                   Assert.Equal("/summon villager ~ ~ ~ {Profession:3,Career:2,CareerLevel:42,CustomName:""Smith"",Invulnerable:1,NoAI:1,Attributes:[{Name:""generic.movementSpeed"",Base:""0f""}],Offers:{Recipes:[{buy:{id:""minecraft:emerald"",Count:5},sell:{id:""minecraft:iron_sword"",Count:1},rewardExp:false}]}}", f.Text_OutPut.Text)
                   Press(f.Button_Copy)
                   Assert.Equal(f.Text_OutPut.Text, Clipboard.GetText())
                   ' The older-version radio writes the capitalised entity name; the newer radio
                   ' is set back afterwards because the form persists.
                   f.Radio_before_1_11.Checked = True
                   Press(f.Button_Output)
                   Assert.StartsWith("/summon Villager ~ ~ ~ {", f.Text_OutPut.Text)
                   f.Radio_after_1_11.Checked = True
               End Sub)
    End Sub

    <Fact>
    Public Sub Editing_the_trade_list_keeps_descriptions_aligned()
        Ui.Run(Sub()
                   Dim f = Fresh()
                   AddTrade(f, "minecraft:emerald", 1, "minecraft:bread", "麵包")
                   ' The middle trade has no description, to check that its placeholder keeps the
                   ' two lists the same length.
                   AddTrade(f, "minecraft:emerald", 2, "minecraft:apple", "")
                   AddTrade(f, "minecraft:emerald", 3, "minecraft:cake", "蛋糕")
                   f.List_Trade.SelectedIndex = 0
                   Press(f.Button_DeleteItem)
                   Assert.Equal(2, f.List_Trade.Items.Count)
                   ' After the first trade is deleted, the descriptions still line up with the
                   ' remaining trades: the placeholder for the apple, then the cake.
                   Assert.Equal({"(無填入說明)", "蛋糕"}, f.List_AboutItem.Items.Cast(Of String).ToArray())
                   f.List_Trade.SelectedIndex = 1
                   ' The label counts pages from 1, so index 1 reads as page 2.
                   Assert.Equal("第 2 頁商品已被選擇", f.Label_SelectIndex.Text)
                   Assert.Equal("商品說明：" & vbCrLf & "蛋糕", f.Label_AboutSelectItem.Text)
                   Assert.Contains("sell:{id:""minecraft:cake"",Count:1}", CStr(f.List_Trade.SelectedItem))
                   ' Clear List is confirmed with Yes and empties both lists together.
                   MsgBoxes(Sub() Press(f.Button_ClearList), DialogResult.Yes)
                   Assert.Empty(f.List_Trade.Items)
                   Assert.Empty(f.List_AboutItem.Items)
               End Sub)
    End Sub

    <Fact>
    Public Sub No_new_offers_needs_a_career_and_a_blank_position_is_refused()
        Ui.Run(Sub()
                   Dim f = Fresh()
                   Press(f.Button_Output)
                   Dim good = f.Text_OutPut.Text
                   ' An untouched form gives empty braces; this text is kept to show that a
                   ' refused build leaves it unchanged.
                   Assert.Equal("/summon villager ~ ~ ~ {}", good)
                   f.Check_NoNewOffer.Checked = True
                   ' No new offers without a career is refused with one box, and still is once a
                   ' profession row is chosen.
                   Assert.Single(MsgBoxes(Sub() Press(f.Button_Output)))
                   Choose(f.ListView_Profession, 1)
                   Assert.Single(MsgBoxes(Sub() Press(f.Button_Output)))
                   f.Check_NoNewOffer.Checked = False
                   f.TextBox_Y.Text = ""
                   ' A blank Y coordinate is refused with this message, and the earlier output
                   ' stays in place.
                   Assert.Equal({"生成位置中不能有空格！"}, MsgBoxes(Sub() Press(f.Button_Output)))
                   Assert.Equal(good, f.Text_OutPut.Text)
                   Press(f.Button_Position)
               End Sub)
    End Sub
End Class
