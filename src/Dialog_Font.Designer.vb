<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog_Font
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("黑色", 0)
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("深藍色", 1)
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("深綠色", 2)
        Dim ListViewItem4 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("湖藍色", 3)
        Dim ListViewItem5 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("深紅色", 4)
        Dim ListViewItem6 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("紫色", 5)
        Dim ListViewItem7 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("金色", 6)
        Dim ListViewItem8 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("淺灰色", 7)
        Dim ListViewItem9 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("深灰色", 8)
        Dim ListViewItem10 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("藍色", 9)
        Dim ListViewItem11 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("亮綠色", 10)
        Dim ListViewItem12 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("天藍色", 11)
        Dim ListViewItem13 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("紅色", 12)
        Dim ListViewItem14 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("粉色", 13)
        Dim ListViewItem15 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("黃色", 14)
        Dim ListViewItem16 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("白色", 15)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog_Font))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Label_Test = New System.Windows.Forms.Label()
        Me.Group_Font = New System.Windows.Forms.GroupBox()
        Me.Button_FontClear = New System.Windows.Forms.Button()
        Me.Button_FontAll = New System.Windows.Forms.Button()
        Me.CheckBox_FontO = New System.Windows.Forms.CheckBox()
        Me.CheckBox_FontN = New System.Windows.Forms.CheckBox()
        Me.CheckBox_FontM = New System.Windows.Forms.CheckBox()
        Me.CheckBox_FontL = New System.Windows.Forms.CheckBox()
        Me.CheckBox_FontK = New System.Windows.Forms.CheckBox()
        Me.Timer_FontK = New System.Windows.Forms.Timer(Me.components)
        Me.Group_Color = New System.Windows.Forms.GroupBox()
        Me.ListView_Color = New System.Windows.Forms.ListView()
        Me.ImageList_Color = New System.Windows.Forms.ImageList(Me.components)
        Me.Label_Color = New System.Windows.Forms.Label()
        Me.Button_Reset = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Group_Font.SuspendLayout()
        Me.Group_Color.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(289, 228)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 27)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 21)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "確定"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 21)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "取消"
        '
        'Label_Test
        '
        Me.Label_Test.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label_Test.AutoSize = True
        Me.Label_Test.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Test.ForeColor = System.Drawing.Color.Black
        Me.Label_Test.Location = New System.Drawing.Point(96, 232)
        Me.Label_Test.Name = "Label_Test"
        Me.Label_Test.Size = New System.Drawing.Size(144, 16)
        Me.Label_Test.TabIndex = 1
        Me.Label_Test.Text = "效果測試ABCabc123"
        Me.Label_Test.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Group_Font
        '
        Me.Group_Font.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Group_Font.Controls.Add(Me.Button_FontClear)
        Me.Group_Font.Controls.Add(Me.Button_FontAll)
        Me.Group_Font.Controls.Add(Me.CheckBox_FontO)
        Me.Group_Font.Controls.Add(Me.CheckBox_FontN)
        Me.Group_Font.Controls.Add(Me.CheckBox_FontM)
        Me.Group_Font.Controls.Add(Me.CheckBox_FontL)
        Me.Group_Font.Controls.Add(Me.CheckBox_FontK)
        Me.Group_Font.Location = New System.Drawing.Point(12, 12)
        Me.Group_Font.Name = "Group_Font"
        Me.Group_Font.Size = New System.Drawing.Size(212, 204)
        Me.Group_Font.TabIndex = 2
        Me.Group_Font.TabStop = False
        Me.Group_Font.Text = "字體"
        '
        'Button_FontClear
        '
        Me.Button_FontClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button_FontClear.Location = New System.Drawing.Point(110, 159)
        Me.Button_FontClear.Name = "Button_FontClear"
        Me.Button_FontClear.Size = New System.Drawing.Size(84, 30)
        Me.Button_FontClear.TabIndex = 6
        Me.Button_FontClear.Text = "字體全不選"
        Me.Button_FontClear.UseVisualStyleBackColor = True
        '
        'Button_FontAll
        '
        Me.Button_FontAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button_FontAll.Location = New System.Drawing.Point(17, 159)
        Me.Button_FontAll.Name = "Button_FontAll"
        Me.Button_FontAll.Size = New System.Drawing.Size(87, 30)
        Me.Button_FontAll.TabIndex = 5
        Me.Button_FontAll.Text = "字體全選"
        Me.Button_FontAll.UseVisualStyleBackColor = True
        '
        'CheckBox_FontO
        '
        Me.CheckBox_FontO.AutoSize = True
        Me.CheckBox_FontO.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.CheckBox_FontO.Location = New System.Drawing.Point(17, 133)
        Me.CheckBox_FontO.Name = "CheckBox_FontO"
        Me.CheckBox_FontO.Size = New System.Drawing.Size(59, 20)
        Me.CheckBox_FontO.TabIndex = 4
        Me.CheckBox_FontO.Text = "斜體"
        Me.CheckBox_FontO.UseVisualStyleBackColor = True
        '
        'CheckBox_FontN
        '
        Me.CheckBox_FontN.AutoSize = True
        Me.CheckBox_FontN.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.CheckBox_FontN.Location = New System.Drawing.Point(17, 107)
        Me.CheckBox_FontN.Name = "CheckBox_FontN"
        Me.CheckBox_FontN.Size = New System.Drawing.Size(59, 20)
        Me.CheckBox_FontN.TabIndex = 3
        Me.CheckBox_FontN.Text = "底線"
        Me.CheckBox_FontN.UseVisualStyleBackColor = True
        '
        'CheckBox_FontM
        '
        Me.CheckBox_FontM.AutoSize = True
        Me.CheckBox_FontM.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Strikeout, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.CheckBox_FontM.Location = New System.Drawing.Point(17, 81)
        Me.CheckBox_FontM.Name = "CheckBox_FontM"
        Me.CheckBox_FontM.Size = New System.Drawing.Size(75, 20)
        Me.CheckBox_FontM.TabIndex = 2
        Me.CheckBox_FontM.Text = "刪除線"
        Me.CheckBox_FontM.UseVisualStyleBackColor = True
        '
        'CheckBox_FontL
        '
        Me.CheckBox_FontL.AutoSize = True
        Me.CheckBox_FontL.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.CheckBox_FontL.Location = New System.Drawing.Point(17, 55)
        Me.CheckBox_FontL.Name = "CheckBox_FontL"
        Me.CheckBox_FontL.Size = New System.Drawing.Size(61, 20)
        Me.CheckBox_FontL.TabIndex = 1
        Me.CheckBox_FontL.Text = "粗體"
        Me.CheckBox_FontL.UseVisualStyleBackColor = True
        '
        'CheckBox_FontK
        '
        Me.CheckBox_FontK.AutoSize = True
        Me.CheckBox_FontK.Location = New System.Drawing.Point(17, 21)
        Me.CheckBox_FontK.Name = "CheckBox_FontK"
        Me.CheckBox_FontK.Size = New System.Drawing.Size(164, 28)
        Me.CheckBox_FontK.TabIndex = 0
        Me.CheckBox_FontK.Text = "亂碼 !@#$%^8*()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(只對半形英數與空白有效)"
        Me.CheckBox_FontK.UseVisualStyleBackColor = True
        '
        'Timer_FontK
        '
        Me.Timer_FontK.Interval = 50
        '
        'Group_Color
        '
        Me.Group_Color.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Color.Controls.Add(Me.ListView_Color)
        Me.Group_Color.Controls.Add(Me.Label_Color)
        Me.Group_Color.Location = New System.Drawing.Point(230, 12)
        Me.Group_Color.Name = "Group_Color"
        Me.Group_Color.Size = New System.Drawing.Size(205, 204)
        Me.Group_Color.TabIndex = 3
        Me.Group_Color.TabStop = False
        Me.Group_Color.Text = "顏色"
        '
        'ListView_Color
        '
        Me.ListView_Color.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListView_Color.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem2, ListViewItem3, ListViewItem4, ListViewItem5, ListViewItem6, ListViewItem7, ListViewItem8, ListViewItem9, ListViewItem10, ListViewItem11, ListViewItem12, ListViewItem13, ListViewItem14, ListViewItem15, ListViewItem16})
        Me.ListView_Color.LargeImageList = Me.ImageList_Color
        Me.ListView_Color.Location = New System.Drawing.Point(18, 43)
        Me.ListView_Color.MultiSelect = False
        Me.ListView_Color.Name = "ListView_Color"
        Me.ListView_Color.Size = New System.Drawing.Size(170, 146)
        Me.ListView_Color.SmallImageList = Me.ImageList_Color
        Me.ListView_Color.TabIndex = 1
        Me.ListView_Color.UseCompatibleStateImageBehavior = False
        Me.ListView_Color.View = System.Windows.Forms.View.List
        '
        'ImageList_Color
        '
        Me.ImageList_Color.ImageStream = CType(resources.GetObject("ImageList_Color.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList_Color.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList_Color.Images.SetKeyName(0, "color_0.png")
        Me.ImageList_Color.Images.SetKeyName(1, "color_1.png")
        Me.ImageList_Color.Images.SetKeyName(2, "color_2.png")
        Me.ImageList_Color.Images.SetKeyName(3, "color_3.png")
        Me.ImageList_Color.Images.SetKeyName(4, "color_4.png")
        Me.ImageList_Color.Images.SetKeyName(5, "color_5.png")
        Me.ImageList_Color.Images.SetKeyName(6, "color_6.png")
        Me.ImageList_Color.Images.SetKeyName(7, "color_7.png")
        Me.ImageList_Color.Images.SetKeyName(8, "color_8.png")
        Me.ImageList_Color.Images.SetKeyName(9, "color_9.png")
        Me.ImageList_Color.Images.SetKeyName(10, "color_A.png")
        Me.ImageList_Color.Images.SetKeyName(11, "color_B.png")
        Me.ImageList_Color.Images.SetKeyName(12, "color_C.png")
        Me.ImageList_Color.Images.SetKeyName(13, "color_D.png")
        Me.ImageList_Color.Images.SetKeyName(14, "color_E.png")
        Me.ImageList_Color.Images.SetKeyName(15, "color_F.png")
        '
        'Label_Color
        '
        Me.Label_Color.AutoSize = True
        Me.Label_Color.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Color.Location = New System.Drawing.Point(15, 21)
        Me.Label_Color.Name = "Label_Color"
        Me.Label_Color.Size = New System.Drawing.Size(120, 16)
        Me.Label_Color.TabIndex = 0
        Me.Label_Color.Text = "目前選擇：黑色"
        '
        'Button_Reset
        '
        Me.Button_Reset.Image = CType(resources.GetObject("Button_Reset.Image"), System.Drawing.Image)
        Me.Button_Reset.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Reset.Location = New System.Drawing.Point(12, 228)
        Me.Button_Reset.Name = "Button_Reset"
        Me.Button_Reset.Size = New System.Drawing.Size(78, 27)
        Me.Button_Reset.TabIndex = 4
        Me.Button_Reset.Text = "恢復預設"
        Me.Button_Reset.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Reset.UseVisualStyleBackColor = True
        '
        'Dialog_Font
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(447, 266)
        Me.Controls.Add(Me.Button_Reset)
        Me.Controls.Add(Me.Group_Color)
        Me.Controls.Add(Me.Group_Font)
        Me.Controls.Add(Me.Label_Test)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog_Font"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "字體與顏色選擇"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Group_Font.ResumeLayout(False)
        Me.Group_Font.PerformLayout()
        Me.Group_Color.ResumeLayout(False)
        Me.Group_Color.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Label_Test As System.Windows.Forms.Label
    Friend WithEvents Group_Font As System.Windows.Forms.GroupBox
    Friend WithEvents Timer_FontK As System.Windows.Forms.Timer
    Friend WithEvents CheckBox_FontK As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_FontL As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_FontM As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_FontO As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_FontN As System.Windows.Forms.CheckBox
    Friend WithEvents Button_FontAll As System.Windows.Forms.Button
    Friend WithEvents Button_FontClear As System.Windows.Forms.Button
    Friend WithEvents Group_Color As System.Windows.Forms.GroupBox
    Friend WithEvents Button_Reset As System.Windows.Forms.Button
    Friend WithEvents Label_Color As System.Windows.Forms.Label
    Friend WithEvents ImageList_Color As System.Windows.Forms.ImageList
    Friend WithEvents ListView_Color As System.Windows.Forms.ListView

End Class
