Public Class NoteBlockTests
    Private Shared Function Tuned() As Form_NoteBlock
        Dim f = Program.Forms.Form_NoteBlock
        f.Show()
        f.ListBox_Version.SelectedIndex = 1
        f.ListBox_CommandType.SelectedIndex = 0
        f.ComboBox_Instrument.SelectedIndex = 4
        f.ComboBox_Source.SelectedIndex = 4
        f.TextBox_Player.Text = "@a"
        Press(f.Button_Pitch_12)
        f.TrackBar_Volume.Value = 5
        ' Setting Value in code does not fire Scroll, so the handler is raised directly to make
        ' the form take volume 5, which is written as 0.5.
        Raise(f, "TrackBar_Volume_Scroll")
        Return f
    End Function

    <Fact>
    Public Sub Plays_the_key_with_instrument_source_and_volume()
        Ui.Run(Sub()
                   Dim f = Tuned()
                   Assert.Equal("目前設定音高為：F# (升Fa) ／ 12", f.Label_Pitch.Text)
                   Press(f.Button_Output)
                   Assert.Equal("/playsound block.note.harp block @a ~ ~ ~ 0.5 1.0", f.Text_Output.Text)
                   Press(f.Button_Copy)
                   Assert.Equal(f.Text_Output.Text, Clipboard.GetText())
               End Sub)
    End Sub

    <Fact>
    Public Sub The_1_8_form_has_no_source_and_execute_plays_at_the_player()
        Ui.Run(Sub()
                   Dim f = Tuned()
                   f.ListBox_Version.SelectedIndex = 0
                   Press(f.Button_Output)
                   ' Version 0 drops the block source word.
                   Assert.Equal("/playsound block.note.harp @a ~ ~ ~ 0.5 1.0", f.Text_Output.Text)
                   f.ListBox_Version.SelectedIndex = 1
                   f.ListBox_CommandType.SelectedIndex = 1
                   Press(f.Button_Output)
                   ' Command type 1 wraps the sound in an execute at @a and plays it to @p.
                   Assert.Equal("/execute @a ~ ~ ~ /playsound block.note.harp block @p ~ ~ ~ 0.5 1.0", f.Text_Output.Text)
               End Sub)
    End Sub
End Class
