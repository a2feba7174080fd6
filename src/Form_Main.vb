''' <summary>
''' Acts as the program's main menu. Each feature button and the update-notes item shows that
''' window's default instance and brings it to the front, so clicking again reuses the one window.
''' Update checks run through Form_CheckUpdate in two ways. Setting launch_update_check to True
''' starts a silent background check. The menu item starts a modal check and afterwards turns the
''' numeric update_error into a message. A filled update_url is what the download item opens in the
''' browser, and Timer_Update shows a one-time notice.
''' </summary>
Public Class Form_Main
    ''' <summary>
    ''' Holds the result of each MsgBox call; it is only read in the exit handler, where it is
    ''' compared with vbYes.
    ''' </summary>
    Dim xxx As Integer
    ''' <summary>
    ''' 更新檢查的結果：新版本的下載連結與失敗的步驟 (1 到 5)，由 Form_CheckUpdate 填入。
    ''' </summary>
    Public update_url As String
    Public update_error As Int16
    Dim launch_update_check_value As Boolean

    ''' <summary>
    ''' OpeningScreen 顯示主選單後設為 True，主選單便在背景自動檢查一次更新。
    ''' </summary>
    Public Property launch_update_check As Boolean
        Get
            Return launch_update_check_value
        End Get
        Set(value As Boolean)
            ' The value is stored first, so the getter reports True even while the check window is
            ' still open; setting False only records the value and starts nothing.
            launch_update_check_value = value
            If value Then
                ' 自動檢查不顯示錯誤訊息。
                Form_CheckUpdate.user_check_update = False
                ' Show, not ShowDialog, so the menu stays usable while the silent check runs.
                Form_CheckUpdate.Show()
            End If
        End Set
    End Property

    Private Sub Button_CommonCommand_Click(sender As Object, e As EventArgs) Handles Button_CommonCommand.Click
        Form_CommonCommand.Show()
        Form_CommonCommand.Focus()
    End Sub

    Private Sub Button_CustomItem_Click(sender As Object, e As EventArgs) Handles Button_CustomItem.Click
        Form_CustomItem.Show()
        Form_CustomItem.Focus()
    End Sub

    Private Sub Button_Potion_Item_Click(sender As Object, e As EventArgs) Handles Button_Potion_Item.Click
        Form_Potion_Item.Show()
        Form_Potion_Item.Focus()
    End Sub

    Private Sub Button_CustomEntity_Click(sender As Object, e As EventArgs) Handles Button_CustomEntity.Click
        Form_CustomEntity.Show()
        Form_CustomEntity.Focus()
    End Sub

    Private Sub Button_Villager_Click(sender As Object, e As EventArgs) Handles Button_Villager.Click
        Form_Villager.Show()
        Form_Villager.Focus()
    End Sub

    Private Sub Button_NoteBlock_Click(sender As Object, e As EventArgs) Handles Button_NoteBlock.Click
        Form_NoteBlock.Show()
        Form_NoteBlock.Focus()
    End Sub

    Private Sub Button_CustomSkull_Click(sender As Object, e As EventArgs) Handles Button_CustomSkull.Click
        Form_CustomSkull.Show()
        Form_CustomSkull.Focus()
    End Sub

    Private Sub Button_TechnicalBlock_Click(sender As Object, e As EventArgs) Handles Button_TechnicalBlock.Click
        Form_TechnicalBlock.Show()
        Form_TechnicalBlock.Focus()
    End Sub

    Private Sub Button_CommandStorage_Click(sender As Object, e As EventArgs) Handles Button_CommandStorage.Click
        Form_CommandStorage.Show()
        Form_CommandStorage.Focus()
    End Sub

    Private Sub 更新內容ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 更新內容ToolStripMenuItem.Click
        Form_UpdateDetail.Show()
        Form_UpdateDetail.Focus()
    End Sub

    Private Sub CheckUpdateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CheckUpdateToolStripMenuItem.Click
        ' Reset first, so an error code left by an earlier check is not reported again.
        update_error = 0
        Form_CheckUpdate.user_check_update = True
        ' ShowDialog blocks until the check window closes, so update_error is read only after the
        ' check has finished.
        Form_CheckUpdate.ShowDialog()
        ' 關閉的對話方塊不會被釋放，釋放後下一次檢查才會重新從第一步開始。
        Form_CheckUpdate.Dispose()
        ' Values outside 1 to 5, including the 0 set above, show no message.
        Select Case update_error
            Case 1
                xxx = MsgBox("無法連線到網路，請確認網路連線後再試一次。", vbCritical, "錯誤")
            Case 2
                xxx = MsgBox("無法下載版本檢閱檔，請稍後再試一次。", vbCritical, "錯誤")
            Case 3
                xxx = MsgBox("無法讀取版本檢閱檔，請稍後再試一次。", vbCritical, "錯誤")
            Case 4
                xxx = MsgBox("無法下載新版本的連結，請稍後再試一次。", vbCritical, "錯誤")
            Case 5
                xxx = MsgBox("無法讀取新版本的連結，請稍後再試一次。", vbCritical, "錯誤")
        End Select
    End Sub

    Private Sub DownloadUpdateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DownloadUpdateToolStripMenuItem.Click
        ' VB's = treats Nothing as equal to "", so this branch also runs before any check has
        ' filled update_url.
        If update_url = "" Then
            xxx = MsgBox("還沒有取得新版本的下載連結，請先檢查更新。", vbExclamation, "錯誤")
        Else
            Open_Browser(update_url)
        End If
    End Sub

    ''' <summary>
    ''' 用瀏覽器開啟網址。Mono 不會把網址交給瀏覽器，所以在 Linux 上交給 xdg-open。
    ''' </summary>
    Public Shared Sub Open_Browser(url As String)
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            Process.Start("xdg-open", url)
        Else
            ' Elsewhere the URL itself is started and the system's handler opens it.
            Process.Start(url)
        End If
    End Sub

    ''' <summary>
    ''' Form_CheckUpdate 找到新版本時啟動，通知使用者一次。
    ''' </summary>
    Private Sub Timer_Update_Tick(sender As Object, e As EventArgs) Handles Timer_Update.Tick
        ' The timer is disabled before the modal box opens, so further ticks cannot stack up more
        ' notices while the box waits.
        Timer_Update.Enabled = False
        ' Replace drops a trailing " (&D)" from the menu text, so the message names the item
        ' without its access-key marker.
        xxx = MsgBox("有新版本可以下載！" & vbCrLf & "請點選「目錄」→「" & Replace(DownloadUpdateToolStripMenuItem.Text, " (&D)", "") & "」取得。", vbInformation, "系統訊息")
    End Sub

    Private Sub 結束整個程式ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 結束整個程式ToolStripMenuItem.Click
        xxx = MsgBox("確定要關閉整個程式？" & vbCrLf & "其他功能視窗將會被一起關閉！", vbYesNo + vbCritical + vbQuestion, "系統訊息")
        ' End stops the whole process at once, which is why the question warns that every other
        ' window closes too.
        If xxx = vbYes Then End
    End Sub
End Class
