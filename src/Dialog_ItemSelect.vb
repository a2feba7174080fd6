Partial Public Class Dialog_ItemSelect
    Inherits Form

    ''' <summary>
    ''' Both are strings, so a number assigned to them is kept as its text: 1 becomes "1".
    ''' </summary>
    Dim ItemID_Num, Item_subID As String
    ''' <summary>
    ''' The blocks handler sets this to the index of the row that set the IDs, or to -1 when the
    ''' latest selection matched no row it checks.
    ''' </summary>
    Dim select_a As Integer
    ''' <summary>
    ''' Declared WithEvents so that the Handles clause on ListView_01Blocks_SelectedIndexChanged can
    ''' attach to this list's SelectedIndexChanged event.
    ''' </summary>
    Friend WithEvents ListView_01Blocks As ListView
    ''' <summary>
    ''' 按下確定後交給呼叫端的主ID與副ID；取消或關閉視窗時維持空字串。
    ''' </summary>
    Public ItemSelect_Result_MainID, ItemSelect_Result_SubID As String
    ''' <summary>
    ''' The selection handlers set Item_Name from the row text, and VarToText sets Item_EnglishID.
    ''' Item_EnglishID is empty when the numeric ID has no Case in VarToText, and the OK button can
    ''' return that empty text.
    ''' </summary>
    Dim Item_Name, Item_EnglishID As String
    ''' <summary>
    ''' Zero means the chosen item takes no damage. This value controls the durability group, both
    ''' ValueChanged handlers, and how OK_Button_Click builds the sub ID.
    ''' </summary>
    Dim Max_Durability As Integer

    ''' <summary>
    ''' 顯示選擇的道具：依數字ID查出英文ID與會損耗道具的最大耐久度，並設定耐久度欄。
    ''' </summary>
    Private Sub VarToText()
        ' Both values are reset before the lookup. An ID with no matching Case therefore gives an
        ' empty English ID and no durability, rather than keeping the previous item's values.
        Item_EnglishID = ""
        Max_Durability = 0
        ' ItemID_Num holds text such as "267" and is compared as a number with each Case. For
        ' example, "267" matches Case 267 and gives "iron_sword" with a maximum of 250. "322"
        ' gives "golden_apple" and leaves the maximum at 0.
        Select Case ItemID_Num
            ' IDs 1 to 5 are reached from the blocks list, where several rows share one ID and
            ' differ only by sub ID.
            Case 1
                Item_EnglishID = "stone"
            Case 2
                Item_EnglishID = "grass"
            Case 3
                Item_EnglishID = "dirt"
            Case 4
                Item_EnglishID = "cobblestone"
            Case 5
                Item_EnglishID = "planks"
            ' The rail IDs 27, 28, 66 and 157 come from image keys in the other lists; for
            ' example, "0027-動力鐵軌.png" gives 27.
            Case 27
                Item_EnglishID = "golden_rail"
            Case 28
                Item_EnglishID = "detector_rail"
            Case 66
                Item_EnglishID = "rail"
            Case 157
                Item_EnglishID = "activator_rail"
            ' From here on, only the Cases that also set Max_Durability describe damageable items.
            ' Every other Case keeps the 0 set above.
            Case 256
                Item_EnglishID = "iron_shovel"
                Max_Durability = 250
            Case 257
                Item_EnglishID = "iron_pickaxe"
                Max_Durability = 250
            Case 258
                Item_EnglishID = "iron_axe"
                Max_Durability = 250
            Case 259
                Item_EnglishID = "flint_and_steel"
                Max_Durability = 64
            Case 260
                Item_EnglishID = "apple"
            Case 261
                Item_EnglishID = "bow"
                Max_Durability = 384
            Case 262
                Item_EnglishID = "arrow"
            Case 263
                Item_EnglishID = "coal"
            Case 264
                Item_EnglishID = "diamond"
            Case 265
                Item_EnglishID = "iron_ingot"
            Case 266
                Item_EnglishID = "gold_ingot"
            Case 267
                Item_EnglishID = "iron_sword"
                Max_Durability = 250
            Case 268
                Item_EnglishID = "wooden_sword"
                Max_Durability = 59
            Case 269
                Item_EnglishID = "wooden_shovel"
                Max_Durability = 59
            Case 270
                Item_EnglishID = "wooden_pickaxe"
                Max_Durability = 59
            Case 271
                Item_EnglishID = "wooden_axe"
                Max_Durability = 59
            Case 272
                Item_EnglishID = "stone_sword"
                Max_Durability = 131
            Case 273
                Item_EnglishID = "stone_shovel"
                Max_Durability = 131
            Case 274
                Item_EnglishID = "stone_pickaxe"
                Max_Durability = 131
            Case 275
                Item_EnglishID = "stone_axe"
                Max_Durability = 131
            Case 276
                Item_EnglishID = "diamond_sword"
                Max_Durability = 1561
            Case 277
                Item_EnglishID = "diamond_shovel"
                Max_Durability = 1561
            Case 278
                Item_EnglishID = "diamond_pickaxe"
                Max_Durability = 1561
            Case 279
                Item_EnglishID = "diamond_axe"
                Max_Durability = 1561
            Case 280
                Item_EnglishID = "stick"
            Case 281
                Item_EnglishID = "bowl"
            Case 282
                Item_EnglishID = "mushroom_stew"
            Case 283
                Item_EnglishID = "golden_sword"
                Max_Durability = 32
            Case 284
                Item_EnglishID = "golden_shovel"
                Max_Durability = 32
            Case 285
                Item_EnglishID = "golden_pickaxe"
                Max_Durability = 32
            Case 286
                Item_EnglishID = "golden_axe"
                Max_Durability = 32
            Case 287
                Item_EnglishID = "string"
            Case 288
                Item_EnglishID = "feather"
            Case 289
                Item_EnglishID = "gunpowder"
            Case 290
                Item_EnglishID = "wooden_hoe"
                Max_Durability = 59
            Case 291
                Item_EnglishID = "stone_hoe"
                Max_Durability = 131
            Case 292
                Item_EnglishID = "iron_hoe"
                Max_Durability = 250
            Case 293
                Item_EnglishID = "diamond_hoe"
                Max_Durability = 1561
            Case 294
                Item_EnglishID = "golden_hoe"
                Max_Durability = 32
            Case 295
                Item_EnglishID = "wheat_seeds"
            Case 296
                Item_EnglishID = "wheat"
            Case 297
                Item_EnglishID = "bread"
            Case 298
                Item_EnglishID = "leather_helmet"
                Max_Durability = 55
            Case 299
                Item_EnglishID = "leather_chestplate"
                Max_Durability = 80
            Case 300
                Item_EnglishID = "leather_leggings"
                Max_Durability = 75
            Case 301
                Item_EnglishID = "leather_boots"
                Max_Durability = 65
            Case 302
                Item_EnglishID = "chainmail_helmet"
                Max_Durability = 165
            Case 303
                Item_EnglishID = "chainmail_chestplate"
                Max_Durability = 240
            Case 304
                Item_EnglishID = "chainmail_leggings"
                Max_Durability = 225
            Case 305
                Item_EnglishID = "chainmail_boots"
                Max_Durability = 195
            Case 306
                Item_EnglishID = "iron_helmet"
                Max_Durability = 165
            Case 307
                Item_EnglishID = "iron_chestplate"
                Max_Durability = 240
            Case 308
                Item_EnglishID = "iron_leggings"
                Max_Durability = 225
            Case 309
                Item_EnglishID = "iron_boots"
                Max_Durability = 195
            Case 310
                Item_EnglishID = "diamond_helmet"
                Max_Durability = 363
            Case 311
                Item_EnglishID = "diamond_chestplate"
                Max_Durability = 528
            Case 312
                Item_EnglishID = "diamond_leggings"
                Max_Durability = 495
            Case 313
                Item_EnglishID = "diamond_boots"
                Max_Durability = 429
            Case 314
                Item_EnglishID = "golden_helmet"
                Max_Durability = 77
            Case 315
                Item_EnglishID = "golden_chestplate"
                Max_Durability = 112
            Case 316
                Item_EnglishID = "golden_leggings"
                Max_Durability = 105
            Case 317
                Item_EnglishID = "golden_boots"
                Max_Durability = 91
            Case 318
                Item_EnglishID = "flint"
            Case 319
                Item_EnglishID = "porkchop"
            Case 320
                Item_EnglishID = "cooked_porkchop"
            Case 322
                Item_EnglishID = "golden_apple"
            Case 328
                Item_EnglishID = "minecart"
            Case 329
                Item_EnglishID = "saddle"
            Case 333
                Item_EnglishID = "boat"
            Case 334
                Item_EnglishID = "leather"
            Case 336
                Item_EnglishID = "brick"
            Case 337
                Item_EnglishID = "clay_ball"
            Case 338
                Item_EnglishID = "reeds"
            Case 342
                Item_EnglishID = "chest_minecart"
            Case 343
                Item_EnglishID = "furnace_minecart"
            Case 344
                Item_EnglishID = "egg"
            Case 345
                Item_EnglishID = "compass"
            Case 346
                Item_EnglishID = "fishing_rod"
                Max_Durability = 64
            Case 347
                Item_EnglishID = "clock"
            Case 348
                Item_EnglishID = "glowstone_dust"
            Case 349
                Item_EnglishID = "fish"
            Case 350
                Item_EnglishID = "cooked_fish"
            Case 351
                Item_EnglishID = "dye"
            Case 353
                Item_EnglishID = "sugar"
            Case 354
                Item_EnglishID = "cake"
            Case 357
                Item_EnglishID = "cookie"
            Case 359
                Item_EnglishID = "shears"
                Max_Durability = 238
            Case 360
                Item_EnglishID = "melon"
            Case 361
                Item_EnglishID = "pumpkin_seeds"
            Case 362
                Item_EnglishID = "melon_seeds"
            Case 363
                Item_EnglishID = "beef"
            Case 364
                Item_EnglishID = "cooked_beef"
            Case 365
                Item_EnglishID = "chicken"
            Case 366
                Item_EnglishID = "cooked_chicken"
            Case 367
                Item_EnglishID = "rotten_flesh"
            Case 369
                Item_EnglishID = "blaze_rod"
            Case 371
                Item_EnglishID = "gold_nugget"
            Case 372
                Item_EnglishID = "nether_wart"
            Case 375
                Item_EnglishID = "spider_eye"
            Case 388
                Item_EnglishID = "emerald"
            Case 391
                Item_EnglishID = "carrot"
            Case 392
                Item_EnglishID = "potato"
            Case 393
                Item_EnglishID = "baked_potato"
            Case 394
                Item_EnglishID = "poisonous_potato"
            Case 398
                Item_EnglishID = "carrot_on_a_stick"
                Max_Durability = 25
            Case 399
                Item_EnglishID = "nether_star"
            Case 400
                Item_EnglishID = "pumpkin_pie"
            Case 403
                Item_EnglishID = "enchanted_book"
            Case 405
                Item_EnglishID = "netherbrick"
            Case 406
                Item_EnglishID = "quartz"
            Case 407
                Item_EnglishID = "tnt_minecart"
            Case 408
                Item_EnglishID = "hopper_minecart"
            Case 409
                Item_EnglishID = "prismarine_shard"
            Case 410
                Item_EnglishID = "prismarine_crystals"
            Case 411
                Item_EnglishID = "rabbit"
            Case 412
                Item_EnglishID = "cooked_rabbit"
            Case 413
                Item_EnglishID = "rabbit_stew"
            Case 415
                Item_EnglishID = "rabbit_hide"
            Case 420
                Item_EnglishID = "lead"
            Case 421
                Item_EnglishID = "name_tag"
            Case 423
                Item_EnglishID = "mutton"
            Case 424
                Item_EnglishID = "cooked_mutton"
            Case 432
                Item_EnglishID = "chorus_fruit"
            Case 433
                Item_EnglishID = "chorus_fruit_popped"
            Case 434
                Item_EnglishID = "beetroot"
            Case 435
                Item_EnglishID = "beetroot_seeds"
            Case 436
                Item_EnglishID = "beetroot_soup"
            Case 439
                Item_EnglishID = "spectral_arrow"
            Case 440
                Item_EnglishID = "tipped_arrow"
            Case 442
                Item_EnglishID = "shield"
                Max_Durability = 336
            Case 443
                Item_EnglishID = "elytra"
                Max_Durability = 432
            Case 444
                Item_EnglishID = "spruce_boat"
            Case 445
                Item_EnglishID = "birch_boat"
            Case 446
                Item_EnglishID = "jungle_boat"
            Case 447
                Item_EnglishID = "acacia_boat"
            Case 448
                Item_EnglishID = "dark_oak_boat"
            Case 449
                Item_EnglishID = "totem_of_undying"
        End Select
        ' 只有會損耗的道具 (工具、武器、盔甲等) 用得到耐久度，選擇時從全新的耐久度開始。
        Group_Durability.Enabled = Max_Durability > 0
        ' Both Maximum properties are raised before either Value is set, because a Value above
        ' Maximum throws. Setting the track bar's Value also fires its ValueChanged handler, which
        ' copies the value into the numeric box, so that box's Maximum must already allow it. When
        ' the group is disabled, nothing here runs, and the controls keep the last damageable
        ' item's settings.
        If Max_Durability > 0 Then
            TrackBar_Durability.Maximum = Max_Durability
            NumericUpDown_Durability.Maximum = Max_Durability
            TrackBar_Durability.Value = Max_Durability
            NumericUpDown_Durability.Value = Max_Durability
            ' Shows the cap next to the numeric box, for example "／1561" for a diamond sword.
            Label_MaxDurability.Text = "／" & Max_Durability
        End If
        ' Item_Name must already be set by the caller, because this method reads it but never
        ' assigns it.
        Label_ItemName.Text = "道具名：" & Item_Name
        ' For row 9 of the blocks list, this reads "道具ID：3 , dirt ，副ID：1". An ID with no matching
        ' Case shows an empty English part between the commas.
        Label_ItemID.Text = "道具ID：" & ItemID_Num & " , " & Item_EnglishID & " ，副ID：" & Item_subID
    End Sub

    ''' <summary>
    ''' 其他五個清單的數字ID與副ID取自圖片名稱，例如 "0322-1-附魔金蘋果.png" 是 322，副ID 1；
    ''' "0027-動力鐵軌.png" 是 27，副ID 0。
    ''' </summary>
    Private Sub ListView_Items_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView_04Vehicle.SelectedIndexChanged, ListView_06Food.SelectedIndexChanged, ListView_07Tool.SelectedIndexChanged, ListView_08Fighting.SelectedIndexChanged, ListView_10Material.SelectedIndexChanged
        ' One handler serves five lists, so the list that raised the event is taken from sender
        ' instead of being named directly.
        Dim list As ListView = sender
        ' 換選項時會先觸發一次沒有選取的事件。
        If list.SelectedItems.Count > 0 Then
            ' Each ImageKey must start with a numeric part, because CInt throws on anything else.
            ' Leading zeros are dropped, so "0322" becomes 322 and is stored as "322".
            Dim key() As String = Split(list.SelectedItems(0).ImageKey, "-")
            ItemID_Num = CInt(key(0))
            ' A three-piece key has the sub ID in the middle. A two-piece key such as
            ' "0027-動力鐵軌.png" falls through to the Else branch.
            If key.Length = 3 Then
                Item_subID = key(1)
            Else
                Item_subID = 0
            End If
            ' The name is taken before VarToText runs, because that method builds its label from
            ' Item_Name.
            Item_Name = list.SelectedItems(0).Text
            VarToText()
        End If
    End Sub

    ''' <summary>
    ''' 耐久度的拉桿與數字欄互相跟隨；只在選了會損耗的道具、兩者的上限都設好之後。
    ''' </summary>
    Private Sub TrackBar_Durability_ValueChanged(sender As Object, e As EventArgs) Handles TrackBar_Durability.ValueChanged
        ' NumericUpDown.Value is a Decimal and TrackBar.Value is an Integer, so each assignment
        ' converts implicitly. The two handlers stop calling each other because assigning a
        ' control the value it already holds raises no ValueChanged event.
        If Max_Durability > 0 Then NumericUpDown_Durability.Value = TrackBar_Durability.Value
    End Sub

    ''' <summary>
    ''' This mirrors the track bar handler. The same Max_Durability guard prevents syncing while no
    ''' damageable item has set the two maximums through VarToText.
    ''' </summary>
    Private Sub NumericUpDown_Durability_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_Durability.ValueChanged
        If Max_Durability > 0 Then TrackBar_Durability.Value = NumericUpDown_Durability.Value
    End Sub

    Private Sub Dialog_ItemSelect_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' 每次開啟都從空的結果開始，取消或關閉視窗時呼叫端會保留原本的文字。
        ItemSelect_Result_MainID = ""
        ItemSelect_Result_SubID = ""
    End Sub

    ''' <summary>
    ''' Both results are built from the fields last written by a selection handler and VarToText.
    ''' Pressing OK before any selection returns whatever those fields still hold.
    ''' </summary>
    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        ' When the English option is chosen, an ID that VarToText could not map returns an empty
        ' main ID.
        If RadioButton_EnglishID.Checked Then
            ItemSelect_Result_MainID = Item_EnglishID
        Else
            ' Otherwise the numeric text is returned, for example "267" for an iron sword.
            ItemSelect_Result_MainID = ItemID_Num
        End If
        ' 會損耗的道具，副ID就是損耗度：最大耐久度減去選擇的耐久度。
        If Max_Durability > 0 Then
            ' For example, an iron sword with a maximum of 250 left at 200 gives a sub ID of 50,
            ' and leaving the durability full gives 0. The Decimal difference is stored as its
            ' text.
            ItemSelect_Result_SubID = Max_Durability - NumericUpDown_Durability.Value
        Else
            ' Items that take no damage return the sub ID from the image key or the blocks table,
            ' for example "1" for the "0322-1-附魔金蘋果.png" key.
            ItemSelect_Result_SubID = Item_subID
        End If
        ' Setting DialogResult lets a caller that used ShowDialog check for OK before reading the
        ' two result fields.
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Maps the selected row to a numeric item ID and sub-type ID, then refreshes the command text.
    ''' </summary>
    Private Sub ListView_01Blocks_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView_01Blocks.SelectedIndexChanged
        ' Cleared first, so select_a never keeps a row index from an earlier selection.
        select_a = -1
        '-----------------------------------------------------------
        For j = 0 To 12
            ' IndexOf(j) is 0 only when row j is the first entry of SelectedIndices, so with
            ' several rows selected only that first one sets the IDs. With no selection IndexOf
            ' gives -1 for every j, nothing is written and select_a stays -1.
            If ListView_01Blocks.SelectedIndices.IndexOf(j) = 0 Then
                ' Only the first selected row gets here. The Case below with the same number then
                ' sets the IDs for that row.
                select_a = j
                '-----------------------------------------------------------
                Select Case select_a
                    ' 方块
                    Case 0
                        ItemID_Num = 1 '1.7.10之前的物品ID,会有物品与方块ID重复的类型,所以1.9后是方块才有ID:1,物品:item.
                        Item_subID = 0
                    ' Rows 0 to 6 all use ID 1 and differ only by sub IDs 0 to 6. VarToText shows
                    ' "stone" for each of them, and the sub ID carries the variant.
                    Case 1
                        ItemID_Num = 1
                        Item_subID = 1
                    Case 2
                        ItemID_Num = 1
                        Item_subID = 2
                    Case 3
                        ItemID_Num = 1
                        Item_subID = 3
                    Case 4
                        ItemID_Num = 1
                        Item_subID = 4
                    Case 5
                        ItemID_Num = 1
                        Item_subID = 5
                    Case 6
                        ItemID_Num = 1
                        Item_subID = 6
                    Case 7
                        ' Row 7 is ID 2. Rows 8 to 10 share ID 3 with sub IDs 0 to 2, and rows 11
                        ' and 12 are IDs 4 and 5 with sub ID 0.
                        ItemID_Num = 2
                        Item_subID = 0
                    Case 8
                        ItemID_Num = 3
                        Item_subID = 0
                    Case 9
                        ItemID_Num = 3
                        Item_subID = 1
                    Case 10
                        ItemID_Num = 3
                        Item_subID = 2
                    Case 11
                        ItemID_Num = 4
                        Item_subID = 0
                    Case 12
                        ItemID_Num = 5
                        Item_subID = 0
                    Case 13
                        ItemID_Num = 0

                    Case 14
                        ItemID_Num = 0

                    Case 15
                        ItemID_Num = 0

                    Case 16
                        ItemID_Num = 0

                    Case 17
                        ItemID_Num = 0

                    Case 18
                        ItemID_Num = 0

                    Case 19
                        ItemID_Num = 0

                    Case 20
                        ItemID_Num = 0

                    Case 21
                        ItemID_Num = 0

                    Case 22
                        ItemID_Num = 0

                    Case 23
                        ItemID_Num = 0

                    Case 24
                        ItemID_Num = 0

                    Case 25
                        ItemID_Num = 0

                    Case 26
                        ItemID_Num = 0

                    Case 27
                        ItemID_Num = 0

                    Case 28
                        ItemID_Num = 0

                    Case 29
                        ItemID_Num = 0

                    Case 30
                        ItemID_Num = 0

                    Case 31
                        ItemID_Num = 0

                    Case 32
                        ItemID_Num = 0

                    Case 33
                        ItemID_Num = 0

                End Select
                ' The name comes from row j, the same row whose IDs were just set, so the label
                ' text and the IDs returned by OK stay in step.
                Item_Name = ListView_01Blocks.Items(j).Text
                ' Runs only for the matched row, so clearing the selection leaves the previous
                ' command text in place.
                VarToText()
            End If
        Next
    End Sub
End Class
