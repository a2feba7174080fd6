Public Class StartTests
    <Fact>
    Public Sub OpeningScreen_leads_to_the_main_menu_and_each_entry_opens_its_window()
        Ui.Run(Sub()
                   ' The splash is kept in a variable: asking for the default instance again after it
                   ' closed would make a new splash, whose timer opens the main menu once more.
                   Dim splash = Program.Forms.OpeningScreen
                   splash.Show()
                   Assert.True(WaitFor(Function() Program.Forms.Form_Main.Visible AndAlso splash.IsDisposed))
                   Dim main = Program.Forms.Form_Main
                   ' The main menu's automatic update check runs once and closes by itself.
                   Assert.True(WaitFor(Function() Not Application.OpenForms.OfType(Of Form_CheckUpdate).Any()))
                   Dim entries As New Dictionary(Of Object, Func(Of Form)) From {
                       {main.Button_CommonCommand, Function() Program.Forms.Form_CommonCommand},
                       {main.Button_CustomItem, Function() Program.Forms.Form_CustomItem},
                       {main.Button_Potion_Item, Function() Program.Forms.Form_Potion_Item},
                       {main.Button_CustomEntity, Function() Program.Forms.Form_CustomEntity},
                       {main.Button_Villager, Function() Program.Forms.Form_Villager},
                       {main.Button_NoteBlock, Function() Program.Forms.Form_NoteBlock},
                       {main.Button_CustomSkull, Function() Program.Forms.Form_CustomSkull},
                       {main.Button_TechnicalBlock, Function() Program.Forms.Form_TechnicalBlock},
                       {main.Button_CommandStorage, Function() Program.Forms.Form_CommandStorage},
                       {main.更新內容ToolStripMenuItem, Function() Program.Forms.Form_UpdateDetail}}
                   For Each entry In entries
                       entry.Key.PerformClick()
                       Dim window = entry.Value.Invoke()
                       Assert.True(window.Visible, window.Name)
                       window.Close()
                   Next
               End Sub)
    End Sub
End Class
