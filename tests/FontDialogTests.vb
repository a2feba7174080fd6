''' <summary>
''' Checks that the font dialog shows the flags and colour a caller sets before opening it, and
''' hands back whatever the user changed once OK closes it. The caller sets the properties, opens
''' the dialog modally, and then reads the same properties back.
''' </summary>
Public Class FontDialogTests
    <Fact>
    Public Sub A_caller_reads_back_the_flags_and_colour_it_set()
        Ui.Run(Sub()
                   Dim dialog = Program.Forms.Dialog_Font
                   dialog.FontL = True
                   dialog.FontN = True
                   dialog.color0 = 0
                   Dim result As DialogResult
                   Modal(dialog, Sub()
                                     Assert.True(dialog.CheckBox_FontL.Checked)
                                     Assert.True(dialog.Label_Test.Font.Bold AndAlso dialog.Label_Test.Font.Underline)
                                     dialog.CheckBox_FontL.Checked = False
                                     dialog.CheckBox_FontO.Checked = True
                                     ' Row 12 of the colour list is stored back in color0 as the
                                     ' Short 12 and previewed as RGB 255, 85, 85.
                                     Choose(dialog.ListView_Color, 12)
                                     Assert.Equal("目前選擇：紅色", dialog.Label_Color.Text)
                                     Assert.Equal(Color.FromArgb(255, 85, 85), dialog.Label_Test.ForeColor)
                                     dialog.OK_Button.PerformClick()
                                 End Sub, Sub() result = dialog.ShowDialog())
                   Assert.Equal(DialogResult.OK, result)
                   Assert.False(dialog.FontL)
                   Assert.True(dialog.FontN)
                   Assert.True(dialog.FontO)
                   Assert.Equal(12S, dialog.color0)
               End Sub)
    End Sub
End Class
