Imports System.IO

Public Class SkullTests
    Private Shared Function Skull() As Form_CustomSkull
        Dim f = Program.Forms.Form_CustomSkull
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub Gives_the_skull_of_the_typed_player_and_copies_it()
        Ui.Run(Sub()
                   Dim f = Skull()
                   f.Radio_Type01.Checked = True
                   f.TextBox_GivePlayer.Text = "@p"
                   f.TextBox_ID.Text = "Steve"
                   f.Button_Output.PerformClick()
                   ' Type 1 gives sub ID 3 and puts the typed ID in SkullOwner.
                   Assert.Equal("/give @p minecraft:skull 1 3 {SkullOwner:Steve}", f.TextBox_Output.Text)
                   f.Button_Copy.PerformClick()
                   Assert.Equal(f.TextBox_Output.Text, Clipboard.GetText())
               End Sub)
    End Sub

    <Fact>
    Public Sub Refuses_an_empty_player_or_ID_and_keeps_the_last_command()
        Ui.Run(Sub()
                   Dim f = Skull()
                   f.TextBox_GivePlayer.Text = "@a"
                   f.TextBox_ID.Text = "notch"
                   f.Button_Output.PerformClick()
                   ' Saved to show that the refused presses below leave the earlier command in
                   ' place.
                   Dim good = f.TextBox_Output.Text
                   f.TextBox_GivePlayer.Text = ""
                   Assert.Equal({"請輸入頭顱要給誰！"}, MsgBoxes(Sub() f.Button_Output.PerformClick()))
                   ' An empty field is marked red as well as reported in a message box.
                   Assert.Equal(Color.Red, f.TextBox_GivePlayer.BackColor)
                   f.TextBox_GivePlayer.Text = "@a"
                   f.TextBox_ID.Text = ""
                   Assert.Equal({"請輸入頭顱隸屬的玩家ID！"}, MsgBoxes(Sub() f.Button_Output.PerformClick()))
                   Assert.Equal(Color.Red, f.TextBox_ID.BackColor)
                   Assert.Equal(good, f.TextBox_Output.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub A_preset_fills_the_ID_and_the_preview_follows_the_ID_typed_last()
        Ui.Run(Sub()
                   Dim f = Skull()
                   Choose(f.ListView_Skull, 13)
                   Assert.Equal("Steve", f.TextBox_ID.Text)
                   ' The ID is typed one letter at a time, and the preview must end on the last
                   ' value, so WaitFor polls until the image location matches the address for Abc.
                   f.TextBox_ID.Text = "A"
                   f.TextBox_ID.Text = "Ab"
                   f.TextBox_ID.Text = "Abc"
                   ' The preview address is the SkullPreviewUrl setting with the ID and .png
                   ' appended.
                   Dim url = RW_MineCraft指令生成器.My.MySettings.Default.SkullPreviewUrl & "Abc.png"
                   Assert.True(WaitFor(Function() f.PictureBox_Preview.ImageLocation = url), f.PictureBox_Preview.ImageLocation)
               End Sub)
    End Sub

    <Fact>
    Public Sub The_site_link_goes_to_the_browser()
        ' Browser puts the stubs bin folder first on PATH and sets XDG_OPEN_LOG, then returns the
        ' log file that records each opened address.
        Dim log = Stubs.Browser()
        Ui.Run(Sub()
                   Dim f = Skull()
                   ' The event is raised with the label's first link, as a click on it would pass.
                   Raise(f, "LinkLabel_mchead_LinkClicked", New LinkLabelLinkClickedEventArgs(f.LinkLabel_mchead.Links(0)))
               End Sub)
        ' The file is written by another process, so its contents are polled until the site
        ' address shows up.
        Assert.True(WaitFor(Function() File.Exists(log) AndAlso File.ReadAllText(log).Contains("https://mc-heads.net/")))
    End Sub
End Class
