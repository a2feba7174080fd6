' Declares every control of a Windows Forms window as a field and holds a few Private working
' values shared by the form's members. The controls form several groups: a status strip and menu
' strip; block-selection widgets (a ListView with an ImageList); command-type and ID-type list
' boxes; coordinate text boxes; output and copy buttons with an output text box; and one tab page
' per block entry. Each control field is Friend WithEvents, so any member of the class can attach
' handlers with Handles clauses, and those handlers stay bound to whatever control the field
' currently refers to. The DesignerGenerated attribute marks the class as maintained by the Visual
' Studio form designer.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_TechnicalBlock
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container for non-control components, which unlike the controls is kept Private and without
    ''' WithEvents. Disposing a Container disposes every component added to it, so anything
    ''' registered here is released along with it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    ''' <summary>
    ''' Status-bar text item hosted inside StatusStrip1; setting its Text property changes the
    ''' message shown at the bottom of the window.
    ''' </summary>
    Friend WithEvents BottomMessage As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    ''' <summary>
    ''' Top-level menu entry; the four menu items declared after it are separate fields, and nothing
    ''' in this declaration list says which parent each belongs to.
    ''' </summary>
    Friend WithEvents 目錄MToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 複製指令ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 呼叫主選單ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 關閉此視窗ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 結束整個程式ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Group_BlockSelect As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' An ImageList holds images that list controls pick by index or key. Adding or reordering
    ''' images shifts the indexes any such lookup depends on.
    ''' </summary>
    Friend WithEvents ImageList_Blocks As System.Windows.Forms.ImageList
    Friend WithEvents Label_SelectedBlock As System.Windows.Forms.Label
    Friend WithEvents Label_BlockImage As System.Windows.Forms.Label
    ''' <summary>
    ''' A ListView's SelectedItems collection can be empty, for example after a click on blank
    ''' space, so reading the first selected item needs a count check.
    ''' </summary>
    Friend WithEvents ListView_SelectBlock As System.Windows.Forms.ListView
    Friend WithEvents Group_CommandType As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' ListBox.SelectedIndex is -1 while nothing is selected. That value is not a valid item
    ''' position and must be handled before indexing.
    ''' </summary>
    Friend WithEvents ListBox_CommandType As System.Windows.Forms.ListBox
    Friend WithEvents Label_setblock01 As System.Windows.Forms.Label
    Friend WithEvents Button_setblock_position As System.Windows.Forms.Button
    ''' <summary>
    ''' Coordinate boxes hold plain strings, so any numeric use must parse them and cope with blank
    ''' or non-numeric input. They are declared X, Z, Y; declaration order has no effect on layout
    ''' or tab order, which come from control properties.
    ''' </summary>
    Friend WithEvents TextBox_setblock_X As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_setblock_Z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_setblock_Y As System.Windows.Forms.TextBox
    Friend WithEvents Group_IDtype As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Same selection rule as the command-type list: SelectedIndex is -1 until the user picks an
    ''' entry.
    ''' </summary>
    Friend WithEvents ListBox_IDType As System.Windows.Forms.ListBox
    Friend WithEvents Button_Output As System.Windows.Forms.Button
    Friend WithEvents Button_Copy As System.Windows.Forms.Button
    ''' <summary>
    ''' Output text box. The String field Output below is a separate member with a different name;
    ''' since Visual Basic names are case-insensitive, any new member spelled "output" in any casing
    ''' would clash with that field.
    ''' </summary>
    Friend WithEvents Text_OutPut As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Two pages, give and setblock. SelectedTab or SelectedIndex tells which one is showing, and
    ''' the page order inside TabPages sets the index each page gets.
    ''' </summary>
    Friend WithEvents TabControl_CommandType As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_give As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_setblock As System.Windows.Forms.TabPage
    Friend WithEvents ComboBox_give As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' One page per block entry. Page names use a four-digit group, sometimes followed by a second
    ''' group, and the same suffix reappears in the Group_Block, Label_Block, PictureBox_Block,
    ''' ComboBox_Block and CheckBox_Block fields. For example, TabPage_0017_12 goes with
    ''' Group_Block0017_12_01 and Group_Block0017_12_02, so renaming one page means renaming its
    ''' matching controls too.
    ''' </summary>
    Friend WithEvents TabControl_Blocks As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_0009 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_0011 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_0017_12 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_0017_13 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_0017_14 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_0017_15 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_0034 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_0043_8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_0043_9 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_0051 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_0059 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_0060 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_0062 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_0074 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_0075 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_0083 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_0086 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_0090 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_0092 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_0094 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_0099 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_0100 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_0104 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_0105 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_0118 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_0119 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_0127 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_0137 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_0141 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_0142 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_0150 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_0162_12 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_0162_13 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_0166 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_0170 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_0207 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_0208 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_0209 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_0210 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_0211 As System.Windows.Forms.TabPage
    Friend WithEvents Label_give03 As System.Windows.Forms.Label
    Friend WithEvents Label_give01 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal kept between Minimum and Maximum; setting it outside that
    ''' range throws ArgumentOutOfRangeException rather than clamping.
    ''' </summary>
    Friend WithEvents NumericUpDown_give As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_give02 As System.Windows.Forms.Label
    Friend WithEvents Label_Block0009_01 As System.Windows.Forms.Label
    Friend WithEvents Group_Block0009_01 As System.Windows.Forms.GroupBox
    Friend WithEvents Group_Block0009_02 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Block0009_02 As System.Windows.Forms.Label
    Friend WithEvents Group_Block0011_02 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Block0011_02 As System.Windows.Forms.Label
    Friend WithEvents Group_Block0011_01 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Block0011_01 As System.Windows.Forms.Label
    Friend WithEvents Group_Block0051_02 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Block0051_02 As System.Windows.Forms.Label
    Friend WithEvents Group_Block0051_01 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Block0051_01 As System.Windows.Forms.Label
    Friend WithEvents Group_Block0017_12_02 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Block0017_12_02 As System.Windows.Forms.Label
    Friend WithEvents Group_Block0017_12_01 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Block0017_12_01 As System.Windows.Forms.Label
    ''' <summary>
    ''' Picture boxes come in _01/_02 pairs per block suffix here, but some blocks have only _01
    ''' (0034, 0043_8, 0043_9, 0059, 0208, 0209) and others have none, so code that loops over
    ''' suffixes cannot assume both exist.
    ''' </summary>
    Friend WithEvents PictureBox_Block0017_12_01 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Block0017_12_02 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Block0017_13_02 As System.Windows.Forms.PictureBox
    Friend WithEvents Group_Block0017_13_02 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox_Block0017_13_01 As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Block0017_13_02 As System.Windows.Forms.Label
    Friend WithEvents Group_Block0017_13_01 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Block0017_13_01 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Block0017_14_02 As System.Windows.Forms.PictureBox
    Friend WithEvents Group_Block0017_14_02 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox_Block0017_14_01 As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Block0017_14_02 As System.Windows.Forms.Label
    Friend WithEvents Group_Block0017_14_01 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Block0017_14_01 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Block0017_15_02 As System.Windows.Forms.PictureBox
    Friend WithEvents Group_Block0017_15_02 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox_Block0017_15_01 As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Block0017_15_02 As System.Windows.Forms.Label
    Friend WithEvents Group_Block0017_15_01 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Block0017_15_01 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Block0162_12_02 As System.Windows.Forms.PictureBox
    Friend WithEvents Group_Block0162_12_02 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox_Block0162_12_01 As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Block0162_12_02 As System.Windows.Forms.Label
    Friend WithEvents Group_Block0162_12_01 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Block0162_12_01 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Block0162_13_02 As System.Windows.Forms.PictureBox
    Friend WithEvents Group_Block0162_13_02 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox_Block0162_13_01 As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Block0162_13_02 As System.Windows.Forms.Label
    Friend WithEvents Group_Block0162_13_01 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Block0162_13_01 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Block0034_01 As System.Windows.Forms.PictureBox
    Friend WithEvents Group_Block0034_02 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Block0034_02 As System.Windows.Forms.Label
    Friend WithEvents Group_Block0034_01 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Block0034_01 As System.Windows.Forms.Label
    Friend WithEvents Group_Block0034_03 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' For a ComboBox, SelectedIndex is -1 when nothing is picked. If the box is editable, Text can
    ''' also hold typed text that matches no item.
    ''' </summary>
    Friend WithEvents ComboBox_Block0034_01 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox_Block0043_8_01 As System.Windows.Forms.PictureBox
    Friend WithEvents Group_Block0043_8_02 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Block0043_8_02 As System.Windows.Forms.Label
    Friend WithEvents Group_Block0043_8_01 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Block0043_8_01 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Block0043_9_01 As System.Windows.Forms.PictureBox
    Friend WithEvents Group_Block0043_9_02 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Block0043_9_02 As System.Windows.Forms.Label
    Friend WithEvents Group_Block0043_9_01 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Block0043_9_01 As System.Windows.Forms.Label
    Friend WithEvents Group_Block0059_03 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox_Block0059_01 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox_Block0059_01 As System.Windows.Forms.PictureBox
    Friend WithEvents Group_Block0059_02 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Block0059_02 As System.Windows.Forms.Label
    Friend WithEvents Group_Block0059_01 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Block0059_01 As System.Windows.Forms.Label
    Friend WithEvents Label_Block0207_01 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Block0208_01 As System.Windows.Forms.PictureBox
    Friend WithEvents Group_Block0208_01 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Block0208_01 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Block0209_01 As System.Windows.Forms.PictureBox
    Friend WithEvents Group_Block0209_01 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Block0209_01 As System.Windows.Forms.Label
    Friend WithEvents Group_Block0210_02 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Block 0210 has two combo boxes, a check box and two group boxes, and block 0211 repeats that
    ''' set with its own suffix; a change to one block's controls does not carry over to the other.
    ''' </summary>
    Friend WithEvents ComboBox_Block0210_02 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Block0210_01 As System.Windows.Forms.ComboBox
    Friend WithEvents Group_Block0210_01 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Block0210_01 As System.Windows.Forms.Label
    ''' <summary>
    ''' CheckBox.Checked is a Boolean. If ThreeState is turned on, CheckState can also be
    ''' Indeterminate, which Checked reports as True.
    ''' </summary>
    Friend WithEvents CheckBox_Block0210_01 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Block0211_01 As System.Windows.Forms.CheckBox
    Friend WithEvents Group_Block0211_02 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox_Block0211_02 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Block0211_01 As System.Windows.Forms.ComboBox
    Friend WithEvents Group_Block0211_01 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Block0211_01 As System.Windows.Forms.Label
    Friend WithEvents Button_target As System.Windows.Forms.Button
    ''' <summary>
    ''' Dim at class level declares Private fields. The Short fields hold -32768 to 32767, and
    ''' arithmetic that goes past that range raises OverflowException under the default overflow
    ''' checking.
    ''' </summary>
    Dim xxx As Short
    Dim commandok As Short
    Dim select_a As Short
    ''' <summary>
    ''' String fields start as Nothing until assigned, so calling a method on them before the first
    ''' assignment throws NullReferenceException.
    ''' </summary>
    Dim Output As String
    Dim select_b As String
    ''' <summary>
    ''' Also a Private String starting as Nothing; it is distinct from the BottomMessage status
    ''' label, and assigning it changes nothing on screen until something copies it into a control.
    ''' </summary>
    Dim Mainmessage As String
End Class
