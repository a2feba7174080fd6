' Builds a single text string, Output_NBTtags, that describes an item's tag compound from the
' form's check boxes, numeric boxes, text boxes and list boxes. Get_NBTTag resets its class-level
' counters, then appends sections in a fixed order: the display compound, the ench list, the
' StoredEnchantments list, HideFlags, Unbreakable, CanDestroy, CanPlaceOn, RepairCost and
' AttributeModifiers, and finally the outer closing brace. Commas depend on flag fields that
' switch from 0 to 1 once something is written. NBTtags tracks top-level entries, displayTags00
' tracks entries inside display, and EnchTags00 and EBTags00 track entries in the two enchantment
' lists. The result stays in the field for other code of the form to read after the call, and each
' call rebuilds it from scratch.
Imports System.Convert

Partial Public Class Form_CustomItem
    Inherits Form

    ''' <summary>
    ''' Takes no arguments and returns nothing; it reads only controls and writes Output_NBTtags
    ''' plus the counter fields. With nothing checked and both block lists empty the result is {}
    ''' (or ,tag:{} when Radio_NBTTag is checked); with only the name Sword and Unbreakable checked
    ''' it is {display:{Name:"Sword"},Unbreakable:1}.
    ''' </summary>
    Private Sub Get_NBTTag()
        ' The separator flags are class fields, so they must be cleared here; a value of 1 left
        ' from the previous call would put a stray leading comma before the first entry of each
        ' section.
        EnchTags00 = 0
        EBTags00 = 0
        displayTags00 = 0
        NBTtags = 0
        ArmorColorTemp00 = 0

        ' Starting from an empty string discards the previous output; every later step only
        ' appends to it.
        Output_NBTtags = "" '写入

        ' When this radio button is checked the compound is prefixed with ,tag: so the text can
        ' follow other text after a comma; otherwise the string begins directly with the opening
        ' brace.
        If Radio_NBTTag.Checked Then Output_NBTtags += ",tag:"

        ' This brace is matched by the single closing brace appended at the very end of the
        ' method, after all optional sections.
        Output_NBTtags += "{"

        '定义命名与lore
        If CheckBox_CustomName.Checked Then
            ' The display compound is opened once if any of the name, lore or colour options is
            ' checked, and the ElseIf chain stops it opening twice. The same three conditions
            ' close it further down, so a new display entry must be added to both chains or the
            ' braces will not balance.
            Output_NBTtags += "display:{"
        ElseIf CheckBox_CustomInfo.Checked Then
            Output_NBTtags += "display:{"
        ElseIf CheckBox_LeatherArmorColor.Checked Then
            Output_NBTtags += "display:{"
        End If

        If CheckBox_CustomName.Checked Then
            ' displayTags00 is still 0 for the first display entry, so no comma is written before
            ' it; every entry sets it to 1 once written.
            If displayTags00 <> 0 Then
                Output_NBTtags += ","
            End If
            Output_NBTtags += "Name:"""
            ' The name text is placed between the quotes, its backslashes and quotes escaped.
            Output_NBTtags += TextBox_CustomName.Text.Replace("\", "\\").Replace(Chr(34), "\" & Chr(34))
            Output_NBTtags += """"
            displayTags00 = 1
        End If
        ' Lore is written after Name, so with both set the result reads
        ' display:{Name:"...",Lore:[...]}.
        If CheckBox_CustomInfo.Checked Then
            If displayTags00 <> 0 Then
                Output_NBTtags += ","
            End If
            Output_NBTtags += "Lore:[""" '例子："Lore:[" & Chr(34) & "1rd"",""2nd"",""3th" & Chr(34) & ",""0鹅鹅鹅""]" '"Lore:[""1rd"",""2nd"",""3th"",""0鹅鹅鹅""]"
            ' Each line of the text box (CRLF, or LF as typed under Mono) becomes its own quoted
            ' string. For example "a" CRLF "b" yields Lore:["a","b"]. An empty box yields Lore:[""],
            ' and a trailing newline adds an empty last entry.
            Output_NBTtags += Replace(Replace(TextBox_CustomInfo.Text, vbCrLf, vbLf), vbLf, """,""")
            ' This quote closes the string of the final lore line, which the replacement above
            ' leaves open, and the bracket ends the list.
            Output_NBTtags += """]"
            displayTags00 = 1
        End If
        ' The colour is the last display entry; it is preceded by a comma only when a name or lore
        ' was written before it.
        If CheckBox_LeatherArmorColor.Checked Then
            If displayTags00 <> 0 Then
                Output_NBTtags += ","
            End If
            ' The three channel values are packed into one number as R*65536 + G*256 + B, one byte
            ' per channel when each stays between 0 and 255. For example R=255, G=128, B=0 gives
            ' 16711680 + 32768 + 0 = 16744448.
            ArmorColorTemp00 = NumericUpDown_LeatherArmorColor_R.Value * 65536 + NumericUpDown_LeatherArmorColor_G.Value * 256 + NumericUpDown_LeatherArmorColor_B.Value
            Output_NBTtags += "color:"
            ' CStr writes the packed number in decimal, e.g. color:16744448; ArmorColorTemp00 is a
            ' class field and keeps this value after the call.
            Output_NBTtags += CStr(ArmorColorTemp00)
            displayTags00 = 1
        End If

        '这里为填入了一个NBT项，则结尾加上}，反之不加
        If CheckBox_CustomName.Checked Then
            ' Closes the display compound; NBTtags becomes 1 so whichever top-level entry comes
            ' next starts with a comma.
            Output_NBTtags += "}"
            NBTtags = 1
        ElseIf CheckBox_CustomInfo.Checked Then
            Output_NBTtags += "}"
            NBTtags = 1
        ElseIf CheckBox_LeatherArmorColor.Checked Then
            Output_NBTtags += "}"
            NBTtags = 1
        End If

        '附魔
        If CheckBox_Enchant.Checked Then
            ' NBTtags can only be 1 here if the display compound was written, so ench gets a
            ' leading comma in exactly that case.
            If NBTtags <> 0 Then
                Output_NBTtags += ","
            End If
            ' Set before the list content is known, so later sections add their comma even if this
            ' ench list ends up empty.
            NBTtags = 1

            ' The list is opened whenever CheckBox_Enchant is checked, so if no row below
            ' qualifies the output contains ench:[].
            Output_NBTtags += "ench:["
            ' A row is written only when its box is checked and its level is not 0. The id is
            ' fixed text in each block, and the level is the numeric box's Value through CStr, so
            ' level 3 here gives {id:0,lvl:3}.
            If CheckBox_Ench0.Checked And NumericUpDown_Ench0.Value <> 0 Then '非0等级才写入
                Output_NBTtags += "{id:0,lvl:"
                Output_NBTtags += CStr(NumericUpDown_Ench0.Value)
                Output_NBTtags += "}"
                ' EnchTags00 is kept apart from EBTags00 so the ench list and the
                ' StoredEnchantments list each decide their own first-entry comma.
                EnchTags00 = 1
            End If
            If CheckBox_Ench1.Checked And NumericUpDown_Ench1.Value <> 0 Then '非0等级才写入
                ' From the second row on, a comma goes in only if some earlier row was written;
                ' skipped rows leave the flag unchanged, so writing only rows 1 and 3 gives
                ' {id:1,lvl:..},{id:3,lvl:..} with one comma.
                If EnchTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:1,lvl:"
                Output_NBTtags += CStr(NumericUpDown_Ench1.Value)
                Output_NBTtags += "}"
                EnchTags00 = 1
            End If
            If CheckBox_Ench2.Checked And NumericUpDown_Ench2.Value <> 0 Then '非0等级才写入
                If EnchTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:2,lvl:"
                Output_NBTtags += CStr(NumericUpDown_Ench2.Value)
                Output_NBTtags += "}"
                EnchTags00 = 1
            End If
            If CheckBox_Ench3.Checked And NumericUpDown_Ench3.Value <> 0 Then '非0等级才写入
                If EnchTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:3,lvl:"
                Output_NBTtags += CStr(NumericUpDown_Ench3.Value)
                Output_NBTtags += "}"
                EnchTags00 = 1
            End If
            If CheckBox_Ench4.Checked And NumericUpDown_Ench4.Value <> 0 Then '非0等级才写入
                If EnchTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:4,lvl:"
                Output_NBTtags += CStr(NumericUpDown_Ench4.Value)
                Output_NBTtags += "}"
                EnchTags00 = 1
            End If
            If CheckBox_Ench5.Checked And NumericUpDown_Ench5.Value <> 0 Then '非0等级才写入
                If EnchTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:5,lvl:"
                Output_NBTtags += CStr(NumericUpDown_Ench5.Value)
                Output_NBTtags += "}"
                EnchTags00 = 1
            End If
            If CheckBox_Ench6.Checked And NumericUpDown_Ench6.Value <> 0 Then '非0等级才写入
                If EnchTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:6,lvl:"
                Output_NBTtags += CStr(NumericUpDown_Ench6.Value)
                Output_NBTtags += "}"
                EnchTags00 = 1
            End If
            If CheckBox_Ench7.Checked And NumericUpDown_Ench7.Value <> 0 Then '非0等级才写入
                If EnchTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:7,lvl:"
                Output_NBTtags += CStr(NumericUpDown_Ench7.Value)
                Output_NBTtags += "}"
                EnchTags00 = 1
            End If
            If CheckBox_Ench8.Checked And NumericUpDown_Ench8.Value <> 0 Then '非0等级才写入
                If EnchTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:8,lvl:"
                Output_NBTtags += CStr(NumericUpDown_Ench8.Value)
                Output_NBTtags += "}"
                EnchTags00 = 1
            End If
            If CheckBox_Ench9.Checked And NumericUpDown_Ench9.Value <> 0 Then '非0等级才写入
                If EnchTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:9,lvl:"
                Output_NBTtags += CStr(NumericUpDown_Ench9.Value)
                Output_NBTtags += "}"
                EnchTags00 = 1
            End If
            ' The ids jump from 9 to 16 here and later to 32, 48, 61, 62 and 70; entries come out
            ' in the order the blocks appear, which is ascending id order.
            If CheckBox_Ench16.Checked And NumericUpDown_Ench16.Value <> 0 Then '非0等级才写入
                If EnchTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:16,lvl:"
                Output_NBTtags += CStr(NumericUpDown_Ench16.Value)
                Output_NBTtags += "}"
                EnchTags00 = 1
            End If
            If CheckBox_Ench17.Checked And NumericUpDown_Ench17.Value <> 0 Then '非0等级才写入
                If EnchTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:17,lvl:"
                Output_NBTtags += CStr(NumericUpDown_Ench17.Value)
                Output_NBTtags += "}"
                EnchTags00 = 1
            End If
            If CheckBox_Ench18.Checked And NumericUpDown_Ench18.Value <> 0 Then '非0等级才写入
                If EnchTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:18,lvl:"
                Output_NBTtags += CStr(NumericUpDown_Ench18.Value)
                Output_NBTtags += "}"
                EnchTags00 = 1
            End If
            If CheckBox_Ench19.Checked And NumericUpDown_Ench19.Value <> 0 Then '非0等级才写入
                If EnchTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:19,lvl:"
                Output_NBTtags += CStr(NumericUpDown_Ench19.Value)
                Output_NBTtags += "}"
                EnchTags00 = 1
            End If
            If CheckBox_Ench20.Checked And NumericUpDown_Ench20.Value <> 0 Then '非0等级才写入
                If EnchTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:20,lvl:"
                Output_NBTtags += CStr(NumericUpDown_Ench20.Value)
                Output_NBTtags += "}"
                EnchTags00 = 1
            End If
            If CheckBox_Ench21.Checked And NumericUpDown_Ench21.Value <> 0 Then '非0等级才写入
                If EnchTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:21,lvl:"
                Output_NBTtags += CStr(NumericUpDown_Ench21.Value)
                Output_NBTtags += "}"
                EnchTags00 = 1
            End If
            'id=32
            If CheckBox_Ench32.Checked And NumericUpDown_Ench32.Value <> 0 Then '非0等级才写入
                ' A new enchantment row is added by copying one of these blocks with its own check
                ' box, numeric box and id text, keeping both the EnchTags00 check and the
                ' assignment, or the commas next to it go wrong.
                If EnchTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:32,lvl:"
                Output_NBTtags += CStr(NumericUpDown_Ench32.Value)
                Output_NBTtags += "}"
                EnchTags00 = 1
            End If
            If CheckBox_Ench33.Checked And NumericUpDown_Ench33.Value <> 0 Then '非0等级才写入
                If EnchTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:33,lvl:"
                Output_NBTtags += CStr(NumericUpDown_Ench33.Value)
                Output_NBTtags += "}"
                EnchTags00 = 1
            End If
            If CheckBox_Ench34.Checked And NumericUpDown_Ench34.Value <> 0 Then '非0等级才写入
                If EnchTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:34,lvl:"
                Output_NBTtags += CStr(NumericUpDown_Ench34.Value)
                Output_NBTtags += "}"
                EnchTags00 = 1
            End If
            If CheckBox_Ench35.Checked And NumericUpDown_Ench35.Value <> 0 Then '非0等级才写入
                If EnchTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:35,lvl:"
                Output_NBTtags += CStr(NumericUpDown_Ench35.Value)
                Output_NBTtags += "}"
                EnchTags00 = 1
            End If
            '48-51
            If CheckBox_Ench48.Checked And NumericUpDown_Ench48.Value <> 0 Then '非0等级才写入
                If EnchTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:48,lvl:"
                Output_NBTtags += CStr(NumericUpDown_Ench48.Value)
                Output_NBTtags += "}"
                EnchTags00 = 1
            End If
            If CheckBox_Ench49.Checked And NumericUpDown_Ench49.Value <> 0 Then '非0等级才写入
                If EnchTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:49,lvl:"
                Output_NBTtags += CStr(NumericUpDown_Ench49.Value)
                Output_NBTtags += "}"
                EnchTags00 = 1
            End If
            If CheckBox_Ench50.Checked And NumericUpDown_Ench50.Value <> 0 Then '非0等级才写入
                If EnchTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:50,lvl:"
                Output_NBTtags += CStr(NumericUpDown_Ench50.Value)
                Output_NBTtags += "}"
                EnchTags00 = 1
            End If
            If CheckBox_Ench51.Checked And NumericUpDown_Ench51.Value <> 0 Then '非0等级才写入
                If EnchTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:51,lvl:"
                Output_NBTtags += CStr(NumericUpDown_Ench51.Value)
                Output_NBTtags += "}"
                EnchTags00 = 1
            End If
            '61
            If CheckBox_Ench61.Checked And NumericUpDown_Ench61.Value <> 0 Then '非0等级才写入
                If EnchTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:61,lvl:"
                Output_NBTtags += CStr(NumericUpDown_Ench61.Value)
                Output_NBTtags += "}"
                EnchTags00 = 1
            End If
            '62-70
            If CheckBox_Ench62.Checked And NumericUpDown_Ench62.Value <> 0 Then '非0等级才写入
                If EnchTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:62,lvl:"
                Output_NBTtags += CStr(NumericUpDown_Ench62.Value)
                Output_NBTtags += "}"
                EnchTags00 = 1
            End If
            ' The last ench row; after it the list is closed whether or not any entry was written.
            If CheckBox_Ench70.Checked And NumericUpDown_Ench70.Value <> 0 Then '非0等级才写入
                If EnchTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:70,lvl:"
                Output_NBTtags += CStr(NumericUpDown_Ench70.Value)
                Output_NBTtags += "}"
                EnchTags00 = 1
            End If

            ' Closes the ench list; the rows between write only entries and commas, never
            ' brackets.
            Output_NBTtags += "]"

        End If

        '附魔之书
        If CheckBox_EB.Checked Then
            ' StoredEnchantments follows the same rules as ench but reads the EB controls and uses
            ' EBTags00. If both Enchant and EB are checked, both lists appear, ench first.
            If NBTtags <> 0 Then
                Output_NBTtags += ","
            End If
            ' Set before the list content, so even an empty StoredEnchantments:[] counts as a
            ' written entry when later sections decide on their comma.
            NBTtags = 1

            Output_NBTtags += "StoredEnchantments:["
            ' The first row needs no comma check because EBTags00 was reset to 0 at the top of the
            ' method.
            If CheckBox_EB0.Checked And NumericUpDown_EB0.Value <> 0 Then '非0等级才写入
                Output_NBTtags += "{id:0,lvl:"
                Output_NBTtags += CStr(NumericUpDown_EB0.Value)
                Output_NBTtags += "}"
                EBTags00 = 1
            End If
            If CheckBox_EB1.Checked And NumericUpDown_EB1.Value <> 0 Then '非0等级才写入
                If EBTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:1,lvl:"
                Output_NBTtags += CStr(NumericUpDown_EB1.Value)
                Output_NBTtags += "}"
                EBTags00 = 1
            End If
            If CheckBox_EB2.Checked And NumericUpDown_EB2.Value <> 0 Then '非0等级才写入
                If EBTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:2,lvl:"
                Output_NBTtags += CStr(NumericUpDown_EB2.Value)
                Output_NBTtags += "}"
                EBTags00 = 1
            End If
            If CheckBox_EB3.Checked And NumericUpDown_EB3.Value <> 0 Then '非0等级才写入
                If EBTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:3,lvl:"
                Output_NBTtags += CStr(NumericUpDown_EB3.Value)
                Output_NBTtags += "}"
                EBTags00 = 1
            End If
            If CheckBox_EB4.Checked And NumericUpDown_EB4.Value <> 0 Then '非0等级才写入
                If EBTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:4,lvl:"
                Output_NBTtags += CStr(NumericUpDown_EB4.Value)
                Output_NBTtags += "}"
                EBTags00 = 1
            End If
            If CheckBox_EB5.Checked And NumericUpDown_EB5.Value <> 0 Then '非0等级才写入
                If EBTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:5,lvl:"
                Output_NBTtags += CStr(NumericUpDown_EB5.Value)
                Output_NBTtags += "}"
                EBTags00 = 1
            End If
            If CheckBox_EB6.Checked And NumericUpDown_EB6.Value <> 0 Then '非0等级才写入
                If EBTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:6,lvl:"
                Output_NBTtags += CStr(NumericUpDown_EB6.Value)
                Output_NBTtags += "}"
                EBTags00 = 1
            End If
            If CheckBox_EB7.Checked And NumericUpDown_EB7.Value <> 0 Then '非0等级才写入
                If EBTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:7,lvl:"
                Output_NBTtags += CStr(NumericUpDown_EB7.Value)
                Output_NBTtags += "}"
                EBTags00 = 1
            End If
            If CheckBox_EB8.Checked And NumericUpDown_EB8.Value <> 0 Then '非0等级才写入
                If EBTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:8,lvl:"
                Output_NBTtags += CStr(NumericUpDown_EB8.Value)
                Output_NBTtags += "}"
                EBTags00 = 1
            End If
            If CheckBox_EB9.Checked And NumericUpDown_EB9.Value <> 0 Then '非0等级才写入
                If EBTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:9,lvl:"
                Output_NBTtags += CStr(NumericUpDown_EB9.Value)
                Output_NBTtags += "}"
                EBTags00 = 1
            End If
            ' As in the ench list, ids skip from 9 to 16; the EB rows use the same ids as the ench
            ' rows.
            If CheckBox_EB16.Checked And NumericUpDown_EB16.Value <> 0 Then '非0等级才写入
                If EBTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:16,lvl:"
                Output_NBTtags += CStr(NumericUpDown_EB16.Value)
                Output_NBTtags += "}"
                EBTags00 = 1
            End If
            If CheckBox_EB17.Checked And NumericUpDown_EB17.Value <> 0 Then '非0等级才写入
                If EBTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:17,lvl:"
                Output_NBTtags += CStr(NumericUpDown_EB17.Value)
                Output_NBTtags += "}"
                EBTags00 = 1
            End If
            If CheckBox_EB18.Checked And NumericUpDown_EB18.Value <> 0 Then '非0等级才写入
                If EBTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:18,lvl:"
                Output_NBTtags += CStr(NumericUpDown_EB18.Value)
                Output_NBTtags += "}"
                EBTags00 = 1
            End If
            If CheckBox_EB19.Checked And NumericUpDown_EB19.Value <> 0 Then '非0等级才写入
                If EBTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:19,lvl:"
                Output_NBTtags += CStr(NumericUpDown_EB19.Value)
                Output_NBTtags += "}"
                EBTags00 = 1
            End If
            If CheckBox_EB20.Checked And NumericUpDown_EB20.Value <> 0 Then '非0等级才写入
                If EBTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:20,lvl:"
                Output_NBTtags += CStr(NumericUpDown_EB20.Value)
                Output_NBTtags += "}"
                EBTags00 = 1
            End If
            If CheckBox_EB21.Checked And NumericUpDown_EB21.Value <> 0 Then '非0等级才写入
                If EBTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:21,lvl:"
                Output_NBTtags += CStr(NumericUpDown_EB21.Value)
                Output_NBTtags += "}"
                EBTags00 = 1
            End If
            'id=32
            If CheckBox_EB32.Checked And NumericUpDown_EB32.Value <> 0 Then '非0等级才写入
                If EBTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:32,lvl:"
                Output_NBTtags += CStr(NumericUpDown_EB32.Value)
                Output_NBTtags += "}"
                EBTags00 = 1
            End If
            If CheckBox_EB33.Checked And NumericUpDown_EB33.Value <> 0 Then '非0等级才写入
                If EBTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:33,lvl:"
                Output_NBTtags += CStr(NumericUpDown_EB33.Value)
                Output_NBTtags += "}"
                EBTags00 = 1
            End If
            If CheckBox_EB34.Checked And NumericUpDown_EB34.Value <> 0 Then '非0等级才写入
                If EBTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:34,lvl:"
                Output_NBTtags += CStr(NumericUpDown_EB34.Value)
                Output_NBTtags += "}"
                EBTags00 = 1
            End If
            If CheckBox_EB35.Checked And NumericUpDown_EB35.Value <> 0 Then '非0等级才写入
                If EBTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:35,lvl:"
                Output_NBTtags += CStr(NumericUpDown_EB35.Value)
                Output_NBTtags += "}"
                EBTags00 = 1
            End If
            '48-51
            If CheckBox_EB48.Checked And NumericUpDown_EB48.Value <> 0 Then '非0等级才写入
                If EBTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:48,lvl:"
                Output_NBTtags += CStr(NumericUpDown_EB48.Value)
                Output_NBTtags += "}"
                EBTags00 = 1
            End If
            If CheckBox_EB49.Checked And NumericUpDown_EB49.Value <> 0 Then '非0等级才写入
                If EBTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:49,lvl:"
                Output_NBTtags += CStr(NumericUpDown_EB49.Value)
                Output_NBTtags += "}"
                EBTags00 = 1
            End If
            If CheckBox_EB50.Checked And NumericUpDown_EB50.Value <> 0 Then '非0等级才写入
                If EBTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:50,lvl:"
                Output_NBTtags += CStr(NumericUpDown_EB50.Value)
                Output_NBTtags += "}"
                EBTags00 = 1
            End If
            If CheckBox_EB51.Checked And NumericUpDown_EB51.Value <> 0 Then '非0等级才写入
                If EBTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:51,lvl:"
                Output_NBTtags += CStr(NumericUpDown_EB51.Value)
                Output_NBTtags += "}"
                EBTags00 = 1
            End If
            '61
            If CheckBox_EB61.Checked And NumericUpDown_EB61.Value <> 0 Then '非0等级才写入
                If EBTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:61,lvl:"
                Output_NBTtags += CStr(NumericUpDown_EB61.Value)
                Output_NBTtags += "}"
                EBTags00 = 1
            End If
            '62-70
            If CheckBox_EB62.Checked And NumericUpDown_EB62.Value <> 0 Then '非0等级才写入
                If EBTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:62,lvl:"
                Output_NBTtags += CStr(NumericUpDown_EB62.Value)
                Output_NBTtags += "}"
                EBTags00 = 1
            End If
            If CheckBox_EB70.Checked And NumericUpDown_EB70.Value <> 0 Then '非0等级才写入
                If EBTags00 <> 0 Then
                    Output_NBTtags += ","  '第二个附魔之前要加上逗号
                End If
                Output_NBTtags += "{id:70,lvl:"
                Output_NBTtags += CStr(NumericUpDown_EB70.Value)
                Output_NBTtags += "}"
                EBTags00 = 1
            End If

            ' Closes StoredEnchantments; when the EB box is unchecked the whole list, brackets
            ' included, is left out.
            Output_NBTtags += "]"

        End If

        '其他
        hideflags00 = 0
        ' Each check box adds a different power of two, so the sum equals the bitwise OR of the
        ' checked values and stays between 0 and 63; boxes 1, 4 and 32 give 37. hideflags00 is
        ' cleared just above so totals from earlier calls do not add up.
        If CheckBox_HideFlags_1.Checked Then
            hideflags00 += 1
        End If
        If CheckBox_HideFlags_2.Checked Then
            hideflags00 += 2
        End If
        If CheckBox_HideFlags_4.Checked Then
            hideflags00 += 4
        End If
        If CheckBox_HideFlags_8.Checked Then
            hideflags00 += 8
        End If
        If CheckBox_HideFlags_16.Checked Then
            hideflags00 += 16
        End If
        If CheckBox_HideFlags_32.Checked Then
            hideflags00 += 32
        End If
        ' A total of 0 means no box is checked, and then HideFlags is left out entirely rather
        ' than written as 0.
        If hideflags00 > 0 Then
            If NBTtags <> 0 Then
                Output_NBTtags += ","
            End If
            ' The & operator turns the integer sum into text, giving e.g. HideFlags:37.
            Output_NBTtags += "HideFlags:" & hideflags00
            NBTtags = 1
        End If

        ' Written with the fixed value 1 when checked; nothing is written when unchecked.
        If CheckBox_Unbreakable.Checked = True Then
            If NBTtags <> 0 Then
                Output_NBTtags += ","
            End If
            Output_NBTtags += "Unbreakable:1"
            NBTtags = 1
        End If

        '可破坏的方块
        If ListBox_CanDestroy.Items.Count > 0 Then
            ' This section runs only when the list box has at least one item, so an empty
            ' CanDestroy list is never written.
            If NBTtags <> 0 Then
                Output_NBTtags += ","
            End If

            Output_NBTtags += "CanDestroy:["
            ' Items are joined with a comma before every item except index 0, and each is wrapped
            ' in double quotes with no escaping; items a and b yield CanDestroy:["a","b"].
            For CanDestroyTemp00 As Integer = 0 To ListBox_CanDestroy.Items.Count - 1
                If CanDestroyTemp00 >= 1 Then
                    Output_NBTtags += ","
                End If
                Output_NBTtags += """"
                ' &= turns the list item, which Items returns as Object, into its string form
                ' before appending.
                Output_NBTtags &= ListBox_CanDestroy.Items.Item(CanDestroyTemp00)
                Output_NBTtags += """"
            Next
            Output_NBTtags += "]"
            NBTtags = 1
        End If

        ' Same layout as CanDestroy but read from ListBox_CanPlaceOn; the loop reuses the name
        ' CanDestroyTemp00, but each For declares its own variable scoped to that loop, so the two
        ' do not interact.
        If ListBox_CanPlaceOn.Items.Count > 0 Then
            If NBTtags <> 0 Then
                Output_NBTtags += ","
            End If
            Output_NBTtags += "CanPlaceOn:["

            For CanDestroyTemp00 As Integer = 0 To ListBox_CanPlaceOn.Items.Count - 1
                If CanDestroyTemp00 >= 1 Then
                    Output_NBTtags += ","
                End If
                Output_NBTtags += """"
                Output_NBTtags &= ListBox_CanPlaceOn.Items.Item(CanDestroyTemp00)
                Output_NBTtags += """"
            Next
            Output_NBTtags += "]"
            NBTtags = 1
        End If

        ' Written whenever the box is checked, with the numeric box's current value, including 0.
        If CheckBox_RepairCost.Checked = True Then
            If NBTtags <> 0 Then
                Output_NBTtags += ","
            End If
            Output_NBTtags += "RepairCost:"
            Output_NBTtags += CStr(UpDown_RepairCost.Value)
            NBTtags = 1
        End If

        '属性
        If ListBox_Attributes_tags.Items.Count > 0 Then
            ' Attribute entries are inserted unquoted through ToString, so each list item's text
            ' becomes one list element as it stands; for the list to stay well formed, each item
            ' has to be a complete element on its own.
            If NBTtags <> 0 Then
                Output_NBTtags += ","
            End If
            Output_NBTtags += "AttributeModifiers:["

            For AttributesTemp00 As Integer = 0 To ListBox_Attributes_tags.Items.Count - 1
                ' Same comma rule as the other lists, here written as greater than 0 instead of at
                ' least 1.
                If AttributesTemp00 > 0 Then
                    Output_NBTtags += ","
                End If
                Output_NBTtags += ListBox_Attributes_tags.Items.Item(AttributesTemp00).ToString
            Next
            Output_NBTtags += "]"
            NBTtags = 1
        End If

        ' Closes the outer compound opened near the top; any ,tag: prefix stays in front, giving
        ' ,tag:{...}.
        Output_NBTtags += "}"

    End Sub

End Class
