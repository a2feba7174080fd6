''' <summary>
''' Builds a give command for a player head from two text boxes and shows a live image preview of
''' the head owner's ID. The ID box is filled by hand or by picking a preset in the list, and every
''' change to it goes through TextBox_ID_TextChanged, which drives the Load_Preview and
''' LoadCompleted pair guarded by preview_loading. Button_Output_Click checks the inputs, marks
''' empty ones red and writes the command only when both are filled; the TextChanged handlers clear
''' those marks. The copy button and menu item share Copy_Command, and several MouseLeave handlers
''' put Mainmessage back in the status bar.
''' </summary>
Public Class Form_CustomSkull
    Dim xxx As Integer
    ''' <summary>
    ''' Set to 1 at the start of each build and dropped to 0 by any failed check; the command is
    ''' written only if it is still 1.
    ''' </summary>
    Dim commandok As Integer
    Dim tags As Integer
    Dim Output As String
    ''' <summary>
    ''' Default status text, put back into BottomMessage whenever the pointer leaves a control that
    ''' showed its own hint.
    ''' </summary>
    Dim Mainmessage As String = "按 Ctrl+E 可以呼叫主選單。"
    ''' <summary>
    ''' True from the moment Load_Preview sets a new ImageLocation until LoadCompleted fires; while
    ''' it is set, typing starts no further load.
    ''' </summary>
    Dim preview_loading As Boolean

    Private Sub Form_CustomSkull_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Copy_Command()
        ' Clipboard.SetText throws on an empty string, so an empty output box is reported instead
        ' of copied.
        If Not TextBox_Output.Text = "" Then
            My.Computer.Clipboard.SetText(TextBox_Output.Text)
            BottomMessage.Text = "指令複製成功！"
        Else
            BottomMessage.Text = "輸出區沒有任何文字，因此不執行複製。"
        End If
    End Sub

    Private Sub 複製指令ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 複製指令ToolStripMenuItem.Click
        Copy_Command()
    End Sub

    Private Sub Button_Copy_Click(sender As Object, e As EventArgs) Handles Button_Copy.Click
        Copy_Command()
    End Sub

    Private Sub 呼叫主選單ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 呼叫主選單ToolStripMenuItem.Click
        ' Show works on the main form's shared default instance, and Focus brings it forward if it
        ' was already open.
        Form_Main.Show()
        Form_Main.Focus()
    End Sub

    Private Sub 關閉此視窗ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 關閉此視窗ToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub 結束整個程式ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 結束整個程式ToolStripMenuItem.Click
        ' MsgBox returns the pressed button; on Yes, End stops the whole process at once, closing
        ' every open form.
        xxx = MsgBox("確定要關閉整個程式？" & vbCrLf & "其他功能視窗將會被一起關閉！", vbYesNo + vbQuestion + vbCritical, "系統訊息")
        If xxx = vbYes Then End
        Exit Sub
    End Sub

    Private Sub Button_Position_Click(sender As Object, e As EventArgs) Handles Button_Position.Click
        TextBox_X.Text = "~"
        TextBox_Y.Text = "~"
        TextBox_Z.Text = "~"
    End Sub

    Private Sub PictureBox_Preview_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox_Preview.MouseEnter
        BottomMessage.Text = "該ID的頭顱預覽圖。"
    End Sub

    Private Sub PictureBox_Preview_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox_Preview.MouseLeave
        BottomMessage.Text = Mainmessage
    End Sub

    Private Sub TextBox_ID_TextChanged(sender As Object, e As EventArgs) Handles TextBox_ID.TextChanged
        ' A keystroke starts a preview load unless one is still running; then LoadCompleted loads
        ' the ID typed last (Mono's PictureBox refuses a second load while one runs). Resetting
        ' BackColor clears the red mark set by Button_Output_Click.
        If Not preview_loading Then Load_Preview()
        TextBox_ID.BackColor = Color.White
    End Sub

    Private Sub Load_Preview()
        ' The flag is raised before ImageLocation changes, so TextChanged sees it for any
        ' keystroke during the load. The URL is the configured base, then the ID, then .png; ID X
        ' gives base & "X.png".
        preview_loading = True
        PictureBox_Preview.ImageLocation = My.Settings.SkullPreviewUrl & TextBox_ID.Text & ".png"
    End Sub

    Private Sub PictureBox_Preview_LoadCompleted(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs) Handles PictureBox_Preview.LoadCompleted
        ' Fires when the load ends, whether it succeeded or failed, so the flag always drops. If
        ' the ID changed meanwhile, say from A to AB, the finished location ends in A.png, differs
        ' from the AB URL, and the newest ID is loaded; otherwise the chain stops.
        preview_loading = False
        If PictureBox_Preview.ImageLocation <> My.Settings.SkullPreviewUrl & TextBox_ID.Text & ".png" Then Load_Preview()
    End Sub

    Private Sub LinkLabel_mchead_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel_mchead.LinkClicked
        ' Tag holds the site's address.
        Form_Main.Open_Browser(LinkLabel_mchead.Tag)
    End Sub

    Private Sub ListView_Skull_MouseEnter(sender As Object, e As EventArgs) Handles ListView_Skull.MouseEnter
        BottomMessage.Text = "選擇特殊頭顱。"
    End Sub

    Private Sub ListView_Skull_MouseLeave(sender As Object, e As EventArgs) Handles ListView_Skull.MouseLeave
        BottomMessage.Text = Mainmessage
    End Sub

    Private Sub ListView_Skull_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView_Skull.SelectedIndexChanged
        ' An index passes when IndexOf returns 0, meaning it is the first selected index, so one
        ' preset is applied per selection. An empty selection matches nothing and changes nothing.
        ' Setting TextBox_ID.Text raises TextChanged, which loads the preview and clears a red
        ' mark. Picking the third item, index 2, fills the ID from Case 2.
        For tags As Integer = 0 To 27
            If ListView_Skull.SelectedIndices.IndexOf(tags) = 0 Then
                Select Case tags
                    Case 0
                        Radio_SkullChange.Checked = True
                        TextBox_ID.Text = "GarveDor"
                    Case 1
                        Radio_SkullChange.Checked = True
                        TextBox_ID.Text = "MHF_Cactus"
                    Case 2
                        Radio_SkullChange.Checked = True
                        TextBox_ID.Text = "MHF_Cake"
                    Case 3
                        Radio_SkullChange.Checked = True
                        TextBox_ID.Text = "MHF_Chest"
                    Case 4
                        Radio_SkullChange.Checked = True
                        TextBox_ID.Text = "MHF_CoconutB"
                    Case 5
                        Radio_SkullChange.Checked = True
                        TextBox_ID.Text = "MHF_CoconutG"
                    Case 6
                        Radio_SkullChange.Checked = True
                        TextBox_ID.Text = "MHF_Melon"
                    Case 7
                        Radio_SkullChange.Checked = True
                        TextBox_ID.Text = "MHF_OakLog"
                    Case 8
                        Radio_SkullChange.Checked = True
                        TextBox_ID.Text = "MHF_Present1"
                    Case 9
                        Radio_SkullChange.Checked = True
                        TextBox_ID.Text = "MHF_Present2"
                    Case 10
                        Radio_SkullChange.Checked = True
                        TextBox_ID.Text = "MHF_Pumpkin"
                    Case 11
                        Radio_SkullChange.Checked = True
                        TextBox_ID.Text = "MHF_TNT"
                    Case 12
                        Radio_SkullChange.Checked = True
                        TextBox_ID.Text = "MHF_TNT2"
                    Case 13
                        Radio_SkullChange.Checked = True
                        TextBox_ID.Text = "Steve"
                    Case 14
                        Radio_SkullChange.Checked = True
                        TextBox_ID.Text = "MHF_Alex"
                    Case 15
                        Radio_SkullChange.Checked = True
                        TextBox_ID.Text = "notch"
                    Case 16
                        Radio_SkullChange.Checked = True
                        TextBox_ID.Text = "Herobrine"
                End Select
            End If
        Next
    End Sub

    Private Sub Button_Copy_MouseLeave(sender As Object, e As EventArgs) Handles Button_Copy.MouseLeave
        BottomMessage.Text = Mainmessage
    End Sub

    Private Sub Button_Output_Click(sender As Object, e As EventArgs) Handles Button_Output.Click
        ' Both checks below run even after the first fails, so each empty box gets its own message
        ' and red mark in one click.
        commandok = 1
        tags = 0
        Output = ""
        If Radio_Type01.Checked Then
            Output = "/give "
            If TextBox_GivePlayer.Text = "" Then
                commandok = 0
                xxx = MsgBox("請輸入頭顱要給誰！", vbExclamation, "錯誤")
                TextBox_GivePlayer.BackColor = Color.Red
            End If

            ' The string is built even when a check failed and is dropped unless commandok is
            ' still 1. Player P1 and ID X give "/give P1", the fixed item text, then
            ' "{SkullOwner:X}".
            Output = Output & TextBox_GivePlayer.Text
            Output = Output & " minecraft:skull 1 3 "

            Output = Output & "{SkullOwner:"
            If TextBox_ID.Text = "" Then
                commandok = 0
                xxx = MsgBox("請輸入頭顱隸屬的玩家ID！", vbExclamation, "錯誤")
                TextBox_ID.BackColor = Color.Red
            End If
            Output = Output & TextBox_ID.Text
            Output = Output & "}"

            ' On failure TextBox_Output keeps whatever it showed before.
            If commandok = 1 Then
                TextBox_Output.Text = Output
                BottomMessage.Text = "指令生成成功！"
            End If
        End If
    End Sub

    Private Sub Button_Output_MouseLeave(sender As Object, e As EventArgs) Handles Button_Output.MouseLeave
        BottomMessage.Text = Mainmessage
    End Sub

    Private Sub TextBox_GivePlayer_TextChanged(sender As Object, e As EventArgs) Handles TextBox_GivePlayer.TextChanged
        ' Clears the red mark Button_Output_Click sets when this box is empty.
        TextBox_GivePlayer.BackColor = Color.White
    End Sub
End Class
