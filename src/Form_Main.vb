Public Class Form_Main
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
            launch_update_check_value = value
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
    End Sub

    Private Sub DownloadUpdateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DownloadUpdateToolStripMenuItem.Click
    End Sub

    Private Sub Timer_Update_Tick(sender As Object, e As EventArgs) Handles Timer_Update.Tick
    End Sub

    Private Sub 結束整個程式ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 結束整個程式ToolStripMenuItem.Click
        xxx = MsgBox("確定要關閉整個程式？" & vbCrLf & "其他功能視窗將會被一起關閉！", vbYesNo + vbCritical + vbQuestion, "系統訊息")
        If xxx = vbYes Then End
    End Sub
End Class
