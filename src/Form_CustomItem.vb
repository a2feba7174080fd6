' Declares the designer-managed controls and form-level state of a partial Windows Forms dialog.
' The controls make up a repair-cost number box with three preset buttons, an attributes tab with
' two list boxes, slot, name and operation pickers, an amount box, add and delete buttons, and a
' give-target button. WithEvents lets Handles clauses elsewhere in the class bind to each
' control's events.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form_CustomItem
    Inherits System.Windows.Forms.Form

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer
    Friend WithEvents UpDown_RepairCost As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_RepairCost01 As System.Windows.Forms.Label
    Friend WithEvents Label_RepairCost02 As System.Windows.Forms.Label
    Friend WithEvents Button_RepairCost_Set_0 As System.Windows.Forms.Button
    Friend WithEvents Button_RepairCost_Set_40 As System.Windows.Forms.Button
    ''' <summary>
    ''' The 2147483647 in the name equals Integer.MaxValue, the largest value a 32-bit Integer
    ''' holds.
    ''' </summary>
    Friend WithEvents Button_RepairCost_Set_2147483647 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPageMain6 As System.Windows.Forms.TabPage
    Friend WithEvents ListBox_Attributes As System.Windows.Forms.ListBox
    Friend WithEvents Label_Attributes01 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_Attributes01 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox_Attributes02 As System.Windows.Forms.GroupBox
    Friend WithEvents Button_DeleteOneAttribute As System.Windows.Forms.Button
    Friend WithEvents Button_DeleteAllAttributes As System.Windows.Forms.Button
    Friend WithEvents GroupBox_Attributes03 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Attributes02 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Attributes_Slot As System.Windows.Forms.ComboBox
    Friend WithEvents Label_Attributes03 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Attributes_AttributeName As System.Windows.Forms.ComboBox
    Friend WithEvents Label_Attributes04 As System.Windows.Forms.Label
    Friend WithEvents Label_AttributesHelp As System.Windows.Forms.Label
    Friend WithEvents Label_Attributes05 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_Attributes As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox_Attributes_Operation As System.Windows.Forms.ComboBox
    Friend WithEvents Label_Attributes06 As System.Windows.Forms.Label
    Friend WithEvents Label_Attributes07 As System.Windows.Forms.Label
    Friend WithEvents Label_Attributes_Result As System.Windows.Forms.Label
    Friend WithEvents Button_AddAttribute As System.Windows.Forms.Button
    Friend WithEvents ListBox_Attributes_tags As System.Windows.Forms.ListBox
    Friend WithEvents Button_Give_target As System.Windows.Forms.Button
    ''' <summary>
    ''' Class-level Dim fields are Private and start at 0, so each new form instance begins these
    ''' counts from zero.
    ''' </summary>
    Dim NBTtags As Integer
    Dim EnchTags00 As Integer
    Dim displayTags00 As Integer
    Dim ArmorColorTemp00 As Integer
    Dim EBTags00 As Integer
    ''' <summary>
    ''' String fields without an initializer start as Nothing rather than an empty string, so
    ''' calling a method on them before assignment fails.
    ''' </summary>
    Dim Output As String
    Dim Output_NBTtags As String
    ''' <summary>
    ''' Short is a 16-bit type holding -32768 to 32767.
    ''' </summary>
    Dim xxx As Short
    Dim commandok As Short
    Dim hideflags00 As Short
    ''' <summary>
    ''' 主訊息
    ''' </summary>
    ''' <remarks></remarks>
    Dim Mainmessage As String = "按 Ctrl+E 可以呼叫主選單。"
    ''' <summary>
    ''' Like Output, this starts as Nothing until code assigns it.
    ''' </summary>
    Dim attributeTemp As String
    Dim attributeTagCheck As Short
    Dim CustomUUID As Integer
End Class
