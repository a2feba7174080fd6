Partial Public Class Dialog_ItemSelect
    Inherits Form

    ''' <summary>
    ''' Both are strings, so a number assigned to them is kept as its text: 1 becomes "1".
    ''' </summary>
    Dim ItemID_Num, Item_subID As String
    Dim select_a As Integer
    Friend WithEvents ListView_01Blocks As ListView
    ''' <summary>
    ''' 按下確定後交給呼叫端的主ID與副ID；取消或關閉視窗時維持空字串。
    ''' </summary>
    Public ItemSelect_Result_MainID, ItemSelect_Result_SubID As String

    Private Sub VarToText()
    End Sub

    ''' <summary>
    ''' Maps the selected row to a numeric item ID and sub-type ID, then refreshes the command text.
    ''' </summary>
    Private Sub ListView_01Blocks_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView_01Blocks.SelectedIndexChanged
        select_a = -1
        '-----------------------------------------------------------
        For j = 0 To 12
            ' IndexOf(j) is 0 only when row j is the first entry of SelectedIndices, so with
            ' several rows selected only that first one sets the IDs. With no selection IndexOf
            ' gives -1 for every j, nothing is written and select_a stays -1.
            If ListView_01Blocks.SelectedIndices.IndexOf(j) = 0 Then
                select_a = j
                '-----------------------------------------------------------
                Select Case select_a
                    ' 方块
                    Case 0
                        ItemID_Num = 1 '1.7.10之前的物品ID,会有物品与方块ID重复的类型,所以1.9后是方块才有ID:1,物品:item.
                        Item_subID = 0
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
                        ItemID_Num = 2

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
                ' Runs only for the matched row, so clearing the selection leaves the previous
                ' command text in place.
                VarToText()
            End If
        Next
    End Sub
End Class
