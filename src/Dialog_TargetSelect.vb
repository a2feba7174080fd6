Public Class Dialog_TargetSelect
    ''' <summary>
    ''' Records which of the two widths Button_advance last chose. Load resets it to False, so each
    ''' showing starts in the narrow layout.
    ''' </summary>
    Private Advanced As Boolean = False
    ''' <summary>
    ''' The form's own scaling (AutoScaleMode Font) since it was made. The fixed sizes that Load and
    ''' Button_advance set are in the designer's scale and are multiplied by it.
    ''' </summary>
    Private ScaleFactor As New SizeF(1, 1)
    ''' <summary>
    ''' WinForms calls this when it auto-scales the form. Each factor is multiplied into the running
    ''' total rather than replacing it, so scalings of 1.25 and then 1.2 leave that axis of
    ''' ScaleFactor at 1.5.
    ''' </summary>
    Protected Overrides Sub ScaleControl(factor As SizeF, specified As BoundsSpecified)
        ' The base call still scales the form's own bounds; this override only adds the running
        ' product.
        MyBase.ScaleControl(factor, specified)
        ScaleFactor = New SizeF(ScaleFactor.Width * factor.Width, ScaleFactor.Height * factor.Height)
    End Sub
    ''' <summary>
    ''' Flipped on each Timer_warning tick to alternate the warning label between its two back
    ''' colors.
    ''' </summary>
    Private warning_color As Boolean
    ''' <summary>
    ''' target_Preview sets this before it builds any text and reads it later in the same run, both
    ''' to word the name line and to decide the gamemode warning. target_Generate never reads it.
    ''' </summary>
    Private IsPlayer As Boolean
    ''' <summary>
    ''' A 0/1 flag that both target_Generate and target_Preview reset at their start. 0 means
    ''' nothing has been written after the base selector; 1 means at least one condition has. In
    ''' target_Generate it chooses between '[' and ',' and decides whether the closing ']' is added.
    ''' In target_Preview it decides whether a line break comes before the next condition.
    ''' </summary>
    Private TargetTags As Short
    ''' <summary>
    ''' Holds MsgBox return values. Only the clear-list confirmation reads the value back.
    ''' </summary>
    Private xxx As Short
    ''' <summary>
    ''' Rebuilt from empty on every target_Preview call and then copied into Label_targetPreview.
    ''' </summary>
    Private TargetSelect_Preview As String ' 暫存 / 顯示用
    ''' <summary>
    ''' Only target_Generate writes this, and it runs only from the OK button. Cancel leaves the
    ''' previous value in place, so only DialogResult.OK marks a freshly built result.
    ''' </summary>
    Public TargetSelect_Result As String ' 輸出


    ''' <summary>
    ''' The string is built before DialogResult is set and Close runs, so it is complete by the time
    ''' control returns to the code that showed the dialog.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        target_Generate() '這一行會執行目標選擇字串的生成
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Restores the narrow layout and puts each combo and list box at index 0, so both builders
    ''' find a selected item. Changing these indices raises their SelectedIndexChanged handlers,
    ''' several of which call target_Preview, so the preview is rebuilt while Load is still running.
    ''' </summary>
    Private Sub Dialog_TargetSelect_Load(sender As Object, e As EventArgs) Handles Me.Load
        Advanced = False
        Me.Button_advance.Text = "進階>>"
        ' The narrow width shows only the groups left of x=381; Button_advance switches between
        ' this width and 748. The height stays 601 in both (designer scale).
        Me.Size = New Drawing.Size(393 * ScaleFactor.Width, 601 * ScaleFactor.Height)
        '設定預設值
        Me.ComboBox_MainTarget.SelectedIndex = 0
        ' In ListBox_tag, index 0 is the "has the given tag" row, which both builders treat as the
        ' default case.
        Me.ListBox_tag.SelectedIndex = 0
        '雜項們
        Me.ComboBox_name.SelectedIndex = 0 ' 自訂名稱
        '實體專屬設定
        Me.ComboBox_type_check.SelectedIndex = 0
        Me.ComboBox_type_type.SelectedIndex = 0
        '隊伍
        Me.ComboBox_team.SelectedIndex = 0
        '玩家專屬
        Me.ComboBox_gamemode_check.SelectedIndex = 0
        Me.ComboBox_gamemode_m.SelectedIndex = 0
        ' 記分板分數
        Me.ComboBox_score.SelectedIndex = 0 '條件設定
    End Sub

    Private Sub target_Generate()
        '將UI上的東西整理成指令
        TargetSelect_Result = ""
        ' The reset is required because target_Preview also leaves TargetTags at 1. A leftover 1
        ' would make the first condition start with ',' instead of '['.
        TargetTags = 0

        ' Combo box positions 0 to 4 map to @a, @p, @r, @e and @s. With no selection (index -1)
        ' nothing is appended here, so the result starts directly with any '['.
        Select Case Me.ComboBox_MainTarget.SelectedIndex
            Case 0 '所有玩家
                TargetSelect_Result = TargetSelect_Result & "@a"
            Case 1 '距離最近的玩家
                TargetSelect_Result = TargetSelect_Result & "@p"
            Case 2 '隨機一個實體 (含玩家
                TargetSelect_Result = TargetSelect_Result & "@r"
            Case 3 '所有實體
                TargetSelect_Result = TargetSelect_Result & "@e"
            Case 4 '檢查輸出此指令的實體
                TargetSelect_Result = TargetSelect_Result & "@s"

        End Select

        '連接這些內容（如果有的話）
        Dim i As Integer, j As String
        ' In the name block, index 1 of ComboBox_name inserts '!' to negate. For example, text abc
        ' with index 1 gives name=!abc. The text is copied as typed, with no quoting, and an empty
        ' box still writes name=.
        If Me.CheckBox_name.Checked = True Then
            If TargetTags = 0 Then '檢查是否為第一組內容，是的話就補一個'['
                TargetSelect_Result = TargetSelect_Result & "["
            End If
            If TargetTags = 1 Then '如果已經不是第一組的話，就補一個','
                TargetSelect_Result = TargetSelect_Result & ","
            End If
            '實作在這
            TargetSelect_Result = TargetSelect_Result & "name="
            If Me.ComboBox_name.SelectedIndex = 1 Then
                TargetSelect_Result = TargetSelect_Result & "!"
            End If
            TargetSelect_Result = TargetSelect_Result & Me.TextBox_name.Text

            TargetTags = 1
        End If

        ' The four ListBox_tag rows map to tag=<text>, tag=!<text>, tag=! and tag= in that order.
        ' Rows 2 and 3 ignore TextBox_tag entirely.
        If Me.CheckBox_tag.Checked = True Then
            If TargetTags = 0 Then
                TargetSelect_Result = TargetSelect_Result & "["
            End If
            If TargetTags = 1 Then
                TargetSelect_Result = TargetSelect_Result & ","
            End If
            '實作在這
            Select Case Me.ListBox_tag.SelectedIndex
                Case 0 '有指定的tag (預設)
                    TargetSelect_Result = TargetSelect_Result & "tag=" & Me.TextBox_tag.Text
                Case 1 '沒有指定的tag
                    TargetSelect_Result = TargetSelect_Result & "tag=!" & Me.TextBox_tag.Text
                Case 2 '帶有任何一個tag
                    TargetSelect_Result = TargetSelect_Result & "tag=!"
                Case 3 '沒有持有任何的tag
                    TargetSelect_Result = TargetSelect_Result & "tag="
            End Select

            TargetTags = 1
        End If

        ' The team block works like the name block: index 1 of ComboBox_team puts '!' before
        ' TextBox_team's text.
        If Me.CheckBox_team.Checked = True Then
            If TargetTags = 0 Then
                TargetSelect_Result = TargetSelect_Result & "["
            End If
            If TargetTags = 1 Then
                TargetSelect_Result = TargetSelect_Result & ","
            End If
            '實作在這
            TargetSelect_Result = TargetSelect_Result & "team="
            If Me.ComboBox_team.SelectedIndex = 1 Then
                TargetSelect_Result = TargetSelect_Result & "!"
            End If
            TargetSelect_Result = TargetSelect_Result & Me.TextBox_team.Text
            TargetTags = 1
        End If

        ' The m key takes '!' when ComboBox_gamemode_check is at index 1.
        If Me.CheckBox_gamemode.Checked = True Then
            If TargetTags = 0 Then
                TargetSelect_Result = TargetSelect_Result & "["
            End If
            If TargetTags = 1 Then
                TargetSelect_Result = TargetSelect_Result & ","
            End If
            '實作在這
            TargetSelect_Result = TargetSelect_Result & "m="
            If Me.ComboBox_gamemode_check.SelectedIndex = 1 Then
                TargetSelect_Result = TargetSelect_Result & "!"
            End If
            ' The list position is written rather than the item text. Reordering or inserting
            ' items in ComboBox_gamemode_m therefore changes the number that comes out.
            TargetSelect_Result = TargetSelect_Result & Me.ComboBox_gamemode_m.SelectedIndex.ToString 'SelectedIndex本身就是0~3，所以弄到字串就行
            TargetTags = 1
        End If

        ' The type block reads the selected item's displayed text and matches it against nine
        ' fixed labels, each of which maps to a type id.
        If Me.CheckBox_type.Checked = True Then
            If TargetTags = 0 Then
                TargetSelect_Result = TargetSelect_Result & "["
            End If
            If TargetTags = 1 Then
                TargetSelect_Result = TargetSelect_Result & ","
            End If
            '實作在這
            TargetSelect_Result = TargetSelect_Result & "type="
            If Me.ComboBox_type_check.SelectedIndex = 1 Then
                TargetSelect_Result = TargetSelect_Result & "!"
            End If
            ' Matching uses the visible text, not the index, so the designer's item labels and
            ' these literals must stay identical. A label that matches none of them appends
            ' nothing after type= or type=!.
            j = Me.ComboBox_type_type.SelectedItem.ToString
            If j = "玩家" Then
                TargetSelect_Result = TargetSelect_Result & "player"
            ElseIf j = "盔甲架" Then
                TargetSelect_Result = TargetSelect_Result & "armor_stand"
            ElseIf j = "骷髏" Then
                TargetSelect_Result = TargetSelect_Result & "skeleton"
            ElseIf j = "凋零骷髏" Then
                TargetSelect_Result = TargetSelect_Result & "wither_skeleton"
            ElseIf j = "殭屍" Then
                TargetSelect_Result = TargetSelect_Result & "zombie"
            ElseIf j = "村民殭屍" Then
                TargetSelect_Result = TargetSelect_Result & "zombie_villager"
            ElseIf j = "屍殼" Then
                TargetSelect_Result = TargetSelect_Result & "husk"
            ElseIf j = "苦力怕" Then
                TargetSelect_Result = TargetSelect_Result & "creeper"
            ElseIf j = "蜘蛛" Then
                TargetSelect_Result = TargetSelect_Result & "spider"
            End If

            TargetTags = 1
        End If

        ' The center block writes three keys at once from the NumericUpDown values. For example, X
        ' 10, Y 64 and Z -3 append x=10,y=64,z=-3.
        If Me.CheckBox_Position_Center.Checked = True Then
            If TargetTags = 0 Then
                TargetSelect_Result = TargetSelect_Result & "["
            End If
            If TargetTags = 1 Then
                TargetSelect_Result = TargetSelect_Result & ","
            End If
            '實作在這
            TargetSelect_Result = TargetSelect_Result & "x=" & Me.NumericUpDown_X.Value.ToString & ",y=" & Me.NumericUpDown_Y.Value.ToString & ",z=" & Me.NumericUpDown_Z.Value.ToString

            TargetTags = 1
        End If

        ' r and the rm block below are independent. Ticking both with 5 and 2 appends r=5,rm=2 in
        ' that order.
        If Me.CheckBox_Position_Radius.Checked = True Then
            If TargetTags = 0 Then
                TargetSelect_Result = TargetSelect_Result & "["
            End If
            If TargetTags = 1 Then
                TargetSelect_Result = TargetSelect_Result & ","
            End If
            '實作在這
            TargetSelect_Result = TargetSelect_Result & "r=" & Me.NumericUpDown_Position_Radius.Value.ToString
            TargetTags = 1
        End If

        If Me.CheckBox_Position_Radius_min.Checked = True Then
            If TargetTags = 0 Then
                TargetSelect_Result = TargetSelect_Result & "["
            End If
            If TargetTags = 1 Then
                TargetSelect_Result = TargetSelect_Result & ","
            End If
            '實作在這
            TargetSelect_Result = TargetSelect_Result & "rm=" & Me.NumericUpDown_Position_Radius_min.Value.ToString
            TargetTags = 1
        End If

        ' The block runs only when at least one fragment exists. A ticked but empty score list
        ' adds nothing, and no stray '[' is opened.
        If Me.CheckBox_score.Checked = True And Me.ListBox_score_score.Items.Count > 0 Then
            If TargetTags = 0 Then
                TargetSelect_Result = TargetSelect_Result & "["
            End If
            If TargetTags = 1 Then
                TargetSelect_Result = TargetSelect_Result & ","
            End If
            '實作在這

            For i = 0 To Me.ListBox_score_score.Items.Count - 1
                ' Fragments after the first need their own comma, because the block's separator
                ' covers only the first one. One add with index 0, objective kills and value 3
                ' stores two fragments, giving score_kills_min=3,score_kills=3.
                If i > 0 Then
                    TargetSelect_Result = TargetSelect_Result & ","
                End If
                TargetSelect_Result = TargetSelect_Result & Me.ListBox_score_score.Items(i).ToString
            Next

            TargetTags = 1
        End If

        ' The bracket is closed only when some block opened it, so a bare selector such as @s is
        ' left as it is.
        If TargetTags <> 0 Then '補上閉合
            TargetSelect_Result = TargetSelect_Result & "]"
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the whole preview on every call instead of patching it, so any handler can call it
    ''' after any change. It first decides IsPlayer, then writes an opening phrase for the base
    ''' selector. Next it adds one line per ticked condition in its own order (center, radius, type,
    ''' name, tag, team, gamemode, scores). Finally it closes the sentence, updates the scroll bar
    ''' and the warning label, and calls Preview_location.
    ''' </summary>
    Private Sub target_Preview()
        TargetSelect_Preview = ""
        TargetTags = 0
        Me.Label_warning.Visible = False '隱藏警告訊息，收到錯誤才會再亮起
        IsPlayer = False '設定是否為玩家，在指令中有影響

        ' @a and @p (index 0 and 1) always count as players. From index 2 up, IsPlayer is True
        ' only for a positive type filter on the player label, or for index 2 with no type filter.
        ' Examples: @e with type ticked, "is" and the zombie label gives False; @r with type
        ' unticked gives True.
        If Me.ComboBox_MainTarget.SelectedIndex <= 1 Then
            IsPlayer = True
        ElseIf Me.ComboBox_MainTarget.SelectedIndex >= 2 Then
            If Me.CheckBox_type.Checked = True Then
                If Me.ComboBox_type_check.SelectedIndex = 0 Then
                    If Me.ComboBox_type_type.SelectedItem.ToString = "玩家" Then
                        IsPlayer = True
                    Else
                        IsPlayer = False
                    End If
                Else
                    IsPlayer = False
                End If
            Else
                IsPlayer = False
                If Me.ComboBox_MainTarget.SelectedIndex = 2 Then
                    IsPlayer = True
                End If
            End If
        End If

        ' This writes only the opening phrase. Indices 0 to 3 get a closing phrase after the
        ' conditions, so this Select Case and the one near the end must be edited together.
        Select Case Me.ComboBox_MainTarget.SelectedIndex
            Case 0
                Me.TargetSelect_Preview = Me.TargetSelect_Preview & "取得所有"
            Case 1
                Me.TargetSelect_Preview = Me.TargetSelect_Preview & "取得所有玩家當中"
            Case 2
                If Me.CheckBox_type.Checked = True Then
                    Me.TargetSelect_Preview = Me.TargetSelect_Preview & "取得所有實體當中"
                Else
                    Me.TargetSelect_Preview = Me.TargetSelect_Preview & "取得所有玩家當中"
                End If

            Case 3
                Me.TargetSelect_Preview = Me.TargetSelect_Preview & "取得所有"
            Case 4
                Me.TargetSelect_Preview = Me.TargetSelect_Preview & "執行此指令的實體"
        End Select

        ' A line break comes before the center line when a condition was already written or when
        ' the base is index 2. Every other condition breaks only on TargetTags.
        If Me.CheckBox_Position_Center.Checked = True Then
            If TargetTags = 1 Or Me.ComboBox_MainTarget.SelectedIndex = 2 Then
                Me.TargetSelect_Preview = Me.TargetSelect_Preview & Chr(13) & Chr(10)
            End If
            '實作在這
            Me.TargetSelect_Preview = Me.TargetSelect_Preview & "以座標 ( " & Me.NumericUpDown_X.Value.ToString & " , " & Me.NumericUpDown_Y.Value.ToString & " , " & Me.NumericUpDown_Z.Value.ToString & " ) 為中心"

            TargetTags = 1
        End If

        ' One combined block covers both r and rm. Without a center it first names the command
        ' issuer as the center. With both radii ticked, the inner bound follows a list mark: 5 and
        ' 2 give 半徑 5 格以內、2 格以外.
        If Me.CheckBox_Position_Radius.Checked = True Or Me.CheckBox_Position_Radius_min.Checked = True Then
            If TargetTags = 1 Then
                Me.TargetSelect_Preview = Me.TargetSelect_Preview & Chr(13) & Chr(10)
            End If
            If Me.CheckBox_Position_Center.Checked = False Then
                Me.TargetSelect_Preview = Me.TargetSelect_Preview & "以輸入指令者為中心" & Chr(13) & Chr(10)
            End If
            '實作在這
            If Me.CheckBox_Position_Radius.Checked = True Then
                Me.TargetSelect_Preview = Me.TargetSelect_Preview & "半徑 " & Me.NumericUpDown_Position_Radius.Value.ToString & " 格以內"
            End If

            If Me.CheckBox_Position_Radius_min.Checked = True Then

                If Me.CheckBox_Position_Radius.Checked = True Then
                    Me.TargetSelect_Preview = Me.TargetSelect_Preview & "、"
                Else
                    Me.TargetSelect_Preview = Me.TargetSelect_Preview & "半徑 "
                End If
                Me.TargetSelect_Preview = Me.TargetSelect_Preview & Me.NumericUpDown_Position_Radius_min.Value.ToString & " 格以外"
            End If

            TargetTags = 1
        End If

        ' The type line shows the displayed item text directly, so every label appears here, even
        ' one target_Generate has no id for.
        If Me.CheckBox_type.Checked = True Then
            If TargetTags = 1 Then
                Me.TargetSelect_Preview = Me.TargetSelect_Preview & Chr(13) & Chr(10)
            End If
            '實作在這
            Me.TargetSelect_Preview = Me.TargetSelect_Preview & "實體種類"
            If Me.ComboBox_type_check.SelectedIndex = 0 Then
                Me.TargetSelect_Preview = Me.TargetSelect_Preview & "為 "
            Else
                Me.TargetSelect_Preview = Me.TargetSelect_Preview & "不是 "
            End If
            Me.TargetSelect_Preview = Me.TargetSelect_Preview & Me.ComboBox_type_type.SelectedItem.ToString & " "

            TargetTags = 1
        End If

        ' The wording depends on the IsPlayer value decided above: a player-ID label for players,
        ' a custom-name label otherwise.
        If Me.CheckBox_name.Checked = True Then
            If TargetTags = 1 Then
                Me.TargetSelect_Preview = Me.TargetSelect_Preview & Chr(13) & Chr(10)
            End If
            '實作在這
            If Me.IsPlayer = True Then
                Me.TargetSelect_Preview = Me.TargetSelect_Preview & "玩家ID"
            Else
                Me.TargetSelect_Preview = Me.TargetSelect_Preview & "自定義名字"
            End If
            If Me.ComboBox_name.SelectedIndex = 0 Then
                Me.TargetSelect_Preview = Me.TargetSelect_Preview & "為"
            Else
                Me.TargetSelect_Preview = Me.TargetSelect_Preview & "不是"
            End If
            Me.TargetSelect_Preview = Me.TargetSelect_Preview & "「" & Me.TextBox_name.Text & "」"

            TargetTags = 1
        End If

        ' For rows 0 and 1, an empty TextBox_tag changes the wording. An empty tag= is described
        ' as having no tags, and an empty tag=! as having any tag, matching the descriptions of
        ' rows 3 and 2.
        If Me.CheckBox_tag.Checked = True Then
            If TargetTags = 1 Then
                Me.TargetSelect_Preview = Me.TargetSelect_Preview & Chr(13) & Chr(10)
            End If
            '實作在這
            Select Case Me.ListBox_tag.SelectedIndex
                Case 0 '有指定的tag (預設)
                    If Me.TextBox_tag.Text = "" Then
                        Me.TargetSelect_Preview = Me.TargetSelect_Preview & "沒有任何標籤"
                    Else
                        Me.TargetSelect_Preview = Me.TargetSelect_Preview & "帶有  " & Me.TextBox_tag.Text & "  標籤"
                    End If
                Case 1 '沒有指定的tag
                    If Me.TextBox_tag.Text = "" Then
                        Me.TargetSelect_Preview = Me.TargetSelect_Preview & "有帶著任何一個標籤"
                    Else
                        Me.TargetSelect_Preview = Me.TargetSelect_Preview & "沒有  " & Me.TextBox_tag.Text & "  標籤"
                    End If
                Case 2 '帶有任何一個tag
                    Me.TargetSelect_Preview = Me.TargetSelect_Preview & "有帶著任何一個標籤"
                Case 3 '沒有持有任何的tag
                    Me.TargetSelect_Preview = Me.TargetSelect_Preview & "沒有任何標籤"
            End Select
            TargetTags = 1
        End If

        If Me.CheckBox_team.Checked = True Then
            If TargetTags = 1 Then
                Me.TargetSelect_Preview = Me.TargetSelect_Preview & Chr(13) & Chr(10)
            End If
            '實作在這
            Me.TargetSelect_Preview = Me.TargetSelect_Preview & "隸屬的隊伍名稱"
            If Me.ComboBox_team.SelectedIndex = 0 Then
                Me.TargetSelect_Preview = Me.TargetSelect_Preview & "為"
            Else
                Me.TargetSelect_Preview = Me.TargetSelect_Preview & "不是"
            End If
            Me.TargetSelect_Preview = Me.TargetSelect_Preview & "「" & Me.TextBox_team.Text & "」"

            TargetTags = 1
        End If

        ' The preview shows the mode's item text, while target_Generate writes its index.
        If Me.CheckBox_gamemode.Checked = True Then
            If TargetTags = 1 Then
                Me.TargetSelect_Preview = Me.TargetSelect_Preview & Chr(13) & Chr(10)
            End If
            '實作在這
            Me.TargetSelect_Preview = Me.TargetSelect_Preview & "遊戲模式"
            If Me.ComboBox_gamemode_check.SelectedIndex = 0 Then
                Me.TargetSelect_Preview = Me.TargetSelect_Preview & "為"
            Else
                Me.TargetSelect_Preview = Me.TargetSelect_Preview & "不是"
            End If
            Me.TargetSelect_Preview = Me.TargetSelect_Preview & " " & Me.ComboBox_gamemode_m.SelectedItem.ToString & " "

            TargetTags = 1
        End If

        If Me.CheckBox_score.Checked = True And Me.ListBox_score_score.Items.Count > 0 Then
            If TargetTags = 1 Then
                Me.TargetSelect_Preview = Me.TargetSelect_Preview & Chr(13) & Chr(10)
            End If
            '實作在這
            Me.TargetSelect_Preview = Me.TargetSelect_Preview & "持有以下記分板內容"

            ' Each ListBox_score_describe row becomes a tree line, with └ on the last row and ├ on
            ' the others. The gate above counts ListBox_score_score instead, which holds the same
            ' number of rows because add and clear always change both lists together.
            For i As Integer = 0 To Me.ListBox_score_describe.Items.Count - 1
                '實作
                Me.TargetSelect_Preview = Me.TargetSelect_Preview & Chr(13) & Chr(10)
                If i = Me.ListBox_score_describe.Items.Count - 1 Then
                    Me.TargetSelect_Preview = Me.TargetSelect_Preview & "└" & "項目 " & Me.ListBox_score_describe.Items(i).ToString
                Else
                    Me.TargetSelect_Preview = Me.TargetSelect_Preview & "├" & "項目 " & Me.ListBox_score_describe.Items(i).ToString
                End If

            Next

            TargetTags = 1
        End If

        ' Only @p (index 1) gets a linking word on a new line after the conditions. The other
        ' cases append empty strings, and @s is handled in the next block.
        If TargetTags <> 0 Then
            Select Case Me.ComboBox_MainTarget.SelectedIndex
                Case 0
                    Me.TargetSelect_Preview = Me.TargetSelect_Preview & ""
                Case 1
                    Me.TargetSelect_Preview = Me.TargetSelect_Preview & Chr(13) & Chr(10) & "且"
                Case 2
                    Me.TargetSelect_Preview = Me.TargetSelect_Preview & ""
                Case 3
                    Me.TargetSelect_Preview = Me.TargetSelect_Preview & ""
            End Select
        End If

        ' This is the closing phrase. For @s it adds the "if the conditions above hold, run the
        ' command" line only when some condition was written, so a bare @s preview is just its
        ' opening phrase.
        Select Case Me.ComboBox_MainTarget.SelectedIndex
            Case 0
                Me.TargetSelect_Preview = Me.TargetSelect_Preview & "的玩家"
            Case 1
                Me.TargetSelect_Preview = Me.TargetSelect_Preview & "距離最近的玩家"
            Case 2
                If Me.CheckBox_type.Checked = True Then
                    Me.TargetSelect_Preview = Me.TargetSelect_Preview & "的隨機一個實體"
                Else
                    Me.TargetSelect_Preview = Me.TargetSelect_Preview & "的隨機一個玩家"
                End If

            Case 3
                Me.TargetSelect_Preview = Me.TargetSelect_Preview & "的實體"
            Case 4
                If TargetTags = 1 Then
                    Me.TargetSelect_Preview = Me.TargetSelect_Preview & Chr(13) & Chr(10) & "若以上條件成立，則執行指令"
                End If
        End Select

        Me.Label_targetPreview.Text = Me.TargetSelect_Preview

        ' The height is read after the new text is assigned, so it reflects this run only if the
        ' label sizes itself to its text. The scroll range is the overflow plus 36 px: a 200 px
        ' label in a 180 px box gives Maximum 56.
        If Me.Label_targetPreview.Size.Height + 36 > Me.GroupBox_resultPreview.Size.Height Then
            Me.VScrollBar_resultPreview.Enabled = True
            Me.VScrollBar_resultPreview.Maximum = Me.Label_targetPreview.Size.Height - Me.GroupBox_resultPreview.Size.Height + 36
        Else
            Me.VScrollBar_resultPreview.Enabled = False
            ' Lowering Maximum to 0 also pulls the bar's Value down to 0. Preview_location below
            ' then returns the label to its resting top of 18.
            Me.VScrollBar_resultPreview.Maximum = 0
        End If

        ' The two warnings are checked in sequence on a single label, so when both apply the
        ' gamemode message overwrites the type message.
        If Me.ComboBox_MainTarget.SelectedIndex <= 1 And Me.CheckBox_type.Checked = True Then
            Me.Label_warning.Text = "發生錯誤！" & Chr(13) & Chr(10) & "實體種類功能無法套用於@a與@p上"
            Me.Label_warning.Visible = True
        End If

        ' IsPlayer is False for @e, for @s, and for @r with a type filter that is negated or names
        ' a non-player label. With gamemode ticked, each of these cases shows this warning.
        If Me.IsPlayer = False And Me.CheckBox_gamemode.Checked = True Then
            Me.Label_warning.Text = "發生錯誤！" & Chr(13) & Chr(10) & "非玩家實體不能擁有遊戲模式"
            Me.Label_warning.Visible = True
        End If


        ' Called last so the label is placed using the scroll value as it stands after the range
        ' was adjusted above.
        Preview_location()
    End Sub

    ''' <summary>
    ''' Changing the base selector can change IsPlayer, and with it the wording and warnings, so the
    ''' whole preview is rebuilt.
    ''' </summary>
    Private Sub ComboBox_MainTarget_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_MainTarget.SelectedIndexChanged
        target_Preview()
    End Sub

    Private Sub VScrollBar_resultPreview_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScrollBar_resultPreview.Scroll
        ' The bar takes its new value only after this event, so it is set here first.
        Me.VScrollBar_resultPreview.Value = e.NewValue
        Preview_location()
    End Sub

    ''' <summary>
    ''' Shifts the label up by the scroll value from a top of 18. A value of 30 puts it at y = -12,
    ''' scrolling the text up by 30 px.
    ''' </summary>
    Private Sub Preview_location()
        Me.Label_targetPreview.Location = New Drawing.Point(Me.Label_targetPreview.Location.X, 18 - Me.VScrollBar_resultPreview.Value)
    End Sub

    ''' <summary>
    ''' Refreshes the preview, then enables X, Y and Z only while the box is ticked. Both builders
    ''' check only the checkbox, so values left in the disabled boxes are ignored.
    ''' </summary>
    Private Sub CheckBox_Position_Center_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_Position_Center.CheckedChanged
        target_Preview()
        Me.NumericUpDown_X.Enabled = Me.CheckBox_Position_Center.Checked
        Me.NumericUpDown_Y.Enabled = Me.CheckBox_Position_Center.Checked
        Me.NumericUpDown_Z.Enabled = Me.CheckBox_Position_Center.Checked
    End Sub

    Private Sub NumericUpDown_X_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_X.ValueChanged
        target_Preview()
    End Sub

    Private Sub NumericUpDown_Y_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_Y.ValueChanged
        target_Preview()
    End Sub

    Private Sub NumericUpDown_Z_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_Z.ValueChanged
        target_Preview()
    End Sub

    Private Sub CheckBox_Position_Radius_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_Position_Radius.CheckedChanged
        target_Preview()
        Me.NumericUpDown_Position_Radius.Enabled = Me.CheckBox_Position_Radius.Checked
    End Sub

    ''' <summary>
    ''' One handler serves both radius boxes, because the preview shows both values.
    ''' </summary>
    Private Sub NumericUpDown_Position_Radius_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_Position_Radius.ValueChanged, NumericUpDown_Position_Radius_min.ValueChanged
        target_Preview()
    End Sub

    Private Sub CheckBox_Position_Radius_min_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_Position_Radius_min.CheckedChanged
        target_Preview()
        Me.NumericUpDown_Position_Radius_min.Enabled = Me.CheckBox_Position_Radius_min.Checked
    End Sub

    Private Sub CheckBox_name_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_name.CheckedChanged
        target_Preview()
        Me.TextBox_name.Enabled = Me.CheckBox_name.Checked
        Me.ComboBox_name.Enabled = Me.CheckBox_name.Checked
    End Sub

    Private Sub TextBox_name_TextChanged(sender As Object, e As EventArgs) Handles TextBox_name.TextChanged
        target_Preview()
    End Sub

    ''' <summary>
    ''' Links the flashing to visibility. target_Preview hides the label at its start, which stops
    ''' the timer, and shows it again only when a warning applies.
    ''' </summary>
    Private Sub Label_warning_VisibleChanged(sender As Object, e As EventArgs) Handles Label_warning.VisibleChanged
        Me.Timer_warning.Enabled = Me.Label_warning.Visible
    End Sub

    ''' <summary>
    ''' Each tick swaps between two reds. When the timer stops, the label keeps whichever color was
    ''' set last.
    ''' </summary>
    Private Sub Timer_warning_Tick(sender As Object, e As EventArgs) Handles Timer_warning.Tick
        If warning_color = True Then
            Me.Label_warning.BackColor = Color.Firebrick
            warning_color = False
        Else
            Me.Label_warning.BackColor = Color.IndianRed
            warning_color = True
        End If
    End Sub

    Private Sub CheckBox_tag_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_tag.CheckedChanged
        target_Preview()
        Me.TextBox_tag.Enabled = Me.CheckBox_tag.Checked
        Me.ListBox_tag.Enabled = Me.CheckBox_tag.Checked
    End Sub

    Private Sub TextBox_tag_TextChanged(sender As Object, e As EventArgs) Handles TextBox_tag.TextChanged
        target_Preview()
    End Sub

    Private Sub ListBox_tag_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox_tag.SelectedIndexChanged
        target_Preview()
    End Sub

    Private Sub ComboBox_name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_name.SelectedIndexChanged
        target_Preview()
    End Sub

    ''' <summary>
    ''' Ticking the type filter can change IsPlayer for index 2 and above, so the gamemode warning
    ''' may appear or clear here.
    ''' </summary>
    Private Sub CheckBox_type_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_type.CheckedChanged
        target_Preview()
        Me.ComboBox_type_check.Enabled = Me.CheckBox_type.Checked
        Me.ComboBox_type_type.Enabled = Me.CheckBox_type.Checked
    End Sub

    Private Sub ComboBox_type_check_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_type_check.SelectedIndexChanged
        target_Preview()
    End Sub

    Private Sub ComboBox_type_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_type_type.SelectedIndexChanged
        ' The dashed row acts as a separator. Choosing it jumps back to index 0, which raises this
        ' handler again, so the preview is rebuilt once in that nested call and once more here.
        If Me.ComboBox_type_type.SelectedItem.ToString = "-----------" Then Me.ComboBox_type_type.SelectedIndex = 0
        target_Preview()
    End Sub

    Private Sub CheckBox_gamemode_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_gamemode.CheckedChanged
        target_Preview()
        Me.ComboBox_gamemode_check.Enabled = Me.CheckBox_gamemode.Checked
        Me.ComboBox_gamemode_m.Enabled = Me.CheckBox_gamemode.Checked
    End Sub

    Private Sub ComboBox_gamemode_check_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_gamemode_check.SelectedIndexChanged
        target_Preview()
    End Sub

    Private Sub ComboBox_gamemode_m_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_gamemode_m.SelectedIndexChanged
        target_Preview()
    End Sub

    Private Sub CheckBox_team_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_team.CheckedChanged
        target_Preview()
        Me.ComboBox_team.Enabled = Me.CheckBox_team.Checked
        Me.TextBox_team.Enabled = Me.CheckBox_team.Checked
    End Sub

    Private Sub ComboBox_team_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_team.SelectedIndexChanged
        target_Preview()
    End Sub

    Private Sub TextBox_team_TextChanged(sender As Object, e As EventArgs) Handles TextBox_team.TextChanged
        target_Preview()
    End Sub

    ''' <summary>
    ''' Only the width changes, using the same designer sizes as Load multiplied by ScaleFactor. The
    ''' button text names the action the next click will take.
    ''' </summary>
    Private Sub Button_advance_Click(sender As Object, e As EventArgs) Handles Button_advance.Click
        If Advanced = True Then
            Me.Button_advance.Text = "進階>>"
            Me.Size = New Drawing.Size(393 * ScaleFactor.Width, 601 * ScaleFactor.Height)
            Advanced = False
        Else
            Me.Button_advance.Text = "<<縮小"
            Me.Size = New Drawing.Size(748 * ScaleFactor.Width, 601 * ScaleFactor.Height)
            Advanced = True
        End If
    End Sub

    ''' <summary>
    ''' All score inputs are gated together. Fragments already in the lists stay when the box is
    ''' unticked, but both builders leave them out while it is clear.
    ''' </summary>
    Private Sub CheckBox_score_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_score.CheckedChanged
        target_Preview()
        Me.TextBox_score_id.Enabled = Me.CheckBox_score.Checked
        Me.ComboBox_score.Enabled = Me.CheckBox_score.Checked
        Me.NumericUpDown_score.Enabled = Me.CheckBox_score.Checked
        Me.Button_score_add.Enabled = Me.CheckBox_score.Checked
        Me.Button_score_del.Enabled = Me.CheckBox_score.Checked
        Me.Button_score_clear.Enabled = Me.CheckBox_score.Checked
        Me.ListBox_score_describe.Enabled = Me.CheckBox_score.Checked
    End Sub

    ''' <summary>
    ''' Spaces are stripped from the objective, and a name that is empty after stripping is refused
    ''' with a message box. ComboBox_score index 1 adds only the _min (at least) entry, index 2 only
    ''' the plain (at most) entry, and any other index adds both. Every add appends to both lists in
    ''' the same order, so a row index refers to the same condition in each list.
    ''' </summary>
    Private Sub Button_score_add_Click(sender As Object, e As EventArgs) Handles Button_score_add.Click
        If Replace(Me.TextBox_score_id.Text, " ", "") = "" Then
            Me.xxx = MsgBox("計分項不能為空白！", MsgBoxStyle.Critical, "錯誤")
        Else
            If Me.ComboBox_score.SelectedIndex <> 2 Then
                Me.ListBox_score_describe.Items.Add(Replace(Me.TextBox_score_id.Text, " ", "") & " 大於等於 " & Me.NumericUpDown_score.Value.ToString & "分")
                Me.ListBox_score_score.Items.Add("score_" & Replace(Me.TextBox_score_id.Text, " ", "") & "_min=" & Me.NumericUpDown_score.Value.ToString)
            End If

            If Me.ComboBox_score.SelectedIndex <> 1 Then
                Me.ListBox_score_describe.Items.Add(Replace(Me.TextBox_score_id.Text, " ", "") & " 小於等於 " & Me.NumericUpDown_score.Value.ToString & "分")
                Me.ListBox_score_score.Items.Add("score_" & Replace(Me.TextBox_score_id.Text, " ", "") & "=" & Me.NumericUpDown_score.Value.ToString)
            End If
        End If

        ' Runs even after the error message, so the preview is refreshed either way.
        target_Preview()
    End Sub

    Private Sub Button_score_del_Click(sender As Object, e As EventArgs) Handles Button_score_del.Click
        ' Removes the selected item from each list separately. This depends on both selections
        ' sitting at the same index, which the ListBox_score_describe handler at the end of the
        ' class sets.
        Me.ListBox_score_score.Items.Remove(Me.ListBox_score_score.SelectedItem)
        Me.ListBox_score_describe.Items.Remove(Me.ListBox_score_describe.SelectedItem)

        target_Preview()
    End Sub

    Private Sub Button_score_clear_Click(sender As Object, e As EventArgs) Handles Button_score_clear.Click
        ' The answer is stored in xxx and compared with vbYes. Declining leaves both lists and the
        ' preview unchanged.
        xxx = MsgBox("確定要清除記分板列表？", vbQuestion + vbYesNo, "系統訊息")
        If xxx = vbYes Then
            Me.ListBox_score_describe.Items.Clear()
            Me.ListBox_score_score.Items.Clear()

            target_Preview()
        End If
    End Sub

    Private Sub ListBox_score_describe_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox_score_describe.SelectedIndexChanged
        ' Mirrors the selection by index into ListBox_score_score, so the delete button removes
        ' the matching fragment. This relies on both lists having been filled in the same order.
        Me.ListBox_score_score.SelectedIndex = Me.ListBox_score_describe.SelectedIndex
    End Sub
End Class
