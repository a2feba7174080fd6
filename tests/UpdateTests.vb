''' <summary>
''' Tests the main form's update check against a stub update server. Each test starts a stub that
''' serves a version and a link, then, on the shared UI thread, resets the menu with FreshMenu and
''' clicks the check item while message boxes are answered. It then asserts the stored link, the
''' menu texts and the update timer. FreshMenu has to come first because the default form instance
''' outlives each test, so one test's results would otherwise leak into the next. The browser test
''' instead reads the log file that a browser stub writes.
''' </summary>
Public Class UpdateTests
    Private Const Link = "http://127.0.0.1/RWMineCraft-9.0.0.zip"

    ''' <summary>Puts the menu back as the designer has it and clears the last check's results.</summary>
    Private Shared Function FreshMenu() As Form_Main
        Dim main = Program.Forms.Form_Main
        main.Show()
        main.CheckUpdateToolStripMenuItem.Text = "檢查更新 (&U)"
        main.DownloadUpdateToolStripMenuItem.Text = "下載最新版本 (&D)"
        ' The timer is switched off here so that finding it enabled after a check proves that this
        ' check turned it on.
        main.Timer_Update.Enabled = False
        ' Clearing the link puts the download item back in its no-link state for every test.
        main.update_url = Nothing
        Return main
    End Function

    Private Shared Sub CheckNow(main As Form_Main)
        ' The click runs under MsgBoxes so that a box it shows is answered instead of blocking the
        ' UI thread, and a clean check must show none.
        Dim messages = MsgBoxes(Sub() main.CheckUpdateToolStripMenuItem.PerformClick())
        Assert.Empty(messages)
    End Sub

    <Fact>
    Public Sub Check_update_finds_a_newer_version_and_its_download_link()
        Using Stubs.UpdateServer("9.0.0", Link)
            Ui.Run(Sub()
                       Dim main = FreshMenu()
                       CheckNow(main)
                       Assert.Equal(Link, main.update_url)
                       Assert.Equal("下載最新版本v9.0.0 (&D)", main.DownloadUpdateToolStripMenuItem.Text)
                       Assert.True(main.Timer_Update.Enabled)
                       ' The timer is switched off again so it cannot tick into later tests on the
                       ' same form.
                       main.Timer_Update.Enabled = False
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Same_or_older_versions_are_not_announced()
        Dim running = GetType(Form_Main).Assembly.GetName().Version
        Using Stubs.UpdateServer(running.Major & "." & running.Minor & "." & running.Build, Link)
            Ui.Run(Sub()
                       Dim main = FreshMenu()
                       CheckNow(main)
                       Assert.Equal("◆已經是最新的版本◆ (&U)", main.CheckUpdateToolStripMenuItem.Text)
                       Assert.False(main.Timer_Update.Enabled)
                   End Sub)
        End Using
        ' Running 3.2.x serves "3.1.9", an older version, so the check text stays as FreshMenu set
        ' it.
        Using Stubs.UpdateServer(running.Major & "." & running.Minor - 1 & ".9", Link)
            Ui.Run(Sub()
                       Dim main = FreshMenu()
                       CheckNow(main)
                       Assert.Equal("檢查更新 (&U)", main.CheckUpdateToolStripMenuItem.Text)
                       Assert.False(main.Timer_Update.Enabled)
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub A_server_that_is_down_is_reported_on_a_user_check_only()
        Using server = Stubs.UpdateServer("9.0.0", Link)
            ' With the server stopped, every download of the version file fails.
            server.StopServer()
            Ui.Run(Sub()
                       Dim main = FreshMenu()
                       main.update_error = 0
                       main.launch_update_check = True
                       ' The automatic check counts as finished once no Form_CheckUpdate is open,
                       ' and its failure must leave update_error at 0 and show no box.
                       Assert.True(WaitFor(Function() Not Application.OpenForms.OfType(Of Form_CheckUpdate).Any()))
                       Assert.Equal(0, main.update_error)
                       Dim messages = MsgBoxes(Sub() main.CheckUpdateToolStripMenuItem.PerformClick())
                       Assert.Equal(2, main.update_error)
                       Assert.Equal({"無法下載版本檢閱檔，請稍後再試一次。"}, messages)
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub A_version_file_ending_in_a_blank_line_is_reported()
        ' An empty version makes the check report the read error and leave the download item's
        ' text as FreshMenu set it.
        Using Stubs.UpdateServer("", Link)
            Ui.Run(Sub()
                       Dim main = FreshMenu()
                       Dim messages = MsgBoxes(Sub() main.CheckUpdateToolStripMenuItem.PerformClick())
                       Assert.Equal({"無法讀取版本檢閱檔，請稍後再試一次。"}, messages)
                       Assert.Equal("下載最新版本 (&D)", main.DownloadUpdateToolStripMenuItem.Text)
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub The_download_item_hands_the_link_to_the_browser()
        ' log is the path of the file the browser stub writes the links it was given into.
        Dim log = Stubs.Browser()
        Ui.Run(Sub()
                   Dim main = FreshMenu()
                   ' With no link stored, the item shows exactly this one box.
                   Assert.Equal({"還沒有取得新版本的下載連結，請先檢查更新。"}, MsgBoxes(Sub() main.DownloadUpdateToolStripMenuItem.PerformClick()))
                   main.update_url = Link
                   main.DownloadUpdateToolStripMenuItem.PerformClick()
               End Sub)
        ' The wait runs on the test thread after Ui.Run returns, polling for up to ten seconds
        ' until the log holds the link.
        Assert.True(WaitFor(Function() IO.File.Exists(log) AndAlso IO.File.ReadAllText(log).Contains(Link)))
    End Sub
End Class
