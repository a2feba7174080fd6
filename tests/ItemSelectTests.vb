''' <summary>
''' Drives the item picker both as a dialog opened from the custom item form's ID button and as a
''' plain window. Each test picks a row with Pick and checks what the picker shows. It then either
''' confirms with OK, which writes the main and sub IDs into the item form, or cancels, which leaves
''' those boxes as typed.
''' </summary>
Public Class ItemSelectTests
    ''' <summary>
    ''' Shows the tab holding the list first, since each list's parent is its tab page, and clears
    ''' the old selection so only the given row ends up selected.
    ''' </summary>
    Private Shared Sub Pick(picker As Dialog_ItemSelect, list As ListView, row As Integer)
        picker.TabControl_Item.SelectedTab = CType(list.Parent, TabPage)
        list.SelectedItems.Clear()
        list.Items(row).Selected = True
    End Sub

    <Fact>
    Public Sub The_item_button_fills_the_IDs_and_cancel_keeps_them()
        Ui.Run(Sub()
                   Dim item = Program.Forms.Form_CustomItem
                   item.Show()
                   Dim picker = Program.Forms.Dialog_ItemSelect
                   Modal(picker, Sub()
                                     ' The English ID option makes OK write the text ID, here
                                     ' golden_apple, instead of a number.
                                     picker.RadioButton_EnglishID.Checked = True
                                     Pick(picker, picker.ListView_06Food, 6)
                                     Assert.Equal("道具名：附魔金蘋果", picker.Label_ItemName.Text)
                                     picker.OK_Button.PerformClick()
                                 End Sub, Sub() item.Button_GetID.PerformClick())
                   Assert.Equal("golden_apple", item.TextBox_Item_MainID.Text)
                   Assert.Equal("1", item.TextBox_Item_SubID.Text)
                   item.TextBox_Item_MainID.Text = "typed"
                   item.TextBox_Item_SubID.Text = "5"
                   Modal(picker, Sub()
                                     ' A different row is picked before Cancel to show that the
                                     ' pick alone does not reach the item form.
                                     Pick(picker, picker.ListView_10Material, 0)
                                     picker.Cancel_Button.PerformClick()
                                 End Sub, Sub() item.Button_GetID.PerformClick())
                   Assert.Equal("typed", item.TextBox_Item_MainID.Text)
                   Assert.Equal("5", item.TextBox_Item_SubID.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Numeric_IDs_and_the_wear_of_a_tool_from_its_durability()
        Ui.Run(Sub()
                   Dim item = Program.Forms.Form_CustomItem
                   item.Show()
                   Dim picker = Program.Forms.Dialog_ItemSelect
                   Modal(picker, Sub()
                                     picker.RadioButton_NumberID.Checked = True
                                     Pick(picker, picker.ListView_08Fighting, 5)
                                     ' Row 5 of the fighting list has a maximum durability of
                                     ' 1561.
                                     Assert.Equal("／1561", picker.Label_MaxDurability.Text)
                                     picker.NumericUpDown_Durability.Value = 1000
                                     ' Setting the number box moves the track bar with it.
                                     Assert.Equal(1000, picker.TrackBar_Durability.Value)
                                     picker.OK_Button.PerformClick()
                                 End Sub, Sub() item.Button_GetID.PerformClick())
                   Assert.Equal("276", item.TextBox_Item_MainID.Text)
                   ' The sub ID is the wear, not the durability left: 1561 − 1000 = 561.
                   Assert.Equal("561", item.TextBox_Item_SubID.Text)
                   ' An item that does not wear keeps its own sub ID whatever the durability group held.
                   Modal(picker, Sub()
                                     Pick(picker, picker.ListView_06Food, 6)
                                     Assert.False(picker.Group_Durability.Enabled)
                                     picker.OK_Button.PerformClick()
                                 End Sub, Sub() item.Button_GetID.PerformClick())
                   ' 322 is the numeric ID of the same food row that gave golden_apple in English
                   ' mode.
                   Assert.Equal("322", item.TextBox_Item_MainID.Text)
                   Assert.Equal("1", item.TextBox_Item_SubID.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub An_item_of_each_list_shows_its_IDs()
        Ui.Run(Sub()
                   Dim picker = Program.Forms.Dialog_ItemSelect
                   picker.Show()
                   ' Each entry is a list, a row in it, and the ID label text expected for that
                   ' row: numeric ID, text ID, then sub ID.
                   Dim expected As New List(Of Tuple(Of ListView, Integer, String)) From {
                       Tuple.Create(picker.ListView_01Blocks, 1, "道具ID：1 , stone ，副ID：1"),
                       Tuple.Create(picker.ListView_01Blocks, 7, "道具ID：2 , grass ，副ID：0"),
                       Tuple.Create(picker.ListView_01Blocks, 10, "道具ID：3 , dirt ，副ID：2"),
                       Tuple.Create(picker.ListView_01Blocks, 11, "道具ID：4 , cobblestone ，副ID：0"),
                       Tuple.Create(picker.ListView_04Vehicle, 0, "道具ID：27 , golden_rail ，副ID：0"),
                       Tuple.Create(picker.ListView_06Food, 10, "道具ID：349 , fish ，副ID：3"),
                       Tuple.Create(picker.ListView_07Tool, 3, "道具ID：259 , flint_and_steel ，副ID：0"),
                       Tuple.Create(picker.ListView_08Fighting, 31, "道具ID：449 , totem_of_undying ，副ID：0"),
                       Tuple.Create(picker.ListView_10Material, 22, "道具ID：351 , dye ，副ID：3")}
                   For Each row In expected
                       Pick(picker, row.Item1, row.Item2)
                       Assert.Equal(row.Item3, picker.Label_ItemID.Text)
                   Next
                   ' The picker was opened with Show rather than as a dialog, so it is closed by
                   ' hand.
                   picker.Close()
               End Sub)
    End Sub
End Class
