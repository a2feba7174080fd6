''' <summary>
''' Checks that the item export dialog copies a prepared item into each of the villager's three
''' trade slots. For every handler name, the test loads the item's main ID, sub ID, count and NBT
''' tag into the dialog. It raises that handler while the dialog is open, then reads the matching
''' villager boxes.
''' </summary>
Public Class ItemGotoTests
    <Fact>
    Public Sub Sends_the_item_into_each_trade_slot()
        Ui.Run(Sub()
                   Dim villager = Program.Forms.Form_Villager
                   ' Each key is a handler of the export dialog, and each value fetches the
                   ' villager's main ID, sub ID, count and NBT boxes for the slot that handler
                   ' fills: InA, InB, then Out.
                   Dim slots As New Dictionary(Of String, Func(Of Tuple(Of TextBox, TextBox, NumericUpDown, TextBox))) From {
                       {"Label_button_InA_Click", Function() Tuple.Create(villager.TextBox_InAmain, villager.TextBox_InAsub, villager.NumericUpDown_InA, villager.TextBox_InANBTTag)},
                       {"Label_button_InB_Click", Function() Tuple.Create(villager.TextBox_InBmain, villager.TextBox_InBsub, villager.NumericUpDown_InB, villager.TextBox_InBNBTTag)},
                       {"Label_button_Out_Click", Function() Tuple.Create(villager.TextBox_Outmain, villager.TextBox_Outsub, villager.NumericUpDown_Out, villager.TextBox_OutNBTTag)}}
                   For Each slot In slots
                       Dim export = Program.Forms.Dialog_ItemGOTO
                       export.ItemMainID = "minecraft:stone"
                       export.ItemSubID = "2"
                       export.ItemCount = 5
                       export.ItemNBTTag = "{Unbreakable:1}"
                       Modal(export, Sub()
                                         ' The count of 5 is shown as x 5.
                                         Assert.Equal("x 5", export.Label_value_ItemCount.Text)
                                         Raise(export, slot.Key)
                                     End Sub, Sub() export.ShowDialog())
                       Dim boxes = slot.Value.Invoke()
                       Assert.Equal("minecraft:stone", boxes.Item1.Text)
                       Assert.Equal("2", boxes.Item2.Text)
                       Assert.Equal(5, boxes.Item3.Value)
                       Assert.Equal("{Unbreakable:1}", boxes.Item4.Text)
                       Assert.True(villager.Visible)
                   Next
               End Sub)
    End Sub
End Class
