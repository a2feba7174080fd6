Partial Class Form_TechnicalBlock
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0009 - 水(源)", "0009-水(源).png")
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0011 - 岩漿(源)", "0011-岩漿(源).png")
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0017:12 - 橡木原木(六面樹皮)", "0017-12-橡木原木(六面樹皮).png")
        Dim ListViewItem4 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0017:13 - 杉木原木(六面樹皮)", "0017-13-杉木原木(六面樹皮).png")
        Dim ListViewItem5 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0017:14 - 樺木原木(六面樹皮)", "0017-14-樺木原木(六面樹皮).png")
        Dim ListViewItem6 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0017:15 - 叢林木原木(六面樹皮)", "0017-15-叢林木原木(六面樹皮).png")
        Dim ListViewItem7 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0034 - 活塞臂", "0034-活塞臂.png")
        Dim ListViewItem8 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0043:8 - 平滑的雙層石半磚", "0043-8-平滑的雙層石半磚.png")
        Dim ListViewItem9 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0043:9 - 平滑的雙層砂岩半磚", "0043-9-平滑的雙層砂岩半磚.png")
        Dim ListViewItem10 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0046:1 - 危險的TNT", "0046-1-危險的TNT.png")
        Dim ListViewItem11 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0051 - 火", "0051-火.png")
        Dim ListViewItem12 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0059 - 小麥作物方塊", "0059-小麥作物方塊.png")
        Dim ListViewItem13 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0060 - 耕地", "0060-耕地.png")
        Dim ListViewItem14 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0062 - 燃燒中的熔爐", "0062-燃燒中的熔爐.png")
        Dim ListViewItem15 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0074 - 發亮紅石礦", "0074-發亮紅石礦.png")
        Dim ListViewItem16 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0075 - 熄滅的紅石火把", "0075-熄滅的紅石火把.png")
        Dim ListViewItem17 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0083 - 甘蔗(方塊)", "0083-甘蔗(方塊).png")
        Dim ListViewItem18 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0086:4 - 無臉南瓜", "0086-無臉南瓜.png")
        Dim ListViewItem19 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0090 - 地獄傳送門", "0090-地獄傳送門.png")
        Dim ListViewItem20 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0092 - 蛋糕(方塊型態)", "0092-蛋糕(方塊型態).png")
        Dim ListViewItem21 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0094 - 充能的紅石中繼器", "0094-充能的紅石中繼器.png")
        Dim ListViewItem22 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0099 - 棕蘑菇方塊", "0099-棕蘑菇方塊.png")
        Dim ListViewItem23 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0100 - 紅蘑菇方塊", "0100-紅蘑菇方塊.png")
        Dim ListViewItem24 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0104 - 南瓜梗", "0104-南瓜梗.png")
        Dim ListViewItem25 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0105 - 西瓜梗", "0105-西瓜梗.png")
        Dim ListViewItem26 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0118 - 有水的鍋釜方塊", "0118-鍋釜方塊.png")
        Dim ListViewItem27 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0119 - 終界傳送門", "0119-終界傳送門.png")
        Dim ListViewItem28 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0127 - 可可豆(方塊)", "0127-可可豆(方塊).png")
        Dim ListViewItem29 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0137 - 指令方塊(脈衝式)", "0137-指令方塊(脈衝式).png")
        Dim ListViewItem30 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0141 - 紅蘿蔔方塊", "0141-紅蘿蔔方塊.png")
        Dim ListViewItem31 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0142 - 馬鈴薯方塊", "0142-馬鈴薯方塊.png")
        Dim ListViewItem32 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0150 - 充能的紅石比較器", "0150-充能的紅石比較器.png")
        Dim ListViewItem33 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0162:12 - 相思木原木(六面樹皮)", "0162-12-相思木原木(六面樹皮).png")
        Dim ListViewItem34 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0162:13 - 黑橡木原木(六面樹皮)", "0162-13-黑橡木原木(六面樹皮).png")
        Dim ListViewItem35 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0166 - 屏障", "0166-屏障.png")
        Dim ListViewItem36 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0170 - 乾草捆(六面)", "0170-乾草捆(六面).png")
        Dim ListViewItem37 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0207 - 甜菜作物方塊", "0207-甜菜作物方塊.png")
        Dim ListViewItem38 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0208 - 草徑", "0208-草徑.png")
        Dim ListViewItem39 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0209 - 終界折躍門", "0209-終界折躍門.png")
        Dim ListViewItem40 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0210 - 指令方塊(重複型)", "0210-指令方塊(重複型).png")
        Dim ListViewItem41 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("0211 - 指令方塊(連鎖型)", "0211-指令方塊(連鎖型).png")
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_TechnicalBlock))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.BottomMessage = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.目錄MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.複製指令ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.呼叫主選單ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.關閉此視窗ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.結束整個程式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Group_BlockSelect = New System.Windows.Forms.GroupBox()
        Me.ListView_SelectBlock = New System.Windows.Forms.ListView()
        Me.ImageList_Blocks = New System.Windows.Forms.ImageList(Me.components)
        Me.Label_BlockImage = New System.Windows.Forms.Label()
        Me.Label_SelectedBlock = New System.Windows.Forms.Label()
        Me.Group_CommandType = New System.Windows.Forms.GroupBox()
        Me.TabControl_CommandType = New System.Windows.Forms.TabControl()
        Me.TabPage_give = New System.Windows.Forms.TabPage()
        Me.Label_give02 = New System.Windows.Forms.Label()
        Me.NumericUpDown_give = New System.Windows.Forms.NumericUpDown()
        Me.Label_give01 = New System.Windows.Forms.Label()
        Me.Label_give03 = New System.Windows.Forms.Label()
        Me.ComboBox_give = New System.Windows.Forms.ComboBox()
        Me.TabPage_setblock = New System.Windows.Forms.TabPage()
        Me.TextBox_setblock_Z = New System.Windows.Forms.TextBox()
        Me.Button_setblock_position = New System.Windows.Forms.Button()
        Me.Label_setblock01 = New System.Windows.Forms.Label()
        Me.TextBox_setblock_Y = New System.Windows.Forms.TextBox()
        Me.TextBox_setblock_X = New System.Windows.Forms.TextBox()
        Me.ListBox_CommandType = New System.Windows.Forms.ListBox()
        Me.Group_IDtype = New System.Windows.Forms.GroupBox()
        Me.ListBox_IDType = New System.Windows.Forms.ListBox()
        Me.Button_Output = New System.Windows.Forms.Button()
        Me.Button_Copy = New System.Windows.Forms.Button()
        Me.Text_OutPut = New System.Windows.Forms.TextBox()
        Me.TabControl_Blocks = New System.Windows.Forms.TabControl()
        Me.TabPage_0009 = New System.Windows.Forms.TabPage()
        Me.Group_Block0009_02 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0009_02 = New System.Windows.Forms.Label()
        Me.Group_Block0009_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0009_01 = New System.Windows.Forms.Label()
        Me.TabPage_0011 = New System.Windows.Forms.TabPage()
        Me.Group_Block0011_02 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0011_02 = New System.Windows.Forms.Label()
        Me.Group_Block0011_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0011_01 = New System.Windows.Forms.Label()
        Me.TabPage_0017_12 = New System.Windows.Forms.TabPage()
        Me.PictureBox_Block0017_12_02 = New System.Windows.Forms.PictureBox()
        Me.Group_Block0017_12_02 = New System.Windows.Forms.GroupBox()
        Me.PictureBox_Block0017_12_01 = New System.Windows.Forms.PictureBox()
        Me.Label_Block0017_12_02 = New System.Windows.Forms.Label()
        Me.Group_Block0017_12_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0017_12_01 = New System.Windows.Forms.Label()
        Me.TabPage_0017_13 = New System.Windows.Forms.TabPage()
        Me.PictureBox_Block0017_13_02 = New System.Windows.Forms.PictureBox()
        Me.Group_Block0017_13_02 = New System.Windows.Forms.GroupBox()
        Me.PictureBox_Block0017_13_01 = New System.Windows.Forms.PictureBox()
        Me.Label_Block0017_13_02 = New System.Windows.Forms.Label()
        Me.Group_Block0017_13_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0017_13_01 = New System.Windows.Forms.Label()
        Me.TabPage_0017_14 = New System.Windows.Forms.TabPage()
        Me.PictureBox_Block0017_14_02 = New System.Windows.Forms.PictureBox()
        Me.Group_Block0017_14_02 = New System.Windows.Forms.GroupBox()
        Me.PictureBox_Block0017_14_01 = New System.Windows.Forms.PictureBox()
        Me.Label_Block0017_14_02 = New System.Windows.Forms.Label()
        Me.Group_Block0017_14_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0017_14_01 = New System.Windows.Forms.Label()
        Me.TabPage_0017_15 = New System.Windows.Forms.TabPage()
        Me.PictureBox_Block0017_15_02 = New System.Windows.Forms.PictureBox()
        Me.Group_Block0017_15_02 = New System.Windows.Forms.GroupBox()
        Me.PictureBox_Block0017_15_01 = New System.Windows.Forms.PictureBox()
        Me.Label_Block0017_15_02 = New System.Windows.Forms.Label()
        Me.Group_Block0017_15_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0017_15_01 = New System.Windows.Forms.Label()
        Me.TabPage_0034 = New System.Windows.Forms.TabPage()
        Me.Group_Block0034_03 = New System.Windows.Forms.GroupBox()
        Me.ComboBox_Block0034_01 = New System.Windows.Forms.ComboBox()
        Me.PictureBox_Block0034_01 = New System.Windows.Forms.PictureBox()
        Me.Group_Block0034_02 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0034_02 = New System.Windows.Forms.Label()
        Me.Group_Block0034_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0034_01 = New System.Windows.Forms.Label()
        Me.TabPage_0043_8 = New System.Windows.Forms.TabPage()
        Me.PictureBox_Block0043_8_01 = New System.Windows.Forms.PictureBox()
        Me.Group_Block0043_8_02 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0043_8_02 = New System.Windows.Forms.Label()
        Me.Group_Block0043_8_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0043_8_01 = New System.Windows.Forms.Label()
        Me.TabPage_0043_9 = New System.Windows.Forms.TabPage()
        Me.PictureBox_Block0043_9_01 = New System.Windows.Forms.PictureBox()
        Me.Group_Block0043_9_02 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0043_9_02 = New System.Windows.Forms.Label()
        Me.Group_Block0043_9_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0043_9_01 = New System.Windows.Forms.Label()
        Me.TabPage_0046_1 = New System.Windows.Forms.TabPage()
        Me.Group_Block0046_1_02 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0046_1_02 = New System.Windows.Forms.Label()
        Me.Group_Block0046_1_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0046_1_01 = New System.Windows.Forms.Label()
        Me.TabPage_0051 = New System.Windows.Forms.TabPage()
        Me.Group_Block0051_02 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0051_02 = New System.Windows.Forms.Label()
        Me.Group_Block0051_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0051_01 = New System.Windows.Forms.Label()
        Me.TabPage_0059 = New System.Windows.Forms.TabPage()
        Me.Group_Block0059_03 = New System.Windows.Forms.GroupBox()
        Me.ComboBox_Block0059_01 = New System.Windows.Forms.ComboBox()
        Me.PictureBox_Block0059_01 = New System.Windows.Forms.PictureBox()
        Me.Group_Block0059_02 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0059_02 = New System.Windows.Forms.Label()
        Me.Group_Block0059_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0059_01 = New System.Windows.Forms.Label()
        Me.TabPage_0060 = New System.Windows.Forms.TabPage()
        Me.Group_Block0060_02 = New System.Windows.Forms.GroupBox()
        Me.PictureBox_Block0060_01 = New System.Windows.Forms.PictureBox()
        Me.Label_Block0060_02 = New System.Windows.Forms.Label()
        Me.Group_Block0060_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0060_01 = New System.Windows.Forms.Label()
        Me.TabPage_0062 = New System.Windows.Forms.TabPage()
        Me.Group_Block0062_03 = New System.Windows.Forms.GroupBox()
        Me.ComboBox_Block0062_01 = New System.Windows.Forms.ComboBox()
        Me.PictureBox_Block0062_02 = New System.Windows.Forms.PictureBox()
        Me.Group_Block0062_02 = New System.Windows.Forms.GroupBox()
        Me.PictureBox_Block0062_01 = New System.Windows.Forms.PictureBox()
        Me.Label_Block0062_02 = New System.Windows.Forms.Label()
        Me.Group_Block0062_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0062_01 = New System.Windows.Forms.Label()
        Me.TabPage_0074 = New System.Windows.Forms.TabPage()
        Me.Group_Block0074_02 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0074_02 = New System.Windows.Forms.Label()
        Me.PictureBox_Block0074_01 = New System.Windows.Forms.PictureBox()
        Me.Group_Block0074_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0074_01 = New System.Windows.Forms.Label()
        Me.TabPage_0075 = New System.Windows.Forms.TabPage()
        Me.Group_Block0075_02 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0075_02 = New System.Windows.Forms.Label()
        Me.PictureBox_Block0075_01 = New System.Windows.Forms.PictureBox()
        Me.Group_Block0075_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0075_01 = New System.Windows.Forms.Label()
        Me.TabPage_0083 = New System.Windows.Forms.TabPage()
        Me.Group_Block0083_03 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown_Block0083_01 = New System.Windows.Forms.NumericUpDown()
        Me.Group_Block0083_02 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0083_02 = New System.Windows.Forms.Label()
        Me.PictureBox_Block0083_01 = New System.Windows.Forms.PictureBox()
        Me.Group_Block0083_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0083_01 = New System.Windows.Forms.Label()
        Me.TabPage_0086 = New System.Windows.Forms.TabPage()
        Me.Group_Block0086_02 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0086_03 = New System.Windows.Forms.Label()
        Me.PictureBox_Block0086_01 = New System.Windows.Forms.PictureBox()
        Me.Label_Block0086_02 = New System.Windows.Forms.Label()
        Me.PictureBox_Block0086_02 = New System.Windows.Forms.PictureBox()
        Me.Group_Block0086_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0086_01 = New System.Windows.Forms.Label()
        Me.TabPage_0090 = New System.Windows.Forms.TabPage()
        Me.Group_Block0090_03 = New System.Windows.Forms.GroupBox()
        Me.ComboBox_Block0090_01 = New System.Windows.Forms.ComboBox()
        Me.Group_Block0090_02 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0090_02 = New System.Windows.Forms.Label()
        Me.Group_Block0090_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0090_01 = New System.Windows.Forms.Label()
        Me.TabPage_0092 = New System.Windows.Forms.TabPage()
        Me.Group_Block0092_03 = New System.Windows.Forms.GroupBox()
        Me.ComboBox_Block0092_01 = New System.Windows.Forms.ComboBox()
        Me.Group_Block0092_02 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0092_02 = New System.Windows.Forms.Label()
        Me.Group_Block0092_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0092_01 = New System.Windows.Forms.Label()
        Me.TabPage_0094 = New System.Windows.Forms.TabPage()
        Me.PictureBox_Block0094_01 = New System.Windows.Forms.PictureBox()
        Me.Group_Block0094_03 = New System.Windows.Forms.GroupBox()
        Me.ComboBox_Block0094_02 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Block0094_01 = New System.Windows.Forms.ComboBox()
        Me.Group_Block0094_02 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0094_02 = New System.Windows.Forms.Label()
        Me.Group_Block0094_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0094_01 = New System.Windows.Forms.Label()
        Me.TabPage_0099 = New System.Windows.Forms.TabPage()
        Me.PictureBox_Block0099_02 = New System.Windows.Forms.PictureBox()
        Me.Group_Block0099_02 = New System.Windows.Forms.GroupBox()
        Me.PictureBox_Block0099_01 = New System.Windows.Forms.PictureBox()
        Me.Label_Block0099_02 = New System.Windows.Forms.Label()
        Me.Group_Block0099_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0099_01 = New System.Windows.Forms.Label()
        Me.TabPage_0100 = New System.Windows.Forms.TabPage()
        Me.PictureBox_Block0100_02 = New System.Windows.Forms.PictureBox()
        Me.Group_Block0100_02 = New System.Windows.Forms.GroupBox()
        Me.PictureBox_Block0100_01 = New System.Windows.Forms.PictureBox()
        Me.Label_Block0100_02 = New System.Windows.Forms.Label()
        Me.Group_Block0100_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0100_01 = New System.Windows.Forms.Label()
        Me.TabPage_0104 = New System.Windows.Forms.TabPage()
        Me.Group_Block0104_03 = New System.Windows.Forms.GroupBox()
        Me.ComboBox_Block0104_01 = New System.Windows.Forms.ComboBox()
        Me.PictureBox_Block0104_01 = New System.Windows.Forms.PictureBox()
        Me.Group_Block0104_02 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0104_02 = New System.Windows.Forms.Label()
        Me.Group_Block0104_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0104_01 = New System.Windows.Forms.Label()
        Me.TabPage_0105 = New System.Windows.Forms.TabPage()
        Me.Group_Block0105_03 = New System.Windows.Forms.GroupBox()
        Me.ComboBox_Block0105_01 = New System.Windows.Forms.ComboBox()
        Me.PictureBox_Block0105_01 = New System.Windows.Forms.PictureBox()
        Me.Group_Block0105_02 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0105_02 = New System.Windows.Forms.Label()
        Me.Group_Block0105_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0105_01 = New System.Windows.Forms.Label()
        Me.TabPage_0118 = New System.Windows.Forms.TabPage()
        Me.Group_Block0118_03 = New System.Windows.Forms.GroupBox()
        Me.ComboBox_Block0118_01 = New System.Windows.Forms.ComboBox()
        Me.PictureBox_Block0118_01 = New System.Windows.Forms.PictureBox()
        Me.Group_Block0118_02 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0118_02 = New System.Windows.Forms.Label()
        Me.Group_Block0118_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0118_01 = New System.Windows.Forms.Label()
        Me.TabPage_0119 = New System.Windows.Forms.TabPage()
        Me.PictureBox_Block0119_01 = New System.Windows.Forms.PictureBox()
        Me.Group_Block0119_02 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0119_02 = New System.Windows.Forms.Label()
        Me.Group_Block0119_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0119_01 = New System.Windows.Forms.Label()
        Me.TabPage_0127 = New System.Windows.Forms.TabPage()
        Me.PictureBox_Block0127_01 = New System.Windows.Forms.PictureBox()
        Me.Group_Block0127_03 = New System.Windows.Forms.GroupBox()
        Me.ComboBox_Block0127_02 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Block0127_01 = New System.Windows.Forms.ComboBox()
        Me.Group_Block0127_02 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0127_02 = New System.Windows.Forms.Label()
        Me.Group_Block0127_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0127_01 = New System.Windows.Forms.Label()
        Me.TabPage_0137 = New System.Windows.Forms.TabPage()
        Me.CheckBox_Block0137_01 = New System.Windows.Forms.CheckBox()
        Me.Group_Block0137_02 = New System.Windows.Forms.GroupBox()
        Me.ComboBox_Block0137_02 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Block0137_01 = New System.Windows.Forms.ComboBox()
        Me.Group_Block0137_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0137_01 = New System.Windows.Forms.Label()
        Me.TabPage_0141 = New System.Windows.Forms.TabPage()
        Me.Group_Block0141_03 = New System.Windows.Forms.GroupBox()
        Me.ComboBox_Block0141_01 = New System.Windows.Forms.ComboBox()
        Me.PictureBox_Block0141_01 = New System.Windows.Forms.PictureBox()
        Me.Group_Block0141_02 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0141_02 = New System.Windows.Forms.Label()
        Me.Group_Block0141_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0141_01 = New System.Windows.Forms.Label()
        Me.TabPage_0142 = New System.Windows.Forms.TabPage()
        Me.Group_Block0142_03 = New System.Windows.Forms.GroupBox()
        Me.ComboBox_Block0142_01 = New System.Windows.Forms.ComboBox()
        Me.PictureBox_Block0142_01 = New System.Windows.Forms.PictureBox()
        Me.Group_Block0142_02 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0142_02 = New System.Windows.Forms.Label()
        Me.Group_Block0142_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0142_01 = New System.Windows.Forms.Label()
        Me.TabPage_0150 = New System.Windows.Forms.TabPage()
        Me.PictureBox_Block0150_01 = New System.Windows.Forms.PictureBox()
        Me.Group_Block0150_03 = New System.Windows.Forms.GroupBox()
        Me.ComboBox_Block0150_03 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Block0150_02 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Block0150_01 = New System.Windows.Forms.ComboBox()
        Me.Group_Block0150_02 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0150_02 = New System.Windows.Forms.Label()
        Me.Group_Block0150_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0150_01 = New System.Windows.Forms.Label()
        Me.TabPage_0162_12 = New System.Windows.Forms.TabPage()
        Me.PictureBox_Block0162_12_02 = New System.Windows.Forms.PictureBox()
        Me.Group_Block0162_12_02 = New System.Windows.Forms.GroupBox()
        Me.PictureBox_Block0162_12_01 = New System.Windows.Forms.PictureBox()
        Me.Label_Block0162_12_02 = New System.Windows.Forms.Label()
        Me.Group_Block0162_12_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0162_12_01 = New System.Windows.Forms.Label()
        Me.TabPage_0162_13 = New System.Windows.Forms.TabPage()
        Me.PictureBox_Block0162_13_02 = New System.Windows.Forms.PictureBox()
        Me.Group_Block0162_13_02 = New System.Windows.Forms.GroupBox()
        Me.PictureBox_Block0162_13_01 = New System.Windows.Forms.PictureBox()
        Me.Label_Block0162_13_02 = New System.Windows.Forms.Label()
        Me.Group_Block0162_13_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0162_13_01 = New System.Windows.Forms.Label()
        Me.TabPage_0166 = New System.Windows.Forms.TabPage()
        Me.PictureBox_Block0166_01 = New System.Windows.Forms.PictureBox()
        Me.Group_Block0166_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0166_01 = New System.Windows.Forms.Label()
        Me.TabPage_0170 = New System.Windows.Forms.TabPage()
        Me.PictureBox_Block0170_01 = New System.Windows.Forms.PictureBox()
        Me.Group_Block0170_02 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0170_02 = New System.Windows.Forms.Label()
        Me.Group_Block0170_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0170_01 = New System.Windows.Forms.Label()
        Me.TabPage_0207 = New System.Windows.Forms.TabPage()
        Me.Group_Block0207_03 = New System.Windows.Forms.GroupBox()
        Me.ComboBox_Block0207_01 = New System.Windows.Forms.ComboBox()
        Me.PictureBox_Block0207_01 = New System.Windows.Forms.PictureBox()
        Me.Group_Block0207_02 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0207_02 = New System.Windows.Forms.Label()
        Me.Group_Block0207_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0207_01 = New System.Windows.Forms.Label()
        Me.TabPage_0208 = New System.Windows.Forms.TabPage()
        Me.PictureBox_Block0208_01 = New System.Windows.Forms.PictureBox()
        Me.Group_Block0208_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0208_01 = New System.Windows.Forms.Label()
        Me.TabPage_0209 = New System.Windows.Forms.TabPage()
        Me.PictureBox_Block0209_01 = New System.Windows.Forms.PictureBox()
        Me.Group_Block0209_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0209_01 = New System.Windows.Forms.Label()
        Me.TabPage_0210 = New System.Windows.Forms.TabPage()
        Me.CheckBox_Block0210_01 = New System.Windows.Forms.CheckBox()
        Me.Group_Block0210_02 = New System.Windows.Forms.GroupBox()
        Me.ComboBox_Block0210_02 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Block0210_01 = New System.Windows.Forms.ComboBox()
        Me.Group_Block0210_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0210_01 = New System.Windows.Forms.Label()
        Me.TabPage_0211 = New System.Windows.Forms.TabPage()
        Me.CheckBox_Block0211_01 = New System.Windows.Forms.CheckBox()
        Me.Group_Block0211_02 = New System.Windows.Forms.GroupBox()
        Me.ComboBox_Block0211_02 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Block0211_01 = New System.Windows.Forms.ComboBox()
        Me.Group_Block0211_01 = New System.Windows.Forms.GroupBox()
        Me.Label_Block0211_01 = New System.Windows.Forms.Label()
        Me.Button_target = New System.Windows.Forms.Button()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.Group_BlockSelect.SuspendLayout()
        Me.Group_CommandType.SuspendLayout()
        Me.TabControl_CommandType.SuspendLayout()
        Me.TabPage_give.SuspendLayout()
        CType(Me.NumericUpDown_give, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_setblock.SuspendLayout()
        Me.Group_IDtype.SuspendLayout()
        Me.TabControl_Blocks.SuspendLayout()
        Me.TabPage_0009.SuspendLayout()
        Me.Group_Block0009_02.SuspendLayout()
        Me.Group_Block0009_01.SuspendLayout()
        Me.TabPage_0011.SuspendLayout()
        Me.Group_Block0011_02.SuspendLayout()
        Me.Group_Block0011_01.SuspendLayout()
        Me.TabPage_0017_12.SuspendLayout()
        CType(Me.PictureBox_Block0017_12_02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0017_12_02.SuspendLayout()
        CType(Me.PictureBox_Block0017_12_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0017_12_01.SuspendLayout()
        Me.TabPage_0017_13.SuspendLayout()
        CType(Me.PictureBox_Block0017_13_02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0017_13_02.SuspendLayout()
        CType(Me.PictureBox_Block0017_13_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0017_13_01.SuspendLayout()
        Me.TabPage_0017_14.SuspendLayout()
        CType(Me.PictureBox_Block0017_14_02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0017_14_02.SuspendLayout()
        CType(Me.PictureBox_Block0017_14_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0017_14_01.SuspendLayout()
        Me.TabPage_0017_15.SuspendLayout()
        CType(Me.PictureBox_Block0017_15_02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0017_15_02.SuspendLayout()
        CType(Me.PictureBox_Block0017_15_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0017_15_01.SuspendLayout()
        Me.TabPage_0034.SuspendLayout()
        Me.Group_Block0034_03.SuspendLayout()
        CType(Me.PictureBox_Block0034_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0034_02.SuspendLayout()
        Me.Group_Block0034_01.SuspendLayout()
        Me.TabPage_0043_8.SuspendLayout()
        CType(Me.PictureBox_Block0043_8_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0043_8_02.SuspendLayout()
        Me.Group_Block0043_8_01.SuspendLayout()
        Me.TabPage_0043_9.SuspendLayout()
        CType(Me.PictureBox_Block0043_9_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0043_9_02.SuspendLayout()
        Me.Group_Block0043_9_01.SuspendLayout()
        Me.TabPage_0046_1.SuspendLayout()
        Me.Group_Block0046_1_02.SuspendLayout()
        Me.Group_Block0046_1_01.SuspendLayout()
        Me.TabPage_0051.SuspendLayout()
        Me.Group_Block0051_02.SuspendLayout()
        Me.Group_Block0051_01.SuspendLayout()
        Me.TabPage_0059.SuspendLayout()
        Me.Group_Block0059_03.SuspendLayout()
        CType(Me.PictureBox_Block0059_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0059_02.SuspendLayout()
        Me.Group_Block0059_01.SuspendLayout()
        Me.TabPage_0060.SuspendLayout()
        Me.Group_Block0060_02.SuspendLayout()
        CType(Me.PictureBox_Block0060_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0060_01.SuspendLayout()
        Me.TabPage_0062.SuspendLayout()
        Me.Group_Block0062_03.SuspendLayout()
        CType(Me.PictureBox_Block0062_02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0062_02.SuspendLayout()
        CType(Me.PictureBox_Block0062_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0062_01.SuspendLayout()
        Me.TabPage_0074.SuspendLayout()
        Me.Group_Block0074_02.SuspendLayout()
        CType(Me.PictureBox_Block0074_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0074_01.SuspendLayout()
        Me.TabPage_0075.SuspendLayout()
        Me.Group_Block0075_02.SuspendLayout()
        CType(Me.PictureBox_Block0075_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0075_01.SuspendLayout()
        Me.TabPage_0083.SuspendLayout()
        Me.Group_Block0083_03.SuspendLayout()
        CType(Me.NumericUpDown_Block0083_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0083_02.SuspendLayout()
        CType(Me.PictureBox_Block0083_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0083_01.SuspendLayout()
        Me.TabPage_0086.SuspendLayout()
        Me.Group_Block0086_02.SuspendLayout()
        CType(Me.PictureBox_Block0086_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Block0086_02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0086_01.SuspendLayout()
        Me.TabPage_0090.SuspendLayout()
        Me.Group_Block0090_03.SuspendLayout()
        Me.Group_Block0090_02.SuspendLayout()
        Me.Group_Block0090_01.SuspendLayout()
        Me.TabPage_0092.SuspendLayout()
        Me.Group_Block0092_03.SuspendLayout()
        Me.Group_Block0092_02.SuspendLayout()
        Me.Group_Block0092_01.SuspendLayout()
        Me.TabPage_0094.SuspendLayout()
        CType(Me.PictureBox_Block0094_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0094_03.SuspendLayout()
        Me.Group_Block0094_02.SuspendLayout()
        Me.Group_Block0094_01.SuspendLayout()
        Me.TabPage_0099.SuspendLayout()
        CType(Me.PictureBox_Block0099_02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0099_02.SuspendLayout()
        CType(Me.PictureBox_Block0099_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0099_01.SuspendLayout()
        Me.TabPage_0100.SuspendLayout()
        CType(Me.PictureBox_Block0100_02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0100_02.SuspendLayout()
        CType(Me.PictureBox_Block0100_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0100_01.SuspendLayout()
        Me.TabPage_0104.SuspendLayout()
        Me.Group_Block0104_03.SuspendLayout()
        CType(Me.PictureBox_Block0104_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0104_02.SuspendLayout()
        Me.Group_Block0104_01.SuspendLayout()
        Me.TabPage_0105.SuspendLayout()
        Me.Group_Block0105_03.SuspendLayout()
        CType(Me.PictureBox_Block0105_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0105_02.SuspendLayout()
        Me.Group_Block0105_01.SuspendLayout()
        Me.TabPage_0118.SuspendLayout()
        Me.Group_Block0118_03.SuspendLayout()
        CType(Me.PictureBox_Block0118_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0118_02.SuspendLayout()
        Me.Group_Block0118_01.SuspendLayout()
        Me.TabPage_0119.SuspendLayout()
        CType(Me.PictureBox_Block0119_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0119_02.SuspendLayout()
        Me.Group_Block0119_01.SuspendLayout()
        Me.TabPage_0127.SuspendLayout()
        CType(Me.PictureBox_Block0127_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0127_03.SuspendLayout()
        Me.Group_Block0127_02.SuspendLayout()
        Me.Group_Block0127_01.SuspendLayout()
        Me.TabPage_0137.SuspendLayout()
        Me.Group_Block0137_02.SuspendLayout()
        Me.Group_Block0137_01.SuspendLayout()
        Me.TabPage_0141.SuspendLayout()
        Me.Group_Block0141_03.SuspendLayout()
        CType(Me.PictureBox_Block0141_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0141_02.SuspendLayout()
        Me.Group_Block0141_01.SuspendLayout()
        Me.TabPage_0142.SuspendLayout()
        Me.Group_Block0142_03.SuspendLayout()
        CType(Me.PictureBox_Block0142_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0142_02.SuspendLayout()
        Me.Group_Block0142_01.SuspendLayout()
        Me.TabPage_0150.SuspendLayout()
        CType(Me.PictureBox_Block0150_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0150_03.SuspendLayout()
        Me.Group_Block0150_02.SuspendLayout()
        Me.Group_Block0150_01.SuspendLayout()
        Me.TabPage_0162_12.SuspendLayout()
        CType(Me.PictureBox_Block0162_12_02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0162_12_02.SuspendLayout()
        CType(Me.PictureBox_Block0162_12_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0162_12_01.SuspendLayout()
        Me.TabPage_0162_13.SuspendLayout()
        CType(Me.PictureBox_Block0162_13_02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0162_13_02.SuspendLayout()
        CType(Me.PictureBox_Block0162_13_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0162_13_01.SuspendLayout()
        Me.TabPage_0166.SuspendLayout()
        CType(Me.PictureBox_Block0166_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0166_01.SuspendLayout()
        Me.TabPage_0170.SuspendLayout()
        CType(Me.PictureBox_Block0170_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0170_02.SuspendLayout()
        Me.Group_Block0170_01.SuspendLayout()
        Me.TabPage_0207.SuspendLayout()
        Me.Group_Block0207_03.SuspendLayout()
        CType(Me.PictureBox_Block0207_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0207_02.SuspendLayout()
        Me.Group_Block0207_01.SuspendLayout()
        Me.TabPage_0208.SuspendLayout()
        CType(Me.PictureBox_Block0208_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0208_01.SuspendLayout()
        Me.TabPage_0209.SuspendLayout()
        CType(Me.PictureBox_Block0209_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Block0209_01.SuspendLayout()
        Me.TabPage_0210.SuspendLayout()
        Me.Group_Block0210_02.SuspendLayout()
        Me.Group_Block0210_01.SuspendLayout()
        Me.TabPage_0211.SuspendLayout()
        Me.Group_Block0211_02.SuspendLayout()
        Me.Group_Block0211_01.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BottomMessage})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 484)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(614, 22)
        Me.StatusStrip1.TabIndex = 10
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
        Me.MenuStrip1.Size = New System.Drawing.Size(614, 24)
        Me.MenuStrip1.TabIndex = 9
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '目錄MToolStripMenuItem
        '
        Me.目錄MToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.複製指令ToolStripMenuItem, Me.呼叫主選單ToolStripMenuItem, Me.關閉此視窗ToolStripMenuItem, Me.結束整個程式ToolStripMenuItem})
        Me.目錄MToolStripMenuItem.Name = "目錄MToolStripMenuItem"
        Me.目錄MToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.目錄MToolStripMenuItem.Text = "目錄 (&M)"
        '
        '複製指令ToolStripMenuItem
        '
        Me.複製指令ToolStripMenuItem.Name = "複製指令ToolStripMenuItem"
        Me.複製指令ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.複製指令ToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.複製指令ToolStripMenuItem.Text = "複製指令 "
        '
        '呼叫主選單ToolStripMenuItem
        '
        Me.呼叫主選單ToolStripMenuItem.Name = "呼叫主選單ToolStripMenuItem"
        Me.呼叫主選單ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.呼叫主選單ToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.呼叫主選單ToolStripMenuItem.Text = "呼叫主選單 (&E)"
        '
        '關閉此視窗ToolStripMenuItem
        '
        Me.關閉此視窗ToolStripMenuItem.Name = "關閉此視窗ToolStripMenuItem"
        Me.關閉此視窗ToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.關閉此視窗ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.關閉此視窗ToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.關閉此視窗ToolStripMenuItem.Text = "關閉此視窗 (&W)"
        '
        '結束整個程式ToolStripMenuItem
        '
        Me.結束整個程式ToolStripMenuItem.Name = "結束整個程式ToolStripMenuItem"
        Me.結束整個程式ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.結束整個程式ToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.結束整個程式ToolStripMenuItem.Text = "結束整個程式 (&Q)"
        '
        'Group_BlockSelect
        '
        Me.Group_BlockSelect.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Group_BlockSelect.Controls.Add(Me.ListView_SelectBlock)
        Me.Group_BlockSelect.Controls.Add(Me.Label_BlockImage)
        Me.Group_BlockSelect.Controls.Add(Me.Label_SelectedBlock)
        Me.Group_BlockSelect.Location = New System.Drawing.Point(12, 27)
        Me.Group_BlockSelect.Name = "Group_BlockSelect"
        Me.Group_BlockSelect.Size = New System.Drawing.Size(288, 162)
        Me.Group_BlockSelect.TabIndex = 11
        Me.Group_BlockSelect.TabStop = False
        Me.Group_BlockSelect.Text = "選擇方塊 (右側頁面會自動跳轉)"
        '
        'ListView_SelectBlock
        '
        Me.ListView_SelectBlock.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListView_SelectBlock.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ListView_SelectBlock.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem2, ListViewItem3, ListViewItem4, ListViewItem5, ListViewItem6, ListViewItem7, ListViewItem8, ListViewItem9, ListViewItem10, ListViewItem11, ListViewItem12, ListViewItem13, ListViewItem14, ListViewItem15, ListViewItem16, ListViewItem17, ListViewItem18, ListViewItem19, ListViewItem20, ListViewItem21, ListViewItem22, ListViewItem23, ListViewItem24, ListViewItem25, ListViewItem26, ListViewItem27, ListViewItem28, ListViewItem29, ListViewItem30, ListViewItem31, ListViewItem32, ListViewItem33, ListViewItem34, ListViewItem35, ListViewItem36, ListViewItem37, ListViewItem38, ListViewItem39, ListViewItem40, ListViewItem41})
        Me.ListView_SelectBlock.LargeImageList = Me.ImageList_Blocks
        Me.ListView_SelectBlock.Location = New System.Drawing.Point(6, 53)
        Me.ListView_SelectBlock.MultiSelect = False
        Me.ListView_SelectBlock.Name = "ListView_SelectBlock"
        Me.ListView_SelectBlock.Size = New System.Drawing.Size(276, 103)
        Me.ListView_SelectBlock.SmallImageList = Me.ImageList_Blocks
        Me.ListView_SelectBlock.TabIndex = 2
        Me.ListView_SelectBlock.UseCompatibleStateImageBehavior = False
        Me.ListView_SelectBlock.View = System.Windows.Forms.View.Tile
        '
        'ImageList_Blocks
        '
        Me.ImageList_Blocks.ImageStream = CType(resources.GetObject("ImageList_Blocks.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList_Blocks.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList_Blocks.Images.SetKeyName(0, "0009-水(源).png")
        Me.ImageList_Blocks.Images.SetKeyName(1, "0011-岩漿(源).png")
        Me.ImageList_Blocks.Images.SetKeyName(2, "0017-12-橡木原木(六面樹皮).png")
        Me.ImageList_Blocks.Images.SetKeyName(3, "0017-13-杉木原木(六面樹皮).png")
        Me.ImageList_Blocks.Images.SetKeyName(4, "0017-14-樺木原木(六面樹皮).png")
        Me.ImageList_Blocks.Images.SetKeyName(5, "0017-15-叢林木原木(六面樹皮).png")
        Me.ImageList_Blocks.Images.SetKeyName(6, "0034-活塞臂.png")
        Me.ImageList_Blocks.Images.SetKeyName(7, "0043-8-平滑的雙層石半磚.png")
        Me.ImageList_Blocks.Images.SetKeyName(8, "0043-9-平滑的雙層砂岩半磚.png")
        Me.ImageList_Blocks.Images.SetKeyName(9, "0046-1-危險的TNT.png")
        Me.ImageList_Blocks.Images.SetKeyName(10, "0051-火.png")
        Me.ImageList_Blocks.Images.SetKeyName(11, "0059-小麥作物方塊.png")
        Me.ImageList_Blocks.Images.SetKeyName(12, "0060-耕地.png")
        Me.ImageList_Blocks.Images.SetKeyName(13, "0062-燃燒中的熔爐.png")
        Me.ImageList_Blocks.Images.SetKeyName(14, "0074-發亮紅石礦.png")
        Me.ImageList_Blocks.Images.SetKeyName(15, "0075-熄滅的紅石火把.png")
        Me.ImageList_Blocks.Images.SetKeyName(16, "0083-甘蔗(方塊).png")
        Me.ImageList_Blocks.Images.SetKeyName(17, "0086-無臉南瓜.png")
        Me.ImageList_Blocks.Images.SetKeyName(18, "0090-地獄傳送門.png")
        Me.ImageList_Blocks.Images.SetKeyName(19, "0092-蛋糕(方塊型態).png")
        Me.ImageList_Blocks.Images.SetKeyName(20, "0094-充能的紅石中繼器.png")
        Me.ImageList_Blocks.Images.SetKeyName(21, "0099-棕蘑菇方塊.png")
        Me.ImageList_Blocks.Images.SetKeyName(22, "0100-紅蘑菇方塊.png")
        Me.ImageList_Blocks.Images.SetKeyName(23, "0104-南瓜梗.png")
        Me.ImageList_Blocks.Images.SetKeyName(24, "0105-西瓜梗.png")
        Me.ImageList_Blocks.Images.SetKeyName(25, "0118-鍋釜方塊.png")
        Me.ImageList_Blocks.Images.SetKeyName(26, "0119-終界傳送門.png")
        Me.ImageList_Blocks.Images.SetKeyName(27, "0127-可可豆(方塊).png")
        Me.ImageList_Blocks.Images.SetKeyName(28, "0137-指令方塊(脈衝式).png")
        Me.ImageList_Blocks.Images.SetKeyName(29, "0141-紅蘿蔔方塊.png")
        Me.ImageList_Blocks.Images.SetKeyName(30, "0142-馬鈴薯方塊.png")
        Me.ImageList_Blocks.Images.SetKeyName(31, "0150-充能的紅石比較器.png")
        Me.ImageList_Blocks.Images.SetKeyName(32, "0162-12-相思木原木(六面樹皮).png")
        Me.ImageList_Blocks.Images.SetKeyName(33, "0162-13-黑橡木原木(六面樹皮).png")
        Me.ImageList_Blocks.Images.SetKeyName(34, "0166-屏障.png")
        Me.ImageList_Blocks.Images.SetKeyName(35, "0170-乾草捆(六面).png")
        Me.ImageList_Blocks.Images.SetKeyName(36, "0207-甜菜作物方塊.png")
        Me.ImageList_Blocks.Images.SetKeyName(37, "0208-草徑.png")
        Me.ImageList_Blocks.Images.SetKeyName(38, "0209-終界折躍門.png")
        Me.ImageList_Blocks.Images.SetKeyName(39, "0210-指令方塊(重複型).png")
        Me.ImageList_Blocks.Images.SetKeyName(40, "0211-指令方塊(連鎖型).png")
        '
        'Label_BlockImage
        '
        Me.Label_BlockImage.ImageIndex = 0
        Me.Label_BlockImage.ImageList = Me.ImageList_Blocks
        Me.Label_BlockImage.Location = New System.Drawing.Point(6, 18)
        Me.Label_BlockImage.Name = "Label_BlockImage"
        Me.Label_BlockImage.Size = New System.Drawing.Size(32, 32)
        Me.Label_BlockImage.TabIndex = 1
        '
        'Label_SelectedBlock
        '
        Me.Label_SelectedBlock.AutoSize = True
        Me.Label_SelectedBlock.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_SelectedBlock.Location = New System.Drawing.Point(44, 18)
        Me.Label_SelectedBlock.Name = "Label_SelectedBlock"
        Me.Label_SelectedBlock.Size = New System.Drawing.Size(120, 32)
        Me.Label_SelectedBlock.TabIndex = 0
        Me.Label_SelectedBlock.Text = "已選擇的方塊：" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0009 - 水(源)"
        '
        'Group_CommandType
        '
        Me.Group_CommandType.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Group_CommandType.Controls.Add(Me.TabControl_CommandType)
        Me.Group_CommandType.Controls.Add(Me.ListBox_CommandType)
        Me.Group_CommandType.Location = New System.Drawing.Point(12, 195)
        Me.Group_CommandType.Name = "Group_CommandType"
        Me.Group_CommandType.Size = New System.Drawing.Size(288, 172)
        Me.Group_CommandType.TabIndex = 12
        Me.Group_CommandType.TabStop = False
        Me.Group_CommandType.Text = "生成指令種類"
        '
        'TabControl_CommandType
        '
        Me.TabControl_CommandType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TabControl_CommandType.Controls.Add(Me.TabPage_give)
        Me.TabControl_CommandType.Controls.Add(Me.TabPage_setblock)
        Me.TabControl_CommandType.Location = New System.Drawing.Point(6, 63)
        Me.TabControl_CommandType.Multiline = True
        Me.TabControl_CommandType.Name = "TabControl_CommandType"
        Me.TabControl_CommandType.SelectedIndex = 0
        Me.TabControl_CommandType.Size = New System.Drawing.Size(276, 103)
        Me.TabControl_CommandType.TabIndex = 1
        '
        'TabPage_give
        '
        Me.TabPage_give.Controls.Add(Me.Button_target)
        Me.TabPage_give.Controls.Add(Me.Label_give02)
        Me.TabPage_give.Controls.Add(Me.NumericUpDown_give)
        Me.TabPage_give.Controls.Add(Me.Label_give01)
        Me.TabPage_give.Controls.Add(Me.Label_give03)
        Me.TabPage_give.Controls.Add(Me.ComboBox_give)
        Me.TabPage_give.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_give.Name = "TabPage_give"
        Me.TabPage_give.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_give.Size = New System.Drawing.Size(268, 77)
        Me.TabPage_give.TabIndex = 0
        Me.TabPage_give.Text = "/give 專用屬性"
        Me.TabPage_give.UseVisualStyleBackColor = True
        '
        'Label_give02
        '
        Me.Label_give02.AutoSize = True
        Me.Label_give02.Location = New System.Drawing.Point(128, 15)
        Me.Label_give02.Name = "Label_give02"
        Me.Label_give02.Size = New System.Drawing.Size(41, 12)
        Me.Label_give02.TabIndex = 6
        Me.Label_give02.Text = "個道具"
        '
        'NumericUpDown_give
        '
        Me.NumericUpDown_give.Location = New System.Drawing.Point(37, 13)
        Me.NumericUpDown_give.Maximum = New Decimal(New Integer() {64, 0, 0, 0})
        Me.NumericUpDown_give.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_give.Name = "NumericUpDown_give"
        Me.NumericUpDown_give.Size = New System.Drawing.Size(80, 22)
        Me.NumericUpDown_give.TabIndex = 5
        Me.NumericUpDown_give.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown_give.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label_give01
        '
        Me.Label_give01.AutoSize = True
        Me.Label_give01.Location = New System.Drawing.Point(14, 15)
        Me.Label_give01.Name = "Label_give01"
        Me.Label_give01.Size = New System.Drawing.Size(17, 12)
        Me.Label_give01.TabIndex = 4
        Me.Label_give01.Text = "將"
        '
        'Label_give03
        '
        Me.Label_give03.AutoSize = True
        Me.Label_give03.Location = New System.Drawing.Point(14, 46)
        Me.Label_give03.Name = "Label_give03"
        Me.Label_give03.Size = New System.Drawing.Size(29, 12)
        Me.Label_give03.TabIndex = 2
        Me.Label_give03.Text = "給予"
        '
        'ComboBox_give
        '
        Me.ComboBox_give.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ComboBox_give.FormattingEnabled = True
        Me.ComboBox_give.Items.AddRange(New Object() {"@p", "@r", "@a"})
        Me.ComboBox_give.Location = New System.Drawing.Point(45, 40)
        Me.ComboBox_give.Name = "ComboBox_give"
        Me.ComboBox_give.Size = New System.Drawing.Size(169, 24)
        Me.ComboBox_give.TabIndex = 1
        Me.ComboBox_give.Text = "@p"
        '
        'TabPage_setblock
        '
        Me.TabPage_setblock.Controls.Add(Me.TextBox_setblock_Z)
        Me.TabPage_setblock.Controls.Add(Me.Button_setblock_position)
        Me.TabPage_setblock.Controls.Add(Me.Label_setblock01)
        Me.TabPage_setblock.Controls.Add(Me.TextBox_setblock_Y)
        Me.TabPage_setblock.Controls.Add(Me.TextBox_setblock_X)
        Me.TabPage_setblock.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_setblock.Name = "TabPage_setblock"
        Me.TabPage_setblock.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_setblock.Size = New System.Drawing.Size(268, 77)
        Me.TabPage_setblock.TabIndex = 1
        Me.TabPage_setblock.Text = "/setblock 專用屬性"
        Me.TabPage_setblock.UseVisualStyleBackColor = True
        '
        'TextBox_setblock_Z
        '
        Me.TextBox_setblock_Z.Location = New System.Drawing.Point(174, 41)
        Me.TextBox_setblock_Z.Name = "TextBox_setblock_Z"
        Me.TextBox_setblock_Z.Size = New System.Drawing.Size(88, 22)
        Me.TextBox_setblock_Z.TabIndex = 4
        Me.TextBox_setblock_Z.Text = "~"
        Me.TextBox_setblock_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button_setblock_position
        '
        Me.Button_setblock_position.Location = New System.Drawing.Point(110, 12)
        Me.Button_setblock_position.Name = "Button_setblock_position"
        Me.Button_setblock_position.Size = New System.Drawing.Size(152, 23)
        Me.Button_setblock_position.TabIndex = 1
        Me.Button_setblock_position.Text = "和自己相同的座標"
        Me.Button_setblock_position.UseVisualStyleBackColor = True
        '
        'Label_setblock01
        '
        Me.Label_setblock01.AutoSize = True
        Me.Label_setblock01.Location = New System.Drawing.Point(6, 17)
        Me.Label_setblock01.Name = "Label_setblock01"
        Me.Label_setblock01.Size = New System.Drawing.Size(89, 12)
        Me.Label_setblock01.TabIndex = 0
        Me.Label_setblock01.Text = "方塊放置座標："
        '
        'TextBox_setblock_Y
        '
        Me.TextBox_setblock_Y.Location = New System.Drawing.Point(90, 41)
        Me.TextBox_setblock_Y.Name = "TextBox_setblock_Y"
        Me.TextBox_setblock_Y.Size = New System.Drawing.Size(78, 22)
        Me.TextBox_setblock_Y.TabIndex = 3
        Me.TextBox_setblock_Y.Text = "~"
        Me.TextBox_setblock_Y.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_setblock_X
        '
        Me.TextBox_setblock_X.Location = New System.Drawing.Point(6, 41)
        Me.TextBox_setblock_X.Name = "TextBox_setblock_X"
        Me.TextBox_setblock_X.Size = New System.Drawing.Size(78, 22)
        Me.TextBox_setblock_X.TabIndex = 2
        Me.TextBox_setblock_X.Text = "~"
        Me.TextBox_setblock_X.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ListBox_CommandType
        '
        Me.ListBox_CommandType.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ListBox_CommandType.FormattingEnabled = True
        Me.ListBox_CommandType.ItemHeight = 16
        Me.ListBox_CommandType.Items.AddRange(New Object() {"/give 指令", "/setblock 指令 (Minecraft 1.7以上)"})
        Me.ListBox_CommandType.Location = New System.Drawing.Point(6, 21)
        Me.ListBox_CommandType.Name = "ListBox_CommandType"
        Me.ListBox_CommandType.Size = New System.Drawing.Size(276, 36)
        Me.ListBox_CommandType.TabIndex = 0
        '
        'Group_IDtype
        '
        Me.Group_IDtype.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub

End Class
