''' <summary>
''' A form that assembles a /playsound command string from its controls and can copy it to the
''' clipboard. On load it picks default list and combo entries. The pitch buttons store a 0–24 index
''' in the shared Pitch field and refresh a label, and the volume track bar writes a decimal into
''' Label_Volume. When the output button is clicked, the command is built from the selected indexes,
''' the text boxes, that label's text and three lookup functions, then placed in Text_Output, which
''' Copy reads. The menu items close this form, end the whole process or bring up Form_Main.
''' </summary>
Public Class Form_NoteBlock
    ''' <summary>
    ''' xxx receives the MsgBox result; commandok is set to 1 at the start of each build and tested
    ''' before the result is shown, and nothing in between changes it.
    ''' </summary>
    Dim xxx, commandok As Short
    ''' <summary>
    ''' Semitone index from 0 to 24, shared by Pitch_toString for the label and getPitch for the
    ''' command, so both map the same index.
    ''' </summary>
    Dim Pitch As Short
    ''' <summary>
    ''' Command text, reset to empty at the start of every build so earlier output never carries
    ''' over.
    ''' </summary>
    Dim Output As String
    ''' <summary>
    ''' Status bar hint saying Ctrl+E calls up the main menu, restored when the pointer leaves the
    ''' copy button so the copy result message does not linger.
    ''' </summary>
    Dim Mainmessage As String = "按 Ctrl+E 可以呼叫主選單。"
    Private Sub 結束整個程式ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 結束整個程式ToolStripMenuItem.Click
        ' The style flags are added together into one MsgBox style, and only a Yes answer goes on
        ' to end the program.
        xxx = MsgBox("確定要關閉整個程式？" & vbCrLf & "其他功能視窗將會被一起關閉！", vbCritical + vbYesNo + vbQuestion, "系統訊息")
        If xxx = vbYes Then
            End
        End If
    End Sub

    Private Sub 關閉此視窗ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 關閉此視窗ToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub 呼叫主選單ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 呼叫主選單ToolStripMenuItem.Click
        ' Uses the default instance of Form_Main; Focus after Show brings it forward if it was
        ' already open.
        Form_Main.Show()
        Form_Main.Focus()
    End Sub

    Private Sub Form_NoteBlock_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Version index 1 makes the build insert a sound source category, and command type index 0
        ' builds a bare /playsound without the /execute prefix.
        ListBox_Version.SelectedIndex = 1
        ListBox_CommandType.SelectedIndex = 0
        ComboBox_Instrument.SelectedIndex = 0
        ComboBox_Source.SelectedIndex = 0
        Pitch = 0
    End Sub

    ''' <summary>
    ''' Rebuilds Label_Pitch from Pitch as a prefix, a note name, a slash and the raw index. The
    ''' names repeat every 12 steps, so 0, 12 and 24 all read F#. For example, Pitch = 15 gives the
    ''' note A followed by " ／ 15". An index outside 0–24 matches no case and leaves only the prefix
    ''' and the number.
    ''' </summary>
    Private Sub Pitch_toString()
        Label_Pitch.Text = "目前設定音高為："
        Select Case Pitch
            Case 0
                Label_Pitch.Text += "F# (升Fa)"
            Case 1
                Label_Pitch.Text += "G (Sol)"
            Case 2
                Label_Pitch.Text += "G# (升Sol)"
            Case 3
                Label_Pitch.Text += "A (La)"
            Case 4
                Label_Pitch.Text += "A# (升La)"
            Case 5
                Label_Pitch.Text += "B  (Si)"
            Case 6
                Label_Pitch.Text += "C  (Do)"
            Case 7
                Label_Pitch.Text += "C# (升Do)"
            Case 8
                Label_Pitch.Text += "D  (Re)"
            Case 9
                Label_Pitch.Text += "D# (升Re)"
            Case 10
                Label_Pitch.Text += "E  (Mi)"
            Case 11
                Label_Pitch.Text += "F  (Fa)"
            Case 12
                Label_Pitch.Text += "F# (升Fa)"
            Case 13
                Label_Pitch.Text += "G (Sol)"
            Case 14
                Label_Pitch.Text += "G# (升Sol)"
            Case 15
                Label_Pitch.Text += "A (La)"
            Case 16
                Label_Pitch.Text += "A# (升La)"
            Case 17
                Label_Pitch.Text += "B  (Si)"
            Case 18
                Label_Pitch.Text += "C  (Do)"
            Case 19
                Label_Pitch.Text += "C# (升Do)"
            Case 20
                Label_Pitch.Text += "D  (Re)"
            Case 21
                Label_Pitch.Text += "D# (升Re)"
            Case 22
                Label_Pitch.Text += "E  (Mi)"
            Case 23
                Label_Pitch.Text += "F  (Fa)"
            Case 24
                Label_Pitch.Text += "F# (升Fa)"

        End Select
        Label_Pitch.Text += " ／ "
        ' CInt turns the Short into an integer before &= appends its decimal digits.
        Label_Pitch.Text &= CInt(Pitch)

    End Sub


    ''' <summary>
    ''' Each of the 25 pitch buttons stores the index matching its name, then refreshes the label;
    ''' the command is not rebuilt until the output button is clicked.
    ''' </summary>
    Private Sub Button_Pitch_00_Click(sender As Object, e As EventArgs) Handles Button_Pitch_00.Click
        Pitch = 0
        Pitch_toString()
    End Sub


    Private Sub Button_Pitch_01_Click(sender As Object, e As EventArgs) Handles Button_Pitch_01.Click
        Pitch = 1
        Pitch_toString()
    End Sub

    Private Sub Button_Pitch_02_Click(sender As Object, e As EventArgs) Handles Button_Pitch_02.Click
        Pitch = 2
        Pitch_toString()
    End Sub

    Private Sub Button_Pitch_03_Click(sender As Object, e As EventArgs) Handles Button_Pitch_03.Click
        Pitch = 3
        Pitch_toString()
    End Sub

    Private Sub Button_Pitch_04_Click(sender As Object, e As EventArgs) Handles Button_Pitch_04.Click
        Pitch = 4
        Pitch_toString()
    End Sub

    Private Sub Button_Pitch_05_Click(sender As Object, e As EventArgs) Handles Button_Pitch_05.Click
        Pitch = 5
        Pitch_toString()
    End Sub

    Private Sub Button_Pitch_06_Click(sender As Object, e As EventArgs) Handles Button_Pitch_06.Click
        Pitch = 6
        Pitch_toString()
    End Sub

    Private Sub Button_Pitch_07_Click(sender As Object, e As EventArgs) Handles Button_Pitch_07.Click
        Pitch = 7
        Pitch_toString()
    End Sub

    Private Sub Button_Pitch_08_Click(sender As Object, e As EventArgs) Handles Button_Pitch_08.Click
        Pitch = 8
        Pitch_toString()
    End Sub

    Private Sub Button_Pitch_09_Click(sender As Object, e As EventArgs) Handles Button_Pitch_09.Click
        Pitch = 9
        Pitch_toString()
    End Sub

    Private Sub Button_Pitch_10_Click(sender As Object, e As EventArgs) Handles Button_Pitch_10.Click
        Pitch = 10
        Pitch_toString()
    End Sub

    Private Sub Button_Pitch_11_Click(sender As Object, e As EventArgs) Handles Button_Pitch_11.Click
        Pitch = 11
        Pitch_toString()
    End Sub

    Private Sub Button_Pitch_12_Click(sender As Object, e As EventArgs) Handles Button_Pitch_12.Click
        Pitch = 12
        Pitch_toString()
    End Sub

    Private Sub Button_Pitch_13_Click(sender As Object, e As EventArgs) Handles Button_Pitch_13.Click
        Pitch = 13
        Pitch_toString()
    End Sub

    Private Sub Button_Pitch_14_Click(sender As Object, e As EventArgs) Handles Button_Pitch_14.Click
        Pitch = 14
        Pitch_toString()
    End Sub

    Private Sub Button_Pitch_15_Click(sender As Object, e As EventArgs) Handles Button_Pitch_15.Click
        Pitch = 15
        Pitch_toString()
    End Sub

    Private Sub Button_Pitch_16_Click(sender As Object, e As EventArgs) Handles Button_Pitch_16.Click
        Pitch = 16
        Pitch_toString()
    End Sub

    Private Sub Button_Pitch_17_Click(sender As Object, e As EventArgs) Handles Button_Pitch_17.Click
        Pitch = 17
        Pitch_toString()
    End Sub

    Private Sub Button_Pitch_18_Click(sender As Object, e As EventArgs) Handles Button_Pitch_18.Click
        Pitch = 18
        Pitch_toString()
    End Sub

    Private Sub Button_Pitch_19_Click(sender As Object, e As EventArgs) Handles Button_Pitch_19.Click
        Pitch = 19
        Pitch_toString()
    End Sub

    Private Sub Button_Pitch_20_Click(sender As Object, e As EventArgs) Handles Button_Pitch_20.Click
        Pitch = 20
        Pitch_toString()
    End Sub

    Private Sub Button_Pitch_21_Click(sender As Object, e As EventArgs) Handles Button_Pitch_21.Click
        Pitch = 21
        Pitch_toString()
    End Sub

    Private Sub Button_Pitch_22_Click(sender As Object, e As EventArgs) Handles Button_Pitch_22.Click
        Pitch = 22
        Pitch_toString()
    End Sub

    Private Sub Button_Pitch_23_Click(sender As Object, e As EventArgs) Handles Button_Pitch_23.Click
        Pitch = 23
        Pitch_toString()
    End Sub

    Private Sub Button_Pitch_24_Click(sender As Object, e As EventArgs) Handles Button_Pitch_24.Click
        Pitch = 24
        Pitch_toString()
    End Sub

    Private Sub TrackBar_Volume_Scroll(sender As Object, e As EventArgs) Handles TrackBar_Volume.Scroll
        ' The integer slider value is divided by 10 and shown as text, so a value of 7 shows 0.7;
        ' the build later copies this label text verbatim as the volume argument.
        Label_Volume.Text = CDbl(TrackBar_Volume.Value) / 10
    End Sub

    Private Sub Button_XYZ_Click(sender As Object, e As EventArgs) Handles Button_XYZ.Click
        ' Puts a tilde in all three coordinate boxes, making the sound play at the position
        ' relative to where the command runs.
        TextBox_X.Text = "~"
        TextBox_Y.Text = "~"
        TextBox_Z.Text = "~"
    End Sub


    ''' <summary>
    ''' Copies whatever Text_Output holds; when it is empty the clipboard is left untouched and the
    ''' status bar says so instead.
    ''' </summary>
    Private Sub Copy()
        If Text_Output.Text <> "" Then
            My.Computer.Clipboard.SetText(Text_Output.Text)
            BottomMessage.Text = "指令複製成功！"
        Else
            BottomMessage.Text = "輸出區沒有任何文字，因此不執行複製。"
        End If

    End Sub

    Private Sub Button_Copy_Click(sender As Object, e As EventArgs) Handles Button_Copy.Click
        Copy()
    End Sub
    Private Sub 複製指令ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 複製指令ToolStripMenuItem.Click
        Copy()
    End Sub
    Private Sub Button_Copy_MouseLeave(sender As Object, e As EventArgs) Handles Button_Copy.MouseLeave
        BottomMessage.Text = Mainmessage
    End Sub

    ''' <summary>
    ''' Maps the instrument combo index to a sound id. With no As clause the return type is Object.
    ''' The initial empty assignment is what comes back for any index outside 0–9, including −1 when
    ''' nothing is selected.
    ''' </summary>
    Private Function getSoundID(num As Short)
        getSoundID = ""
        Select Case num
            Case 0
                Return "block.note.bass"
            Case 1
                Return "block.note.snare"
            Case 2
                Return "block.note.hat"
            Case 3
                Return "block.note.basedrum"
            Case 4
                Return "block.note.harp"
            Case 5
                Return "block.note.bell"
            Case 6
                Return "block.note.chime"
            Case 7
                Return "block.note.flute"
            Case 8
                Return "block.note.guitar"
            Case 9
                Return "block.note.xylophone"

        End Select
    End Function
    ''' <summary>
    ''' Maps the source combo index to a sound category name in the same way, returning empty text
    ''' for unmatched indexes; the build calls it only when version index 1 is selected.
    ''' </summary>
    Private Function getSource(num As Short)
        getSource = ""
        Select Case num
            Case 0
                Return "master"
            Case 1
                Return "music"
            Case 2
                Return "record"
            Case 3
                Return "weather"
            Case 4
                Return "block"
            Case 5
                Return "hostile"
            Case 6
                Return "neutral"
            Case 7
                Return "player"
            Case 8
                Return "ambient"
            Case 9
                Return "voice"

        End Select
    End Function
    ''' <summary>
    ''' Maps the pitch index to the pitch argument as text. Index 12 gives "1.0" and 24 gives "2.0",
    ''' and the values between rise with the index; an index outside 0–24 gives empty text.
    ''' </summary>
    Private Function getPitch(num As Short)
        getPitch = ""
        Select Case num
            Case 0
                Return "0.0"
            Case 1
                Return "0.53"
            Case 2
                Return "0.56"
            Case 3
                Return "0.6"
            Case 4
                Return "0.63"
            Case 5
                Return "0.67"
            Case 6
                Return "0.7"
            Case 7
                Return "0.75"
            Case 8
                Return "0.8"
            Case 9
                Return "0.85"
            Case 10
                Return "0.9"
            Case 11
                Return "0.95"
            Case 12
                Return "1.0"
            Case 13
                Return "1.05"
            Case 14
                Return "1.1"
            Case 15
                Return "1.2"
            Case 16
                Return "1.25"
            Case 17
                Return "1.32"
            Case 18
                Return "1.4"
            Case 19
                Return "1.5"
            Case 20
                Return "1.6"
            Case 21
                Return "1.7"
            Case 22
                Return "1.8"
            Case 23
                Return "1.9"
            Case 24
                Return "2.0"
        End Select
    End Function



    Private Sub Button_Output_Click(sender As Object, e As EventArgs) Handles Button_Output.Click
        commandok = 1
        Output = ""

        ' Command type 1 wraps the sound in /execute as the player named in TextBox_Player, so
        ' that text appears here rather than as the target.
        If ListBox_CommandType.SelectedIndex = 1 Then
            Output += "/execute "
            Output += TextBox_Player.Text
            Output += " ~ ~ ~ "
        End If

        Output += "/playsound "
        Output &= getSoundID(ComboBox_Instrument.SelectedIndex)
        Output += " "
        If ListBox_Version.SelectedIndex = 1 Then
            Output &= getSource(ComboBox_Source.SelectedIndex)
            Output += " "
        End If

        ' In execute mode the target becomes the @p selector, because the player name was already
        ' used in the prefix.
        If ListBox_CommandType.SelectedIndex = 1 Then
            Output += "@p "
        Else
            Output += TextBox_Player.Text
            Output += " "
        End If

        ' Coordinate texts go in unchecked, so an empty box still adds its trailing space and
        ' leaves a doubled space in the command.
        Output += TextBox_X.Text + " "
        Output += TextBox_Y.Text + " "
        Output += TextBox_Z.Text + " "
        Output += Label_Volume.Text + " "
        ' The pitch is the last argument and gets no trailing space.
        Output &= getPitch(Pitch)

        If commandok = 1 Then
            Text_Output.Text = Output
            BottomMessage.Text = "指令輸出成功！"
        End If

    End Sub
End Class
