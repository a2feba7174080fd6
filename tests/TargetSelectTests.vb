''' <summary>
''' Checks the target selector dialog opened from the custom item form's give target button. OK
''' writes the built selector into the give box, and Cancel leaves the box unchanged even after
''' options were changed in the dialog.
''' </summary>
Public Class TargetSelectTests
    <Fact>
    Public Sub Builds_a_selector_for_the_caller_and_cancel_keeps_its_text()
        Ui.Run(Sub()
                   Dim item = Program.Forms.Form_CustomItem
                   item.Show()
                   Dim dialog = Program.Forms.Dialog_TargetSelect
                   Modal(dialog, Sub()
                                     dialog.ComboBox_MainTarget.SelectedIndex = 3
                                     dialog.CheckBox_name.Checked = True
                                     dialog.TextBox_name.Text = "Bob"
                                     dialog.CheckBox_type.Checked = True
                                     dialog.ComboBox_type_check.SelectedIndex = 1
                                     dialog.ComboBox_type_type.SelectedItem = "殭屍"
                                     dialog.CheckBox_Position_Radius.Checked = True
                                     dialog.NumericUpDown_Position_Radius.Value = 3
                                     dialog.OK_Button.PerformClick()
                                 End Sub, Sub() Press(item.Button_Give_target))
                   ' Main target 3 gives @e, check type 1 negates the type with !, 殭屍 maps to
                   ' zombie, and radius 3 becomes r=3. The parts come in the order name, type, r.
                   Assert.Equal("@e[name=Bob,type=!zombie,r=3]", item.TextBox_Give.Text)
                   Modal(dialog, Sub()
                                     dialog.CheckBox_name.Checked = False
                                     dialog.Cancel_Button.PerformClick()
                                 End Sub, Sub() Press(item.Button_Give_target))
                   Assert.Equal("@e[name=Bob,type=!zombie,r=3]", item.TextBox_Give.Text)
                   ' Puts the give box and the dialog's checkboxes back for later uses of these
                   ' instances.
                   item.TextBox_Give.Text = "@p"
                   dialog.CheckBox_type.Checked = False
                   dialog.CheckBox_Position_Radius.Checked = False
               End Sub)
    End Sub
End Class
