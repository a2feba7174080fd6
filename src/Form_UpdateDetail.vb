''' <summary>
''' Shows the update details page in an embedded browser, with menu commands to reload the current
''' page, return to the configured update page, or close the window; the status label shows a
''' loading message when a reload is requested or navigation starts, and a finished message once a
''' document completes.
''' </summary>
Public Class Form_UpdateDetail

    Private Sub 重新整理ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 重新整理ToolStripMenuItem.Click
        LoadingStatusLabel1.Text = "資訊讀取中......"
        ' Reloads by navigating again to the current address; if no page has loaded, Url is
        ' Nothing and the null-conditional passes Nothing instead of throwing.
        WebBrowser1.Navigate(WebBrowser1.Url?.AbsoluteUri)
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        LoadingStatusLabel1.Text = "讀取完畢。"
    End Sub

    Private Sub 回到更新頁ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 回到更新頁ToolStripMenuItem.Click
        ' The designer's initial Url reads the same setting.
        WebBrowser1.Navigate(My.Settings.UpdateDetailUrl)
        LoadingStatusLabel1.Text = "資訊讀取中......"
    End Sub

    Private Sub WebBrowser1_Navigated(sender As Object, e As WebBrowserNavigatedEventArgs) Handles WebBrowser1.Navigated
        ' Navigated fires before DocumentCompleted, so the label keeps the loading text until the
        ' page finishes.
        LoadingStatusLabel1.Text = "資訊讀取中......"
    End Sub

    Private Sub 關閉視窗ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 關閉視窗ToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
