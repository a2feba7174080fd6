' Runs a staged update check, one step per background-worker run. The timer shows the current
' stage and starts the worker whenever it is idle, DoWork performs the step chosen by progress,
' and the completion handler advances progress and the bar. Stages 0 to 5 ping a host, download
' and read a version file, compare it with the running assembly version, then download and read a
' download link. When a download from the primary URL throws, the same file is tried from a mirror
' URL. Results reach Form_Main through update_url, update_error, its menu items and Timer_Update.
Imports System.Net
Imports System.Text
Imports System.Windows.Forms
Imports System.IO
Public Class Form_CheckUpdate
    ''' <summary>
    ''' When False, failures leave error_num at 0, so nothing is reported to Form_Main.update_error.
    ''' </summary>
    Public user_check_update As Boolean
    Dim client As New WebClient
    Dim url As String
    Dim DLurl As String
    Dim get_version As String
    Dim version_array() As String
    ''' <summary>
    ''' Reused for the major, minor and build parts in turn during stage 3.
    ''' </summary>
    Dim version_num As Int16
    ''' <summary>
    ''' Stage counter read by both the timer and DoWork. Values 0 to 5 select work, 999 marks an
    ''' abort, and the form closes once the completion handler pushes it above 10.
    ''' </summary>
    Dim progress As Int16
    Dim xxx As Int16
    ''' <summary>
    ''' Stage-specific code: 1 ping, 2 version download, 3 version read or compare, 4 link download,
    ''' 5 link read. 0 means no error.
    ''' </summary>
    Dim error_num As Int16
    Dim can_update As Boolean
    Dim latest_version As Boolean
    ''' <summary>
    ''' Resets all stage state so each showing of the form starts from the ping stage with no result
    ''' flags set.
    ''' </summary>
    Private Sub Form_CheckUpdate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ProgressBar1.Value = 0
        progress = 0
        can_update = False
        latest_version = False
        error_num = 0
    End Sub
    Private Sub Button_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cancel.Click
        Me.Close()
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If progress <= 0 Then
            Label_Progress.Text = "檢查連線中..."
        ElseIf progress <= 1 Then
            Label_Progress.Text = "正在下載檢查版本用的檔案..."
        ElseIf progress <= 2 Then
            Label_Progress.Text = "正在讀取版本檢閱檔..."
        ElseIf progress <= 3 Then
            Label_Progress.Text = "正在確認版本..."
        ElseIf progress <= 4 Then
            Label_Progress.Text = "正在下載新版本的連結..."
        ElseIf progress <= 5 Then
            Label_Progress.Text = "正在讀取新版本連結..."
        Else
            Label_Progress.Text = "即將完成..."
        End If
        ' At 6, stage 5 has finished, so DLurl holds the link. Each value is seen by at least one
        ' tick, because the worker for that value is started only at the end of a tick.
        If progress = 6 Then 'Do action after create complete
            Form_Main.update_url = DLurl
        End If
        If progress = 7 Then 'Do action after create complete
            Form_Main.update_url = DLurl
            Form_Main.DownloadUpdateToolStripMenuItem.Text = "下載最新版本v" & get_version & " (&D)"
            ' can_update is set only in stage 3; it stays False when the running major version is
            ' newer than the remote one.
            If can_update = True Then
                Form_Main.Timer_Update.Enabled = True
                If user_check_update = False Then
                End If
            End If
            If user_check_update = True Then
            End If
            If latest_version = True Then
                Form_Main.CheckUpdateToolStripMenuItem.Text = "◆已經是最新的版本◆ (&U)"
            End If
        End If
        ' Starting only when idle keeps a single stage in flight. The next stage begins on a later
        ' tick, after the completion handler has advanced progress.
        If BackgroundWorker1.IsBusy <> True Then
            ' Start the asynchronous operation.
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        If progress <= 0 Then
            ' A False reply aborts without any download. An exception escapes to the completion
            ' handler instead.
            If My.Computer.Network.Ping(My.Settings.PingHost) = True Then
            Else
                If user_check_update = True Then : error_num = 1
                End If
                progress = 999
            End If
        ElseIf progress <= 1 Then
            '下載版本檢閱檔
            Try
                url = My.Settings.UpdateServerUrl & "mccg-version.txt"
                ' On failure the whole download is retried from the mirror, and only a second
                ' failure aborts.
                client.DownloadFile(url, Application.UserAppDataPath & "\version.tmp")
                Do While client.IsBusy
                    Application.DoEvents()
                Loop
            Catch ex As Exception
                Try
                    url = My.Settings.UpdateMirrorUrl & "mccg-version.txt"
                    client.DownloadFile(url, Application.UserAppDataPath & "\version.tmp")
                    Do While client.IsBusy
                        Application.DoEvents()
                    Loop
                Catch e1 As Exception
                    If user_check_update = True Then : error_num = 2
                    End If
                    progress = 999
                End Try
            End Try
            '------------------
        ElseIf progress <= 2 Then
            '讀取版本檢閱檔
            Try
                Dim sr1 As New System.IO.StreamReader(Application.UserAppDataPath & "\version.tmp", System.Text.Encoding.Default)
                ' Reads to the end, so get_version keeps only the last line. An empty file leaves
                ' it unchanged.
                While sr1.Peek > -1
                    get_version = sr1.ReadLine()
                End While
                sr1.Close()
            Catch ex As Exception
                If user_check_update = True Then : error_num = 3
                End If
                progress = 999
            End Try
            '------------------
        ElseIf progress <= 3 Then
            ' Parts are compared major, then minor, then build. For example, remote 1.4.0 against
            ' running 1.3.9 sets can_update at the minor step without reading the build part.
            ' Fewer than three parts, or a non-numeric part, throws and surfaces as e.Error.
            version_array = Split(get_version, ".")
            version_num = Convert.ToInt16(version_array(0)) '主要版本號檢查
            If My.Application.Info.Version.Major < version_num Then
                can_update = True
            ElseIf My.Application.Info.Version.Major = version_num Then '主要版本號檢查相同
                version_num = Convert.ToInt16(version_array(1)) '次要版本號檢查
                If My.Application.Info.Version.Minor < version_num Then
                    can_update = True
                ElseIf My.Application.Info.Version.Minor = version_num Then '次要版本號檢查相同
                    version_num = Convert.ToInt16(version_array(2)) '修訂號檢查
                    If My.Application.Info.Version.Build < version_num Then
                        can_update = True
                    Else
                        can_update = False
                    End If
                End If
            End If
            ' A second pass sets latest_version only when all three parts match, e.g. remote 1.3.9
            ' against running 1.3.9.
            version_num = Convert.ToInt16(version_array(0))
            If My.Application.Info.Version.Major = version_num Then '主要版本號檢查相同
                version_num = Convert.ToInt16(version_array(1))
                If My.Application.Info.Version.Minor = version_num Then '次要版本號檢查相同
                    version_num = Convert.ToInt16(version_array(2))
                    If My.Application.Info.Version.Build = version_num Then '修訂號檢查
                        latest_version = True
                    End If
                End If
            End If
            '------------------
        ElseIf progress <= 4 Then
            '下載最新版連結
            Try
                url = My.Settings.UpdateServerUrl & "mccg-download.txt"
                client.DownloadFile(url, Application.UserAppDataPath & "\download.tmp")
                Do While client.IsBusy
                    Application.DoEvents()
                Loop
            Catch ex As Exception
                Try
                    url = My.Settings.UpdateMirrorUrl & "mccg-download.txt"
                    client.DownloadFile(url, Application.UserAppDataPath & "\download.tmp")
                    Do While client.IsBusy
                        Application.DoEvents()
                    Loop
                Catch e1 As Exception
                    If user_check_update = True Then : error_num = 4
                    End If
                    progress = 999
                End Try
            End Try
            '------------------
        ElseIf progress <= 5 Then
            '讀取最新版連結
            Try
                Dim sr1 As New System.IO.StreamReader(Application.UserAppDataPath & "\download.tmp", System.Text.Encoding.Default)
                While sr1.Peek > -1
                    ' As with the version file, only the last line is kept as the link.
                    DLurl = sr1.ReadLine()
                End While
                sr1.Close()
            Catch ex As Exception
                If user_check_update = True Then : error_num = 5
                End If
                progress = 999
            End Try
            '------------------
        ElseIf progress <= 6 Then
            '------------------
        End If
        '完成
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Only the ping (step 0) and the version compare (step 3) can throw out of DoWork.
        If e.Error IsNot Nothing Then
            ' The code is chosen by the stage that threw: stage 0 gives 1, anything else gives 3.
            If user_check_update = True Then : error_num = If(progress <= 0, 1, 3)
            End If
            progress = 999
        End If
        If error_num > 0 Then
            ' Copied only when nonzero, so a clean run leaves Form_Main.update_error unchanged.
            Form_Main.update_error = error_num
        End If
        ' On the normal path progress runs 0 to 10, and the form closes when it reaches 11. After
        ' an abort, 999 becomes 1000 and the form closes at once.
        progress += 1
        ProgressBar1.PerformStep()
        If progress > 10 Then
            'work complete
            Form_Main.Show()
            Timer1.Enabled = False
            Me.Close()
        End If
    End Sub
End Class
