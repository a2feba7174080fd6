''' <summary>
''' A Windows Forms dialog lets the user pick five text effect flags and one of sixteen palette
''' colours, and previews them live on Label_Test. Each checkbox handler copies its state into the
''' matching public flag and calls Test_Font, which rebuilds the label's font style and starts or
''' stops a timer that keeps rewriting the sample text with random characters. Colour picks from
''' ListView_Color set color0, then color_to_text updates the caption and Test_Color recolours the
''' preview. The public fields are updated as the user clicks, so their values after closing do not
''' depend on whether OK or Cancel was pressed.
''' </summary>
Public Class Dialog_Font

    '對話框按鈕
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' The DialogResult is set before Close so that a ShowDialog caller receives OK; Cancel
        ' differs only in this value, because no field is rolled back.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    '字體與顏色初始化
    Public color0 As Int16
    Public FontK As Boolean
    Public FontL As Boolean
    Public FontM As Boolean
    Public FontN As Boolean
    Public FontO As Boolean
    Private timerK As Int16
    Private FontTotal As Int16
    Private chara As Char
    '載入後狀態指定
    Private Sub Dialog_Font_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Assigning Checked raises CheckedChanged only when the value actually changes; the
        ' handler writes the same flag back and calls Test_Font, and the explicit call below
        ' covers the case where no box changed.
        CheckBox_FontK.Checked = FontK
        CheckBox_FontL.Checked = FontL
        CheckBox_FontM.Checked = FontM
        CheckBox_FontN.Checked = FontN
        CheckBox_FontO.Checked = FontO
        '顏色標籤設定
        color_to_text()
        '測試Label
        Test_Color()
        Test_Font()
    End Sub
    '測試字體
    Private Sub Test_Font()
        '總數運算
        FontTotal = 0
        '亂碼效果
        If FontK = True Then
            ' FontK adds no style bit; it only drives the random-text timer.
            Timer_FontK.Enabled = True
        Else
            Timer_FontK.Enabled = False
            ' The fixed sample text is restored because the stopped timer would otherwise leave
            ' its last random string on the label.
            Label_Test.Text = "效果測試ABCabc123"
        End If
        ' The sums are System.Drawing.FontStyle flags: Bold is 1, Italic 2, Underline 4 and
        ' Strikeout 8. For example, L and N give 1 + 4 = 5, which is Bold with Underline, and a
        ' total of 0 is Regular.
        If FontL = True Then
            FontTotal = FontTotal + 1
        End If
        If FontM = True Then
            FontTotal = FontTotal + 8
        End If
        If FontN = True Then
            FontTotal = FontTotal + 4
        End If
        If FontO = True Then
            FontTotal = FontTotal + 2
        End If

        ' FontTotal is reset to 0 at the start of each call, so the style is rebuilt from all
        ' flags rather than added to the previous one.
        Label_Test.Font = New Font(Label_Test.Font, FontTotal)
    End Sub
    '亂碼效果計時器
    Private Sub Timer_FontK_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_FontK.Tick
        ' Rnd returns a value of at least 0 and below 1, so the character code starts at 33. Each
        ' tick shows the fixed prefix plus nine random characters: one here and eight from the
        ' loop.
        chara = Chr(Rnd() * 94 + 33)
        Label_Test.Text = "效果測試" + chara
        For ind As Int16 = 2 To 9 Step 1
            chara = Chr(Rnd() * 94 + 33)
            Label_Test.Text = Label_Test.Text + chara
        Next
    End Sub
    Private Sub Button_FontAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_FontAll.Click
        ' Each assignment raises that box's CheckedChanged, so the flags and preview update
        ' through the handlers, with one Test_Font run per box that changes.
        CheckBox_FontK.Checked = True
        CheckBox_FontL.Checked = True
        CheckBox_FontM.Checked = True
        CheckBox_FontN.Checked = True
        CheckBox_FontO.Checked = True
    End Sub
    Private Sub Button_FontClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_FontClear.Click
        CheckBox_FontK.Checked = False
        CheckBox_FontL.Checked = False
        CheckBox_FontM.Checked = False
        CheckBox_FontN.Checked = False
        CheckBox_FontO.Checked = False
    End Sub
    Private Sub CheckBox_FontK_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_FontK.CheckedChanged
        ' The same pattern is used for all five boxes: store the flag, then rebuild the whole
        ' preview.
        FontK = CheckBox_FontK.Checked
        Test_Font()
    End Sub
    Private Sub CheckBox_FontL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_FontL.CheckedChanged
        FontL = CheckBox_FontL.Checked
        Test_Font()
    End Sub
    Private Sub CheckBox_FontM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_FontM.CheckedChanged
        FontM = CheckBox_FontM.Checked
        Test_Font()
    End Sub
    Private Sub CheckBox_FontN_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_FontN.CheckedChanged
        FontN = CheckBox_FontN.Checked
        Test_Font()
    End Sub
    Private Sub CheckBox_FontO_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_FontO.CheckedChanged
        FontO = CheckBox_FontO.Checked
        Test_Font()
    End Sub
    Private Sub Button_Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Reset.Click
        ' Unchecking the boxes clears the flags through their handlers. The colour is reset
        ' separately here, and its caption is written directly rather than through color_to_text.
        CheckBox_FontK.Checked = False
        CheckBox_FontL.Checked = False
        CheckBox_FontM.Checked = False
        CheckBox_FontN.Checked = False
        CheckBox_FontO.Checked = False
        color0 = 0
        Test_Color()
        Label_Color.Text = "目前選擇：黑色"
    End Sub

    'ListView選定顏色
    Private Sub Test_Color()
        ' A value outside 0 to 15 matches no case, and the foreground colour stays unchanged.
        Select Case color0
            Case 0
                Label_Test.ForeColor = Color.FromArgb(0, 0, 0)
            Case 1
                Label_Test.ForeColor = Color.FromArgb(0, 0, 170)
            Case 2
                Label_Test.ForeColor = Color.FromArgb(0, 170, 0)
            Case 3
                Label_Test.ForeColor = Color.FromArgb(0, 170, 170)
            Case 4
                Label_Test.ForeColor = Color.FromArgb(170, 0, 0)
            Case 5
                Label_Test.ForeColor = Color.FromArgb(170, 0, 170)
            Case 6
                Label_Test.ForeColor = Color.FromArgb(255, 170, 0)
            Case 7
                Label_Test.ForeColor = Color.FromArgb(170, 170, 170)
            Case 8
                Label_Test.ForeColor = Color.FromArgb(85, 85, 85)
            Case 9
                Label_Test.ForeColor = Color.FromArgb(85, 85, 255)
            Case 10
                Label_Test.ForeColor = Color.FromArgb(85, 255, 85)
            Case 11
                Label_Test.ForeColor = Color.FromArgb(85, 255, 255)
            Case 12
                Label_Test.ForeColor = Color.FromArgb(255, 85, 85)
            Case 13
                Label_Test.ForeColor = Color.FromArgb(255, 85, 255)
            Case 14
                Label_Test.ForeColor = Color.FromArgb(255, 255, 85)
            Case 15
                Label_Test.ForeColor = Color.FromArgb(255, 255, 255)
        End Select
    End Sub
    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView_Color.SelectedIndexChanged
        For count As Int16 = 0 To 15 Step 1
            With ListView_Color
                ' IndexOf(count) = 0 means count is the first selected index, so the item's
                ' position in the list becomes the palette index. With nothing selected, IndexOf
                ' returns -1 for every count, and color0 keeps its previous value.
                If .SelectedIndices.IndexOf(count) = 0 Then
                    color0 = count
                    color_to_text()
                    Test_Color()
                End If
            End With
        Next
    End Sub

    '顏色標籤
    Private Sub color_to_text()
        ' The cases mirror Test_Color index for index; an out-of-range color0 leaves the caption
        ' as it was.
        Select Case color0
            Case 0
                Label_Color.Text = "目前選擇：黑色"
            Case 1
                Label_Color.Text = "目前選擇：深藍色"
            Case 2
                Label_Color.Text = "目前選擇：深綠色"
            Case 3
                Label_Color.Text = "目前選擇：湖藍色"
            Case 4
                Label_Color.Text = "目前選擇：深紅色"
            Case 5
                Label_Color.Text = "目前選擇：紫色"
            Case 6
                Label_Color.Text = "目前選擇：金色"
            Case 7
                Label_Color.Text = "目前選擇：淺灰色"
            Case 8
                Label_Color.Text = "目前選擇：深灰色"
            Case 9
                Label_Color.Text = "目前選擇：藍色"
            Case 10
                Label_Color.Text = "目前選擇：亮綠色"
            Case 11
                Label_Color.Text = "目前選擇：天藍色"
            Case 12
                Label_Color.Text = "目前選擇：紅色"
            Case 13
                Label_Color.Text = "目前選擇：粉色"
            Case 14
                Label_Color.Text = "目前選擇：黃色"
            Case 15
                Label_Color.Text = "目前選擇：白色"
        End Select
    End Sub

End Class
