Public NotInheritable Class OpeningScreen
    Private Sub OpeningScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' An empty assembly title falls back to the assembly name without its extension.
        If My.Application.Info.Title <> "" Then
            ApplicationTitle2.Text = My.Application.Info.Title
        Else
            ApplicationTitle2.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        Version.Text = "版本 " & "v" & My.Application.Info.Version.Major & _
                           "." & My.Application.Info.Version.Minor & _
                           "." & My.Application.Info.Version.Build
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ProgressBar1.Value += 1
        ' Each tick adds one, so the hand-off happens on the tick that takes the bar to 100.
        If ProgressBar1.Value > 99 Then
            Form_Main.Show()
            Form_Main.launch_update_check = True
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Takes the same hand-off as the timer path, so the wait can be skipped.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form_Main.Show()
        Form_Main.launch_update_check = True
        Me.Close()
    End Sub
End Class
