<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Main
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.BottomMessage = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.目錄MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DownloadUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.更新內容ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.結束整個程式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button_CommonCommand = New System.Windows.Forms.Button()
        Me.Button_CustomItem = New System.Windows.Forms.Button()
        Me.Button_Potion_Item = New System.Windows.Forms.Button()
        Me.Button_CustomEntity = New System.Windows.Forms.Button()
        Me.Button_Villager = New System.Windows.Forms.Button()
        Me.Button_NoteBlock = New System.Windows.Forms.Button()
        Me.Button_CustomSkull = New System.Windows.Forms.Button()
        Me.Button_TechnicalBlock = New System.Windows.Forms.Button()
        Me.Button_CommandStorage = New System.Windows.Forms.Button()
        Me.Timer_Update = New System.Windows.Forms.Timer(Me.components)
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BottomMessage})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 206)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(474, 22)
        Me.StatusStrip1.TabIndex = 11
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'BottomMessage
        '
        Me.BottomMessage.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.BottomMessage.Name = "BottomMessage"
        Me.BottomMessage.Size = New System.Drawing.Size(200, 17)
        Me.BottomMessage.Text = "請選擇要使用的功能。"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.目錄MToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(474, 24)
        Me.MenuStrip1.TabIndex = 10
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '目錄MToolStripMenuItem
        '
        Me.目錄MToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CheckUpdateToolStripMenuItem, Me.DownloadUpdateToolStripMenuItem, Me.更新內容ToolStripMenuItem, Me.結束整個程式ToolStripMenuItem})
        Me.目錄MToolStripMenuItem.Name = "目錄MToolStripMenuItem"
        Me.目錄MToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.目錄MToolStripMenuItem.Text = "目錄 (&M)"
        '
        'CheckUpdateToolStripMenuItem
        '
        Me.CheckUpdateToolStripMenuItem.Name = "CheckUpdateToolStripMenuItem"
        Me.CheckUpdateToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.CheckUpdateToolStripMenuItem.Text = "檢查更新 (&U)"
        '
        'DownloadUpdateToolStripMenuItem
        '
        Me.DownloadUpdateToolStripMenuItem.Name = "DownloadUpdateToolStripMenuItem"
        Me.DownloadUpdateToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.DownloadUpdateToolStripMenuItem.Text = "下載最新版本 (&D)"
        '
        '更新內容ToolStripMenuItem
        '
        Me.更新內容ToolStripMenuItem.Name = "更新內容ToolStripMenuItem"
        Me.更新內容ToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.更新內容ToolStripMenuItem.Text = "更新內容 (&N)"
        '
        '結束整個程式ToolStripMenuItem
        '
        Me.結束整個程式ToolStripMenuItem.Name = "結束整個程式ToolStripMenuItem"
        Me.結束整個程式ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.結束整個程式ToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.結束整個程式ToolStripMenuItem.Text = "結束整個程式 (&Q)"
        '
        'Button_CommonCommand
        '
        Me.Button_CommonCommand.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_CommonCommand.Location = New System.Drawing.Point(12, 36)
        Me.Button_CommonCommand.Name = "Button_CommonCommand"
        Me.Button_CommonCommand.Size = New System.Drawing.Size(144, 50)
        Me.Button_CommonCommand.TabIndex = 0
        Me.Button_CommonCommand.Text = "常用指令集"
        Me.Button_CommonCommand.UseVisualStyleBackColor = True
        '
        'Button_CustomItem
        '
        Me.Button_CustomItem.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_CustomItem.Location = New System.Drawing.Point(162, 36)
        Me.Button_CustomItem.Name = "Button_CustomItem"
        Me.Button_CustomItem.Size = New System.Drawing.Size(144, 50)
        Me.Button_CustomItem.TabIndex = 1
        Me.Button_CustomItem.Text = "自定義道具指令"
        Me.Button_CustomItem.UseVisualStyleBackColor = True
        '
        'Button_Potion_Item
        '
        Me.Button_Potion_Item.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Potion_Item.Location = New System.Drawing.Point(312, 36)
        Me.Button_Potion_Item.Name = "Button_Potion_Item"
        Me.Button_Potion_Item.Size = New System.Drawing.Size(144, 50)
        Me.Button_Potion_Item.TabIndex = 2
        Me.Button_Potion_Item.Text = "藥水道具指令"
        Me.Button_Potion_Item.UseVisualStyleBackColor = True
        '
        'Button_CustomEntity
        '
        Me.Button_CustomEntity.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_CustomEntity.Location = New System.Drawing.Point(12, 92)
        Me.Button_CustomEntity.Name = "Button_CustomEntity"
        Me.Button_CustomEntity.Size = New System.Drawing.Size(144, 50)
        Me.Button_CustomEntity.TabIndex = 3
        Me.Button_CustomEntity.Text = "自定義實體指令"
        Me.Button_CustomEntity.UseVisualStyleBackColor = True
        '
        'Button_Villager
        '
        Me.Button_Villager.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Villager.Location = New System.Drawing.Point(162, 92)
        Me.Button_Villager.Name = "Button_Villager"
        Me.Button_Villager.Size = New System.Drawing.Size(144, 50)
        Me.Button_Villager.TabIndex = 4
        Me.Button_Villager.Text = "自定義村民指令"
        Me.Button_Villager.UseVisualStyleBackColor = True
        '
        'Button_NoteBlock
        '
        Me.Button_NoteBlock.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_NoteBlock.Location = New System.Drawing.Point(312, 92)
        Me.Button_NoteBlock.Name = "Button_NoteBlock"
        Me.Button_NoteBlock.Size = New System.Drawing.Size(144, 50)
        Me.Button_NoteBlock.TabIndex = 5
        Me.Button_NoteBlock.Text = "音階盒指令"
        Me.Button_NoteBlock.UseVisualStyleBackColor = True
        '
        'Button_CustomSkull
        '
        Me.Button_CustomSkull.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_CustomSkull.Location = New System.Drawing.Point(12, 148)
        Me.Button_CustomSkull.Name = "Button_CustomSkull"
        Me.Button_CustomSkull.Size = New System.Drawing.Size(144, 50)
        Me.Button_CustomSkull.TabIndex = 6
        Me.Button_CustomSkull.Text = "自定義頭顱指令"
        Me.Button_CustomSkull.UseVisualStyleBackColor = True
        '
        'Button_TechnicalBlock
        '
        Me.Button_TechnicalBlock.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_TechnicalBlock.Location = New System.Drawing.Point(162, 148)
        Me.Button_TechnicalBlock.Name = "Button_TechnicalBlock"
        Me.Button_TechnicalBlock.Size = New System.Drawing.Size(144, 50)
        Me.Button_TechnicalBlock.TabIndex = 7
        Me.Button_TechnicalBlock.Text = "特殊方塊指令"
        Me.Button_TechnicalBlock.UseVisualStyleBackColor = True
        '
        'Button_CommandStorage
        '
        Me.Button_CommandStorage.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_CommandStorage.Location = New System.Drawing.Point(312, 148)
        Me.Button_CommandStorage.Name = "Button_CommandStorage"
        Me.Button_CommandStorage.Size = New System.Drawing.Size(144, 50)
        Me.Button_CommandStorage.TabIndex = 8
        Me.Button_CommandStorage.Text = "指令暫存區"
        Me.Button_CommandStorage.UseVisualStyleBackColor = True
        '
        'Timer_Update
        '
        Me.Timer_Update.Interval = 3000
        '
        'Form_Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(474, 228)
        Me.Controls.Add(Me.Button_CommonCommand)
        Me.Controls.Add(Me.Button_CustomItem)
        Me.Controls.Add(Me.Button_Potion_Item)
        Me.Controls.Add(Me.Button_CustomEntity)
        Me.Controls.Add(Me.Button_Villager)
        Me.Controls.Add(Me.Button_NoteBlock)
        Me.Controls.Add(Me.Button_CustomSkull)
        Me.Controls.Add(Me.Button_TechnicalBlock)
        Me.Controls.Add(Me.Button_CommandStorage)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form_Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RWMCCG - 主選單"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents BottomMessage As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 目錄MToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button_CommonCommand As System.Windows.Forms.Button
    Friend WithEvents Button_CustomItem As System.Windows.Forms.Button
    Friend WithEvents Button_Potion_Item As System.Windows.Forms.Button
    Friend WithEvents Button_CustomEntity As System.Windows.Forms.Button
    Friend WithEvents Button_Villager As System.Windows.Forms.Button
    Friend WithEvents Button_NoteBlock As System.Windows.Forms.Button
    Friend WithEvents Button_CustomSkull As System.Windows.Forms.Button
    Friend WithEvents Button_TechnicalBlock As System.Windows.Forms.Button
    Friend WithEvents Button_CommandStorage As System.Windows.Forms.Button
    Friend WithEvents CheckUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DownloadUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 更新內容ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 結束整個程式ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer_Update As System.Windows.Forms.Timer
End Class
