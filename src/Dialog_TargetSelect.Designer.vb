<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Dialog_TargetSelect
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog_TargetSelect))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.ComboBox_MainTarget = New System.Windows.Forms.ComboBox()
        Me.GroupBox_Basic = New System.Windows.Forms.GroupBox()
        Me.GroupBox_tag = New System.Windows.Forms.GroupBox()
        Me.ListBox_tag = New System.Windows.Forms.ListBox()
        Me.Label_tag2 = New System.Windows.Forms.Label()
        Me.Label_tag = New System.Windows.Forms.Label()
        Me.TextBox_tag = New System.Windows.Forms.TextBox()
        Me.CheckBox_tag = New System.Windows.Forms.CheckBox()
        Me.TextBox_name = New System.Windows.Forms.TextBox()
        Me.CheckBox_name = New System.Windows.Forms.CheckBox()
        Me.GroupBox_Position = New System.Windows.Forms.GroupBox()
        Me.Label_Position_Radius_min = New System.Windows.Forms.Label()
        Me.NumericUpDown_Position_Radius_min = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_Position_Radius_min = New System.Windows.Forms.CheckBox()
        Me.Label_Position_Radius = New System.Windows.Forms.Label()
        Me.NumericUpDown_Position_Radius = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_Position_Radius = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_Z = New System.Windows.Forms.NumericUpDown()
        Me.Label_Z = New System.Windows.Forms.Label()
        Me.NumericUpDown_Y = New System.Windows.Forms.NumericUpDown()
        Me.Label_Y = New System.Windows.Forms.Label()
        Me.NumericUpDown_X = New System.Windows.Forms.NumericUpDown()
        Me.Label_X = New System.Windows.Forms.Label()
        Me.CheckBox_Position_Center = New System.Windows.Forms.CheckBox()
        Me.GroupBox_resultPreview = New System.Windows.Forms.GroupBox()
        Me.Label_targetPreview = New System.Windows.Forms.Label()
        Me.VScrollBar_resultPreview = New System.Windows.Forms.VScrollBar()
        Me.Label_comingsoon = New System.Windows.Forms.Label()
        Me.Label_warning = New System.Windows.Forms.Label()
        Me.Timer_warning = New System.Windows.Forms.Timer(Me.components)
        Me.ComboBox_name = New System.Windows.Forms.ComboBox()
        Me.GroupBox_entityOnly = New System.Windows.Forms.GroupBox()
        Me.Label_type = New System.Windows.Forms.Label()
        Me.ComboBox_type_type = New System.Windows.Forms.ComboBox()
        Me.ComboBox_type_check = New System.Windows.Forms.ComboBox()
        Me.CheckBox_type = New System.Windows.Forms.CheckBox()
        Me.GroupBox_team = New System.Windows.Forms.GroupBox()
        Me.TextBox_team = New System.Windows.Forms.TextBox()
        Me.ComboBox_team = New System.Windows.Forms.ComboBox()
        Me.CheckBox_team = New System.Windows.Forms.CheckBox()
        Me.GroupBox_playerOnly = New System.Windows.Forms.GroupBox()
        Me.ComboBox_gamemode_check = New System.Windows.Forms.ComboBox()
        Me.ComboBox_gamemode_m = New System.Windows.Forms.ComboBox()
        Me.CheckBox_gamemode = New System.Windows.Forms.CheckBox()
        Me.GroupBox_Misc = New System.Windows.Forms.GroupBox()
        Me.Button_advance = New System.Windows.Forms.Button()
        Me.GroupBox_scoreboard = New System.Windows.Forms.GroupBox()
        Me.Label_score = New System.Windows.Forms.Label()
        Me.ListBox_score_describe = New System.Windows.Forms.ListBox()
        Me.CheckBox_score = New System.Windows.Forms.CheckBox()
        Me.TextBox_score_id = New System.Windows.Forms.TextBox()
        Me.GroupBox_score_add = New System.Windows.Forms.GroupBox()
        Me.Label_score_id = New System.Windows.Forms.Label()
        Me.Label_score_value = New System.Windows.Forms.Label()
        Me.NumericUpDown_score = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox_score = New System.Windows.Forms.ComboBox()
        Me.Button_score_add = New System.Windows.Forms.Button()
        Me.GroupBox_score_manage = New System.Windows.Forms.GroupBox()
        Me.Button_score_del = New System.Windows.Forms.Button()
        Me.Button_score_clear = New System.Windows.Forms.Button()
        Me.ListBox_score_score = New System.Windows.Forms.ListBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox_Basic.SuspendLayout()
        Me.GroupBox_tag.SuspendLayout()
        Me.GroupBox_Position.SuspendLayout()
        CType(Me.NumericUpDown_Position_Radius_min, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Position_Radius, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Z, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_X, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_resultPreview.SuspendLayout()
        Me.GroupBox_entityOnly.SuspendLayout()
        Me.GroupBox_team.SuspendLayout()
        Me.GroupBox_playerOnly.SuspendLayout()
        Me.GroupBox_Misc.SuspendLayout()
        Me.GroupBox_scoreboard.SuspendLayout()
        Me.GroupBox_score_add.SuspendLayout()
        CType(Me.NumericUpDown_score, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_score_manage.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 67.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(553, 534)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(177, 27)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(112, 21)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "確定 (&O)"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cancel_Button.Location = New System.Drawing.Point(121, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(53, 21)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "取消"
        '
        'ComboBox_MainTarget
        '
        Me.ComboBox_MainTarget.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_MainTarget.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ComboBox_MainTarget.FormattingEnabled = True
        Me.ComboBox_MainTarget.Items.AddRange(New Object() {"@a 所有玩家", "@p 距離最近的玩家", "@r 隨機一個玩家／實體", "@e 所有實體", "@s 檢查輸入此指令的實體"})
        Me.ComboBox_MainTarget.Location = New System.Drawing.Point(6, 21)
        Me.ComboBox_MainTarget.Name = "ComboBox_MainTarget"
        Me.ComboBox_MainTarget.Size = New System.Drawing.Size(351, 24)
        Me.ComboBox_MainTarget.TabIndex = 1
        '
        'GroupBox_Basic
        '
        Me.GroupBox_Basic.Controls.Add(Me.ComboBox_MainTarget)
        Me.GroupBox_Basic.Location = New System.Drawing.Point(12, 14)
        Me.GroupBox_Basic.Name = "GroupBox_Basic"
        Me.GroupBox_Basic.Size = New System.Drawing.Size(363, 59)
        Me.GroupBox_Basic.TabIndex = 3
        Me.GroupBox_Basic.TabStop = False
        Me.GroupBox_Basic.Text = "基礎選項 ( 必要 )"
        '
        'GroupBox_tag
        '
        Me.GroupBox_tag.Controls.Add(Me.ListBox_tag)
        Me.GroupBox_tag.Controls.Add(Me.Label_tag2)
        Me.GroupBox_tag.Controls.Add(Me.Label_tag)
        Me.GroupBox_tag.Controls.Add(Me.TextBox_tag)
        Me.GroupBox_tag.Controls.Add(Me.CheckBox_tag)
        Me.GroupBox_tag.Location = New System.Drawing.Point(12, 217)
        Me.GroupBox_tag.Name = "GroupBox_tag"
        Me.GroupBox_tag.Size = New System.Drawing.Size(197, 126)
        Me.GroupBox_tag.TabIndex = 3
        Me.GroupBox_tag.TabStop = False
        Me.GroupBox_tag.Text = "標籤相關 ( 記分板的tag )"
        '
        'ListBox_tag
        '
        Me.ListBox_tag.Enabled = False
        Me.ListBox_tag.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ListBox_tag.FormattingEnabled = True
        Me.ListBox_tag.ItemHeight = 12
        Me.ListBox_tag.Items.AddRange(New Object() {"有指定的tag (預設)", "沒有指定的tag", "帶有任何一個tag", "沒有持有任何的tag"})
        Me.ListBox_tag.Location = New System.Drawing.Point(8, 65)
        Me.ListBox_tag.Name = "ListBox_tag"
        Me.ListBox_tag.Size = New System.Drawing.Size(181, 52)
        Me.ListBox_tag.TabIndex = 6
        '
        'Label_tag2
        '
        Me.Label_tag2.AutoSize = True
        Me.Label_tag2.Location = New System.Drawing.Point(6, 47)
        Me.Label_tag2.Name = "Label_tag2"
        Me.Label_tag2.Size = New System.Drawing.Size(65, 12)
        Me.Label_tag2.TabIndex = 5
        Me.Label_tag2.Text = "檢查模式↓"
        '
        'Label_tag
        '
        Me.Label_tag.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_tag.AutoSize = True
        Me.Label_tag.Location = New System.Drawing.Point(122, 22)
        Me.Label_tag.Name = "Label_tag"
        Me.Label_tag.Size = New System.Drawing.Size(67, 12)
        Me.Label_tag.TabIndex = 4
        Me.Label_tag.Text = "↓指定的tag"
        Me.Label_tag.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox_tag
        '
        Me.TextBox_tag.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_tag.Enabled = False
        Me.TextBox_tag.Location = New System.Drawing.Point(100, 37)
        Me.TextBox_tag.Name = "TextBox_tag"
        Me.TextBox_tag.Size = New System.Drawing.Size(89, 22)
        Me.TextBox_tag.TabIndex = 3
        '
        'CheckBox_tag
        '
        Me.CheckBox_tag.AutoSize = True
        Me.CheckBox_tag.Location = New System.Drawing.Point(8, 21)
        Me.CheckBox_tag.Name = "CheckBox_tag"
        Me.CheckBox_tag.Size = New System.Drawing.Size(86, 16)
        Me.CheckBox_tag.TabIndex = 2
        Me.CheckBox_tag.Text = "檢查tag標籤"
        Me.CheckBox_tag.UseVisualStyleBackColor = True
        '
        'TextBox_name
        '
        Me.TextBox_name.Enabled = False
        Me.TextBox_name.Location = New System.Drawing.Point(65, 44)
        Me.TextBox_name.Name = "TextBox_name"
        Me.TextBox_name.Size = New System.Drawing.Size(89, 22)
        Me.TextBox_name.TabIndex = 1
        '
        'CheckBox_name
        '
        Me.CheckBox_name.AutoSize = True
        Me.CheckBox_name.Location = New System.Drawing.Point(7, 21)
        Me.CheckBox_name.Name = "CheckBox_name"
        Me.CheckBox_name.Size = New System.Drawing.Size(108, 16)
        Me.CheckBox_name.TabIndex = 0
        Me.CheckBox_name.Text = "檢查自定義名稱"
        Me.CheckBox_name.UseVisualStyleBackColor = True
        '
        'GroupBox_Position
        '
        Me.GroupBox_Position.Controls.Add(Me.Label_Position_Radius_min)
        Me.GroupBox_Position.Controls.Add(Me.NumericUpDown_Position_Radius_min)
        Me.GroupBox_Position.Controls.Add(Me.CheckBox_Position_Radius_min)
        Me.GroupBox_Position.Controls.Add(Me.Label_Position_Radius)
        Me.GroupBox_Position.Controls.Add(Me.NumericUpDown_Position_Radius)
        Me.GroupBox_Position.Controls.Add(Me.CheckBox_Position_Radius)
        Me.GroupBox_Position.Controls.Add(Me.NumericUpDown_Z)
        Me.GroupBox_Position.Controls.Add(Me.Label_Z)
        Me.GroupBox_Position.Controls.Add(Me.NumericUpDown_Y)
        Me.GroupBox_Position.Controls.Add(Me.Label_Y)
        Me.GroupBox_Position.Controls.Add(Me.NumericUpDown_X)
        Me.GroupBox_Position.Controls.Add(Me.Label_X)
        Me.GroupBox_Position.Controls.Add(Me.CheckBox_Position_Center)
        Me.GroupBox_Position.Location = New System.Drawing.Point(12, 79)
        Me.GroupBox_Position.Name = "GroupBox_Position"
        Me.GroupBox_Position.Size = New System.Drawing.Size(363, 132)
        Me.GroupBox_Position.TabIndex = 2
        Me.GroupBox_Position.TabStop = False
        Me.GroupBox_Position.Text = "位置相關"
        '
        'Label_Position_Radius_min
        '
        Me.Label_Position_Radius_min.AutoSize = True
        Me.Label_Position_Radius_min.Location = New System.Drawing.Point(273, 50)
        Me.Label_Position_Radius_min.Name = "Label_Position_Radius_min"
        Me.Label_Position_Radius_min.Size = New System.Drawing.Size(41, 12)
        Me.Label_Position_Radius_min.TabIndex = 8
        Me.Label_Position_Radius_min.Text = "格以外"
        '
        'NumericUpDown_Position_Radius_min
        '
        Me.NumericUpDown_Position_Radius_min.Enabled = False
        Me.NumericUpDown_Position_Radius_min.Location = New System.Drawing.Point(210, 48)
        Me.NumericUpDown_Position_Radius_min.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown_Position_Radius_min.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_Position_Radius_min.Name = "NumericUpDown_Position_Radius_min"
        Me.NumericUpDown_Position_Radius_min.Size = New System.Drawing.Size(57, 22)
        Me.NumericUpDown_Position_Radius_min.TabIndex = 7
        Me.NumericUpDown_Position_Radius_min.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown_Position_Radius_min.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'CheckBox_Position_Radius_min
        '
        Me.CheckBox_Position_Radius_min.AutoSize = True
        Me.CheckBox_Position_Radius_min.Location = New System.Drawing.Point(140, 49)
        Me.CheckBox_Position_Radius_min.Name = "CheckBox_Position_Radius_min"
        Me.CheckBox_Position_Radius_min.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_Position_Radius_min.TabIndex = 6
        Me.CheckBox_Position_Radius_min.Text = "距離中心"
        Me.CheckBox_Position_Radius_min.UseVisualStyleBackColor = True
        '
        'Label_Position_Radius
        '
        Me.Label_Position_Radius.AutoSize = True
        Me.Label_Position_Radius.Location = New System.Drawing.Point(296, 22)
        Me.Label_Position_Radius.Name = "Label_Position_Radius"
        Me.Label_Position_Radius.Size = New System.Drawing.Size(41, 12)
        Me.Label_Position_Radius.TabIndex = 5
        Me.Label_Position_Radius.Text = "格以內"
        '
        'NumericUpDown_Position_Radius
        '
        Me.NumericUpDown_Position_Radius.Enabled = False
        Me.NumericUpDown_Position_Radius.Location = New System.Drawing.Point(233, 20)
        Me.NumericUpDown_Position_Radius.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown_Position_Radius.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_Position_Radius.Name = "NumericUpDown_Position_Radius"
        Me.NumericUpDown_Position_Radius.Size = New System.Drawing.Size(57, 22)
        Me.NumericUpDown_Position_Radius.TabIndex = 4
        Me.NumericUpDown_Position_Radius.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown_Position_Radius.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'CheckBox_Position_Radius
        '
        Me.CheckBox_Position_Radius.AutoSize = True
        Me.CheckBox_Position_Radius.Location = New System.Drawing.Point(140, 21)
        Me.CheckBox_Position_Radius.Name = "CheckBox_Position_Radius"
        Me.CheckBox_Position_Radius.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox_Position_Radius.TabIndex = 3
        Me.CheckBox_Position_Radius.Text = "中心往外半徑"
        Me.CheckBox_Position_Radius.UseVisualStyleBackColor = True
        '
        'NumericUpDown_Z
        '
        Me.NumericUpDown_Z.Enabled = False
        Me.NumericUpDown_Z.Location = New System.Drawing.Point(26, 94)
        Me.NumericUpDown_Z.Maximum = New Decimal(New Integer() {29999984, 0, 0, 0})
        Me.NumericUpDown_Z.Minimum = New Decimal(New Integer() {29999984, 0, 0, -2147483648})
        Me.NumericUpDown_Z.Name = "NumericUpDown_Z"
        Me.NumericUpDown_Z.Size = New System.Drawing.Size(91, 22)
        Me.NumericUpDown_Z.TabIndex = 2
        Me.NumericUpDown_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_Z
        '
        Me.Label_Z.AutoSize = True
        Me.Label_Z.Location = New System.Drawing.Point(7, 96)
        Me.Label_Z.Name = "Label_Z"
        Me.Label_Z.Size = New System.Drawing.Size(12, 12)
        Me.Label_Z.TabIndex = 1
        Me.Label_Z.Text = "Z"
        Me.Label_Z.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown_Y
        '
        Me.NumericUpDown_Y.Enabled = False
        Me.NumericUpDown_Y.Location = New System.Drawing.Point(26, 66)
        Me.NumericUpDown_Y.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_Y.Name = "NumericUpDown_Y"
        Me.NumericUpDown_Y.Size = New System.Drawing.Size(91, 22)
        Me.NumericUpDown_Y.TabIndex = 2
        Me.NumericUpDown_Y.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown_Y.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'Label_Y
        '
        Me.Label_Y.AutoSize = True
        Me.Label_Y.Location = New System.Drawing.Point(7, 68)
        Me.Label_Y.Name = "Label_Y"
        Me.Label_Y.Size = New System.Drawing.Size(13, 12)
        Me.Label_Y.TabIndex = 1
        Me.Label_Y.Text = "Y"
        Me.Label_Y.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown_X
        '
        Me.NumericUpDown_X.Enabled = False
        Me.NumericUpDown_X.Location = New System.Drawing.Point(26, 38)
        Me.NumericUpDown_X.Maximum = New Decimal(New Integer() {29999984, 0, 0, 0})
        Me.NumericUpDown_X.Minimum = New Decimal(New Integer() {29999984, 0, 0, -2147483648})
        Me.NumericUpDown_X.Name = "NumericUpDown_X"
        Me.NumericUpDown_X.Size = New System.Drawing.Size(91, 22)
        Me.NumericUpDown_X.TabIndex = 2
        Me.NumericUpDown_X.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_X
        '
        Me.Label_X.AutoSize = True
        Me.Label_X.Location = New System.Drawing.Point(7, 40)
        Me.Label_X.Name = "Label_X"
        Me.Label_X.Size = New System.Drawing.Size(13, 12)
        Me.Label_X.TabIndex = 1
        Me.Label_X.Text = "X"
        Me.Label_X.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox_Position_Center
        '
        Me.CheckBox_Position_Center.AutoSize = True
        Me.CheckBox_Position_Center.Location = New System.Drawing.Point(9, 21)
        Me.CheckBox_Position_Center.Name = "CheckBox_Position_Center"
        Me.CheckBox_Position_Center.Size = New System.Drawing.Size(108, 16)
        Me.CheckBox_Position_Center.TabIndex = 0
        Me.CheckBox_Position_Center.Text = "以座標為中心↓"
        Me.CheckBox_Position_Center.UseVisualStyleBackColor = True
        '
        'GroupBox_resultPreview
        '
        Me.GroupBox_resultPreview.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_resultPreview.Controls.Add(Me.Label_targetPreview)
        Me.GroupBox_resultPreview.Controls.Add(Me.VScrollBar_resultPreview)
        Me.GroupBox_resultPreview.Location = New System.Drawing.Point(12, 422)
        Me.GroupBox_resultPreview.Name = "GroupBox_resultPreview"
        Me.GroupBox_resultPreview.Size = New System.Drawing.Size(718, 106)
        Me.GroupBox_resultPreview.TabIndex = 4
        Me.GroupBox_resultPreview.TabStop = False
        Me.GroupBox_resultPreview.Text = "結果預覽"
        '
        'Label_targetPreview
        '
        Me.Label_targetPreview.AutoSize = True
        Me.Label_targetPreview.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label_targetPreview.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Label_targetPreview.Location = New System.Drawing.Point(12, 18)
        Me.Label_targetPreview.Name = "Label_targetPreview"
        Me.Label_targetPreview.Size = New System.Drawing.Size(136, 80)
        Me.Label_targetPreview.TabIndex = 1
        Me.Label_targetPreview.Text = "結果會顯示在這裡" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4"
        '
        'VScrollBar_resultPreview
        '
        Me.VScrollBar_resultPreview.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VScrollBar_resultPreview.Enabled = False
        Me.VScrollBar_resultPreview.Location = New System.Drawing.Point(693, 14)
        Me.VScrollBar_resultPreview.Name = "VScrollBar_resultPreview"
        Me.VScrollBar_resultPreview.Size = New System.Drawing.Size(19, 87)
        Me.VScrollBar_resultPreview.SmallChange = 6
        Me.VScrollBar_resultPreview.TabIndex = 0
        '
        'Label_comingsoon
        '
        Me.Label_comingsoon.AutoSize = True
        Me.Label_comingsoon.Location = New System.Drawing.Point(503, 386)
        Me.Label_comingsoon.Name = "Label_comingsoon"
        Me.Label_comingsoon.Size = New System.Drawing.Size(110, 12)
        Me.Label_comingsoon.TabIndex = 5
        Me.Label_comingsoon.Text = "更多選項即將推出..."
        '
        'Label_warning
        '
        Me.Label_warning.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_warning.BackColor = System.Drawing.Color.Firebrick
        Me.Label_warning.ForeColor = System.Drawing.Color.White
        Me.Label_warning.Location = New System.Drawing.Point(12, 534)
        Me.Label_warning.Name = "Label_warning"
        Me.Label_warning.Size = New System.Drawing.Size(535, 27)
        Me.Label_warning.TabIndex = 6
        Me.Label_warning.Text = "發生錯誤！" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "錯誤訊息顯示於此"
        Me.Label_warning.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_warning.Visible = False
        '
        'Timer_warning
        '
        Me.Timer_warning.Interval = 500
        '
        'ComboBox_name
        '
        Me.ComboBox_name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_name.Enabled = False
        Me.ComboBox_name.FormattingEnabled = True
        Me.ComboBox_name.Items.AddRange(New Object() {"是", "不是"})
        Me.ComboBox_name.Location = New System.Drawing.Point(7, 44)
        Me.ComboBox_name.Name = "ComboBox_name"
        Me.ComboBox_name.Size = New System.Drawing.Size(53, 20)
        Me.ComboBox_name.TabIndex = 3
        '
        'GroupBox_entityOnly
        '
        Me.GroupBox_entityOnly.Controls.Add(Me.Label_type)
        Me.GroupBox_entityOnly.Controls.Add(Me.ComboBox_type_type)
        Me.GroupBox_entityOnly.Controls.Add(Me.ComboBox_type_check)
        Me.GroupBox_entityOnly.Controls.Add(Me.CheckBox_type)
        Me.GroupBox_entityOnly.Location = New System.Drawing.Point(570, 21)
        Me.GroupBox_entityOnly.Name = "GroupBox_entityOnly"
        Me.GroupBox_entityOnly.Size = New System.Drawing.Size(160, 92)
        Me.GroupBox_entityOnly.TabIndex = 3
        Me.GroupBox_entityOnly.TabStop = False
        Me.GroupBox_entityOnly.Text = "非玩家實體專屬"
        '
        'Label_type
        '
        Me.Label_type.AutoSize = True
        Me.Label_type.Location = New System.Drawing.Point(8, 69)
        Me.Label_type.Name = "Label_type"
        Me.Label_type.Size = New System.Drawing.Size(134, 12)
        Me.Label_type.TabIndex = 7
        Me.Label_type.Text = "此功能僅支援1.11~1.12.2"
        '
        'ComboBox_type_type
        '
        Me.ComboBox_type_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_type_type.Enabled = False
        Me.ComboBox_type_type.FormattingEnabled = True
        Me.ComboBox_type_type.Items.AddRange(New Object() {"玩家", "盔甲架", "-----------", "骷髏", "凋零骷髏", "殭屍", "村民殭屍", "屍殼", "苦力怕", "蜘蛛"})
        Me.ComboBox_type_type.Location = New System.Drawing.Point(68, 44)
        Me.ComboBox_type_type.Name = "ComboBox_type_type"
        Me.ComboBox_type_type.Size = New System.Drawing.Size(86, 20)
        Me.ComboBox_type_type.TabIndex = 6
        '
        'ComboBox_type_check
        '
        Me.ComboBox_type_check.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_type_check.Enabled = False
        Me.ComboBox_type_check.FormattingEnabled = True
        Me.ComboBox_type_check.Items.AddRange(New Object() {"是", "不是"})
        Me.ComboBox_type_check.Location = New System.Drawing.Point(10, 44)
        Me.ComboBox_type_check.Name = "ComboBox_type_check"
        Me.ComboBox_type_check.Size = New System.Drawing.Size(53, 20)
        Me.ComboBox_type_check.TabIndex = 5
        '
        'CheckBox_type
        '
        Me.CheckBox_type.AutoSize = True
        Me.CheckBox_type.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox_type.Name = "CheckBox_type"
        Me.CheckBox_type.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox_type.TabIndex = 4
        Me.CheckBox_type.Text = "指定實體種類"
        Me.CheckBox_type.UseVisualStyleBackColor = True
        '
        'GroupBox_team
        '
        Me.GroupBox_team.Controls.Add(Me.TextBox_team)
        Me.GroupBox_team.Controls.Add(Me.ComboBox_team)
        Me.GroupBox_team.Controls.Add(Me.CheckBox_team)
        Me.GroupBox_team.Location = New System.Drawing.Point(12, 349)
        Me.GroupBox_team.Name = "GroupBox_team"
        Me.GroupBox_team.Size = New System.Drawing.Size(197, 67)
        Me.GroupBox_team.TabIndex = 7
        Me.GroupBox_team.TabStop = False
        Me.GroupBox_team.Text = "隊伍相關"
        '
        'TextBox_team
        '
        Me.TextBox_team.Enabled = False
        Me.TextBox_team.Location = New System.Drawing.Point(82, 37)
        Me.TextBox_team.Name = "TextBox_team"
        Me.TextBox_team.Size = New System.Drawing.Size(107, 22)
        Me.TextBox_team.TabIndex = 5
        '
        'ComboBox_team
        '
        Me.ComboBox_team.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_team.Enabled = False
        Me.ComboBox_team.FormattingEnabled = True
        Me.ComboBox_team.Items.AddRange(New Object() {"是", "不是"})
        Me.ComboBox_team.Location = New System.Drawing.Point(29, 37)
        Me.ComboBox_team.Name = "ComboBox_team"
        Me.ComboBox_team.Size = New System.Drawing.Size(47, 20)
        Me.ComboBox_team.TabIndex = 4
        '
        'CheckBox_team
        '
        Me.CheckBox_team.AutoSize = True
        Me.CheckBox_team.Location = New System.Drawing.Point(11, 21)
        Me.CheckBox_team.Name = "CheckBox_team"
        Me.CheckBox_team.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox_team.TabIndex = 0
        Me.CheckBox_team.Text = "隸屬的隊伍ID"
        Me.CheckBox_team.UseVisualStyleBackColor = True
        '
        'GroupBox_playerOnly
        '
        Me.GroupBox_playerOnly.Controls.Add(Me.ComboBox_gamemode_check)
        Me.GroupBox_playerOnly.Controls.Add(Me.ComboBox_gamemode_m)
        Me.GroupBox_playerOnly.Controls.Add(Me.CheckBox_gamemode)
        Me.GroupBox_playerOnly.Location = New System.Drawing.Point(381, 21)
        Me.GroupBox_playerOnly.Name = "GroupBox_playerOnly"
        Me.GroupBox_playerOnly.Size = New System.Drawing.Size(183, 92)
        Me.GroupBox_playerOnly.TabIndex = 4
        Me.GroupBox_playerOnly.TabStop = False
        Me.GroupBox_playerOnly.Text = "玩家專屬"
        '
        'ComboBox_gamemode_check
        '
        Me.ComboBox_gamemode_check.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_gamemode_check.Enabled = False
        Me.ComboBox_gamemode_check.FormattingEnabled = True
        Me.ComboBox_gamemode_check.Items.AddRange(New Object() {"是", "不是"})
        Me.ComboBox_gamemode_check.Location = New System.Drawing.Point(26, 44)
        Me.ComboBox_gamemode_check.Name = "ComboBox_gamemode_check"
        Me.ComboBox_gamemode_check.Size = New System.Drawing.Size(53, 20)
        Me.ComboBox_gamemode_check.TabIndex = 5
        '
        'ComboBox_gamemode_m
        '
        Me.ComboBox_gamemode_m.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_gamemode_m.Enabled = False
        Me.ComboBox_gamemode_m.FormattingEnabled = True
        Me.ComboBox_gamemode_m.Items.AddRange(New Object() {"生存模式", "創造模式", "冒險模式", "觀察者模式"})
        Me.ComboBox_gamemode_m.Location = New System.Drawing.Point(85, 44)
        Me.ComboBox_gamemode_m.Name = "ComboBox_gamemode_m"
        Me.ComboBox_gamemode_m.Size = New System.Drawing.Size(92, 20)
        Me.ComboBox_gamemode_m.TabIndex = 4
        '
        'CheckBox_gamemode
        '
        Me.CheckBox_gamemode.AutoSize = True
        Me.CheckBox_gamemode.Location = New System.Drawing.Point(9, 21)
        Me.CheckBox_gamemode.Name = "CheckBox_gamemode"
        Me.CheckBox_gamemode.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_gamemode.TabIndex = 0
        Me.CheckBox_gamemode.Text = "遊戲模式"
        Me.CheckBox_gamemode.UseVisualStyleBackColor = True
        '
        'GroupBox_Misc
        '
        Me.GroupBox_Misc.Controls.Add(Me.Button_advance)
        Me.GroupBox_Misc.Controls.Add(Me.TextBox_name)
        Me.GroupBox_Misc.Controls.Add(Me.CheckBox_name)
        Me.GroupBox_Misc.Controls.Add(Me.ComboBox_name)
        Me.GroupBox_Misc.Location = New System.Drawing.Point(215, 217)
        Me.GroupBox_Misc.Name = "GroupBox_Misc"
        Me.GroupBox_Misc.Size = New System.Drawing.Size(160, 199)
        Me.GroupBox_Misc.TabIndex = 8
        Me.GroupBox_Misc.TabStop = False
        Me.GroupBox_Misc.Text = "雜項"
        '
        'Button_advance
        '
        Me.Button_advance.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_advance.Location = New System.Drawing.Point(65, 153)
        Me.Button_advance.Name = "Button_advance"
        Me.Button_advance.Size = New System.Drawing.Size(89, 36)
        Me.Button_advance.TabIndex = 6
        Me.Button_advance.Text = "進階>>"
        Me.Button_advance.UseVisualStyleBackColor = True
        '
        'GroupBox_scoreboard
        '
        Me.GroupBox_scoreboard.Controls.Add(Me.ListBox_score_score)
        Me.GroupBox_scoreboard.Controls.Add(Me.GroupBox_score_manage)
        Me.GroupBox_scoreboard.Controls.Add(Me.GroupBox_score_add)
        Me.GroupBox_scoreboard.Controls.Add(Me.CheckBox_score)
        Me.GroupBox_scoreboard.Controls.Add(Me.Label_score)
        Me.GroupBox_scoreboard.Controls.Add(Me.ListBox_score_describe)
        Me.GroupBox_scoreboard.Location = New System.Drawing.Point(381, 119)
        Me.GroupBox_scoreboard.Name = "GroupBox_scoreboard"
        Me.GroupBox_scoreboard.Size = New System.Drawing.Size(349, 242)
        Me.GroupBox_scoreboard.TabIndex = 9
        Me.GroupBox_scoreboard.TabStop = False
        Me.GroupBox_scoreboard.Text = "記分板分數"
        '
        'Label_score
        '
        Me.Label_score.AutoSize = True
        Me.Label_score.Location = New System.Drawing.Point(170, 36)
        Me.Label_score.Name = "Label_score"
        Me.Label_score.Size = New System.Drawing.Size(53, 12)
        Me.Label_score.TabIndex = 1
        Me.Label_score.Text = "分數列表"
        '
        'ListBox_score_describe
        '
        Me.ListBox_score_describe.Enabled = False
        Me.ListBox_score_describe.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ListBox_score_describe.FormattingEnabled = True
        Me.ListBox_score_describe.ItemHeight = 16
        Me.ListBox_score_describe.Location = New System.Drawing.Point(169, 51)
        Me.ListBox_score_describe.Name = "ListBox_score_describe"
        Me.ListBox_score_describe.Size = New System.Drawing.Size(174, 180)
        Me.ListBox_score_describe.TabIndex = 0
        '
        'CheckBox_score
        '
        Me.CheckBox_score.AutoSize = True
        Me.CheckBox_score.Location = New System.Drawing.Point(9, 21)
        Me.CheckBox_score.Name = "CheckBox_score"
        Me.CheckBox_score.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox_score.TabIndex = 2
        Me.CheckBox_score.Text = "使用記分板"
        Me.CheckBox_score.UseVisualStyleBackColor = True
        '
        'TextBox_score_id
        '
        Me.TextBox_score_id.Enabled = False
        Me.TextBox_score_id.Location = New System.Drawing.Point(53, 19)
        Me.TextBox_score_id.MaxLength = 16
        Me.TextBox_score_id.Name = "TextBox_score_id"
        Me.TextBox_score_id.Size = New System.Drawing.Size(98, 22)
        Me.TextBox_score_id.TabIndex = 3
        '
        'GroupBox_score_add
        '
        Me.GroupBox_score_add.Controls.Add(Me.Button_score_add)
        Me.GroupBox_score_add.Controls.Add(Me.ComboBox_score)
        Me.GroupBox_score_add.Controls.Add(Me.NumericUpDown_score)
        Me.GroupBox_score_add.Controls.Add(Me.Label_score_value)
        Me.GroupBox_score_add.Controls.Add(Me.Label_score_id)
        Me.GroupBox_score_add.Controls.Add(Me.TextBox_score_id)
        Me.GroupBox_score_add.Location = New System.Drawing.Point(6, 43)
        Me.GroupBox_score_add.Name = "GroupBox_score_add"
        Me.GroupBox_score_add.Size = New System.Drawing.Size(157, 131)
        Me.GroupBox_score_add.TabIndex = 4
        Me.GroupBox_score_add.TabStop = False
        Me.GroupBox_score_add.Text = "添加項目"
        '
        'Label_score_id
        '
        Me.Label_score_id.AutoSize = True
        Me.Label_score_id.Location = New System.Drawing.Point(6, 22)
        Me.Label_score_id.Name = "Label_score_id"
        Me.Label_score_id.Size = New System.Drawing.Size(41, 12)
        Me.Label_score_id.TabIndex = 4
        Me.Label_score_id.Text = "計分項"
        '
        'Label_score_value
        '
        Me.Label_score_value.AutoSize = True
        Me.Label_score_value.Location = New System.Drawing.Point(6, 57)
        Me.Label_score_value.Name = "Label_score_value"
        Me.Label_score_value.Size = New System.Drawing.Size(29, 24)
        Me.Label_score_value.TabIndex = 5
        Me.Label_score_value.Text = "分數" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "條件"
        '
        'NumericUpDown_score
        '
        Me.NumericUpDown_score.Enabled = False
        Me.NumericUpDown_score.Location = New System.Drawing.Point(41, 73)
        Me.NumericUpDown_score.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.NumericUpDown_score.Minimum = New Decimal(New Integer() {-2147483648, 0, 0, -2147483648})
        Me.NumericUpDown_score.Name = "NumericUpDown_score"
        Me.NumericUpDown_score.Size = New System.Drawing.Size(110, 22)
        Me.NumericUpDown_score.TabIndex = 6
        Me.NumericUpDown_score.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBox_score
        '
        Me.ComboBox_score.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_score.Enabled = False
        Me.ComboBox_score.FormattingEnabled = True
        Me.ComboBox_score.Items.AddRange(New Object() {"等於 (含≧與≦)", "大於等於 ≧", "小於等於 ≦"})
        Me.ComboBox_score.Location = New System.Drawing.Point(41, 47)
        Me.ComboBox_score.Name = "ComboBox_score"
        Me.ComboBox_score.Size = New System.Drawing.Size(110, 20)
        Me.ComboBox_score.TabIndex = 7
        '
        'Button_score_add
        '
        Me.Button_score_add.Enabled = False
        Me.Button_score_add.Image = CType(resources.GetObject("Button_score_add.Image"), System.Drawing.Image)
        Me.Button_score_add.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_score_add.Location = New System.Drawing.Point(41, 99)
        Me.Button_score_add.Name = "Button_score_add"
        Me.Button_score_add.Size = New System.Drawing.Size(86, 25)
        Me.Button_score_add.TabIndex = 8
        Me.Button_score_add.Text = "添加"
        Me.Button_score_add.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_score_add.UseVisualStyleBackColor = True
        '
        'GroupBox_score_manage
        '
        Me.GroupBox_score_manage.Controls.Add(Me.Button_score_clear)
        Me.GroupBox_score_manage.Controls.Add(Me.Button_score_del)
        Me.GroupBox_score_manage.Location = New System.Drawing.Point(6, 180)
        Me.GroupBox_score_manage.Name = "GroupBox_score_manage"
        Me.GroupBox_score_manage.Size = New System.Drawing.Size(157, 51)
        Me.GroupBox_score_manage.TabIndex = 5
        Me.GroupBox_score_manage.TabStop = False
        Me.GroupBox_score_manage.Text = "處理現有項目"
        '
        'Button_score_del
        '
        Me.Button_score_del.Enabled = False
        Me.Button_score_del.Image = CType(resources.GetObject("Button_score_del.Image"), System.Drawing.Image)
        Me.Button_score_del.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_score_del.Location = New System.Drawing.Point(7, 19)
        Me.Button_score_del.Name = "Button_score_del"
        Me.Button_score_del.Size = New System.Drawing.Size(82, 25)
        Me.Button_score_del.TabIndex = 9
        Me.Button_score_del.Text = "單選刪除"
        Me.Button_score_del.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_score_del.UseVisualStyleBackColor = True
        '
        'Button_score_clear
        '
        Me.Button_score_clear.Enabled = False
        Me.Button_score_clear.Image = CType(resources.GetObject("Button_score_clear.Image"), System.Drawing.Image)
        Me.Button_score_clear.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_score_clear.Location = New System.Drawing.Point(95, 19)
        Me.Button_score_clear.Name = "Button_score_clear"
        Me.Button_score_clear.Size = New System.Drawing.Size(56, 25)
        Me.Button_score_clear.TabIndex = 10
        Me.Button_score_clear.Text = "全刪"
        Me.Button_score_clear.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_score_clear.UseVisualStyleBackColor = True
        '
        'ListBox_score_score
        '
        Me.ListBox_score_score.Enabled = False
        Me.ListBox_score_score.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ListBox_score_score.FormattingEnabled = True
        Me.ListBox_score_score.ItemHeight = 12
        Me.ListBox_score_score.Location = New System.Drawing.Point(199, 188)
        Me.ListBox_score_score.Name = "ListBox_score_score"
        Me.ListBox_score_score.Size = New System.Drawing.Size(144, 40)
        Me.ListBox_score_score.TabIndex = 6
        Me.ListBox_score_score.Visible = False
        '
        'Dialog_TargetSelect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(742, 572)
        Me.Controls.Add(Me.GroupBox_scoreboard)
        Me.Controls.Add(Me.GroupBox_Misc)
        Me.Controls.Add(Me.GroupBox_Position)
        Me.Controls.Add(Me.GroupBox_playerOnly)
        Me.Controls.Add(Me.Label_comingsoon)
        Me.Controls.Add(Me.GroupBox_team)
        Me.Controls.Add(Me.GroupBox_entityOnly)
        Me.Controls.Add(Me.GroupBox_tag)
        Me.Controls.Add(Me.Label_warning)
        Me.Controls.Add(Me.GroupBox_resultPreview)
        Me.Controls.Add(Me.GroupBox_Basic)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog_TargetSelect"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "選擇目標"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox_Basic.ResumeLayout(False)
        Me.GroupBox_tag.ResumeLayout(False)
        Me.GroupBox_tag.PerformLayout()
        Me.GroupBox_Position.ResumeLayout(False)
        Me.GroupBox_Position.PerformLayout()
        CType(Me.NumericUpDown_Position_Radius_min, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Position_Radius, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Z, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Y, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_X, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_resultPreview.ResumeLayout(False)
        Me.GroupBox_resultPreview.PerformLayout()
        Me.GroupBox_entityOnly.ResumeLayout(False)
        Me.GroupBox_entityOnly.PerformLayout()
        Me.GroupBox_team.ResumeLayout(False)
        Me.GroupBox_team.PerformLayout()
        Me.GroupBox_playerOnly.ResumeLayout(False)
        Me.GroupBox_playerOnly.PerformLayout()
        Me.GroupBox_Misc.ResumeLayout(False)
        Me.GroupBox_Misc.PerformLayout()
        Me.GroupBox_scoreboard.ResumeLayout(False)
        Me.GroupBox_scoreboard.PerformLayout()
        Me.GroupBox_score_add.ResumeLayout(False)
        Me.GroupBox_score_add.PerformLayout()
        CType(Me.NumericUpDown_score, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_score_manage.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents ComboBox_MainTarget As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox_Basic As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox_resultPreview As System.Windows.Forms.GroupBox
    Friend WithEvents VScrollBar_resultPreview As System.Windows.Forms.VScrollBar
    Friend WithEvents Label_targetPreview As System.Windows.Forms.Label
    Friend WithEvents Label_comingsoon As Label
    Friend WithEvents GroupBox_Position As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_Position_Center As System.Windows.Forms.CheckBox
    Friend WithEvents Label_X As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_X As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_Z As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_Z As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_Y As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_Y As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Position_Radius As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown_Position_Radius As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_Position_Radius As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_Position_Radius_min As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox_Position_Radius_min As System.Windows.Forms.CheckBox
    Friend WithEvents Label_Position_Radius_min As System.Windows.Forms.Label
    Friend WithEvents GroupBox_tag As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_name As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_name As System.Windows.Forms.TextBox
    Friend WithEvents Label_warning As System.Windows.Forms.Label
    Friend WithEvents Timer_warning As System.Windows.Forms.Timer
    Friend WithEvents TextBox_tag As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_tag As System.Windows.Forms.CheckBox
    Friend WithEvents Label_tag As System.Windows.Forms.Label
    Friend WithEvents Label_tag2 As System.Windows.Forms.Label
    Friend WithEvents ListBox_tag As System.Windows.Forms.ListBox
    Friend WithEvents ComboBox_name As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox_entityOnly As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_type As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox_type_check As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_type_type As System.Windows.Forms.ComboBox
    Friend WithEvents Label_type As System.Windows.Forms.Label
    Friend WithEvents GroupBox_team As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_team As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox_team As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox_team As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox_playerOnly As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_gamemode As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox_gamemode_check As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_gamemode_m As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox_Misc As System.Windows.Forms.GroupBox
    Friend WithEvents Button_advance As System.Windows.Forms.Button
    Friend WithEvents GroupBox_scoreboard As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox_score_describe As System.Windows.Forms.ListBox
    Friend WithEvents Label_score As System.Windows.Forms.Label
    Friend WithEvents CheckBox_score As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_score_id As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox_score_add As System.Windows.Forms.GroupBox
    Friend WithEvents Label_score_id As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_score As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_score_value As System.Windows.Forms.Label
    Friend WithEvents ComboBox_score As System.Windows.Forms.ComboBox
    Friend WithEvents Button_score_add As System.Windows.Forms.Button
    Friend WithEvents GroupBox_score_manage As System.Windows.Forms.GroupBox
    Friend WithEvents Button_score_del As System.Windows.Forms.Button
    Friend WithEvents Button_score_clear As System.Windows.Forms.Button
    Friend WithEvents ListBox_score_score As System.Windows.Forms.ListBox
End Class
