''' <summary>
''' Dialog for editing item description text in a larger text box; the OK button and the menu item
''' both copy the box's text into ItemInfo_result and then close the form.
''' </summary>
Public Class Dialog_ItemInfo_BiggerEditer

    ''' <summary>
    ''' Set only by return_result, so it keeps its earlier value, or Nothing, if the form is closed
    ''' another way.
    ''' </summary>
    Public ItemInfo_result As String

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        return_result()
    End Sub

    Private Sub 完成道具說明SToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 完成道具說明SToolStripMenuItem.Click
        return_result()
    End Sub

    Private Sub return_result()
        ItemInfo_result = TextBox_iteminfo.Text
        Close()
    End Sub
End Class
