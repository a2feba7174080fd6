Partial Class Form_CustomItem
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_CustomItem))
        Me.Button_GetID = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.BottomMessage = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.目錄MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.複製指令ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.呼叫主選單ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.關閉此視窗ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.結束整個程式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Group_ItemID = New System.Windows.Forms.GroupBox()
        Me.TextBox_Item_SubID = New System.Windows.Forms.TextBox()
        Me.Label_SubID = New System.Windows.Forms.Label()
        Me.TextBox_Item_MainID = New System.Windows.Forms.TextBox()
        Me.Group_Sections = New System.Windows.Forms.GroupBox()
        Me.TabControl_Sections = New System.Windows.Forms.TabControl()
        Me.TabPageMain1 = New System.Windows.Forms.TabPage()
        Me.Group_HideFlags = New System.Windows.Forms.GroupBox()
        Me.Button_HideFlags_All = New System.Windows.Forms.Button()
        Me.Button_HideFlags_Clear = New System.Windows.Forms.Button()
        Me.CheckBox_HideFlags_32 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_HideFlags_16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_HideFlags_8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_HideFlags_4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_HideFlags_2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_HideFlags_1 = New System.Windows.Forms.CheckBox()
        Me.Group_CustomName = New System.Windows.Forms.GroupBox()
        Me.Button_CustomInfo_BiggerEditer = New System.Windows.Forms.Button()
        Me.TextBox_CustomInfo = New System.Windows.Forms.TextBox()
        Me.CheckBox_CustomInfo = New System.Windows.Forms.CheckBox()
        Me.CheckBox_CustomName = New System.Windows.Forms.CheckBox()
        Me.TextBox_CustomName = New System.Windows.Forms.TextBox()
        Me.Group_Amount = New System.Windows.Forms.GroupBox()
        Me.Button_amount64 = New System.Windows.Forms.Button()
        Me.Button_amount16 = New System.Windows.Forms.Button()
        Me.Button_amount1 = New System.Windows.Forms.Button()
        Me.Label_Give_Amount = New System.Windows.Forms.Label()
        Me.NumericUpDown_amount = New System.Windows.Forms.NumericUpDown()
        Me.Group_OutputOption = New System.Windows.Forms.GroupBox()
        Me.Button_Give_target = New System.Windows.Forms.Button()
        Me.Radio_NBTTag = New System.Windows.Forms.RadioButton()
        Me.TextBox_Give = New System.Windows.Forms.TextBox()
        Me.Radio_give = New System.Windows.Forms.RadioButton()
        Me.TabPageMain6 = New System.Windows.Forms.TabPage()
        Me.GroupBox_Attributes03 = New System.Windows.Forms.GroupBox()
        Me.Button_AddAttribute = New System.Windows.Forms.Button()
        Me.Label_Attributes_Result = New System.Windows.Forms.Label()
        Me.Label_Attributes07 = New System.Windows.Forms.Label()
        Me.Label_Attributes06 = New System.Windows.Forms.Label()
        Me.ComboBox_Attributes_Operation = New System.Windows.Forms.ComboBox()
        Me.NumericUpDown_Attributes = New System.Windows.Forms.NumericUpDown()
        Me.Label_Attributes05 = New System.Windows.Forms.Label()
        Me.Label_AttributesHelp = New System.Windows.Forms.Label()
        Me.ComboBox_Attributes_AttributeName = New System.Windows.Forms.ComboBox()
        Me.Label_Attributes04 = New System.Windows.Forms.Label()
        Me.Label_Attributes03 = New System.Windows.Forms.Label()
        Me.ComboBox_Attributes_Slot = New System.Windows.Forms.ComboBox()
        Me.Label_Attributes02 = New System.Windows.Forms.Label()
        Me.GroupBox_Attributes02 = New System.Windows.Forms.GroupBox()
        Me.Button_DeleteAllAttributes = New System.Windows.Forms.Button()
        Me.Button_DeleteOneAttribute = New System.Windows.Forms.Button()
        Me.GroupBox_Attributes01 = New System.Windows.Forms.GroupBox()
        Me.ListBox_Attributes_tags = New System.Windows.Forms.ListBox()
        Me.ListBox_Attributes = New System.Windows.Forms.ListBox()
        Me.Label_Attributes01 = New System.Windows.Forms.Label()
        Me.TabPageMain2 = New System.Windows.Forms.TabPage()
        Me.Button_RomanNum = New System.Windows.Forms.Button()
        Me.CheckBox_Enchant = New System.Windows.Forms.CheckBox()
        Me.Group_Enchant = New System.Windows.Forms.GroupBox()
        Me.Button_ClearEnch = New System.Windows.Forms.Button()
        Me.TabControl_Ench = New System.Windows.Forms.TabControl()
        Me.TabPageEnch1 = New System.Windows.Forms.TabPage()
        Me.CheckBox_Ench0 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_Ench0 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_Ench1 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_Ench1 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_Ench2 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_Ench2 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_Ench3 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_Ench3 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_Ench4 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_Ench4 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_Ench5 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_Ench5 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_Ench6 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_Ench9 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_Ench6 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_Ench9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Ench7 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_Ench8 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_Ench7 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_Ench8 = New System.Windows.Forms.CheckBox()
        Me.TabPageEnch2 = New System.Windows.Forms.TabPage()
        Me.CheckBox_Ench16 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_Ench21 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_Ench16 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_Ench21 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Ench17 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_Ench20 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_Ench17 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_Ench20 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Ench18 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_Ench19 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_Ench18 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_Ench19 = New System.Windows.Forms.CheckBox()
        Me.TabPageEnch3 = New System.Windows.Forms.TabPage()
        Me.CheckBox_Ench32 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_Ench32 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_Ench33 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_Ench33 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_Ench34 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_Ench35 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_Ench34 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_Ench35 = New System.Windows.Forms.CheckBox()
        Me.TabPageEnch4 = New System.Windows.Forms.TabPage()
        Me.NumericUpDown_Ench49 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_Ench48 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_Ench48 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_Ench49 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Ench50 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_Ench51 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_Ench50 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_Ench51 = New System.Windows.Forms.CheckBox()
        Me.TabPageEnch5 = New System.Windows.Forms.TabPage()
        Me.NumericUpDown_Ench62 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_Ench61 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_Ench61 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_Ench62 = New System.Windows.Forms.CheckBox()
        Me.TabPageEnch6 = New System.Windows.Forms.TabPage()
        Me.CheckBox_Ench70 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_Ench70 = New System.Windows.Forms.NumericUpDown()
        Me.TabPageMain3 = New System.Windows.Forms.TabPage()
        Me.Label_EB_Warning = New System.Windows.Forms.Label()
        Me.CheckBox_EB = New System.Windows.Forms.CheckBox()
        Me.Group_EnchantBook = New System.Windows.Forms.GroupBox()
        Me.Button_ClearEB = New System.Windows.Forms.Button()
        Me.TabControl_EnchBook = New System.Windows.Forms.TabControl()
        Me.TabPageEnchBook1 = New System.Windows.Forms.TabPage()
        Me.CheckBox_EB0 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_EB0 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_EB1 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_EB1 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_EB2 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_EB2 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_EB3 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_EB3 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_EB4 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_EB4 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_EB5 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_EB5 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_EB6 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_EB9 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_EB6 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_EB9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_EB7 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_EB8 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_EB7 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_EB8 = New System.Windows.Forms.CheckBox()
        Me.TabPageEnchBook2 = New System.Windows.Forms.TabPage()
        Me.CheckBox_EB16 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_EB21 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_EB16 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_EB21 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_EB17 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_EB20 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_EB17 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_EB20 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_EB18 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_EB19 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_EB18 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_EB19 = New System.Windows.Forms.CheckBox()
        Me.TabPageEnchBook3 = New System.Windows.Forms.TabPage()
        Me.CheckBox_EB32 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_EB32 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_EB33 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_EB33 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_EB34 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_EB35 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_EB34 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_EB35 = New System.Windows.Forms.CheckBox()
        Me.TabPageEnchBook4 = New System.Windows.Forms.TabPage()
        Me.NumericUpDown_EB49 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_EB48 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_EB48 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_EB49 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_EB50 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_EB51 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_EB50 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_EB51 = New System.Windows.Forms.CheckBox()
        Me.TabPageEnchBook5 = New System.Windows.Forms.TabPage()
        Me.NumericUpDown_EB62 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_EB61 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_EB61 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_EB62 = New System.Windows.Forms.CheckBox()
        Me.TabPageEnchBook6 = New System.Windows.Forms.TabPage()
        Me.CheckBox_EB70 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_EB70 = New System.Windows.Forms.NumericUpDown()
        Me.TabPageMain4 = New System.Windows.Forms.TabPage()
        Me.Group_RepairCost = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button_RepairCost_Set_2147483647 = New System.Windows.Forms.Button()
        Me.Button_RepairCost_Set_40 = New System.Windows.Forms.Button()
        Me.Button_RepairCost_Set_0 = New System.Windows.Forms.Button()
        Me.Label_RepairCost02 = New System.Windows.Forms.Label()
        Me.Label_RepairCost01 = New System.Windows.Forms.Label()
        Me.UpDown_RepairCost = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_RepairCost = New System.Windows.Forms.CheckBox()
        Me.Group_Unbreakable = New System.Windows.Forms.GroupBox()
        Me.CheckBox_Unbreakable = New System.Windows.Forms.CheckBox()
        Me.Group_LeatherArmorColor = New System.Windows.Forms.GroupBox()
        Me.LeatherArmorColorReview = New System.Windows.Forms.Label()
        Me.LabelColor_B = New System.Windows.Forms.Label()
        Me.NumericUpDown_LeatherArmorColor_B = New System.Windows.Forms.NumericUpDown()
        Me.LabelColor_G = New System.Windows.Forms.Label()
        Me.NumericUpDown_LeatherArmorColor_G = New System.Windows.Forms.NumericUpDown()
        Me.LabelColor_R = New System.Windows.Forms.Label()
        Me.NumericUpDown_LeatherArmorColor_R = New System.Windows.Forms.NumericUpDown()
        Me.Button_LeatherArmorColor = New System.Windows.Forms.Button()
        Me.CheckBox_LeatherArmorColor = New System.Windows.Forms.CheckBox()
        Me.TabPageMain5 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel_Destroy_PlaceOn_ID = New System.Windows.Forms.TableLayoutPanel()
        Me.Group_CanDestroy = New System.Windows.Forms.GroupBox()
        Me.ListBox_CanDestroy = New System.Windows.Forms.ListBox()
        Me.Group_CanPlaceOn = New System.Windows.Forms.GroupBox()
        Me.ListBox_CanPlaceOn = New System.Windows.Forms.ListBox()
        Me.Panel_Destroy_PlaceOn = New System.Windows.Forms.Panel()
        Me.Button_PlaceOn_Clear = New System.Windows.Forms.Button()
        Me.Button_Destroy_Clear = New System.Windows.Forms.Button()
        Me.Button_PlaceOn_Delete = New System.Windows.Forms.Button()
        Me.Button_Destroy_Delete = New System.Windows.Forms.Button()
        Me.Button_PlaceOn_Add = New System.Windows.Forms.Button()
        Me.Button_Destroy_Add = New System.Windows.Forms.Button()
        Me.Label_Destroy_PlaceOn02 = New System.Windows.Forms.Label()
        Me.Button_Destroy_PlaceOn_ID = New System.Windows.Forms.Button()
        Me.TextBox_Destroy_PlaceOn_ID = New System.Windows.Forms.TextBox()
        Me.Label_Destroy_PlaceOn01 = New System.Windows.Forms.Label()
        Me.Group_Output = New System.Windows.Forms.GroupBox()
        Me.Button_OutputGOTO = New System.Windows.Forms.Button()
        Me.TextBox_Output = New System.Windows.Forms.TextBox()
        Me.Button_Reset = New System.Windows.Forms.Button()
        Me.Button_Copy = New System.Windows.Forms.Button()
        Me.Button_Generate = New System.Windows.Forms.Button()
        Me.ColorDialog_LeatherArmor = New System.Windows.Forms.ColorDialog()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown11 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown12 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown13 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown14 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown15 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown16 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown17 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown18 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown19 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown20 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.NumericUpDown21 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown22 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown23 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown24 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox25 = New System.Windows.Forms.CheckBox()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.NumericUpDown25 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox26 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown26 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox27 = New System.Windows.Forms.CheckBox()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.CheckBox28 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown27 = New System.Windows.Forms.NumericUpDown()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.Group_ItemID.SuspendLayout()
        Me.Group_Sections.SuspendLayout()
        Me.TabControl_Sections.SuspendLayout()
        Me.TabPageMain1.SuspendLayout()
        Me.Group_HideFlags.SuspendLayout()
        Me.Group_CustomName.SuspendLayout()
        Me.Group_Amount.SuspendLayout()
        CType(Me.NumericUpDown_amount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_OutputOption.SuspendLayout()
        Me.TabPageMain6.SuspendLayout()
        Me.GroupBox_Attributes03.SuspendLayout()
        CType(Me.NumericUpDown_Attributes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_Attributes02.SuspendLayout()
        Me.GroupBox_Attributes01.SuspendLayout()
        Me.TabPageMain2.SuspendLayout()
        Me.Group_Enchant.SuspendLayout()
        Me.TabControl_Ench.SuspendLayout()
        Me.TabPageEnch1.SuspendLayout()
        CType(Me.NumericUpDown_Ench0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Ench1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Ench2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Ench3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Ench4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Ench5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Ench9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Ench6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Ench8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Ench7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageEnch2.SuspendLayout()
        CType(Me.NumericUpDown_Ench21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Ench16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Ench20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Ench17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Ench19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Ench18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageEnch3.SuspendLayout()
        CType(Me.NumericUpDown_Ench32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Ench33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Ench35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Ench34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageEnch4.SuspendLayout()
        CType(Me.NumericUpDown_Ench49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Ench48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Ench51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Ench50, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageEnch5.SuspendLayout()
        CType(Me.NumericUpDown_Ench62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Ench61, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageEnch6.SuspendLayout()
        CType(Me.NumericUpDown_Ench70, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageMain3.SuspendLayout()
        Me.Group_EnchantBook.SuspendLayout()
        Me.TabControl_EnchBook.SuspendLayout()
        Me.TabPageEnchBook1.SuspendLayout()
        CType(Me.NumericUpDown_EB0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EB2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EB3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EB4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EB5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EB9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EB6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EB8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EB7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageEnchBook2.SuspendLayout()
        CType(Me.NumericUpDown_EB21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EB16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EB20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EB17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EB19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EB18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageEnchBook3.SuspendLayout()
        CType(Me.NumericUpDown_EB32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EB33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EB35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EB34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageEnchBook4.SuspendLayout()
        CType(Me.NumericUpDown_EB49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EB48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EB51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EB50, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageEnchBook5.SuspendLayout()
        CType(Me.NumericUpDown_EB62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_EB61, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageEnchBook6.SuspendLayout()
        CType(Me.NumericUpDown_EB70, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageMain4.SuspendLayout()
        Me.Group_RepairCost.SuspendLayout()
        CType(Me.UpDown_RepairCost, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Unbreakable.SuspendLayout()
        Me.Group_LeatherArmorColor.SuspendLayout()
        CType(Me.NumericUpDown_LeatherArmorColor_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_LeatherArmorColor_G, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_LeatherArmorColor_R, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageMain5.SuspendLayout()
        Me.TableLayoutPanel_Destroy_PlaceOn_ID.SuspendLayout()
        Me.Group_CanDestroy.SuspendLayout()
        Me.Group_CanPlaceOn.SuspendLayout()
        Me.Panel_Destroy_PlaceOn.SuspendLayout()
        Me.Group_Output.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        CType(Me.NumericUpDown25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button_GetID
        '
        Me.Button_GetID.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_GetID.Location = New System.Drawing.Point(208, 21)
        Me.Button_GetID.Name = "Button_GetID"
        Me.Button_GetID.Size = New System.Drawing.Size(27, 27)
        Me.Button_GetID.TabIndex = 0
        Me.Button_GetID.Text = "…"
        Me.Button_GetID.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BottomMessage})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 525)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(688, 22)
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
        Me.MenuStrip1.Size = New System.Drawing.Size(688, 24)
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
        'Group_ItemID
        '
        Me.Group_ItemID.Controls.Add(Me.TextBox_Item_SubID)
        Me.Group_ItemID.Controls.Add(Me.Label_SubID)
        Me.Group_ItemID.Controls.Add(Me.TextBox_Item_MainID)
        Me.Group_ItemID.Controls.Add(Me.Button_GetID)
        Me.Group_ItemID.Location = New System.Drawing.Point(12, 27)
        Me.Group_ItemID.Name = "Group_ItemID"
        Me.Group_ItemID.Size = New System.Drawing.Size(241, 81)
        Me.Group_ItemID.TabIndex = 11
        Me.Group_ItemID.TabStop = False
        Me.Group_ItemID.Text = "輸入／載入道具ID"
        '
        'TextBox_Item_SubID
        '
        Me.TextBox_Item_SubID.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TextBox_Item_SubID.Location = New System.Drawing.Point(135, 53)
        Me.TextBox_Item_SubID.Name = "TextBox_Item_SubID"
        Me.TextBox_Item_SubID.Size = New System.Drawing.Size(100, 22)
        Me.TextBox_Item_SubID.TabIndex = 2
        Me.TextBox_Item_SubID.Text = "0"
        '
        'Label_SubID
        '
        Me.Label_SubID.AutoSize = True
        Me.Label_SubID.Location = New System.Drawing.Point(14, 56)
        Me.Label_SubID.Name = "Label_SubID"
        Me.Label_SubID.Size = New System.Drawing.Size(118, 12)
        Me.Label_SubID.TabIndex = 1
        Me.Label_SubID.Text = "副ID ( 或裝備損耗度 )"
        '
        'TextBox_Item_MainID
        '
        Me.TextBox_Item_MainID.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TextBox_Item_MainID.Location = New System.Drawing.Point(6, 21)
        Me.TextBox_Item_MainID.Name = "TextBox_Item_MainID"
        Me.TextBox_Item_MainID.Size = New System.Drawing.Size(196, 27)
        Me.TextBox_Item_MainID.TabIndex = 0
        '
        'Group_Sections
        '
        Me.Group_Sections.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_Sections.Controls.Add(Me.TabControl_Sections)
        Me.Group_Sections.Location = New System.Drawing.Point(12, 114)
        Me.Group_Sections.Name = "Group_Sections"
        Me.Group_Sections.Size = New System.Drawing.Size(664, 399)
        Me.Group_Sections.TabIndex = 12
        Me.Group_Sections.TabStop = False
        Me.Group_Sections.Text = "設定選項"
        '
        'TabControl_Sections
        '
        Me.TabControl_Sections.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl_Sections.Controls.Add(Me.TabPageMain1)
        Me.TabControl_Sections.Controls.Add(Me.TabPageMain6)
        Me.TabControl_Sections.Controls.Add(Me.TabPageMain2)
        Me.TabControl_Sections.Controls.Add(Me.TabPageMain3)
        Me.TabControl_Sections.Controls.Add(Me.TabPageMain4)
        Me.TabControl_Sections.Controls.Add(Me.TabPageMain5)
        Me.TabControl_Sections.Location = New System.Drawing.Point(6, 21)
        Me.TabControl_Sections.Name = "TabControl_Sections"
        Me.TabControl_Sections.SelectedIndex = 0
        Me.TabControl_Sections.Size = New System.Drawing.Size(652, 372)
        Me.TabControl_Sections.TabIndex = 0
        '
        'TabPageMain1
        '
        Me.TabPageMain1.Controls.Add(Me.Group_HideFlags)
        Me.TabPageMain1.Controls.Add(Me.Group_CustomName)
        Me.TabPageMain1.Controls.Add(Me.Group_Amount)
        Me.TabPageMain1.Controls.Add(Me.Group_OutputOption)
        Me.TabPageMain1.Location = New System.Drawing.Point(4, 22)
        Me.TabPageMain1.Name = "TabPageMain1"
        Me.TabPageMain1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageMain1.Size = New System.Drawing.Size(644, 346)
        Me.TabPageMain1.TabIndex = 0
        Me.TabPageMain1.Text = "基本設定"
        Me.TabPageMain1.UseVisualStyleBackColor = True
        '
        'Group_HideFlags
        '
        Me.Group_HideFlags.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_HideFlags.Controls.Add(Me.Button_HideFlags_All)
        Me.Group_HideFlags.Controls.Add(Me.Button_HideFlags_Clear)
        Me.Group_HideFlags.Controls.Add(Me.CheckBox_HideFlags_32)
        Me.Group_HideFlags.Controls.Add(Me.CheckBox_HideFlags_16)
        Me.Group_HideFlags.Controls.Add(Me.CheckBox_HideFlags_8)
        Me.Group_HideFlags.Controls.Add(Me.CheckBox_HideFlags_4)
        Me.Group_HideFlags.Controls.Add(Me.CheckBox_HideFlags_2)
        Me.Group_HideFlags.Controls.Add(Me.CheckBox_HideFlags_1)
        Me.Group_HideFlags.Location = New System.Drawing.Point(396, 7)
        Me.Group_HideFlags.Name = "Group_HideFlags"
        Me.Group_HideFlags.Size = New System.Drawing.Size(242, 194)
        Me.Group_HideFlags.TabIndex = 3
        Me.Group_HideFlags.TabStop = False
        Me.Group_HideFlags.Text = "隱藏屬性敘述設定 ( HideFlags )"
        '
        'Button_HideFlags_All
        '
        Me.Button_HideFlags_All.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_HideFlags_All.Location = New System.Drawing.Point(114, 160)
        Me.Button_HideFlags_All.Name = "Button_HideFlags_All"
        Me.Button_HideFlags_All.Size = New System.Drawing.Size(46, 26)
        Me.Button_HideFlags_All.TabIndex = 7
        Me.Button_HideFlags_All.Text = "全選"
        Me.Button_HideFlags_All.UseVisualStyleBackColor = True
        '
        'Button_HideFlags_Clear
        '
        Me.Button_HideFlags_Clear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_HideFlags_Clear.Location = New System.Drawing.Point(166, 160)
        Me.Button_HideFlags_Clear.Name = "Button_HideFlags_Clear"
        Me.Button_HideFlags_Clear.Size = New System.Drawing.Size(70, 26)
        Me.Button_HideFlags_Clear.TabIndex = 6
        Me.Button_HideFlags_Clear.Text = "全部取消"
        Me.Button_HideFlags_Clear.UseVisualStyleBackColor = True
        '
        'CheckBox_HideFlags_32
        '
        Me.CheckBox_HideFlags_32.AutoSize = True
        Me.CheckBox_HideFlags_32.Location = New System.Drawing.Point(9, 149)
        Me.CheckBox_HideFlags_32.Name = "CheckBox_HideFlags_32"
        Me.CheckBox_HideFlags_32.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox_HideFlags_32.TabIndex = 5
        Me.CheckBox_HideFlags_32.Text = "隱藏藥水效果"
        Me.CheckBox_HideFlags_32.UseVisualStyleBackColor = True
        '
        'CheckBox_HideFlags_16
        '
        Me.CheckBox_HideFlags_16.AutoSize = True
        Me.CheckBox_HideFlags_16.Location = New System.Drawing.Point(9, 127)
        Me.CheckBox_HideFlags_16.Name = "CheckBox_HideFlags_16"
        Me.CheckBox_HideFlags_16.Size = New System.Drawing.Size(218, 16)
        Me.CheckBox_HideFlags_16.TabIndex = 4
        Me.CheckBox_HideFlags_16.Text = "隱藏「可放置在」敘述 ( CanPlaceOn )"
        Me.CheckBox_HideFlags_16.UseVisualStyleBackColor = True
        '
        'CheckBox_HideFlags_8
        '
        Me.CheckBox_HideFlags_8.AutoSize = True
        Me.CheckBox_HideFlags_8.Location = New System.Drawing.Point(9, 105)
        Me.CheckBox_HideFlags_8.Name = "CheckBox_HideFlags_8"
        Me.CheckBox_HideFlags_8.Size = New System.Drawing.Size(228, 16)
        Me.CheckBox_HideFlags_8.TabIndex = 3
        Me.CheckBox_HideFlags_8.Text = "隱藏「可用以破壞」敘述 ( CanDestroy )"
        Me.CheckBox_HideFlags_8.UseVisualStyleBackColor = True
        '
        'CheckBox_HideFlags_4
        '
        Me.CheckBox_HideFlags_4.AutoSize = True
        Me.CheckBox_HideFlags_4.Location = New System.Drawing.Point(9, 83)
        Me.CheckBox_HideFlags_4.Name = "CheckBox_HideFlags_4"
        Me.CheckBox_HideFlags_4.Size = New System.Drawing.Size(232, 16)
        Me.CheckBox_HideFlags_4.TabIndex = 2
        Me.CheckBox_HideFlags_4.Text = "隱藏「無法破壞的」敘述 ( Unbreakable )"
        Me.CheckBox_HideFlags_4.UseVisualStyleBackColor = True
        '
        'CheckBox_HideFlags_2
        '
        Me.CheckBox_HideFlags_2.AutoSize = True
        Me.CheckBox_HideFlags_2.Location = New System.Drawing.Point(9, 51)
        Me.CheckBox_HideFlags_2.Name = "CheckBox_HideFlags_2"
        Me.CheckBox_HideFlags_2.Size = New System.Drawing.Size(211, 28)
        Me.CheckBox_HideFlags_2.TabIndex = 1
        Me.CheckBox_HideFlags_2.Text = "隱藏道具屬性敘述" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "( 此指攻擊力、速度等Attribute屬性 )"
        Me.CheckBox_HideFlags_2.UseVisualStyleBackColor = True
        '
        'CheckBox_HideFlags_1
        '
        Me.CheckBox_HideFlags_1.AutoSize = True
        Me.CheckBox_HideFlags_1.Location = New System.Drawing.Point(9, 19)
        Me.CheckBox_HideFlags_1.Name = "CheckBox_HideFlags_1"
        Me.CheckBox_HideFlags_1.Size = New System.Drawing.Size(158, 28)
        Me.CheckBox_HideFlags_1.TabIndex = 0
        Me.CheckBox_HideFlags_1.Text = "隱藏附魔敘述" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "( 道具仍會保有紫色光芒 )"
        Me.CheckBox_HideFlags_1.UseVisualStyleBackColor = True
        '
        'Group_CustomName
        '
        Me.Group_CustomName.Controls.Add(Me.Button_CustomInfo_BiggerEditer)
        Me.Group_CustomName.Controls.Add(Me.TextBox_CustomInfo)
        Me.Group_CustomName.Controls.Add(Me.CheckBox_CustomInfo)
        Me.Group_CustomName.Controls.Add(Me.CheckBox_CustomName)
        Me.Group_CustomName.Controls.Add(Me.TextBox_CustomName)
        Me.Group_CustomName.Location = New System.Drawing.Point(183, 7)
        Me.Group_CustomName.Name = "Group_CustomName"
        Me.Group_CustomName.Size = New System.Drawing.Size(207, 194)
        Me.Group_CustomName.TabIndex = 2
        Me.Group_CustomName.TabStop = False
        Me.Group_CustomName.Text = "自定義物品名與道具簡介"
        '
        'Button_CustomInfo_BiggerEditer
        '
        Me.Button_CustomInfo_BiggerEditer.Location = New System.Drawing.Point(120, 46)
        Me.Button_CustomInfo_BiggerEditer.Name = "Button_CustomInfo_BiggerEditer"
        Me.Button_CustomInfo_BiggerEditer.Size = New System.Drawing.Size(81, 23)
        Me.Button_CustomInfo_BiggerEditer.TabIndex = 5
        Me.Button_CustomInfo_BiggerEditer.Text = "放大編輯窗"
        Me.Button_CustomInfo_BiggerEditer.UseVisualStyleBackColor = True
        '
        'TextBox_CustomInfo
        '
        Me.TextBox_CustomInfo.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TextBox_CustomInfo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_CustomInfo.Location = New System.Drawing.Point(6, 74)
        Me.TextBox_CustomInfo.Multiline = True
        Me.TextBox_CustomInfo.Name = "TextBox_CustomInfo"
        Me.TextBox_CustomInfo.Size = New System.Drawing.Size(195, 114)
        Me.TextBox_CustomInfo.TabIndex = 4
        '
        'CheckBox_CustomInfo
        '
        Me.CheckBox_CustomInfo.AutoSize = True
        Me.CheckBox_CustomInfo.Location = New System.Drawing.Point(6, 50)
        Me.CheckBox_CustomInfo.Name = "CheckBox_CustomInfo"
        Me.CheckBox_CustomInfo.Size = New System.Drawing.Size(108, 16)
        Me.CheckBox_CustomInfo.TabIndex = 3
        Me.CheckBox_CustomInfo.Text = "自定義道具簡介"
        Me.CheckBox_CustomInfo.UseVisualStyleBackColor = True
        '
        'CheckBox_CustomName
        '
        Me.CheckBox_CustomName.AutoSize = True
        Me.CheckBox_CustomName.Location = New System.Drawing.Point(6, 21)
        Me.CheckBox_CustomName.Name = "CheckBox_CustomName"
        Me.CheckBox_CustomName.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox_CustomName.TabIndex = 2
        Me.CheckBox_CustomName.Text = "自定義物品名"
        Me.CheckBox_CustomName.UseVisualStyleBackColor = True
        '
        'TextBox_CustomName
        '
        Me.TextBox_CustomName.Location = New System.Drawing.Point(103, 19)
        Me.TextBox_CustomName.Name = "TextBox_CustomName"
        Me.TextBox_CustomName.Size = New System.Drawing.Size(98, 22)
        Me.TextBox_CustomName.TabIndex = 1
        '
        'Group_Amount
        '
        Me.Group_Amount.Controls.Add(Me.Button_amount64)
        Me.Group_Amount.Controls.Add(Me.Button_amount16)
        Me.Group_Amount.Controls.Add(Me.Button_amount1)
        Me.Group_Amount.Controls.Add(Me.Label_Give_Amount)
        Me.Group_Amount.Controls.Add(Me.NumericUpDown_amount)
        Me.Group_Amount.Location = New System.Drawing.Point(6, 113)
        Me.Group_Amount.Name = "Group_Amount"
        Me.Group_Amount.Size = New System.Drawing.Size(171, 88)
        Me.Group_Amount.TabIndex = 1
        Me.Group_Amount.TabStop = False
        Me.Group_Amount.Text = "物品數量"
        '
        'Button_amount64
        '
        Me.Button_amount64.Location = New System.Drawing.Point(111, 54)
        Me.Button_amount64.Name = "Button_amount64"
        Me.Button_amount64.Size = New System.Drawing.Size(54, 28)
        Me.Button_amount64.TabIndex = 4
        Me.Button_amount64.Text = "64個"
        Me.Button_amount64.UseVisualStyleBackColor = True
        '
        'Button_amount16
        '
        Me.Button_amount16.Location = New System.Drawing.Point(58, 54)
        Me.Button_amount16.Name = "Button_amount16"
        Me.Button_amount16.Size = New System.Drawing.Size(47, 28)
        Me.Button_amount16.TabIndex = 3
        Me.Button_amount16.Text = "16個"
        Me.Button_amount16.UseVisualStyleBackColor = True
        '
        'Button_amount1
        '
        Me.Button_amount1.Location = New System.Drawing.Point(6, 54)
        Me.Button_amount1.Name = "Button_amount1"
        Me.Button_amount1.Size = New System.Drawing.Size(47, 28)
        Me.Button_amount1.TabIndex = 2
        Me.Button_amount1.Text = "1個"
        Me.Button_amount1.UseVisualStyleBackColor = True
        '
        'Label_Give_Amount
        '
        Me.Label_Give_Amount.AutoSize = True
        Me.Label_Give_Amount.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Give_Amount.Location = New System.Drawing.Point(120, 23)
        Me.Label_Give_Amount.Name = "Label_Give_Amount"
        Me.Label_Give_Amount.Size = New System.Drawing.Size(24, 16)
        Me.Label_Give_Amount.TabIndex = 1
        Me.Label_Give_Amount.Text = "個"
        '
        'NumericUpDown_amount
        '
        Me.NumericUpDown_amount.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NumericUpDown_amount.Location = New System.Drawing.Point(32, 21)
        Me.NumericUpDown_amount.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_amount.Minimum = New Decimal(New Integer() {128, 0, 0, -2147483648})
        Me.NumericUpDown_amount.Name = "NumericUpDown_amount"
        Me.NumericUpDown_amount.Size = New System.Drawing.Size(81, 27)
        Me.NumericUpDown_amount.TabIndex = 0
        Me.NumericUpDown_amount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown_amount.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Group_OutputOption
        '
        Me.Group_OutputOption.Controls.Add(Me.Button_Give_target)
        Me.Group_OutputOption.Controls.Add(Me.Radio_NBTTag)
        Me.Group_OutputOption.Controls.Add(Me.TextBox_Give)
        Me.Group_OutputOption.Controls.Add(Me.Radio_give)
        Me.Group_OutputOption.Location = New System.Drawing.Point(6, 6)
        Me.Group_OutputOption.Name = "Group_OutputOption"
        Me.Group_OutputOption.Size = New System.Drawing.Size(171, 101)
        Me.Group_OutputOption.TabIndex = 0
        Me.Group_OutputOption.TabStop = False
        Me.Group_OutputOption.Text = "輸出選項"
        '
        'Button_Give_target
        '
        Me.Button_Give_target.Location = New System.Drawing.Point(139, 40)
        Me.Button_Give_target.Name = "Button_Give_target"
        Me.Button_Give_target.Size = New System.Drawing.Size(26, 27)
        Me.Button_Give_target.TabIndex = 19
        Me.Button_Give_target.Text = "…"
        Me.Button_Give_target.UseVisualStyleBackColor = True
        '
        'Radio_NBTTag
        '
        Me.Radio_NBTTag.AutoSize = True
        Me.Radio_NBTTag.Location = New System.Drawing.Point(6, 75)
        Me.Radio_NBTTag.Name = "Radio_NBTTag"
        Me.Radio_NBTTag.Size = New System.Drawing.Size(79, 16)
        Me.Radio_NBTTag.TabIndex = 18
        Me.Radio_NBTTag.Text = "NBT Tag用"
        Me.Radio_NBTTag.UseVisualStyleBackColor = True
        '
        'TextBox_Give
        '
        Me.TextBox_Give.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TextBox_Give.Location = New System.Drawing.Point(23, 40)
        Me.TextBox_Give.Name = "TextBox_Give"
        Me.TextBox_Give.Size = New System.Drawing.Size(110, 27)
        Me.TextBox_Give.TabIndex = 16
        Me.TextBox_Give.Text = "@p"
        '
        'Radio_give
        '
        Me.Radio_give.AutoSize = True
        Me.Radio_give.Checked = True
        Me.Radio_give.Location = New System.Drawing.Point(6, 21)
        Me.Radio_give.Name = "Radio_give"
        Me.Radio_give.Size = New System.Drawing.Size(71, 16)
        Me.Radio_give.TabIndex = 0
        Me.Radio_give.TabStop = True
        Me.Radio_give.Text = "給予玩家"
        Me.Radio_give.UseVisualStyleBackColor = True
        '
        'TabPageMain6
        '
        Me.TabPageMain6.Controls.Add(Me.GroupBox_Attributes03)
        Me.TabPageMain6.Controls.Add(Me.GroupBox_Attributes02)
        Me.TabPageMain6.Controls.Add(Me.GroupBox_Attributes01)
        Me.TabPageMain6.Location = New System.Drawing.Point(4, 22)
        Me.TabPageMain6.Name = "TabPageMain6"
        Me.TabPageMain6.Size = New System.Drawing.Size(644, 346)
        Me.TabPageMain6.TabIndex = 5
        Me.TabPageMain6.Text = "道具能力值"
        Me.TabPageMain6.UseVisualStyleBackColor = True
        '
        'GroupBox_Attributes03
        '
        Me.GroupBox_Attributes03.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Attributes03.Controls.Add(Me.Button_AddAttribute)
        Me.GroupBox_Attributes03.Controls.Add(Me.Label_Attributes_Result)
        Me.GroupBox_Attributes03.Controls.Add(Me.Label_Attributes07)
        Me.GroupBox_Attributes03.Controls.Add(Me.Label_Attributes06)
        Me.GroupBox_Attributes03.Controls.Add(Me.ComboBox_Attributes_Operation)
        Me.GroupBox_Attributes03.Controls.Add(Me.NumericUpDown_Attributes)
        Me.GroupBox_Attributes03.Controls.Add(Me.Label_Attributes05)
        Me.GroupBox_Attributes03.Controls.Add(Me.Label_AttributesHelp)
        Me.GroupBox_Attributes03.Controls.Add(Me.ComboBox_Attributes_AttributeName)
        Me.GroupBox_Attributes03.Controls.Add(Me.Label_Attributes04)
        Me.GroupBox_Attributes03.Controls.Add(Me.Label_Attributes03)
        Me.GroupBox_Attributes03.Controls.Add(Me.ComboBox_Attributes_Slot)
        Me.GroupBox_Attributes03.Controls.Add(Me.Label_Attributes02)
        Me.GroupBox_Attributes03.Location = New System.Drawing.Point(304, 12)
        Me.GroupBox_Attributes03.Name = "GroupBox_Attributes03"
        Me.GroupBox_Attributes03.Size = New System.Drawing.Size(327, 322)
        Me.GroupBox_Attributes03.TabIndex = 4
        Me.GroupBox_Attributes03.TabStop = False
        Me.GroupBox_Attributes03.Text = "新增項目"
        '
        'Button_AddAttribute
        '
        Me.Button_AddAttribute.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button_AddAttribute.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Button_AddAttribute.Image = CType(resources.GetObject("Button_AddAttribute.Image"), System.Drawing.Image)
        Me.Button_AddAttribute.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_AddAttribute.Location = New System.Drawing.Point(6, 282)
        Me.Button_AddAttribute.Name = "Button_AddAttribute"
        Me.Button_AddAttribute.Size = New System.Drawing.Size(313, 34)
        Me.Button_AddAttribute.TabIndex = 14
        Me.Button_AddAttribute.Text = "增加能力效果"
        Me.Button_AddAttribute.UseVisualStyleBackColor = True
        '
        'Label_Attributes_Result
        '
        Me.Label_Attributes_Result.AutoSize = True
        Me.Label_Attributes_Result.BackColor = System.Drawing.Color.Black
        Me.Label_Attributes_Result.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Attributes_Result.ForeColor = System.Drawing.Color.LightSkyBlue
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub
End Class
