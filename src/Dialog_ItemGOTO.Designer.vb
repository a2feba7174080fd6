<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog_ItemGOTO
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog_ItemGOTO))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.BottomMessage = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label_title = New System.Windows.Forms.Label()
        Me.GroupBox_ItemPreview = New System.Windows.Forms.GroupBox()
        Me.Label_value_NBTTag = New System.Windows.Forms.Label()
        Me.Label_NBTTag = New System.Windows.Forms.Label()
        Me.Label_value_ItemSubID = New System.Windows.Forms.Label()
        Me.Label_ItemSubID = New System.Windows.Forms.Label()
        Me.Label_value_ItemMainID = New System.Windows.Forms.Label()
        Me.Label_ItemMainID = New System.Windows.Forms.Label()
        Me.Label_value_ItemCount = New System.Windows.Forms.Label()
        Me.Label_ItemCount = New System.Windows.Forms.Label()
        Me.GroupBox_ExportTo = New System.Windows.Forms.GroupBox()
        Me.GroupBox_villager = New System.Windows.Forms.GroupBox()
        Me.Label_button_Out = New System.Windows.Forms.Label()
        Me.Label_button_InB = New System.Windows.Forms.Label()
        Me.Label_villager_hint = New System.Windows.Forms.Label()
        Me.Label_button_InA = New System.Windows.Forms.Label()
        Me.PictureBox_villager = New System.Windows.Forms.PictureBox()
        Me.Label_villager_panel = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_ItemPreview.SuspendLayout()
        Me.GroupBox_ExportTo.SuspendLayout()
        Me.GroupBox_villager.SuspendLayout()
        CType(Me.PictureBox_villager, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BottomMessage, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 305)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(302, 27)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(214, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(85, 21)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "取消"
        '
        'BottomMessage
        '
        Me.BottomMessage.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.BottomMessage.AutoSize = True
        Me.BottomMessage.Location = New System.Drawing.Point(3, 7)
        Me.BottomMessage.Name = "BottomMessage"
        Me.BottomMessage.Size = New System.Drawing.Size(125, 12)
        Me.BottomMessage.TabIndex = 2
        Me.BottomMessage.Text = "請選擇一個目標位置。"
        Me.BottomMessage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Label_title
        '
        Me.Label_title.AutoSize = True
        Me.Label_title.Font = New System.Drawing.Font("新細明體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_title.Location = New System.Drawing.Point(50, 23)
        Me.Label_title.Name = "Label_title"
        Me.Label_title.Size = New System.Drawing.Size(252, 21)
        Me.Label_title.TabIndex = 2
        Me.Label_title.Text = "要匯出以下道具到哪裡？"
        '
        'GroupBox_ItemPreview
        '
        Me.GroupBox_ItemPreview.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_ItemPreview.Controls.Add(Me.Label_value_NBTTag)
        Me.GroupBox_ItemPreview.Controls.Add(Me.Label_NBTTag)
        Me.GroupBox_ItemPreview.Controls.Add(Me.Label_value_ItemSubID)
        Me.GroupBox_ItemPreview.Controls.Add(Me.Label_ItemSubID)
        Me.GroupBox_ItemPreview.Controls.Add(Me.Label_value_ItemMainID)
        Me.GroupBox_ItemPreview.Controls.Add(Me.Label_ItemMainID)
        Me.GroupBox_ItemPreview.Controls.Add(Me.Label_value_ItemCount)
        Me.GroupBox_ItemPreview.Controls.Add(Me.Label_ItemCount)
        Me.GroupBox_ItemPreview.Location = New System.Drawing.Point(12, 50)
        Me.GroupBox_ItemPreview.Name = "GroupBox_ItemPreview"
        Me.GroupBox_ItemPreview.Size = New System.Drawing.Size(302, 124)
        Me.GroupBox_ItemPreview.TabIndex = 3
        Me.GroupBox_ItemPreview.TabStop = False
        Me.GroupBox_ItemPreview.Text = "道具資料預覽"
        '
        'Label_value_NBTTag
        '
        Me.Label_value_NBTTag.AutoSize = True
        Me.Label_value_NBTTag.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label_value_NBTTag.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_value_NBTTag.Location = New System.Drawing.Point(75, 93)
        Me.Label_value_NBTTag.Name = "Label_value_NBTTag"
        Me.Label_value_NBTTag.Size = New System.Drawing.Size(34, 16)
        Me.Label_value_NBTTag.TabIndex = 7
        Me.Label_value_NBTTag.Text = "(空)"
        '
        'Label_NBTTag
        '
        Me.Label_NBTTag.AutoSize = True
        Me.Label_NBTTag.Location = New System.Drawing.Point(20, 96)
        Me.Label_NBTTag.Name = "Label_NBTTag"
        Me.Label_NBTTag.Size = New System.Drawing.Size(49, 12)
        Me.Label_NBTTag.TabIndex = 6
        Me.Label_NBTTag.Text = "NBT Tag"
        Me.Label_NBTTag.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_value_ItemSubID
        '
        Me.Label_value_ItemSubID.AutoSize = True
        Me.Label_value_ItemSubID.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label_value_ItemSubID.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_value_ItemSubID.Location = New System.Drawing.Point(75, 43)
        Me.Label_value_ItemSubID.Name = "Label_value_ItemSubID"
        Me.Label_value_ItemSubID.Size = New System.Drawing.Size(16, 16)
        Me.Label_value_ItemSubID.TabIndex = 5
        Me.Label_value_ItemSubID.Text = "0"
        '
        'Label_ItemSubID
        '
        Me.Label_ItemSubID.AutoSize = True
        Me.Label_ItemSubID.Location = New System.Drawing.Point(40, 47)
        Me.Label_ItemSubID.Name = "Label_ItemSubID"
        Me.Label_ItemSubID.Size = New System.Drawing.Size(29, 12)
        Me.Label_ItemSubID.TabIndex = 4
        Me.Label_ItemSubID.Text = "副ID"
        Me.Label_ItemSubID.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_value_ItemMainID
        '
        Me.Label_value_ItemMainID.AutoSize = True
        Me.Label_value_ItemMainID.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label_value_ItemMainID.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_value_ItemMainID.Location = New System.Drawing.Point(75, 18)
        Me.Label_value_ItemMainID.Name = "Label_value_ItemMainID"
        Me.Label_value_ItemMainID.Size = New System.Drawing.Size(87, 16)
        Me.Label_value_ItemMainID.TabIndex = 3
        Me.Label_value_ItemMainID.Text = "minecraft:air"
        '
        'Label_ItemMainID
        '
        Me.Label_ItemMainID.AutoSize = True
        Me.Label_ItemMainID.Location = New System.Drawing.Point(28, 22)
        Me.Label_ItemMainID.Name = "Label_ItemMainID"
        Me.Label_ItemMainID.Size = New System.Drawing.Size(41, 12)
        Me.Label_ItemMainID.TabIndex = 2
        Me.Label_ItemMainID.Text = "道具ID"
        Me.Label_ItemMainID.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_value_ItemCount
        '
        Me.Label_value_ItemCount.AutoSize = True
        Me.Label_value_ItemCount.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label_value_ItemCount.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_value_ItemCount.Location = New System.Drawing.Point(75, 68)
        Me.Label_value_ItemCount.Name = "Label_value_ItemCount"
        Me.Label_value_ItemCount.Size = New System.Drawing.Size(28, 16)
        Me.Label_value_ItemCount.TabIndex = 1
        Me.Label_value_ItemCount.Text = "x 1"
        '
        'Label_ItemCount
        '
        Me.Label_ItemCount.AutoSize = True
        Me.Label_ItemCount.Location = New System.Drawing.Point(16, 72)
        Me.Label_ItemCount.Name = "Label_ItemCount"
        Me.Label_ItemCount.Size = New System.Drawing.Size(53, 12)
        Me.Label_ItemCount.TabIndex = 0
        Me.Label_ItemCount.Text = "道具數量"
        Me.Label_ItemCount.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox_ExportTo
        '
        Me.GroupBox_ExportTo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_ExportTo.Controls.Add(Me.GroupBox_villager)
        Me.GroupBox_ExportTo.Location = New System.Drawing.Point(12, 180)
        Me.GroupBox_ExportTo.Name = "GroupBox_ExportTo"
        Me.GroupBox_ExportTo.Size = New System.Drawing.Size(302, 119)
        Me.GroupBox_ExportTo.TabIndex = 4
        Me.GroupBox_ExportTo.TabStop = False
        Me.GroupBox_ExportTo.Text = "匯出到..."
        '
        'GroupBox_villager
        '
        Me.GroupBox_villager.Controls.Add(Me.Label_button_Out)
        Me.GroupBox_villager.Controls.Add(Me.Label_button_InB)
        Me.GroupBox_villager.Controls.Add(Me.Label_villager_hint)
        Me.GroupBox_villager.Controls.Add(Me.Label_button_InA)
        Me.GroupBox_villager.Controls.Add(Me.PictureBox_villager)
        Me.GroupBox_villager.Controls.Add(Me.Label_villager_panel)
        Me.GroupBox_villager.Location = New System.Drawing.Point(6, 21)
        Me.GroupBox_villager.Name = "GroupBox_villager"
        Me.GroupBox_villager.Size = New System.Drawing.Size(290, 93)
        Me.GroupBox_villager.TabIndex = 0
        Me.GroupBox_villager.TabStop = False
        Me.GroupBox_villager.Text = "村民交易區"
        '
        'Label_button_Out
        '
        Me.Label_button_Out.BackColor = System.Drawing.SystemColors.Control
        Me.Label_button_Out.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_button_Out.ForeColor = System.Drawing.Color.White
        Me.Label_button_Out.Image = CType(resources.GetObject("Label_button_Out.Image"), System.Drawing.Image)
        Me.Label_button_Out.Location = New System.Drawing.Point(215, 43)
        Me.Label_button_Out.Name = "Label_button_Out"
        Me.Label_button_Out.Size = New System.Drawing.Size(36, 36)
        Me.Label_button_Out.TabIndex = 5
        Me.Label_button_Out.Text = "3"
        Me.Label_button_Out.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_button_InB
        '
        Me.Label_button_InB.BackColor = System.Drawing.SystemColors.Control
        Me.Label_button_InB.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_button_InB.ForeColor = System.Drawing.Color.White
        Me.Label_button_InB.Image = CType(resources.GetObject("Label_button_InB.Image"), System.Drawing.Image)
        Me.Label_button_InB.Location = New System.Drawing.Point(94, 43)
        Me.Label_button_InB.Name = "Label_button_InB"
        Me.Label_button_InB.Size = New System.Drawing.Size(36, 36)
        Me.Label_button_InB.TabIndex = 4
        Me.Label_button_InB.Text = "2"
        Me.Label_button_InB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_villager_hint
        '
        Me.Label_villager_hint.AutoSize = True
        Me.Label_villager_hint.BackColor = System.Drawing.Color.LightGray
        Me.Label_villager_hint.Location = New System.Drawing.Point(14, 26)
        Me.Label_villager_hint.Name = "Label_villager_hint"
        Me.Label_villager_hint.Size = New System.Drawing.Size(161, 12)
        Me.Label_villager_hint.TabIndex = 3
        Me.Label_villager_hint.Text = "點擊交易的格子來輸出到那裡"
        '
        'Label_button_InA
        '
        Me.Label_button_InA.BackColor = System.Drawing.SystemColors.Control
        Me.Label_button_InA.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_button_InA.ForeColor = System.Drawing.Color.White
        Me.Label_button_InA.Image = CType(resources.GetObject("Label_button_InA.Image"), System.Drawing.Image)
        Me.Label_button_InA.Location = New System.Drawing.Point(41, 43)
        Me.Label_button_InA.Name = "Label_button_InA"
        Me.Label_button_InA.Size = New System.Drawing.Size(36, 36)
        Me.Label_button_InA.TabIndex = 2
        Me.Label_button_InA.Text = "1"
        Me.Label_button_InA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox_villager
        '
        Me.PictureBox_villager.BackColor = System.Drawing.Color.LightGray
        Me.PictureBox_villager.Image = CType(resources.GetObject("PictureBox_villager.Image"), System.Drawing.Image)
        Me.PictureBox_villager.Location = New System.Drawing.Point(152, 46)
        Me.PictureBox_villager.Name = "PictureBox_villager"
        Me.PictureBox_villager.Size = New System.Drawing.Size(44, 30)
        Me.PictureBox_villager.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_villager.TabIndex = 1
        Me.PictureBox_villager.TabStop = False
        '
        'Label_villager_panel
        '
        Me.Label_villager_panel.BackColor = System.Drawing.Color.LightGray
        Me.Label_villager_panel.Location = New System.Drawing.Point(6, 18)
        Me.Label_villager_panel.Name = "Label_villager_panel"
        Me.Label_villager_panel.Size = New System.Drawing.Size(278, 69)
        Me.Label_villager_panel.TabIndex = 0
        '
        'Dialog_ItemGOTO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(326, 343)
        Me.Controls.Add(Me.GroupBox_ExportTo)
        Me.Controls.Add(Me.GroupBox_ItemPreview)
        Me.Controls.Add(Me.Label_title)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog_ItemGOTO"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "匯出道具到..."
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_ItemPreview.ResumeLayout(False)
        Me.GroupBox_ItemPreview.PerformLayout()
        Me.GroupBox_ExportTo.ResumeLayout(False)
        Me.GroupBox_villager.ResumeLayout(False)
        Me.GroupBox_villager.PerformLayout()
        CType(Me.PictureBox_villager, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label_title As System.Windows.Forms.Label
    Friend WithEvents GroupBox_ItemPreview As System.Windows.Forms.GroupBox
    Friend WithEvents Label_value_ItemCount As System.Windows.Forms.Label
    Friend WithEvents Label_ItemCount As System.Windows.Forms.Label
    Friend WithEvents Label_value_ItemMainID As System.Windows.Forms.Label
    Friend WithEvents Label_ItemMainID As System.Windows.Forms.Label
    Friend WithEvents Label_value_ItemSubID As System.Windows.Forms.Label
    Friend WithEvents Label_ItemSubID As System.Windows.Forms.Label
    Friend WithEvents Label_value_NBTTag As System.Windows.Forms.Label
    Friend WithEvents Label_NBTTag As System.Windows.Forms.Label
    Friend WithEvents GroupBox_ExportTo As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox_villager As System.Windows.Forms.GroupBox
    Friend WithEvents Label_villager_panel As System.Windows.Forms.Label
    Friend WithEvents PictureBox_villager As System.Windows.Forms.PictureBox
    Friend WithEvents Label_button_InA As System.Windows.Forms.Label
    Friend WithEvents Label_villager_hint As System.Windows.Forms.Label
    Friend WithEvents Label_button_Out As System.Windows.Forms.Label
    Friend WithEvents Label_button_InB As System.Windows.Forms.Label
    Friend WithEvents BottomMessage As System.Windows.Forms.Label
End Class
