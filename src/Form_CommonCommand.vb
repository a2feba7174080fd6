''' <summary>
''' Windows form that turns button clicks into ready-made slash-command strings and puts them on the
''' clipboard. A status label, BottomMessage, shows a hint while the pointer is over a control and
''' falls back to Mainmessage when it leaves. Most buttons copy a fixed string. The give and
''' teleport buttons build theirs from a target text box and NumericUpDown values, using the shared
''' Output and commandok fields as scratch state that each click resets before use. Context menus
''' fill those inputs with preset selectors and offsets. A colour-code preview keeps the chosen code
''' in TextcolorTemp and redraws TextBox_TextColor through TextColorOutput whenever the code or the
''' prefix list changes, so Load must seed TextcolorTemp before it selects the list item.
''' </summary>
Public Class Form_CommonCommand

    ''' <summary>
    ''' Brings the main window back, using its default form instance. Show makes it visible if it
    ''' was hidden, and Focus puts keyboard input on it so the user can continue from there.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Form_Main.Show()
        Form_Main.Focus()
    End Sub

    ''' <summary>
    ''' Closes only this window; other open forms and the program keep running.
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Receives MsgBox results. The exit handler tests it for Yes; the give handler stores the
    ''' result of its error box here but never reads it.
    ''' </summary>
    Dim xxx As Integer
    ''' <summary>
    ''' Asks before quitting. Only a Yes answer reaches End, which stops the whole process at once
    ''' and so takes every other open window with it, as the message warns; No just returns.
    ''' </summary>
    Private Sub ToolStripMenuItem4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        xxx = MsgBox("確定要關閉整個程式？" & vbCrLf &
                     "其他功能視窗將會被一起關閉！", vbYesNo + vbCritical + vbQuestion, "系統訊息")
        If xxx = vbYes Then
            End
        End If
    End Sub

    ''' <summary>
    ''' Validation flag shared by the command builders: 1 means the command in Output may be copied,
    ''' 0 means an input was rejected. Each click sets it back to 1 first, so a failure never
    ''' carries over to the next click.
    ''' </summary>
    Dim commandok As Integer
    ''' <summary>
    ''' Scratch buffer for the command text being built; it holds nothing meaningful between clicks.
    ''' </summary>
    Dim Output As String

    Private Sub Button_CommandBlock_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_CommandBlock.Click
        commandok = 1
        Output = ""

        Output = "/give "

        If TextBox_CommandBlock.Text <> "" Then
            Output = Output + TextBox_CommandBlock.Text
            Output = Output + " "
        Else
            xxx = MsgBox("「玩家名或目標」欄不可為空白！", vbExclamation, "錯誤")
            commandok = 0
        End If

        Output = Output + "command_block"
        Output = Output + " "

        ' The & operator is needed because Value is a Decimal; with + VB would try to turn the
        ' whole string into a number and fail at run time.
        Output = Output & NumericUpDown_CommandBlock.Value

        ' Copies only when every input passed, so a rejected command never replaces what the user
        ' already had on the clipboard.
        If commandok = 1 Then
            My.Computer.Clipboard.SetText(Output)
            BottomMessage.Text = "指令複製成功！"
        End If
    End Sub

    Private Sub Button_CommandBlock_MouseEnter(sender As System.Object, e As System.EventArgs) Handles Button_CommandBlock.MouseEnter
        BottomMessage.Text = "按下按鈕以複製「給予指令方塊」指令。"
    End Sub

    Private Sub Button_CommandBlock_MouseLeave(sender As System.Object, e As System.EventArgs) Handles Button_CommandBlock.MouseLeave
        ' Restores the form's default hint; every MouseLeave handler below does the same, so the
        ' label never keeps a stale button hint.
        BottomMessage.Text = Mainmessage
    End Sub

    ''' <summary>
    ''' Fixed command with no inputs, so it is copied straight away without using Output or
    ''' commandok.
    ''' </summary>
    Private Sub Button_ClearItemsOnGround_Click(sender As Object, e As System.EventArgs) Handles Button_ClearItemsOnGround.Click
        My.Computer.Clipboard.SetText("/kill @e[type=Item]")
        BottomMessage.Text = "指令複製成功！"
    End Sub

    Private Sub Button_ClearItemsOnGround_MouseEnter(sender As Object, e As System.EventArgs) Handles Button_ClearItemsOnGround.MouseEnter
        BottomMessage.Text = "按下按鈕以複製「清除地上所有道具」指令。"
    End Sub

    Private Sub Button_ClearItemsOnGround_MouseLeave(sender As Object, e As System.EventArgs) Handles Button_ClearItemsOnGround.MouseLeave
        BottomMessage.Text = Mainmessage
    End Sub

    ''' <summary>
    ''' A click inside the target box shows the hint that its right-click menu offers preset
    ''' targets.
    ''' </summary>
    Private Sub TextBox_CommandBlock_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox_CommandBlock.MouseClick
        BottomMessage.Text = "對文字框按右鍵選擇內定文字。"
    End Sub

    ''' <summary>
    ''' Despite its name, this runs when the pointer enters the target box and shows the default
    ''' message.
    ''' </summary>
    Private Sub TextBox_CommandBlock_MouseLeave(sender As Object, e As System.EventArgs) Handles TextBox_CommandBlock.MouseEnter
        BottomMessage.Text = Mainmessage
    End Sub

    ''' <summary>
    ''' Despite its name, this runs on every text change, including changes made by the preset menu
    ''' items below, and shows the right-click hint again.
    ''' </summary>
    Private Sub TextBox_CommandBlock_MouseEnter(sender As Object, e As System.EventArgs) Handles TextBox_CommandBlock.TextChanged
        BottomMessage.Text = "對文字框按右鍵選擇內定文字。"
    End Sub
    ''' <summary>
    ''' Moving the pointer onto the bare form also resets the label, in case a control's leave
    ''' handler did not fire.
    ''' </summary>
    Private Sub Form_CommonCommand_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter
        BottomMessage.Text = Mainmessage
    End Sub

    ''' <summary>
    ''' Preset targets replace the whole box text rather than appending, so the result is always a
    ''' single selector.
    ''' </summary>
    Private Sub P最近的玩家ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles P最近的玩家ToolStripMenuItem.Click
        TextBox_CommandBlock.Text = "@p"
    End Sub

    Private Sub A所有玩家ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles A所有玩家ToolStripMenuItem.Click
        TextBox_CommandBlock.Text = "@a"
    End Sub

    Private Sub R隨機玩家ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles R隨機玩家ToolStripMenuItem.Click
        TextBox_CommandBlock.Text = "@r"
    End Sub

    ''' <summary>
    ''' Builds a relative teleport that changes only the vertical coordinate. A value of 20 gives
    ''' "/tp ~ ~20 ~", and -5 gives "/tp ~ ~-5 ~". No check here can fail, so commandok stays 1 and
    ''' the command is always copied.
    ''' </summary>
    Private Sub Button_TpUp_Click(sender As Object, e As System.EventArgs) Handles Button_TpUp.Click
        commandok = 1
        Output = ""

        Output = "/tp ~ ~" & NumericUpDown_TpUp.Value & " ~"

        If commandok = 1 Then
            My.Computer.Clipboard.SetText(Output)
            BottomMessage.Text = "指令複製成功！"
        End If
    End Sub

    Private Sub Button_TpUp_MouseEnter(sender As Object, e As System.EventArgs) Handles Button_TpUp.MouseEnter
        ' The hint reads the current value each time the pointer enters, so it always matches what
        ' a click would copy.
        BottomMessage.Text = "按下按鈕以複製「往上tp " & NumericUpDown_TpUp.Value & "格」指令。"
    End Sub

    Private Sub Button_TpUp_MouseLeave(sender As Object, e As System.EventArgs) Handles Button_TpUp.MouseLeave
        BottomMessage.Text = Mainmessage
    End Sub

    Private Sub NumericUpDown_TpUp_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDown_TpUp.MouseClick
        BottomMessage.Text = "對數字框按右鍵選擇特定數值。"
    End Sub

    ''' <summary>
    ''' Preset offsets. Setting Value raises ValueChanged, which updates the group caption. The
    ''' NumericUpDown range must reach 300 and -300, or these assignments throw.
    ''' </summary>
    Private Sub 往上5格ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles 往上5格ToolStripMenuItem.Click
        NumericUpDown_TpUp.Value = 5
    End Sub

    Private Sub 往上20格ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles 往上20格ToolStripMenuItem.Click
        NumericUpDown_TpUp.Value = 20
    End Sub

    Private Sub 往上100格ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles 往上100格ToolStripMenuItem.Click
        NumericUpDown_TpUp.Value = 100
    End Sub

    Private Sub 往上300格ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles 往上300格ToolStripMenuItem.Click
        NumericUpDown_TpUp.Value = 300
    End Sub

    ''' <summary>
    ''' Keeps the group caption in step with the value. Negative presets show up here as a negative
    ''' count, for example "往上 tp -20 格".
    ''' </summary>
    Private Sub NumericUpDown_TpUp_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDown_TpUp.ValueChanged
        Group_TpUp.Text = "往上 tp " & NumericUpDown_TpUp.Value & " 格"
    End Sub

    Private Sub Button_TextColor_Click(sender As Object, e As System.EventArgs) Handles Button_TextColor.Click
        ' Copies whatever TextColorOutput last wrote. After Load that text always starts with a
        ' prefix, so it is never empty.
        My.Computer.Clipboard.SetText(TextBox_TextColor.Text)
        BottomMessage.Text = "顏色碼複製成功！"
    End Sub

    Private Sub Button_TextColor_MouseEnter(sender As Object, e As System.EventArgs) Handles Button_TextColor.MouseEnter
        BottomMessage.Text = "按下按鈕以複製顏色或字體碼。"
    End Sub

    Private Sub Button_TextColor_MouseLeave(sender As Object, e As System.EventArgs) Handles Button_TextColor.MouseLeave
        BottomMessage.Text = Mainmessage
    End Sub
    ''' <summary>
    ''' Currently selected format code, kept as a String. Digit handlers assign Integers, which VB
    ''' turns into "0" to "9"; the other handlers store single letters.
    ''' </summary>
    Dim TextcolorTemp As String
    ''' <summary>
    ''' Default status text, restored by every MouseLeave handler; the field initializer sets it
    ''' before Load runs.
    ''' </summary>
    Dim Mainmessage As String = "按 Ctrl+E 可以呼叫主選單。"
    Private Sub Form_CommonCommand_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Stored as "0", matching the designer's initial preview text "&0". It is set first,
        ' because setting the index raises SelectedIndexChanged, which rebuilds the preview.
        TextcolorTemp = 0
        ListBox_TextColor.SelectedIndex = 0
        ' Mono's TextBox has an edit menu of its own that wins over the ContextMenuStrip; on
        ' Windows a TextBox has none, so this changes nothing there.
        TextBox_TextColor.ContextMenu = Nothing
        TextBox_CommandBlock.ContextMenu = Nothing
    End Sub

    ''' <summary>
    ''' Rebuilds the preview from two inputs: the list selection picks the prefix, and TextcolorTemp
    ''' picks the code character. For example, index 0 with "5" gives "&amp;5", and index 1 with "5"
    ''' gives "§5". It then sets colours and font to show what the code looks like.
    ''' </summary>
    Private Sub TextColorOutput()

        If ListBox_TextColor.SelectedIndex = 0 Then
            TextBox_TextColor.Text = "&"
        Else TextBox_TextColor.Text = "§"
        End If

        TextBox_TextColor.Text = TextBox_TextColor.Text & TextcolorTemp
        ' Sets the background back to white on every call, so a black background left by an
        ' earlier light colour does not stick.
        TextBox_TextColor.BackColor = Color.White
        ' Digits map to dark or medium foreground colours on white. The lighter letter colours
        ' also switch the background to black so the text stays readable. Any code not listed
        ' falls back to black text.
        Select Case TextcolorTemp
            Case 0
                TextBox_TextColor.ForeColor = Color.Black
            Case 1
                TextBox_TextColor.ForeColor = Color.DarkBlue
            Case 2
                TextBox_TextColor.ForeColor = Color.DarkGreen
            Case 3
                TextBox_TextColor.ForeColor = Color.DarkCyan
            Case 4
                TextBox_TextColor.ForeColor = Color.DarkRed
            Case 5
                TextBox_TextColor.ForeColor = Color.Purple
            Case 6
                TextBox_TextColor.ForeColor = Color.Orange
            Case 7
                TextBox_TextColor.ForeColor = Color.Silver
            Case 8
                TextBox_TextColor.ForeColor = Color.DimGray
            Case 9
                TextBox_TextColor.ForeColor = Color.RoyalBlue
            Case "A"
                TextBox_TextColor.ForeColor = Color.LawnGreen
                TextBox_TextColor.BackColor = Color.Black
            Case "B"
                TextBox_TextColor.ForeColor = Color.Aqua
                TextBox_TextColor.BackColor = Color.Black
            Case "C"
                TextBox_TextColor.ForeColor = Color.Red
            Case "D"
                TextBox_TextColor.ForeColor = Color.Magenta
            Case "E"
                TextBox_TextColor.ForeColor = Color.Yellow
                TextBox_TextColor.BackColor = Color.Black
            Case "F"
                TextBox_TextColor.ForeColor = Color.White
                TextBox_TextColor.BackColor = Color.Black
            Case Else
                TextBox_TextColor.ForeColor = Color.Black
        End Select

        ' Resets the font to regular before the style switch, so a previous bold, underline or
        ' other style does not carry over to the next code.
        TextBox_TextColor.Font = New Font("新細明體", 12, FontStyle.Regular)

        ' Style codes L, M, N and O each pick one FontStyle. K, R and every colour code keep the
        ' regular font just set above.
        Select Case TextcolorTemp
            Case "K"
                TextBox_TextColor.Font = New Font("新細明體", 12, FontStyle.Regular)
            Case "L"
                TextBox_TextColor.Font = New Font("新細明體", 12, FontStyle.Bold)
            Case "M"
                TextBox_TextColor.Font = New Font("新細明體", 12, FontStyle.Strikeout)
            Case "N"
                TextBox_TextColor.Font = New Font("新細明體", 12, FontStyle.Underline)
            Case "O"
                TextBox_TextColor.Font = New Font("新細明體", 12, FontStyle.Italic)
            Case "R"
                TextBox_TextColor.Font = New Font("新細明體", 12, FontStyle.Regular)
            Case Else
                TextBox_TextColor.Font = New Font("新細明體", 12, FontStyle.Regular)
        End Select

    End Sub
    ''' <summary>
    ''' Switching between the two prefixes re-renders with the same TextcolorTemp, so only the first
    ''' character changes.
    ''' </summary>
    Private Sub ListBox_TextColor_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListBox_TextColor.SelectedIndexChanged
        TextColorOutput()
    End Sub

    ''' <summary>
    ''' Each menu handler stores its code first and then calls TextColorOutput; the reverse order
    ''' would render the previous code.
    ''' </summary>
    Private Sub 黑色ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles 黑色ToolStripMenuItem.Click
        TextcolorTemp = 0
        TextColorOutput()
    End Sub

    Private Sub 寶藍ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles 寶藍ToolStripMenuItem.Click
        TextcolorTemp = 1
        TextColorOutput()
    End Sub

    Private Sub 深綠ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles 深綠ToolStripMenuItem.Click
        TextcolorTemp = 2
        TextColorOutput()
    End Sub

    Private Sub 青色ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles 青色ToolStripMenuItem.Click
        TextcolorTemp = 3
        TextColorOutput()
    End Sub

    Private Sub 磚紅ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles 磚紅ToolStripMenuItem.Click
        TextcolorTemp = 4
        TextColorOutput()
    End Sub

    Private Sub 紫色ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles 紫色ToolStripMenuItem.Click
        TextcolorTemp = 5
        TextColorOutput()
    End Sub

    Private Sub 橘色ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles 橘色ToolStripMenuItem.Click
        TextcolorTemp = 6
        TextColorOutput()
    End Sub

    Private Sub 淺灰ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles 淺灰ToolStripMenuItem.Click
        TextcolorTemp = 7
        TextColorOutput()
    End Sub

    Private Sub 深灰ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles 深灰ToolStripMenuItem.Click
        TextcolorTemp = 8
        TextColorOutput()
    End Sub

    Private Sub 靛藍ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles 靛藍ToolStripMenuItem.Click
        TextcolorTemp = 9
        TextColorOutput()
    End Sub

    Private Sub A亮綠ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles A亮綠ToolStripMenuItem.Click
        TextcolorTemp = "A"
        TextColorOutput()
    End Sub

    Private Sub B水藍ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles B水藍ToolStripMenuItem.Click
        TextcolorTemp = "B"
        TextColorOutput()
    End Sub

    Private Sub C鮮紅ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles C鮮紅ToolStripMenuItem.Click
        TextcolorTemp = "C"
        TextColorOutput()
    End Sub

    Private Sub D桃紅ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles D桃紅ToolStripMenuItem.Click
        TextcolorTemp = "D"
        TextColorOutput()
    End Sub

    Private Sub E黃色ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles E黃色ToolStripMenuItem.Click
        TextcolorTemp = "E"
        TextColorOutput()
    End Sub

    Private Sub F白色ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles F白色ToolStripMenuItem.Click
        TextcolorTemp = "F"
        TextColorOutput()
    End Sub

    ''' <summary>
    ''' Stores "K", which TextColorOutput shows in the regular font like the reset code.
    ''' </summary>
    Private Sub KOD隨56awToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles KOD隨56awToolStripMenuItem.Click
        TextcolorTemp = "K"
        TextColorOutput()
    End Sub

    Private Sub L粗體ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles L粗體ToolStripMenuItem.Click
        TextcolorTemp = "L"
        TextColorOutput()
    End Sub

    Private Sub M刪除線ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles M刪除線ToolStripMenuItem.Click
        TextcolorTemp = "M"
        TextColorOutput()
    End Sub

    Private Sub N底線ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles N底線ToolStripMenuItem.Click
        TextcolorTemp = "N"
        TextColorOutput()
    End Sub

    Private Sub O斜體ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles O斜體ToolStripMenuItem.Click
        TextcolorTemp = "O"
        TextColorOutput()
    End Sub

    Private Sub R重置ResetToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles R重置ResetToolStripMenuItem.Click
        TextcolorTemp = "R"
        TextColorOutput()
    End Sub

    Private Sub Button_WeatherClear_Click(sender As Object, e As System.EventArgs) Handles Button_WeatherClear.Click
        ' Fixed string with a built-in duration argument; unlike most buttons, its success message
        ' names the command.
        My.Computer.Clipboard.SetText("/weather clear 1000000")
        BottomMessage.Text = "「轉換天氣為放晴」指令複製成功！"
    End Sub

    Private Sub Button_WeatherClear_MouseEnter(sender As Object, e As System.EventArgs) Handles Button_WeatherClear.MouseEnter
        BottomMessage.Text = "按下按鈕以複製「轉換天氣為放晴」指令。"
    End Sub

    Private Sub Button_WeatherClear_MouseLeave(sender As Object, e As System.EventArgs) Handles Button_WeatherClear.MouseLeave
        BottomMessage.Text = Mainmessage
    End Sub

    ''' <summary>
    ''' The difficulty, game mode and time buttons copy fixed strings and share the generic success
    ''' message, so the label alone cannot tell which one was copied.
    ''' </summary>
    Private Sub Button_Difficulty0_Click(sender As Object, e As System.EventArgs) Handles Button_Difficulty0.Click
        My.Computer.Clipboard.SetText("/difficulty 0")
        BottomMessage.Text = "指令複製成功！"
    End Sub

    Private Sub Button_Difficulty1_Click(sender As Object, e As System.EventArgs) Handles Button_Difficulty1.Click
        My.Computer.Clipboard.SetText("/difficulty 1")
        BottomMessage.Text = "指令複製成功！"
    End Sub

    Private Sub Button_Difficulty2_Click(sender As Object, e As System.EventArgs) Handles Button_Difficulty2.Click
        My.Computer.Clipboard.SetText("/difficulty 2")
        BottomMessage.Text = "指令複製成功！"
    End Sub

    Private Sub Button_Difficulty3_Click(sender As Object, e As System.EventArgs) Handles Button_Difficulty3.Click
        My.Computer.Clipboard.SetText("/difficulty 3")
        BottomMessage.Text = "指令複製成功！"
    End Sub

    Private Sub Button_GameMode1_Click(sender As Object, e As System.EventArgs) Handles Button_GameMode1.Click
        My.Computer.Clipboard.SetText("/gamemode 1")
        BottomMessage.Text = "指令複製成功！"
    End Sub

    Private Sub Button_GameMode0_Click(sender As Object, e As System.EventArgs) Handles Button_GameMode0.Click
        My.Computer.Clipboard.SetText("/gamemode 0")
        BottomMessage.Text = "指令複製成功！"
    End Sub

    Private Sub Button_GameMode3_Click(sender As Object, e As System.EventArgs) Handles Button_GameMode3.Click
        My.Computer.Clipboard.SetText("/gamemode 3")
        BottomMessage.Text = "指令複製成功！"
    End Sub

    Private Sub Button_GameMode2_Click(sender As Object, e As System.EventArgs) Handles Button_GameMode2.Click
        My.Computer.Clipboard.SetText("/gamemode 2")
        BottomMessage.Text = "指令複製成功！"
    End Sub

    ''' <summary>
    ''' Time presets step through four fixed values, 0, 6000, 12000 and 18000, one button for each.
    ''' </summary>
    Private Sub Button_TimeSet0_Click(sender As Object, e As System.EventArgs) Handles Button_TimeSet0.Click
        My.Computer.Clipboard.SetText("/time set 0")
        BottomMessage.Text = "指令複製成功！"
    End Sub

    Private Sub Button_TimeSet6000_Click(sender As Object, e As System.EventArgs) Handles Button_TimeSet6000.Click
        My.Computer.Clipboard.SetText("/time set 6000")
        BottomMessage.Text = "指令複製成功！"
    End Sub

    Private Sub Button_TimeSet12000_Click(sender As Object, e As System.EventArgs) Handles Button_TimeSet12000.Click
        My.Computer.Clipboard.SetText("/time set 12000")
        BottomMessage.Text = "指令複製成功！"
    End Sub

    Private Sub Button_TimeSet18000_Click(sender As Object, e As System.EventArgs) Handles Button_TimeSet18000.Click
        My.Computer.Clipboard.SetText("/time set 18000")
        BottomMessage.Text = "指令複製成功！"
    End Sub

    ''' <summary>
    ''' Each of these buttons has its own leave handler, all doing the same reset to Mainmessage.
    ''' </summary>
    Private Sub Button_Difficulty0_MouseLeave(sender As Object, e As System.EventArgs) Handles Button_Difficulty0.MouseLeave
        BottomMessage.Text = Mainmessage
    End Sub

    Private Sub Button_Difficulty1_MouseLeave(sender As Object, e As System.EventArgs) Handles Button_Difficulty1.MouseLeave
        BottomMessage.Text = Mainmessage
    End Sub

    Private Sub Button_Difficulty2_MouseLeave(sender As Object, e As System.EventArgs) Handles Button_Difficulty2.MouseLeave
        BottomMessage.Text = Mainmessage
    End Sub

    Private Sub Button_Difficulty3_MouseLeave(sender As Object, e As System.EventArgs) Handles Button_Difficulty3.MouseLeave
        BottomMessage.Text = Mainmessage
    End Sub

    Private Sub Button_GameMode1_MouseLeave(sender As Object, e As System.EventArgs) Handles Button_GameMode1.MouseLeave
        BottomMessage.Text = Mainmessage
    End Sub

    Private Sub Button_GameMode0_MouseLeave(sender As Object, e As System.EventArgs) Handles Button_GameMode0.MouseLeave
        BottomMessage.Text = Mainmessage
    End Sub

    Private Sub Button_GameMode3_MouseLeave(sender As Object, e As System.EventArgs) Handles Button_GameMode3.MouseLeave
        BottomMessage.Text = Mainmessage
    End Sub

    Private Sub Button_GameMode2_MouseLeave(sender As Object, e As System.EventArgs) Handles Button_GameMode2.MouseLeave
        BottomMessage.Text = Mainmessage
    End Sub

    Private Sub Button_TimeSet0_MouseLeave(sender As Object, e As System.EventArgs) Handles Button_TimeSet0.MouseLeave
        BottomMessage.Text = Mainmessage
    End Sub

    Private Sub Button_TimeSet6000_MouseLeave(sender As Object, e As System.EventArgs) Handles Button_TimeSet6000.MouseLeave
        BottomMessage.Text = Mainmessage
    End Sub

    Private Sub Button_TimeSet12000_MouseLeave(sender As Object, e As System.EventArgs) Handles Button_TimeSet12000.MouseLeave
        BottomMessage.Text = Mainmessage
    End Sub

    Private Sub Button_TimeSet18000_MouseLeave(sender As Object, e As System.EventArgs) Handles Button_TimeSet18000.MouseLeave
        BottomMessage.Text = Mainmessage
    End Sub

    ''' <summary>
    ''' Downward presets reuse the upward NumericUpDown with negative values, which turn into a
    ''' negative y offset in the copied teleport, for example "/tp ~ ~-300 ~".
    ''' </summary>
    Private Sub 往下300格ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles 往下300格ToolStripMenuItem.Click
        NumericUpDown_TpUp.Value = -300
    End Sub

    Private Sub 往下100格ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles 往下100格ToolStripMenuItem.Click
        NumericUpDown_TpUp.Value = -100
    End Sub

    Private Sub 往下20格ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles 往下20格ToolStripMenuItem.Click
        NumericUpDown_TpUp.Value = -20
    End Sub

    Private Sub 往下5格ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles 往下5格ToolStripMenuItem.Click
        NumericUpDown_TpUp.Value = -5
    End Sub
End Class
