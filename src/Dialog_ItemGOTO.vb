''' <summary>
''' Shows one item's details and lets the user copy them into one of three trade slots on
''' Form_Villager. A caller sets the four public fields before showing the dialog. Load reads those
''' fields once to fill the labels. Each target button shows Form_Villager's default instance,
''' writes all four values into that slot's controls, and closes this dialog. Hover handlers swap
''' the hint in BottomMessage and restore Mainmessage on leave.
''' </summary>
Public Class Dialog_ItemGOTO
    ''' <summary>
    ''' Set these before the form loads, because Load copies them into the labels only once and
    ''' later changes are not shown.
    ''' </summary>
    Public ItemMainID As String = ""
    Public ItemSubID As String = ""
    Public ItemCount As Integer = 0
    Public ItemNBTTag As String = ""
    ''' <summary>
    ''' This is the default hint, and every MouseLeave handler puts it back.
    ''' </summary>
    Dim Mainmessage As String = "請選擇一個目標位置。"
    Private Sub Cancel_Button_Click(sender As System.Object, e As System.EventArgs) Handles Cancel_Button.Click
        ' Setting Cancel lets a ShowDialog caller tell a cancel apart from an export.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Dialog_ItemGOTO_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Label_value_ItemMainID.Text = ItemMainID
        Label_value_ItemSubID.Text = ItemSubID
        ' For example, an ItemCount of 3 is shown as "x 3".
        Label_value_ItemCount.Text = "x " + ItemCount.ToString
        ' An empty tag shows a placeholder instead of a blank label.
        If ItemNBTTag <> "" Then
            Label_value_NBTTag.Text = ItemNBTTag
        Else
            Label_value_NBTTag.Text = "(空)"
        End If
    End Sub

    Private Sub Label_button_InA_Click(sender As System.Object, e As System.EventArgs) Handles Label_button_InA.Click
        Form_Villager.Show()
        Form_Villager.TextBox_InAmain.Text = ItemMainID
        Form_Villager.TextBox_InAsub.Text = ItemSubID
        ' If ItemCount is outside the control's Minimum..Maximum range, this throws
        ' ArgumentOutOfRangeException, so the NBT field is left unset and this dialog stays open.
        Form_Villager.NumericUpDown_InA.Value = ItemCount
        Form_Villager.TextBox_InANBTTag.Text = ItemNBTTag
        ' Unlike the Cancel button, this leaves DialogResult unset.
        Me.Close()
    End Sub

    Private Sub Label_button_InB_Click(sender As System.Object, e As System.EventArgs) Handles Label_button_InB.Click
        Form_Villager.Show()
        ' Same steps as slot A, but writing to the B controls.
        Form_Villager.TextBox_InBmain.Text = ItemMainID
        Form_Villager.TextBox_InBsub.Text = ItemSubID
        Form_Villager.NumericUpDown_InB.Value = ItemCount
        Form_Villager.TextBox_InBNBTTag.Text = ItemNBTTag
        Me.Close()
    End Sub

    Private Sub Label_button_Out_Click(sender As System.Object, e As System.EventArgs) Handles Label_button_Out.Click
        Form_Villager.Show()
        ' Same steps again, but writing to the output controls.
        Form_Villager.TextBox_Outmain.Text = ItemMainID
        Form_Villager.TextBox_Outsub.Text = ItemSubID
        Form_Villager.NumericUpDown_Out.Value = ItemCount
        Form_Villager.TextBox_OutNBTTag.Text = ItemNBTTag
        Me.Close()
    End Sub

    Private Sub Label_button_InA_MouseEnter(sender As System.Object, e As System.EventArgs) Handles Label_button_InA.MouseEnter
        ' Each hover hint names the slot its button exports to.
        Me.BottomMessage.Text = "按此匯出到村民交易選項的第1格。"
    End Sub

    Private Sub Label_button_InA_MouseLeave(sender As System.Object, e As System.EventArgs) Handles Label_button_InA.MouseLeave
        Me.BottomMessage.Text = Me.Mainmessage
    End Sub


    Private Sub Label_button_InB_MouseEnter(sender As System.Object, e As System.EventArgs) Handles Label_button_InB.MouseEnter
        Me.BottomMessage.Text = "按此匯出到村民交易選項的第2格。"
    End Sub

    Private Sub Label_button_InB_MouseLeave(sender As System.Object, e As System.EventArgs) Handles Label_button_InB.MouseLeave
        Me.BottomMessage.Text = Me.Mainmessage
    End Sub

    Private Sub Label_button_Out_MouseEnter(sender As System.Object, e As System.EventArgs) Handles Label_button_Out.MouseEnter
        Me.BottomMessage.Text = "按此匯出到村民交易選項的第3格。"
    End Sub
    Private Sub Label_button_Out_MouseLeave(sender As System.Object, e As System.EventArgs) Handles Label_button_Out.MouseLeave
        Me.BottomMessage.Text = Me.Mainmessage
    End Sub
    Private Sub Cancel_Button_MouseEnter(sender As System.Object, e As System.EventArgs) Handles Cancel_Button.MouseEnter
        Me.BottomMessage.Text = "按此取消匯出。"
    End Sub
    Private Sub Cancel_Button_MouseLeave(sender As System.Object, e As System.EventArgs) Handles Cancel_Button.MouseLeave
        Me.BottomMessage.Text = Me.Mainmessage
    End Sub
End Class
