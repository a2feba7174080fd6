<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_CommandStorage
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_CommandStorage))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.BottomMessage = New System.Windows.Forms.ToolStripStatusLabel
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.目錄MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.複製選擇的指令CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.呼叫主選單ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.關閉此視窗ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.結束整個程式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Group_Add = New System.Windows.Forms.GroupBox
        Me.Button_Add = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox_Command = New System.Windows.Forms.TextBox
        Me.Group_List = New System.Windows.Forms.GroupBox
        Me.Button_DelAll = New System.Windows.Forms.Button
        Me.Button_Del = New System.Windows.Forms.Button
        Me.Button_Copy = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.ListBox_List = New System.Windows.Forms.ListBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.Group_Add.SuspendLayout()
        Me.Group_List.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BottomMessage})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 404)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(393, 22)
        Me.StatusStrip1.TabIndex = 12
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'BottomMessage
        '
        Me.BottomMessage.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.BottomMessage.Name = "BottomMessage"
        Me.BottomMessage.Size = New System.Drawing.Size(200, 17)
        Me.BottomMessage.Text = "按 Ctrl+E 可以呼叫主選單。"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.目錄MToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(393, 24)
        Me.MenuStrip1.TabIndex = 11
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '目錄MToolStripMenuItem
        '
        Me.目錄MToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.複製選擇的指令CToolStripMenuItem, Me.呼叫主選單ToolStripMenuItem, Me.關閉此視窗ToolStripMenuItem, Me.結束整個程式ToolStripMenuItem})
        Me.目錄MToolStripMenuItem.Name = "目錄MToolStripMenuItem"
        Me.目錄MToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.目錄MToolStripMenuItem.Text = "目錄 (&M)"
        '
        '複製選擇的指令CToolStripMenuItem
        '
        Me.複製選擇的指令CToolStripMenuItem.Name = "複製選擇的指令CToolStripMenuItem"
        Me.複製選擇的指令CToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.複製選擇的指令CToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.複製選擇的指令CToolStripMenuItem.Text = "複製選擇的指令 (&C)"
        '
        '呼叫主選單ToolStripMenuItem
        '
        Me.呼叫主選單ToolStripMenuItem.Name = "呼叫主選單ToolStripMenuItem"
        Me.呼叫主選單ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.呼叫主選單ToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.呼叫主選單ToolStripMenuItem.Text = "呼叫主選單 (&E)"
        '
        '關閉此視窗ToolStripMenuItem
        '
        Me.關閉此視窗ToolStripMenuItem.Name = "關閉此視窗ToolStripMenuItem"
        Me.關閉此視窗ToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.關閉此視窗ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.關閉此視窗ToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.關閉此視窗ToolStripMenuItem.Text = "關閉此視窗 (&W)"
        '
        '結束整個程式ToolStripMenuItem
        '
        Me.結束整個程式ToolStripMenuItem.Name = "結束整個程式ToolStripMenuItem"
        Me.結束整個程式ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.結束整個程式ToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.結束整個程式ToolStripMenuItem.Text = "結束整個程式 (&Q)"
        '
        'Group_Add
        '
        Me.Group_Add.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Add.Controls.Add(Me.Button_Add)
        Me.Group_Add.Controls.Add(Me.Label1)
        Me.Group_Add.Controls.Add(Me.TextBox_Command)
        Me.Group_Add.Location = New System.Drawing.Point(12, 27)
        Me.Group_Add.Name = "Group_Add"
        Me.Group_Add.Size = New System.Drawing.Size(369, 59)
        Me.Group_Add.TabIndex = 13
        Me.Group_Add.TabStop = False
        Me.Group_Add.Text = "添加新指令到儲存區"
        '
        'Button_Add
        '
        Me.Button_Add.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Add.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Add.Image = CType(resources.GetObject("Button_Add.Image"), System.Drawing.Image)
        Me.Button_Add.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Add.Location = New System.Drawing.Point(288, 20)
        Me.Button_Add.Name = "Button_Add"
        Me.Button_Add.Size = New System.Drawing.Size(66, 27)
        Me.Button_Add.TabIndex = 5
        Me.Button_Add.Text = "添加"
        Me.Button_Add.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Add.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "指令"
        '
        'TextBox_Command
        '
        Me.TextBox_Command.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_Command.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TextBox_Command.Location = New System.Drawing.Point(52, 20)
        Me.TextBox_Command.Name = "TextBox_Command"
        Me.TextBox_Command.Size = New System.Drawing.Size(230, 27)
        Me.TextBox_Command.TabIndex = 0
        '
        'Group_List
        '
        Me.Group_List.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_List.Controls.Add(Me.Button_DelAll)
        Me.Group_List.Controls.Add(Me.Button_Del)
        Me.Group_List.Controls.Add(Me.Button_Copy)
        Me.Group_List.Controls.Add(Me.Label5)
        Me.Group_List.Controls.Add(Me.ListBox_List)
        Me.Group_List.Controls.Add(Me.Label4)
        Me.Group_List.Location = New System.Drawing.Point(12, 92)
        Me.Group_List.Name = "Group_List"
        Me.Group_List.Size = New System.Drawing.Size(369, 302)
        Me.Group_List.TabIndex = 14
        Me.Group_List.TabStop = False
        Me.Group_List.Text = "指令暫存區"
        '
        'Button_DelAll
        '
        Me.Button_DelAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_DelAll.Image = CType(resources.GetObject("Button_DelAll.Image"), System.Drawing.Image)
        Me.Button_DelAll.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_DelAll.Location = New System.Drawing.Point(265, 101)
        Me.Button_DelAll.Name = "Button_DelAll"
        Me.Button_DelAll.Size = New System.Drawing.Size(89, 23)
        Me.Button_DelAll.TabIndex = 5
        Me.Button_DelAll.Text = "清除全部"
        Me.Button_DelAll.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_DelAll.UseVisualStyleBackColor = True
        '
        'Button_Del
        '
        Me.Button_Del.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Del.Image = CType(resources.GetObject("Button_Del.Image"), System.Drawing.Image)
        Me.Button_Del.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Del.Location = New System.Drawing.Point(265, 72)
        Me.Button_Del.Name = "Button_Del"
        Me.Button_Del.Size = New System.Drawing.Size(89, 23)
        Me.Button_Del.TabIndex = 4
        Me.Button_Del.Text = "刪除項目"
        Me.Button_Del.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Del.UseVisualStyleBackColor = True
        '
        'Button_Copy
        '
        Me.Button_Copy.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Copy.Image = CType(resources.GetObject("Button_Copy.Image"), System.Drawing.Image)
        Me.Button_Copy.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Copy.Location = New System.Drawing.Point(265, 43)
        Me.Button_Copy.Name = "Button_Copy"
        Me.Button_Copy.Size = New System.Drawing.Size(89, 23)
        Me.Button_Copy.TabIndex = 3
        Me.Button_Copy.Text = "複製指令"
        Me.Button_Copy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Copy.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(263, 28)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 12)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "操作"
        '
        'ListBox_List
        '
        Me.ListBox_List.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox_List.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ListBox_List.FormattingEnabled = True
        Me.ListBox_List.ItemHeight = 16
        Me.ListBox_List.Location = New System.Drawing.Point(19, 43)
        Me.ListBox_List.Name = "ListBox_List"
        Me.ListBox_List.Size = New System.Drawing.Size(240, 244)
        Me.ListBox_List.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(17, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 12)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "指令暫存清單"
        '
        'Form_CommandStorage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(393, 426)
        Me.Controls.Add(Me.Group_List)
        Me.Controls.Add(Me.Group_Add)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form_CommandStorage"
        Me.Text = "RWMCCG - 指令暫存區"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Group_Add.ResumeLayout(False)
        Me.Group_Add.PerformLayout()
        Me.Group_List.ResumeLayout(False)
        Me.Group_List.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents BottomMessage As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 目錄MToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 呼叫主選單ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 關閉此視窗ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 結束整個程式ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Group_Add As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Command As System.Windows.Forms.TextBox
    Friend WithEvents Button_Add As System.Windows.Forms.Button
    Friend WithEvents Group_List As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ListBox_List As System.Windows.Forms.ListBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button_Copy As System.Windows.Forms.Button
    Friend WithEvents Button_Del As System.Windows.Forms.Button
    Friend WithEvents Button_DelAll As System.Windows.Forms.Button
    Friend WithEvents 複製選擇的指令CToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
