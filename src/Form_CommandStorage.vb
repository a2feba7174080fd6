''' <summary>
''' Keeps a scratch list of command strings typed by the user. Text from the input box is appended
''' to the list by the Add button or by Enter. The selected entry can be copied to the clipboard or
''' deleted, and the whole list can be cleared after a Yes/No confirmation. Several handlers share
''' the bottom status label, swapping it between a typing hint, a copy confirmation and the default
''' Ctrl+E hint. The menu opens the main form, closes this window, or ends the program.
''' </summary>
Public Class Form_CommandStorage
    ''' <summary>
    ''' Receives the result of every MsgBox, but only the Yes/No dialogs read it.
    ''' </summary>
    Dim xxx As Integer
    ''' <summary>
    ''' Default status text, restored when the pointer leaves the Copy button or enters the list.
    ''' </summary>
    Dim Mainmessage As String = "按 Ctrl+E 可以呼叫主選單。"

#Region "頂部選單"
    Private Sub 呼叫主選單ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 呼叫主選單ToolStripMenuItem.Click
        Form_Main.Show()
        Form_Main.Focus()
    End Sub

    Private Sub 關閉此視窗ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 關閉此視窗ToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub 結束整個程式ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 結束整個程式ToolStripMenuItem.Click
        ' End stops the process at once, so other open windows close without their closing
        ' events.
        xxx = MsgBox("確定要關閉整個程式？" & vbCrLf & "其他功能視窗將會被一起關閉！", vbExclamation + vbYesNo, "系統訊息")
        If xxx = vbYes Then
            End
        End If
    End Sub
#End Region

#Region "添加指令"
    Private Sub Button_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Add.Click
        ' Only an exactly empty string is rejected, so whitespace-only text is still added.
        If TextBox_Command.Text = "" Then
            xxx = MsgBox("指令不能為空！", vbCritical, "錯誤")
        Else
            ListBox_List.Items.Add(TextBox_Command.Text)
            TextBox_Command.Text = ""
        End If
    End Sub
#End Region

#Region "列表操作"
    Private Sub Button_Copy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Copy.Click
        ' With no selection, SelectedItem is Nothing, which VB's comparison treats as equal to "",
        ' so this branch also covers having nothing selected.
        If ListBox_List.SelectedItem = "" Then
            xxx = MsgBox("沒有選擇指令！", vbCritical, "錯誤")
        Else
            My.Computer.Clipboard.SetText(ListBox_List.SelectedItem)
            BottomMessage.Text = "項目複製成功！"
        End If
    End Sub

    Private Sub Button_Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Del.Click
        ' Remove deletes the first item equal to the selected value, so with duplicate entries the
        ' earlier copy goes.
        ListBox_List.Items.Remove(ListBox_List.SelectedItem)
    End Sub

    Private Sub Button_DelAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DelAll.Click
        xxx = MsgBox("確定清空指令暫存清單？", vbExclamation + vbYesNo, "系統訊息")
        ' Same Yes/No dialog as quitting.
        If xxx = vbYes Then
            ListBox_List.Items.Clear()
        End If
    End Sub

    Private Sub Button_Copy_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Copy.MouseLeave
        BottomMessage.Text = Mainmessage
    End Sub

    ''' <summary>
    ''' Context-menu twin of Button_Copy_Click, and changes to one should be mirrored in the other.
    ''' </summary>
    Private Sub 複製選擇的指令CToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 複製選擇的指令CToolStripMenuItem.Click
        If ListBox_List.SelectedItem = "" Then
            xxx = MsgBox("沒有選擇指令！", vbCritical, "錯誤")
        Else
            My.Computer.Clipboard.SetText(ListBox_List.SelectedItem)
            BottomMessage.Text = "項目複製成功！"
        End If
    End Sub

    Private Sub ListBox_List_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListBox_List.KeyDown
        If e.KeyCode = Keys.Delete Then
            ListBox_List.Items.Remove(ListBox_List.SelectedItem)
        End If
    End Sub
#End Region

#Region "更多操作"
    Private Sub TextBox_Command_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox_Command.KeyDown
        ' Same empty check and add as Button_Add_Click, triggered by Enter.
        If e.KeyCode = Keys.Enter Then
            If TextBox_Command.Text = "" Then
                xxx = MsgBox("指令不能為空！", vbCritical, "錯誤")
            Else
                ListBox_List.Items.Add(TextBox_Command.Text)
                TextBox_Command.Text = ""
            End If
            ' Keeps focus in the box after an add or after the error dialog, so typing can
            ' continue.
            TextBox_Command.Focus()
        End If
    End Sub

    Private Sub TextBox_Command_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Command.TextChanged
        ' Any edit shows the Enter hint, including the clearing done after an add.
        BottomMessage.Text = "按下ENTER來直接添加指令。"
    End Sub

    Private Sub ListBox_List_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox_List.MouseEnter
        BottomMessage.Text = Mainmessage
    End Sub
#End Region

End Class
